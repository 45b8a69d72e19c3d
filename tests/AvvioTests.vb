Imports System.IO

Public Class AvvioTests

    <Fact>
    Public Sub AllAvvioMostraIlFoglioDiDefaultNeiControlliENellAnteprima()
        ' Deletes the Immagini folder first, so the final assertion shows that starting the form
        ' creates it again.
        Dim immagini As String = Path.Combine(FoglioDiProva.CartellaProgramma, "Immagini")
        If Directory.Exists(immagini) Then Directory.Delete(immagini, True)
        Dim righe As String() = FoglioDiProva.SchedaVuota()
        ' The first record gives page width, height and colour as r,g,b. The second switches on
        ' the first single vertical line at 100 px from the left, in red, with thickness 4, and
        ' with zero top and bottom margins so it runs the full page height.
        righe(0) = "800#1100#10,20,30"
        righe(1) = "attiva#0#0#100#255,0,0#4"
        Using prova As New FoglioDiProva(righe)
            Dim f As Form1 = prova.Form
            Assert.True(f.RadioButtonDimensioniPersonali.Checked)
            Assert.Equal("800", f.TextBoxDimW.Text)
            Assert.Equal("1100", f.TextBoxDimH.Text)
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, f.ButtonColoreFoglio.BackColor.ToArgb)
            Assert.True(f.CB_LineaSingolaVerticale1.Checked)
            Assert.Equal("100", f.TextBoxMargineSinistraVerticale1.Text)
            Assert.Equal(4, f.HScrollBarVerticale1.Value)
            Assert.Equal("spessore 4", f.LabelSpessoreVerticale1.Text)
            Assert.False(f.CB_LineaSingolaVerticale2.Checked)
            ' The preview image has the full page size from the record (800 x 1100), not the size
            ' of the box that shows it. Pixel (100, 500) lies on the red line, and (300, 500)
            ' shows the page colour.
            Assert.Equal(New Size(800, 1100), prova.Immagine.Size)
            Assert.Equal(Color.Red.ToArgb, prova.Pixel(100, 500))
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, prova.Pixel(300, 500))
            Assert.True(Directory.Exists(immagini))
        End Using
    End Sub

    <Fact>
    Public Sub IlRidimensionamentoScalaIControlliInProporzione()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            ' Restores the normal window state so that the Size assignments below actually resize
            ' the form.
            f.WindowState = FormWindowState.Normal
            f.Size = New Size(900, 600)
            Dim controlli As Control() = {f.GroupBox1, f.PanelDimensioni, f.TabControl1, f.GroupBox2}
            Dim prima As Rectangle() = Array.ConvertAll(controlli, Function(c) c.Bounds)
            ' Both sides double, so each bound should be twice its value at 900 x 600. Each scaled
            ' value is rounded to an integer, which can leave it one pixel off, hence the ±1
            ' ranges.
            f.Size = New Size(1800, 1200)
            For i As Integer = 0 To controlli.Length - 1
                Dim dopo As Rectangle = controlli(i).Bounds
                Assert.InRange(dopo.X, prima(i).X * 2 - 1, prima(i).X * 2 + 1)
                Assert.InRange(dopo.Y, prima(i).Y * 2 - 1, prima(i).Y * 2 + 1)
                Assert.InRange(dopo.Width, prima(i).Width * 2 - 1, prima(i).Width * 2 + 1)
                Assert.InRange(dopo.Height, prima(i).Height * 2 - 1, prima(i).Height * 2 + 1)
            Next
        End Using
    End Sub

End Class
