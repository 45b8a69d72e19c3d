''' <summary>
''' Tests each drawing group (single vertical and horizontal lines, repeated lines and bands of
''' rectangles) by setting its fields on the form and counting pixels in the full-size page image.
''' Each test starts from the white 794 x 1123 blank sheet, fills the margins directly and sets the
''' last box with Enter through Scrivi. Thickness is set with Scorri, and the pixel counts show the
''' pen drawn at half that thickness. Margins at the bottom and right are measured from the page
''' edge, for example 1123 - 200 = 923. The last test loads active groups from records and checks
''' the colour chosen for each.
''' </summary>
Public Class GruppiTests

    <Fact>
    Public Sub LaLineaVerticaleSingolaStaAiMarginiSoloSeAttivaConPennaAMetaSpessore()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            f.CB_LineaSingolaVerticale2.Checked = True
            f.TextBoxMargineSopraVerticale2.Text = "100"
            f.TextBoxMargineSottoVerticale2.Text = "200"
            FoglioDiProva.Scrivi(f.TextBoxMargineSinistraVerticale2, "300")
            FoglioDiProva.Scorri(f.HScrollBarVerticale2, 6)
            Assert.Equal("spessore 6", f.LabelSpessoreVerticale2.Text)
            ' Thickness 6 means a 3 px pen, so row 500 has 3 black pixels.
            Assert.Equal(3, prova.ContaRiga(500, Color.Black))
            ' Checks one pixel 2 px inside and one 3 px outside each end, so the exact end pixel
            ' of the line does not matter. The line runs from y 100 to 1123 - 200.
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(300, 102))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(300, 1123 - 202))
            Assert.Equal(Color.White.ToArgb, prova.Pixel(300, 97))
            Assert.Equal(Color.White.ToArgb, prova.Pixel(300, 1123 - 197))
            f.CB_LineaSingolaVerticale2.Checked = False
            Assert.Equal(0, prova.ContaRiga(500, Color.Black))
        End Using
    End Sub

    <Fact>
    Public Sub LaLineaOrizzontaleSingolaStaAiMarginiSoloSeAttivaConPennaAMetaSpessore()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            f.CB_LineaSingolaOrizzontale1.Checked = True
            f.TextBoxMargineSnOrizzontale1.Text = "100"
            f.TextBoxMargineDxOrizzontale1.Text = "44"
            FoglioDiProva.Scrivi(f.TextBoxMargineSopraOrizzontale1, "200")
            FoglioDiProva.Scorri(f.HScrollBarOrizzontale1, 4)
            Assert.Equal("spessore 4", f.LabelSpessoreOrizzontale1.Text)
            ' Thickness 4 gives a 2 px pen. The line runs from x 100 to 794 - 44 = 750, so 748 is
            ' black and 753 is white.
            Assert.Equal(2, prova.ContaColonna(400, Color.Black))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(102, 200))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(748, 200))
            Assert.Equal(Color.White.ToArgb, prova.Pixel(97, 200))
            Assert.Equal(Color.White.ToArgb, prova.Pixel(753, 200))
            f.CB_LineaSingolaOrizzontale1.Checked = False
            Assert.Equal(0, prova.ContaColonna(400, Color.Black))
        End Using
    End Sub

    <Fact>
    Public Sub LeLineeVerticaliRipetuteVannoOgniDistanzaFinoAlLimiteDestroCompreso()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            f.CB_AttivoVertRip3.Checked = True
            f.TextBoxSopraVertRip3.Text = "100"
            f.TextBoxSottoVertRip3.Text = "123"
            f.TextBoxSnVertRip3.Text = "100"
            f.TextBoxDxVertRip3.Text = "94"
            FoglioDiProva.Scrivi(f.TextBoxDistanzaVertRip3, "100")
            FoglioDiProva.Scorri(f.HScrollBarSpessoreVertRip3, 2)
            Assert.Equal("spessore 2", f.LabelSpessoreVertRip3.Text)
            ' The limits are x 100 to 794 - 94 = 700, every 100 px, with a 1 px pen. That gives
            ' lines at 100, 200, …, 700, which is 7 pixels; the one at 700 shows that the right
            ' limit is included.
            Assert.Equal(7, prova.ContaRiga(500, Color.Black))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(700, 500))
            ' Row 95 lies above the top margin of 100, and row 1005 lies below 1123 - 123 = 1000,
            ' so neither row crosses a line.
            Assert.Equal(0, prova.ContaRiga(95, Color.Black))
            Assert.Equal(0, prova.ContaRiga(1123 - 118, Color.Black))
            FoglioDiProva.Scrivi(f.TextBoxDistanzaVertRip3, "3")
            ' A distance below 10 is replaced by 10. Lines then fall at 100, 110, …, 700, which is
            ' 61 of them.
            Assert.Equal("10", f.TextBoxDistanzaVertRip3.Text)
            Assert.Equal(61, prova.ContaRiga(500, Color.Black))
        End Using
    End Sub

    <Fact>
    Public Sub LeLineeOrizzontaliRipetuteVannoOgniDistanzaFinoAlLimiteInferioreCompreso()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            f.CB_AttivoOrRip1.Checked = True
            f.TextBoxSopraOrRip1.Text = "100"
            f.TextBoxSottoOrRip1.Text = "23"
            f.TextBoxSnOrRip1.Text = "50"
            f.TextBoxDxOrRip1.Text = "44"
            FoglioDiProva.Scrivi(f.TextBoxDistanzaOrRip1, "100")
            FoglioDiProva.Scorri(f.HScrollBarSpessoreOrRip1, 2)
            Assert.Equal("spessore 2", f.LabelSpessoreOrRip1.Text)
            ' The lines run from y 100 down to 1123 - 23 = 1100, every 100 px, giving 11. The one
            ' at 1100 is drawn, and columns 45 and 755 lie outside 50 to 794 - 44 = 750.
            Assert.Equal(11, prova.ContaColonna(400, Color.Black))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(400, 1100))
            Assert.Equal(0, prova.ContaColonna(45, Color.Black))
            Assert.Equal(0, prova.ContaColonna(755, Color.Black))
            FoglioDiProva.Scrivi(f.TextBoxDistanzaOrRip1, "0")
            ' A distance of 0 becomes 10 as well, giving 100, 110, …, 1100, which is 101 lines.
            Assert.Equal("10", f.TextBoxDistanzaOrRip1.Text)
            Assert.Equal(101, prova.ContaColonna(400, Color.Black))
        End Using
    End Sub

    <Fact>
    Public Sub LeFasceDiRettangoliSonoLargheQuantoLaPaginaMenoIMarginiEVannoOgniDistanzaFinoASotto()
        Using prova As New FoglioDiProva(FoglioDiProva.SchedaVuota())
            Dim f As Form1 = prova.Form
            f.CheckBoxRettangoliAttivi2.Checked = True
            f.TextBoxAltezzaRettangoli2.Text = "20"
            f.TextBoxSopraRettangoli2.Text = "100"
            f.TextBoxSottoRettangoli2.Text = "823"
            f.TextBoxSnRettangoli2.Text = "50"
            f.TextBoxDxRettangoli2.Text = "100"
            FoglioDiProva.Scrivi(f.TextBoxDistanzaRettangoli2, "100")
            ' The band spans 794 - 50 - 100 = 644 px from x 50. The lower limit is 1123 - 823 =
            ' 300, and bands 20 px high start at 100, 200 and 300, so column 300 has 60 black
            ' pixels.
            Assert.Equal(644, prova.ContaRiga(110, Color.Black))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(50, 110))
            Assert.Equal(60, prova.ContaColonna(300, Color.Black))
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(300, 100))
            ' The band that starts exactly at the lower limit is still drawn in full, down to y
            ' 319.
            Assert.Equal(Color.Black.ToArgb, prova.Pixel(300, 319))
            Assert.Equal(Color.White.ToArgb, prova.Pixel(300, 320))
            FoglioDiProva.Scrivi(f.TextBoxDistanzaRettangoli2, "0")
            ' With a distance of 0, only the first band is drawn, which is 20 pixels in the
            ' column.
            Assert.Equal(20, prova.ContaColonna(300, Color.Black))
        End Using
    End Sub

    <Fact>
    Public Sub IlColoreSceltoPerOgniGruppoArrivaAiPixel()
        Dim righe As String() = FoglioDiProva.SchedaVuota()
        righe(1) = "attiva#0#0#100#0,0,0#2"
        righe(5) = "attiva#50#0#0#0,0,0#2"
        ' Records 7 to 9 are the repeated vertical groups and 10 to 12 the repeated horizontal
        ' ones, with the distance as the fifth field. A distance of 1000 leaves a single line
        ' within the page. Record 15 is the third band of rectangles, 20 px high from y 400.
        righe(8) = "attiva#0#0#600#0#1000#0,0,0#2"
        righe(12) = "attiva#900#0#0#0#1000#0,0,0#2"
        righe(15) = "attiva#400#0#0#0#1000#0,0,0#20"
        Using prova As New FoglioDiProva(righe)
            Dim f As Form1 = prova.Form
            prova.ScegliColore(f.ButtonColoreVerticale1, Color.Red)
            prova.ScegliColore(f.ButtonColoreOrizzontale2, Color.Lime)
            prova.ScegliColore(f.BtnColoreVertRip2, Color.Blue)
            prova.ScegliColore(f.BtnColoreOrRip3, Color.Yellow)
            prova.ScegliColore(f.ButtonColoreRettangoli3, Color.Magenta)
            Assert.Equal(Color.Red.ToArgb, prova.Pixel(100, 700))
            Assert.Equal(Color.Lime.ToArgb, prova.Pixel(300, 50))
            Assert.Equal(Color.Blue.ToArgb, prova.Pixel(600, 700))
            Assert.Equal(Color.Yellow.ToArgb, prova.Pixel(300, 900))
            Assert.Equal(Color.Magenta.ToArgb, prova.Pixel(300, 410))
            Assert.Equal(Color.Magenta.ToArgb, f.ButtonColoreRettangoli3.BackColor.ToArgb)
            ' Cancelling the dialog leaves the chosen red on the page.
            prova.ScegliColore(f.ButtonColoreVerticale1, Color.Green, conferma:=False)
            Assert.Equal(Color.Red.ToArgb, prova.Pixel(100, 700))
        End Using
    End Sub

End Class
