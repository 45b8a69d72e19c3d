' Drives the sheet-design window and keeps a live preview of the page. Load records the original
' control layout, maximizes the window, attaches a digit filter to the numeric text boxes, reads
' the default archive file and makes sure the images folder exists. Shown then settles the bitmap
' resolution and draws the first page. Each option control (page size, page colour, three single
' vertical lines, three single horizontal lines, three repeated vertical sets) copies its value
' into one of the shared option objects declared at the bottom and calls CreaPagina to redraw.
' Text boxes commit on Enter, checkboxes on any change, colour buttons on a confirmed dialog and
' scroll bars on every Scroll event; exiting from the menu writes the options back to the same
' default file.
Imports System.IO

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Lives as long as the form: TrovaControlli fills it once during Load, and every later Resize
    ''' rescales the controls from what it stored.
    ''' </summary>
    Dim MioRidimensionaControlli As New Ridimensiona

    ''' <summary>
    ''' Only builds the designer controls. The option objects at the bottom already exist by now,
    ''' because field initializers run before the rest of the constructor body, so a handler raised
    ''' during InitializeComponent finds them non-null.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Serve a memorizzare larghezza, altezza e posizione dei controlli iniziali
        MioRidimensionaControlli.TrovaControlli(Me)
        ' Comes after TrovaControlli because maximizing raises Resize, and that handler rescales
        ' from the layout just recorded.
        Me.WindowState = FormWindowState.Maximized
        ' Any numeric box left out of ImpostaHandlerControlli has no filter and accepts every key.
        ImpostaHandlerControlli()
        ' Reading the saved options during Load puts them in place before Shown draws the first
        ' page.
        Call CaricaFileDatiFoglio(fileArchivioDefault)
        ' CreateDirectory is skipped when the folder is already there, so only the first start
        ' creates it.
        If Not Directory.Exists(cartellaImmagini) Then
            Directory.CreateDirectory(cartellaImmagini)
        End If
    End Sub
    ''' <summary>
    ''' Shown is raised once, after Load and after the window first appears, which is why the first
    ''' drawing waits until here.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The 100 × 100 size plays no part in the resolution read on the next line; any bitmap
        ' would report the same value.
        imgFoglio = New Bitmap(100, 100)
        risoluzioneImmagine = imgFoglio.HorizontalResolution
        ' Under Mono a new bitmap reports a resolution of 0 where Windows gives it the screen's, so
        ' the screen's is read instead; otherwise CreaPagina would never draw.
        If risoluzioneImmagine < 1 Then risoluzioneImmagine = CreateGraphics().DpiX
        ' At this point the option objects are filled from the file and risoluzioneImmagine holds
        ' a usable value, so the first page can be drawn.
        Call CreaPagina()
    End Sub
    ''' <summary>
    ''' Fires for every size change, including the maximize done in Load and any later drag of the
    ''' window border.
    ''' </summary>
    Private Sub Me_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        'Riadatta la posizione dei controlli
        Call MioRidimensionaControlli.RidimensionaControlli(Me)
    End Sub
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        ' Saving happens before Application.Exit, so the current options are on disk when the
        ' window closes. The next Load reads them back from this same file.
        Call SalvaDatiSuFile(fileArchivioDefault)
        Application.Exit()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Title and version come from the assembly information, so this box follows the project
        ' settings without any change here.
        MessageBox.Show(My.Application.Info.Title & " " & My.Application.Info.Version.ToString, "Informazioni")
    End Sub
#Region "CREAZIONE FOGLIO"
    ''' <summary>
    ''' Both folders sit under the executable's own folder and end in a backslash, so a file name
    ''' can be appended directly, as fileArchivioDefault does.
    ''' </summary>
    Dim cartellaArchivio As String = My.Application.Info.DirectoryPath & "\Archivio\"
    Dim cartellaImmagini As String = My.Application.Info.DirectoryPath & "\Immagini\"
    ''' <summary>
    ''' Built from cartellaArchivio, which must already hold its value. Field initializers run in
    ''' declaration order, so this line has to stay below that field.
    ''' </summary>
    Dim fileArchivioDefault As String = cartellaArchivio & "default.csc"

    ''' <summary>
    ''' Attaches one shared digit filter to the page-size boxes and to the margin, spacing and
    ''' height boxes of the single lines, repeated vertical and horizontal sets and rectangle sets.
    ''' It is called once, from Load.
    ''' </summary>
    Private Sub ImpostaHandlerControlli()

        'COMUNI

        AddHandler TextBoxDimH.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDimW.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxMargineSopraVerticale1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSottoVerticale1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSinistraVerticale1.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxMargineSopraVerticale2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSottoVerticale2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSinistraVerticale2.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxMargineSopraVerticale3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSottoVerticale3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSinistraVerticale3.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxMargineSopraOrizzontale1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSopraOrizzontale2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSopraOrizzontale3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSnOrizzontale1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSnOrizzontale2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineSnOrizzontale3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineDxOrizzontale1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineDxOrizzontale2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxMargineDxOrizzontale3.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxSopraVertRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoVertRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnVertRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxVertRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaVertRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraVertRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoVertRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnVertRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxVertRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaVertRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraVertRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoVertRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnVertRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxVertRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaVertRip3.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxSopraOrRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoOrRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnOrRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxOrRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaOrRip1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraOrRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoOrRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnOrRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxOrRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaOrRip2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraOrRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoOrRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnOrRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxOrRip3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaOrRip3.KeyPress, AddressOf TextBoxVari_KeyPress

        AddHandler TextBoxAltezzaRettangoli1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaRettangoli1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnRettangoli1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxRettangoli1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraRettangoli1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoRettangoli1.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxAltezzaRettangoli2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaRettangoli2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnRettangoli2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxRettangoli2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraRettangoli2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoRettangoli2.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxAltezzaRettangoli3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDistanzaRettangoli3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSnRettangoli3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxDxRettangoli3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSopraRettangoli3.KeyPress, AddressOf TextBoxVari_KeyPress
        AddHandler TextBoxSottoRettangoli3.KeyPress, AddressOf TextBoxVari_KeyPress

    End Sub

    ''' <summary>
    ''' Minus signs and decimal points are refused as well, so a typed value can only be a
    ''' non-negative whole number, which the CInt(Val(...)) reads in the KeyUp handlers expect.
    ''' Typing "1.5", for example, leaves "15" in the box.
    ''' </summary>
    Private Sub TextBoxVari_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Only digits and three control characters get through: Backspace, 3 (Ctrl+C) and the
        ' carriage return of Enter. Enter must pass because every KeyUp handler below commits its
        ' values only on Keys.Enter. Any other key is swallowed by setting Handled.
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not Asc(e.KeyChar) = 3 And Not e.KeyChar = ControlChars.Cr Then
            ' Setting Handled keeps the character out of the box, so nothing appears for that key.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' When the choice moves between the two radio buttons, CheckedChanged is raised on both: once
    ''' on the button losing its check and once on the one gaining it. The If makes only the newly
    ''' checked button act.
    ''' </summary>
    Private Sub RadioButtonA4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonA4.CheckedChanged
        If RadioButtonA4.Checked Then
            ' While A4 is chosen the custom boxes are hidden and cannot be edited. Their text is
            ' left as it was.
            PanelDimensioni.Visible = False
            ' The pair matches A4's 210 × 297 mm at 96 pixels per inch: 210 ÷ 25.4 × 96 ≈ 793.7
            ' and 297 ÷ 25.4 × 96 ≈ 1122.5, rounded up.
            larghezzaFoglio = 794
            altezzaFoglio = 1123
            Call CreaPagina()
        End If
    End Sub
    Private Sub RadioButtonDimensioniPersonali_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDimensioniPersonali.CheckedChanged
        If RadioButtonDimensioniPersonali.Checked Then
            PanelDimensioni.Visible = True
            ' The boxes start from the current size. Choosing custom right after A4 shows 794 and
            ' 1123, and pressing Enter without editing keeps the same page.
            TextBoxDimW.Text = larghezzaFoglio.ToString.Trim
            TextBoxDimH.Text = altezzaFoglio.ToString.Trim
            Call CreaPagina()
        End If
    End Sub
    ''' <summary>
    ''' Both boxes are read together whenever Enter is pressed in either one, so editing one
    ''' dimension also commits whatever is in the other. While either box holds less than 1 (left
    ''' empty, say) no page can be made, so the current size is kept.
    ''' </summary>
    Private Sub TextBoxDimensioniFoglio_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxDimW.KeyUp, TextBoxDimH.KeyUp
        If e.KeyCode = Keys.Enter And Val(TextBoxDimW.Text) >= 1 And Val(TextBoxDimH.Text) >= 1 Then
            ' Both values are whole numbers because of the key filter. A number with more digits
            ' than Integer can hold makes CInt raise OverflowException.
            larghezzaFoglio = CInt(Val(TextBoxDimW.Text))
            altezzaFoglio = CInt(Val(TextBoxDimH.Text))
            Call CreaPagina()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the line colour buttons, this handler redraws whether or not the dialog was
    ''' cancelled.
    ''' </summary>
    Private Sub ButtonColoreFoglio_Click(sender As Object, e As EventArgs) Handles ButtonColoreFoglio.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        ' Because the dialog opens on the current colour, pressing OK without a change stores that
        ' same colour again.
        colori.Color = coloreFoglio
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ' The button's background serves as the colour swatch, so the form shows the colour in
            ' use.
            ButtonColoreFoglio.BackColor = colori.Color
            coloreFoglio = colori.Color
        End If
        Call CreaPagina()
    End Sub
    Private Sub CB_LineaSingolaVerticale1_CheckedChanged(sender As Object, e As EventArgs) Handles CB_LineaSingolaVerticale1.CheckedChanged
        ' Only the on/off flag changes. The line's margins, colour and thickness are kept, so
        ' unchecking and rechecking brings back the same line.
        lineaVerticaleSingola1.attiva = CB_LineaSingolaVerticale1.Checked
        Call CreaPagina()
    End Sub
    ''' <summary>
    ''' All three margins are re-read together when Enter is pressed in any one of the three boxes.
    ''' A box left empty reads as 0.
    ''' </summary>
    Private Sub TextBoxMarginiVerticale1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxMargineSottoVerticale1.KeyUp, TextBoxMargineSopraVerticale1.KeyUp, TextBoxMargineSinistraVerticale1.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' A single vertical line stores top, bottom and left margins; no right margin is read
            ' for it. An empty box gives 0 through Val.
            lineaVerticaleSingola1.margineSopra = CInt(Val(TextBoxMargineSopraVerticale1.Text))
            lineaVerticaleSingola1.margineSotto = CInt(Val(TextBoxMargineSottoVerticale1.Text))
            lineaVerticaleSingola1.margineSn = CInt(Val(TextBoxMargineSinistraVerticale1.Text))
            Call CreaPagina()
        End If
    End Sub
    ''' <summary>
    ''' A new ColorDialog is built on each click, with FullOpen showing the custom-colour area
    ''' expanded at once.
    ''' </summary>
    Private Sub ButtonColoreVerticale1_Click(sender As Object, e As EventArgs) Handles ButtonColoreVerticale1.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineaVerticaleSingola1.colore
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreVerticale1.BackColor = colori.Color
            lineaVerticaleSingola1.colore = colori.Color
            ' The redraw sits inside the If, so Cancel leaves the stored colour, the swatch and
            ' the page all as they were.
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarVerticale1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarVerticale1.Scroll
        ' Thickness is taken straight from the scroll bar, so the Minimum and Maximum set on the
        ' control in the designer are its only bounds.
        lineaVerticaleSingola1.spessore = HScrollBarVerticale1.Value
        ' The label is rewritten together with the value so it shows the thickness in use, for
        ' example "spessore 3".
        LabelSpessoreVerticale1.Text = "spessore " & HScrollBarVerticale1.Value.ToString.Trim
        ' Scroll is raised repeatedly while the thumb is dragged, so the page is redrawn at each
        ' step.
        Call CreaPagina()
    End Sub

    ''' <summary>
    ''' The second vertical line repeats the first one's handlers, writing into
    ''' lineaVerticaleSingola2.
    ''' </summary>
    Private Sub CB_LineaSingolaVerticale2_CheckedChanged(sender As Object, e As EventArgs) Handles CB_LineaSingolaVerticale2.CheckedChanged
        lineaVerticaleSingola2.attiva = CB_LineaSingolaVerticale2.Checked
        Call CreaPagina()
    End Sub
    Private Sub TextBoxMarginiVerticale2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxMargineSopraVerticale2.KeyUp, TextBoxMargineSottoVerticale2.KeyUp, TextBoxMargineSinistraVerticale2.KeyUp
        ' Same rule as the first line: all three margins are re-read on Enter in any of the three
        ' boxes, and an empty box gives 0.
        If e.KeyCode = Keys.Enter Then
            lineaVerticaleSingola2.margineSopra = CInt(Val(TextBoxMargineSopraVerticale2.Text))
            lineaVerticaleSingola2.margineSotto = CInt(Val(TextBoxMargineSottoVerticale2.Text))
            lineaVerticaleSingola2.margineSn = CInt(Val(TextBoxMargineSinistraVerticale2.Text))
            Call CreaPagina()
        End If
    End Sub
    Private Sub ButtonColoreVerticale2_Click(sender As Object, e As EventArgs) Handles ButtonColoreVerticale2.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineaVerticaleSingola2.colore
        ' Redraws only on a confirmed colour, as for the first line.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreVerticale2.BackColor = colori.Color
            lineaVerticaleSingola2.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarVerticale2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarVerticale2.Scroll
        ' Writes into the second line's object only; the other lines keep their own thickness.
        lineaVerticaleSingola2.spessore = HScrollBarVerticale2.Value
        LabelSpessoreVerticale2.Text = "spessore " & HScrollBarVerticale2.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    ''' <summary>
    ''' The third vertical line follows the same pattern, writing into lineaVerticaleSingola3.
    ''' </summary>
    Private Sub CB_LineaSingolaVerticale3_CheckedChanged(sender As Object, e As EventArgs) Handles CB_LineaSingolaVerticale3.CheckedChanged
        lineaVerticaleSingola3.attiva = CB_LineaSingolaVerticale3.Checked
        Call CreaPagina()
    End Sub
    Private Sub TextBoxMarginiVerticale3_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxMargineSopraVerticale3.KeyUp, TextBoxMargineSottoVerticale3.KeyUp, TextBoxMargineSinistraVerticale3.KeyUp
        ' Enter in any of the three margin boxes re-reads all three; an empty box gives 0.
        If e.KeyCode = Keys.Enter Then
            lineaVerticaleSingola3.margineSopra = CInt(Val(TextBoxMargineSopraVerticale3.Text))
            lineaVerticaleSingola3.margineSotto = CInt(Val(TextBoxMargineSottoVerticale3.Text))
            lineaVerticaleSingola3.margineSn = CInt(Val(TextBoxMargineSinistraVerticale3.Text))
            Call CreaPagina()
        End If
    End Sub
    Private Sub ButtonColoreVerticale3_Click(sender As Object, e As EventArgs) Handles ButtonColoreVerticale3.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineaVerticaleSingola3.colore
        ' Cancel leaves the third line's colour and swatch unchanged.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreVerticale3.BackColor = colori.Color
            lineaVerticaleSingola3.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarVerticale3_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarVerticale3.Scroll
        ' The label shows the value just stored, for example "spessore 5".
        lineaVerticaleSingola3.spessore = HScrollBarVerticale3.Value
        LabelSpessoreVerticale3.Text = "spessore " & HScrollBarVerticale3.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    ''' <summary>
    ''' Switches the first single horizontal line on or off and keeps its other settings.
    ''' </summary>
    Private Sub CB_LineaSingolaOrizzontale1_CheckedChanged(sender As Object, e As EventArgs) Handles CB_LineaSingolaOrizzontale1.CheckedChanged
        lineaOrizzontaleSingola1.attiva = CB_LineaSingolaOrizzontale1.Checked
        Call CreaPagina()
    End Sub
    Private Sub TextBoxMarginiOrizzontale1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxMargineSopraOrizzontale1.KeyUp, TextBoxMargineDxOrizzontale1.KeyUp, TextBoxMargineSnOrizzontale1.KeyUp
        ' A horizontal line stores top, left and right margins, where a vertical one stores top,
        ' bottom and left. All three are re-read on Enter in any of the boxes, and an empty box
        ' gives 0.
        If e.KeyCode = Keys.Enter Then
            lineaOrizzontaleSingola1.margineSopra = CInt(Val(TextBoxMargineSopraOrizzontale1.Text))
            lineaOrizzontaleSingola1.margineSn = CInt(Val(TextBoxMargineSnOrizzontale1.Text))
            lineaOrizzontaleSingola1.margineDx = CInt(Val(TextBoxMargineDxOrizzontale1.Text))
            Call CreaPagina()
        End If
    End Sub
    Private Sub ButtonColoreOrizzontale1_Click(sender As Object, e As EventArgs) Handles ButtonColoreOrizzontale1.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineaOrizzontaleSingola1.colore
        ' Only a confirmed choice changes the colour and redraws.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreOrizzontale1.BackColor = colori.Color
            lineaOrizzontaleSingola1.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarOrizzontale1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarOrizzontale1.Scroll
        ' Thickness is stored as the bar's Value, bounded by the range set on the control.
        lineaOrizzontaleSingola1.spessore = HScrollBarOrizzontale1.Value
        LabelSpessoreOrizzontale1.Text = "spessore " & HScrollBarOrizzontale1.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    Private Sub CB_LineaSingolaOrizzontale2_CheckedChanged(sender As Object, e As EventArgs) Handles CB_LineaSingolaOrizzontale2.CheckedChanged
        ' The second horizontal line repeats the first one's handlers, writing into
        ' lineaOrizzontaleSingola2.
        lineaOrizzontaleSingola2.attiva = CB_LineaSingolaOrizzontale2.Checked
        Call CreaPagina()
    End Sub
    Private Sub TextBoxMarginiOrizzontale2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxMargineSopraOrizzontale2.KeyUp, TextBoxMargineDxOrizzontale2.KeyUp, TextBoxMargineSnOrizzontale2.KeyUp
        ' Reads the top, left and right margins together; an empty box gives 0.
        If e.KeyCode = Keys.Enter Then
            lineaOrizzontaleSingola2.margineSopra = CInt(Val(TextBoxMargineSopraOrizzontale2.Text))
            lineaOrizzontaleSingola2.margineSn = CInt(Val(TextBoxMargineSnOrizzontale2.Text))
            lineaOrizzontaleSingola2.margineDx = CInt(Val(TextBoxMargineDxOrizzontale2.Text))
            Call CreaPagina()
        End If
    End Sub
    Private Sub ButtonColoreOrizzontale2_Click(sender As Object, e As EventArgs) Handles ButtonColoreOrizzontale2.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineaOrizzontaleSingola2.colore
        ' Cancel leaves this line's colour and swatch untouched.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreOrizzontale2.BackColor = colori.Color
            lineaOrizzontaleSingola2.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarOrizzontale2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarOrizzontale2.Scroll
        lineaOrizzontaleSingola2.spessore = HScrollBarOrizzontale2.Value
        LabelSpessoreOrizzontale2.Text = "spessore " & HScrollBarOrizzontale2.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    Private Sub CB_LineaSingolaOrizzontale3_CheckedChanged(sender As Object, e As EventArgs) Handles CB_LineaSingolaOrizzontale3.CheckedChanged
        ' The third horizontal line follows the same pattern, writing into
        ' lineaOrizzontaleSingola3.
        lineaOrizzontaleSingola3.attiva = CB_LineaSingolaOrizzontale3.Checked
        Call CreaPagina()
    End Sub
    Private Sub TextBoxMarginiOrizzontale3_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxMargineSopraOrizzontale3.KeyUp, TextBoxMargineDxOrizzontale3.KeyUp, TextBoxMargineSnOrizzontale3.KeyUp
        ' Reads the top, left and right margins together on Enter; an empty box gives 0.
        If e.KeyCode = Keys.Enter Then
            lineaOrizzontaleSingola3.margineSopra = CInt(Val(TextBoxMargineSopraOrizzontale3.Text))
            lineaOrizzontaleSingola3.margineSn = CInt(Val(TextBoxMargineSnOrizzontale3.Text))
            lineaOrizzontaleSingola3.margineDx = CInt(Val(TextBoxMargineDxOrizzontale3.Text))
            Call CreaPagina()
        End If
    End Sub
    Private Sub ButtonColoreOrizzontale3_Click(sender As Object, e As EventArgs) Handles ButtonColoreOrizzontale3.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineaOrizzontaleSingola3.colore
        If colori.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreOrizzontale3.BackColor = colori.Color
            lineaOrizzontaleSingola3.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarOrizzontale3_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarOrizzontale3.Scroll
        ' The label is kept in step with the stored thickness.
        lineaOrizzontaleSingola3.spessore = HScrollBarOrizzontale3.Value
        LabelSpessoreOrizzontale3.Text = "spessore " & HScrollBarOrizzontale3.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    Private Sub CB_AttivoVertRip1_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AttivoVertRip1.CheckedChanged
        ' Switches the whole first set of repeated vertical lines on or off. Its margins, spacing,
        ' colour and thickness are kept.
        lineeVerticaliRipetute1.attive = CB_AttivoVertRip1.Checked
        Call CreaPagina()
    End Sub
    Private Sub BtnColoreVertRip1_Click(sender As Object, e As EventArgs) Handles BtnColoreVertRip1.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineeVerticaliRipetute1.colore
        ' Only a confirmed choice updates the set's colour and the button swatch, then redraws.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            BtnColoreVertRip1.BackColor = colori.Color
            lineeVerticaliRipetute1.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    ''' <summary>
    ''' Enter in any of the five boxes re-reads all five, not only the one being edited; a box left
    ''' empty reads as 0.
    ''' </summary>
    Private Sub TextBoxDxVertRip1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxSopraVertRip1.KeyUp, TextBoxSottoVertRip1.KeyUp, TextBoxSnVertRip1.KeyUp, TextBoxDxVertRip1.KeyUp, TextBoxDistanzaVertRip1.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' A repeated set stores four margins plus a spacing, one margin more than a single
            ' line.
            lineeVerticaliRipetute1.margineSopra = CInt(Val(TextBoxSopraVertRip1.Text))
            lineeVerticaliRipetute1.margineSotto = CInt(Val(TextBoxSottoVertRip1.Text))
            lineeVerticaliRipetute1.margineSn = CInt(Val(TextBoxSnVertRip1.Text))
            lineeVerticaliRipetute1.margineDx = CInt(Val(TextBoxDxVertRip1.Text))
            lineeVerticaliRipetute1.distanza = CInt(Val(TextBoxDistanzaVertRip1.Text))
            ' Any spacing below 10, including the 0 from an empty box, is raised to 10. The box is
            ' rewritten so the shown value matches the stored one: entering "4" stores 10 and the
            ' box then shows "10".
            If lineeVerticaliRipetute1.distanza < 10 Then
                lineeVerticaliRipetute1.distanza = 10
                TextBoxDistanzaVertRip1.Text = "10"
            End If
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarSpessoreVertRip1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSpessoreVertRip1.Scroll
        ' Thickness of every line in the set comes from this one scroll bar.
        lineeVerticaliRipetute1.spessore = HScrollBarSpessoreVertRip1.Value
        LabelSpessoreVertRip1.Text = "spessore " & HScrollBarSpessoreVertRip1.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    Private Sub CB_AttivoVertRip2_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AttivoVertRip2.CheckedChanged
        ' Turns the second repeated vertical set on or off and keeps its other settings.
        lineeVerticaliRipetute2.attive = CB_AttivoVertRip2.Checked
        Call CreaPagina()
    End Sub
    Private Sub BtnColoreVertRip2_Click(sender As Object, e As EventArgs) Handles BtnColoreVertRip2.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineeVerticaliRipetute2.colore
        ' Cancel leaves this set's colour and swatch unchanged.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            BtnColoreVertRip2.BackColor = colori.Color
            lineeVerticaliRipetute2.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub
    Private Sub TextBoxDxVertRip2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxSopraVertRip2.KeyUp, TextBoxSottoVertRip2.KeyUp, TextBoxSnVertRip2.KeyUp, TextBoxDxVertRip2.KeyUp, TextBoxDistanzaVertRip2.KeyUp
        ' Same reading as the first set: all five boxes on Enter in any of them, with an empty box
        ' giving 0.
        If e.KeyCode = Keys.Enter Then
            lineeVerticaliRipetute2.margineSopra = CInt(Val(TextBoxSopraVertRip2.Text))
            lineeVerticaliRipetute2.margineSotto = CInt(Val(TextBoxSottoVertRip2.Text))
            lineeVerticaliRipetute2.margineSn = CInt(Val(TextBoxSnVertRip2.Text))
            lineeVerticaliRipetute2.margineDx = CInt(Val(TextBoxDxVertRip2.Text))
            lineeVerticaliRipetute2.distanza = CInt(Val(TextBoxDistanzaVertRip2.Text))
            ' Same floor of 10 on the spacing, with the box rewritten to show the stored value.
            If lineeVerticaliRipetute2.distanza < 10 Then
                lineeVerticaliRipetute2.distanza = 10
                TextBoxDistanzaVertRip2.Text = "10"
            End If
            Call CreaPagina()
        End If
    End Sub
    Private Sub HScrollBarSpessoreVertRip2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSpessoreVertRip2.Scroll
        ' The label shows the thickness just stored for the second set.
        lineeVerticaliRipetute2.spessore = HScrollBarSpessoreVertRip2.Value
        LabelSpessoreVertRip2.Text = "spessore " & HScrollBarSpessoreVertRip2.Value.ToString.Trim
        Call CreaPagina()
    End Sub

    Private Sub CB_AttivoVertRip3_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AttivoVertRip3.CheckedChanged
        ' Turns the third repeated vertical set on or off and keeps its other settings.
        lineeVerticaliRipetute3.attive = CB_AttivoVertRip3.Checked
        Call CreaPagina()
    End Sub
    Private Sub BtnColoreVertRip3_Click(sender As Object, e As EventArgs) Handles BtnColoreVertRip3.Click
        Dim colori As ColorDialog = New ColorDialog
        colori.FullOpen = True
        colori.Color = lineeVerticaliRipetute3.colore
        ' Only a confirmed choice changes the third set's colour and redraws.
        If colori.ShowDialog() <> DialogResult.Cancel Then
            BtnColoreVertRip3.BackColor = colori.Color
            lineeVerticaliRipetute3.colore = colori.Color
            Call CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Shared option state. The handlers in this file copy control values into the fields of these
    ''' objects and then call CreaPagina. Each object is created once with the form, and these
    ''' handlers change its fields in place rather than replacing it.
    ''' </summary>
    Dim lineaVerticaleSingola1 As New ClassLineaVerticale
    Dim lineaVerticaleSingola2 As New ClassLineaVerticale
    Dim lineaVerticaleSingola3 As New ClassLineaVerticale
    Dim lineaOrizzontaleSingola1 As New ClassLineaOrizzontale
    Dim lineaOrizzontaleSingola2 As New ClassLineaOrizzontale
    Dim lineaOrizzontaleSingola3 As New ClassLineaOrizzontale

    ''' <summary>
    ''' Repeated sets in both directions use the same ClasseLineeRipetute type, while single lines
    ''' have a separate class for each direction.
    ''' </summary>
    Dim lineeVerticaliRipetute1 As New ClasseLineeRipetute
    Dim lineeVerticaliRipetute2 As New ClasseLineeRipetute
    Dim lineeVerticaliRipetute3 As New ClasseLineeRipetute
    Dim lineeOrizzontaliRipetute1 As New ClasseLineeRipetute
    Dim lineeOrizzontaliRipetute2 As New ClasseLineeRipetute
    Dim lineeOrizzontaliRipetute3 As New ClasseLineeRipetute

    ''' <summary>
    ''' Three rectangle sets; their height, spacing and margin boxes get the digit filter in
    ''' ImpostaHandlerControlli.
    ''' </summary>
    Dim rettangoli1 As New ClasseRettangoli
    Dim rettangoli2 As New ClasseRettangoli
    Dim rettangoli3 As New ClasseRettangoli

#End Region

End Class
