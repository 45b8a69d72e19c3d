Imports System.IO
Imports System.Reflection

Public Class MenuTests

    ''' <summary>A 600 x 900 sheet with every group active and each value different.</summary>
    Private Shared Function SchedaCompleta() As String()
        ' Records follow the form's order: the page, three single vertical lines, three single
        ' horizontal lines, three repeated vertical groups, three repeated horizontal groups and
        ' three bands of rectangles. Different values in each field let a round trip catch any
        ' field that is swapped or lost.
        Return {
            "600#900#250,240,200",
            "attiva#10#20#50#255,0,0#4",
            "attiva#30#40#150#0,128,0#2",
            "attiva#0#0#250#0,0,255#6",
            "attiva#100#5#15#10,10,10#2",
            "attiva#200#25#35#20,20,20#3",
            "attiva#300#45#55#30,30,30#5",
            "attiva#400#10#300#20#40#40,40,40#2",
            "attiva#410#11#310#21#41#41,41,41#3",
            "attiva#420#12#320#22#42#42,42,42#4",
            "attiva#430#13#330#23#43#43,43,43#5",
            "attiva#440#14#340#24#44#44,44,44#6",
            "attiva#450#15#350#25#45#45,45,45#7",
            "attiva#500#100#0#0#50#200,255,200#20",
            "attiva#510#110#1#2#51#201,255,201#21",
            "attiva#520#120#3#4#52#202,255,202#22"}
    End Function

    Private Shared Function FileTemporaneo(estensione As String) As String
        ' A fresh GUID name in the temp folder keeps each test's file apart from the others and
        ' out of Archivio.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & estensione)
    End Function

    <Fact>
    Public Sub SalvaFoglioScriveI16RecordDelFoglioEAnnullaNonScriveNulla()
        Dim nomeFile As String = FileTemporaneo(".csc")
        Dim archivio As String = Path.GetDirectoryName(FoglioDiProva.FileDefault)
        Using prova As New FoglioDiProva(SchedaCompleta())
            ' The save dialog opens on the Archivio folder, and the saved file holds the same 16
            ' records that were loaded.
            Assert.Equal("Archivio", prova.RispondiAlFile(prova.Form.SalvaFoglioToolStripMenuItem, nomeFile, "Save"))
            Assert.Equal(SchedaCompleta(), File.ReadAllLines(nomeFile))
            ' Cancelling adds no file to Archivio.
            Dim prima As String() = Directory.GetFiles(archivio)
            prova.RispondiAlFile(prova.Form.SalvaFoglioToolStripMenuItem, Nothing)
            Assert.Equal(prima, Directory.GetFiles(archivio))
            ' default.csc still holds the loaded sheet, so saving under another name does not
            ' overwrite it.
            Assert.Equal(SchedaCompleta(), File.ReadAllLines(FoglioDiProva.FileDefault))
        End Using
        File.Delete(nomeFile)
    End Sub

    <Fact>
    Public Sub ApriFoglioMostraIlFoglioApertoERisalvaGliStessiRecord()
        Dim nomeFile As String = FileTemporaneo(".csc")
        Dim risalvato As String = FileTemporaneo(".csc")
        ' The opened sheet differs from the blank one the form starts with, so each assertion
        ' below shows a value that came from the opened file.
        File.WriteAllLines(nomeFile, SchedaCompleta())
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            Assert.Equal("Archivio", prova.RispondiAlFile(f.ApriFoglioToolStripMenuItem, nomeFile, "Open"))
            Assert.True(f.RadioButtonDimensioniPersonali.Checked)
            Assert.Equal("600", f.TextBoxDimW.Text)
            Assert.Equal(Color.FromArgb(250, 240, 200).ToArgb, f.ButtonColoreFoglio.BackColor.ToArgb)
            Assert.True(f.CB_LineaSingolaOrizzontale3.Checked)
            Assert.Equal("55", f.TextBoxMargineDxOrizzontale3.Text)
            Assert.True(f.CB_AttivoOrRip3.Checked)
            Assert.Equal("45", f.TextBoxDistanzaOrRip3.Text)
            Assert.Equal(7, f.HScrollBarSpessoreOrRip3.Value)
            Assert.Equal("spessore 7", f.LabelSpessoreOrRip3.Text)
            Assert.True(f.CheckBoxRettangoliAttivi1.Checked)
            Assert.Equal("20", f.TextBoxAltezzaRettangoli1.Text)
            Assert.Equal(Color.FromArgb(200, 255, 200).ToArgb, f.ButtonColoreRettangoli1.BackColor.ToArgb)
            Assert.Equal(New Size(600, 900), prova.Immagine.Size)
            ' Pixel (50, 40) lies on record 1's red line: 50 px from the left, below the top
            ' margin of 10.
            Assert.Equal(Color.Red.ToArgb, prova.Pixel(50, 40))
            prova.RispondiAlFile(f.SalvaFoglioToolStripMenuItem, risalvato, "Save")
        End Using
        ' Compared after Dispose: reopening and saving again reproduces every record.
        Assert.Equal(SchedaCompleta(), File.ReadAllLines(risalvato))
        File.Delete(nomeFile)
        File.Delete(risalvato)
    End Sub

    <Fact>
    Public Sub EsciSalvaIlFoglioCheTornaAllAvvioSuccessivo()
        Using prova As New FoglioDiProva(SchedaCompleta())
            prova.Form.CB_LineaSingolaVerticale1.Checked = False
            ' Exit hides the form and writes the current sheet to default.csc. Only record 1
            ' changes, from attiva to disattiva.
            prova.Form.EsciToolStripMenuItem.PerformClick()
            Assert.False(prova.Form.Visible)
            Dim attesa As String() = SchedaCompleta()
            attesa(1) = "disattiva#10#20#50#255,0,0#4"
            Assert.Equal(attesa, File.ReadAllLines(FoglioDiProva.FileDefault))
            ' With Nothing, the restart reads the file that Exit wrote. The inner Dispose puts
            ' that file back, and then the outer Dispose restores the shipped one.
            Using riavvio As New FoglioDiProva(Nothing)
                Assert.False(riavvio.Form.CB_LineaSingolaVerticale1.Checked)
                Assert.True(riavvio.Form.CB_LineaSingolaVerticale2.Checked)
                Assert.Equal("600", riavvio.Form.TextBoxDimW.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NuovoDaUnFoglioBiancoA4ConTuttiIGruppiDisattivi()
        Using prova As New FoglioDiProva(SchedaCompleta())
            Dim f As Form1 = prova.Form
            ' New resets the fully active 600 x 900 sheet to a white A4 page with every group
            ' switched off.
            f.NuovoToolStripMenuItem1.PerformClick()
            Assert.True(f.RadioButtonA4.Checked)
            Assert.False(f.PanelDimensioni.Visible)
            Assert.Equal(Color.White.ToArgb, f.ButtonColoreFoglio.BackColor.ToArgb)
            For Each attiva As CheckBox In {f.CB_LineaSingolaVerticale1, f.CB_LineaSingolaVerticale2, f.CB_LineaSingolaVerticale3,
                    f.CB_LineaSingolaOrizzontale1, f.CB_LineaSingolaOrizzontale2, f.CB_LineaSingolaOrizzontale3,
                    f.CB_AttivoVertRip1, f.CB_AttivoVertRip2, f.CB_AttivoVertRip3, f.CB_AttivoOrRip1, f.CB_AttivoOrRip2, f.CB_AttivoOrRip3,
                    f.CheckBoxRettangoliAttivi1, f.CheckBoxRettangoliAttivi2, f.CheckBoxRettangoliAttivi3}
                Assert.False(attiva.Checked, attiva.Name)
            Next
            Assert.Equal(New Size(794, 1123), prova.Immagine.Size)
            ' Samples every third pixel each way; all of them must be white, so no group is drawn.
            For x As Integer = 0 To 793 Step 3
                For y As Integer = 0 To 1122 Step 3
                    Assert.Equal(Color.White.ToArgb, prova.Pixel(x, y))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EsportaImmagineSalvaLaPaginaAGrandezzaPienaInPngEAnnullaNonScriveNulla()
        ' Only the bare name is typed, and the file is expected as name.png in Immagini, so the
        ' export adds the extension itself.
        Dim nome As String = Guid.NewGuid().ToString()
        Dim immagini As String = Path.Combine(FoglioDiProva.CartellaProgramma, "Immagini")
        Dim nomeFile As String = Path.Combine(immagini, nome & ".png")
        Using prova As New FoglioDiProva(SchedaCompleta())
            Dim voce As ToolStripMenuItem = prova.Form.EsportaImmagineToolStripMenuItem
            Assert.Equal("Immagini", prova.RispondiAlFile(voce, nome, "Save"))
            Using esportata As New Bitmap(nomeFile)
                ' The format is checked from the image data, not from the file extension.
                Assert.Equal(Imaging.ImageFormat.Png.Guid, esportata.RawFormat.Guid)
                ' The exported image has the full page size, and every sampled pixel matches the
                ' page image in the form.
                Assert.Equal(New Size(600, 900), esportata.Size)
                For x As Integer = 0 To 599 Step 3
                    For y As Integer = 0 To 899 Step 3
                        Assert.Equal(prova.Pixel(x, y), esportata.GetPixel(x, y).ToArgb)
                    Next
                Next
            End Using
            Dim prima As String() = Directory.GetFiles(immagini)
            ' Cancelling the export dialog adds no file to Immagini.
            prova.RispondiAlFile(voce, Nothing)
            Assert.Equal(prima, Directory.GetFiles(immagini))
        End Using
        File.Delete(nomeFile)
    End Sub

    <Fact>
    Public Sub AboutMostraNomeEVersioneDelProgramma()
        Dim testi As New List(Of String)
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            ' Collects the dialog caption and the value of each non-public String field. The
            ' expected texts need only appear somewhere in that list.
            prova.RispondiAlDialogo(AddressOf prova.Form.AboutToolStripMenuItem.PerformClick,
                Sub(dialogo)
                    testi.Add(dialogo.Text)
                    For Each campo As FieldInfo In dialogo.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                        If campo.FieldType Is GetType(String) Then testi.Add(CStr(campo.GetValue(dialogo)))
                    Next
                    dialogo.Close()
                End Sub)
        End Using
        Assert.Contains("Informazioni", testi)
        ' The expected text is the program name followed by the assembly version.
        Assert.Contains("FogliDiQuaderno " & GetType(Form1).Assembly.GetName().Version.ToString, testi)
    End Sub

End Class
