''' <summary>
''' Tests the page settings: switching between A4 and a custom size, fitting the preview inside
''' PanelFoglio, choosing the page colour through the ColorDialog, and the keys every numeric box
''' accepts. Each test starts Form1 through FoglioDiProva and drives it as a user would, checking
''' both the controls and the page image.
''' </summary>
Public Class PaginaTests

    <Fact>
    Public Sub A4EDimensioniPersonaliCambianoLaPagina()
        Dim righe As String() = FoglioDiProva.SchedaVuota()
        ' Starting from a custom 800 x 1100 sheet means the switch to A4 visibly changes the page.
        righe(0) = "800#1100#255,255,255"
        Using prova As New FoglioDiProva(righe)
            Dim f As Form1 = prova.Form
            f.RadioButtonA4.Checked = True
            Assert.False(f.PanelDimensioni.Visible)
            Assert.Equal(New Size(794, 1123), prova.Immagine.Size)
            f.RadioButtonDimensioniPersonali.Checked = True
            Assert.True(f.PanelDimensioni.Visible)
            ' Switching back to a custom size fills the boxes with the current A4 size, not the
            ' 800 x 1100 that was loaded.
            Assert.Equal("794", f.TextBoxDimW.Text)
            Assert.Equal("1123", f.TextBoxDimH.Text)
            f.TextBoxDimH.Text = "700"
            ' The height is only assigned, while the width is set with Enter, and the new page
            ' takes both values.
            FoglioDiProva.Scrivi(f.TextBoxDimW, "500")
            Assert.Equal(New Size(500, 700), prova.Immagine.Size)
        End Using
    End Sub

    <Fact>
    Public Sub LAnteprimaTieneLeProporzioniDelFoglioDentroPanelFoglio()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            f.RadioButtonDimensioniPersonali.Checked = True
            ' One wide sheet and one tall sheet, so the preview must fit the panel's width in one
            ' case and its height in the other.
            For Each dimensioni As Size In {New Size(1000, 200), New Size(200, 2000)}
                f.TextBoxDimH.Text = dimensioni.Height.ToString
                FoglioDiProva.Scrivi(f.TextBoxDimW, dimensioni.Width.ToString)
                Dim anteprima As Size = f.PictureBox1.Size
                ' The preview stays inside the panel, fills it along one side, and keeps the
                ' sheet's proportions within 2%.
                Assert.True(anteprima.Width <= f.PanelFoglio.Width And anteprima.Height <= f.PanelFoglio.Height)
                Assert.True(anteprima.Width = f.PanelFoglio.Width Or anteprima.Height = f.PanelFoglio.Height)
                Dim rapporto As Double = dimensioni.Width / dimensioni.Height
                Assert.InRange(anteprima.Width / anteprima.Height, rapporto * 0.98, rapporto * 1.02)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub IlColoreDelFoglioCambiaConOkERestaConAnnulla()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            prova.ScegliColore(f.ButtonColoreFoglio, Color.FromArgb(10, 20, 30))
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, f.ButtonColoreFoglio.BackColor.ToArgb)
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, prova.Pixel(400, 500))
            prova.ScegliColore(f.ButtonColoreFoglio, Color.FromArgb(200, 0, 0), conferma:=False)
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, f.ButtonColoreFoglio.BackColor.ToArgb)
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, prova.Pixel(400, 500))
        End Using
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively and yields every TextBox, including those nested in group
    ''' boxes, panels and tabs.
    ''' </summary>
    Private Shared Iterator Function Caselle(contenitore As Control) As IEnumerable(Of TextBox)
        For Each controllo As Control In contenitore.Controls
            If TypeOf controllo Is TextBox Then Yield CType(controllo, TextBox)
            For Each casella As TextBox In Caselle(controllo)
                Yield casella
            Next
        Next
    End Function

    <Fact>
    Public Sub LeCaselleNumericheScartanoLeLettereELascianoPassareCifreBackspaceCtrlCEInvio()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim tutte As TextBox() = Caselle(prova.Form).ToArray()
            ' All 68 numeric boxes on the form are found.
            Assert.Equal(68, tutte.Length)
            For Each casella As TextBox In tutte
                ' Sends a letter, a digit, Backspace (8), Ctrl+C (3) and Enter (13). Only the
                ' letter must come back Handled, which means it is rejected.
                For Each tasto As Char In "a5" & ChrW(8) & ChrW(3) & ChrW(13)
                    Dim pressione As New KeyPressEventArgs(tasto)
                    FoglioDiProva.Solleva(casella, "OnKeyPress", pressione)
                    Assert.True(pressione.Handled = (tasto = "a"c), casella.Name & " " & AscW(tasto))
                Next
                ' Enter on a box left empty commits it as 0, or keeps the page size, and crashes nothing.
                FoglioDiProva.Scrivi(casella, "")
            Next
            ' After every box has been set empty, the page is still A4. The distance of the second
            ' repeated horizontal group ends as 10, the same minimum that 0 and 3 reach in
            ' GruppiTests.
            Assert.Equal(New Size(794, 1123), prova.Immagine.Size)
            Assert.Equal("10", prova.Form.TextBoxDistanzaOrRip2.Text)
        End Using
    End Sub

End Class
