' Turns the form's inputs into a drawn page and keeps that page in step with a text file. The
' handlers here write into shared group objects: three each of single vertical lines, single
' horizontal lines, repeated vertical lines, repeated horizontal lines and rectangle bands, plus
' the sheet size and colour fields. Each handler then calls CreaPagina, which rebuilds imgFoglio
' from scratch by painting every active group in a fixed order. Saving writes each object as one
' '#'-separated line, sixteen lines in all, and loading parses them back by position into the same
' objects. After a load or a new sheet, AggiornaControlli copies the objects back into the
' controls and ends with a redraw.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all five boxes of the third repeated vertical group. KeyUp fires on every
    ''' key release, but values are applied only on Enter, so partial typing never reaches the
    ''' drawing.
    ''' </summary>
    Private Sub TextBoxDxVertRip3_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxDxVertRip3.KeyUp, TextBoxDistanzaVertRip3.KeyUp, TextBoxSopraVertRip3.KeyUp, TextBoxSottoVertRip3.KeyUp, TextBoxSnVertRip3.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in any of the five boxes triggers this, and all five are read together. A box
            ' left empty reads as 0, and a decimal entry is rounded.
            lineeVerticaliRipetute3.margineSopra = CInt(Val(TextBoxSopraVertRip3.Text))
            lineeVerticaliRipetute3.margineSotto = CInt(Val(TextBoxSottoVertRip3.Text))
            lineeVerticaliRipetute3.margineSn = CInt(Val(TextBoxSnVertRip3.Text))
            lineeVerticaliRipetute3.margineDx = CInt(Val(TextBoxDxVertRip3.Text))
            lineeVerticaliRipetute3.distanza = CInt(Val(TextBoxDistanzaVertRip3.Text))
            ' A spacing under 10 is raised to 10 and written back, so the box shows the value
            ' actually in use. For example, 4, or text with no leading number that Val reads as 0,
            ' both become 10. Without this floor the Do loop in DisegnaLineeVerticali would never
            ' move x1 past its limit.
            If lineeVerticaliRipetute3.distanza < 10 Then
                lineeVerticaliRipetute3.distanza = 10
                TextBoxDistanzaVertRip3.Text = "10"
            End If
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Scroll fires repeatedly while the thumb is dragged, so the page is rebuilt at each step. The
    ''' raw scroll position is stored, and the drawing methods halve it into the pen width: a value
    ''' of 5 gives a 2.5-pixel line.
    ''' </summary>
    Private Sub HScrollBarSpessoreVertRip3_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSpessoreVertRip3.Scroll
        lineeVerticaliRipetute3.spessore = HScrollBarSpessoreVertRip3.Value
        LabelSpessoreVertRip3.Text = "spessore " & HScrollBarSpessoreVertRip3.Value.ToString.Trim
        CreaPagina()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when AggiornaControlli sets Checked from loaded data and the value
    ''' differs. A redraw can therefore happen here before loading finishes, and the last CreaPagina
    ''' in AggiornaControlli draws the complete state.
    ''' </summary>
    Private Sub CB_AttivoOrRip1_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AttivoOrRip1.CheckedChanged
        lineeOrizzontaliRipetute1.attive = CB_AttivoOrRip1.Checked
        CreaPagina()
    End Sub

    ''' <summary>
    ''' The dialog opens with the custom-colour area expanded and preset to the group's current
    ''' colour, and Cancel leaves everything unchanged. The button's BackColor serves as the visible
    ''' swatch, and AggiornaControlli sets it the same way after a load.
    ''' </summary>
    Private Sub BtnColoreOrRip1_Click(sender As Object, e As EventArgs) Handles BtnColoreOrRip1.Click
        Dim colorDialog As New ColorDialog
        colorDialog.FullOpen = True
        colorDialog.Color = lineeOrizzontaliRipetute1.colore
        If colorDialog.ShowDialog() <> DialogResult.Cancel Then
            BtnColoreOrRip1.BackColor = colorDialog.Color
            lineeOrizzontaliRipetute1.colore = colorDialog.Color
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the vertical handler: Enter in any of the five boxes re-reads all five. Val
    ''' takes only the leading number of each text, so "25mm" gives 25 and an empty box gives 0.
    ''' </summary>
    Private Sub TextBoxDxOrRip1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxSottoOrRip1.KeyUp, TextBoxDistanzaOrRip1.KeyUp, TextBoxSnOrRip1.KeyUp, TextBoxDxOrRip1.KeyUp, TextBoxSopraOrRip1.KeyUp
        If e.KeyCode = Keys.Enter Then
            lineeOrizzontaliRipetute1.margineSopra = CInt(Val(TextBoxSopraOrRip1.Text))
            lineeOrizzontaliRipetute1.margineSotto = CInt(Val(TextBoxSottoOrRip1.Text))
            lineeOrizzontaliRipetute1.margineSn = CInt(Val(TextBoxSnOrRip1.Text))
            lineeOrizzontaliRipetute1.margineDx = CInt(Val(TextBoxDxOrRip1.Text))
            lineeOrizzontaliRipetute1.distanza = CInt(Val(TextBoxDistanzaOrRip1.Text))
            ' The floor of 10 keeps the loop in DisegnaLineeOrizzontali advancing. With a spacing
            ' of 0 or below, y1 would never pass the lower limit.
            If lineeOrizzontaliRipetute1.distanza < 10 Then
                lineeOrizzontaliRipetute1.distanza = 10
                TextBoxDistanzaOrRip1.Text = "10"
            End If
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Same as the vertical scroll handler: the label mirrors the raw value while the pen draws at
    ''' half of it.
    ''' </summary>
    Private Sub HScrollBarSpessoreOrRip1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSpessoreOrRip1.Scroll
        lineeOrizzontaliRipetute1.spessore = HScrollBarSpessoreOrRip1.Value
        LabelSpessoreOrRip1.Text = "spessore " & HScrollBarSpessoreOrRip1.Value.ToString.Trim
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Second horizontal repeated group; it behaves like the first.
    ''' </summary>
    Private Sub CB_AttivoOrRip2_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AttivoOrRip2.CheckedChanged
        lineeOrizzontaliRipetute2.attive = CB_AttivoOrRip2.Checked
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Colour picker for the second horizontal repeated group, with the same Cancel rule as the
    ''' first.
    ''' </summary>
    Private Sub BtnColoreOrRip2_Click(sender As Object, e As EventArgs) Handles BtnColoreOrRip2.Click
        Dim colorDialog As New ColorDialog
        colorDialog.FullOpen = True
        colorDialog.Color = lineeOrizzontaliRipetute2.colore
        If colorDialog.ShowDialog() <> DialogResult.Cancel Then
            BtnColoreOrRip2.BackColor = colorDialog.Color
            lineeOrizzontaliRipetute2.colore = colorDialog.Color
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Enter handler for the second horizontal repeated group, with the same parsing and spacing
    ''' floor as the first.
    ''' </summary>
    Private Sub TextBoxDxOrRip2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxSottoOrRip2.KeyUp, TextBoxDistanzaOrRip2.KeyUp, TextBoxSnOrRip2.KeyUp, TextBoxDxOrRip2.KeyUp, TextBoxSopraOrRip2.KeyUp
        If e.KeyCode = Keys.Enter Then
            lineeOrizzontaliRipetute2.margineSopra = CInt(Val(TextBoxSopraOrRip2.Text))
            lineeOrizzontaliRipetute2.margineSotto = CInt(Val(TextBoxSottoOrRip2.Text))
            lineeOrizzontaliRipetute2.margineSn = CInt(Val(TextBoxSnOrRip2.Text))
            lineeOrizzontaliRipetute2.margineDx = CInt(Val(TextBoxDxOrRip2.Text))
            lineeOrizzontaliRipetute2.distanza = CInt(Val(TextBoxDistanzaOrRip2.Text))
            If lineeOrizzontaliRipetute2.distanza < 10 Then
                lineeOrizzontaliRipetute2.distanza = 10
                TextBoxDistanzaOrRip2.Text = "10"
            End If
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Thickness for the second horizontal repeated group; the stored value is later halved into
    ''' the pen width.
    ''' </summary>
    Private Sub HScrollBarSpessoreOrRip2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSpessoreOrRip2.Scroll
        lineeOrizzontaliRipetute2.spessore = HScrollBarSpessoreOrRip2.Value
        LabelSpessoreOrRip2.Text = "spessore " & HScrollBarSpessoreOrRip2.Value.ToString.Trim
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Third horizontal repeated group; it behaves like the first two.
    ''' </summary>
    Private Sub CB_AttivoOrRip3_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AttivoOrRip3.CheckedChanged
        lineeOrizzontaliRipetute3.attive = CB_AttivoOrRip3.Checked
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Colour picker for the third horizontal repeated group.
    ''' </summary>
    Private Sub BtnColoreOrRip3_Click(sender As Object, e As EventArgs) Handles BtnColoreOrRip3.Click
        Dim colorDialog As New ColorDialog
        colorDialog.FullOpen = True
        colorDialog.Color = lineeOrizzontaliRipetute3.colore
        If colorDialog.ShowDialog() <> DialogResult.Cancel Then
            BtnColoreOrRip3.BackColor = colorDialog.Color
            lineeOrizzontaliRipetute3.colore = colorDialog.Color
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Enter handler for the third horizontal repeated group, with the same spacing floor of 10.
    ''' </summary>
    Private Sub TextBoxDxOrRip3_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxSottoOrRip3.KeyUp, TextBoxDistanzaOrRip3.KeyUp, TextBoxSnOrRip3.KeyUp, TextBoxDxOrRip3.KeyUp, TextBoxSopraOrRip3.KeyUp
        If e.KeyCode = Keys.Enter Then
            lineeOrizzontaliRipetute3.margineSopra = CInt(Val(TextBoxSopraOrRip3.Text))
            lineeOrizzontaliRipetute3.margineSotto = CInt(Val(TextBoxSottoOrRip3.Text))
            lineeOrizzontaliRipetute3.margineSn = CInt(Val(TextBoxSnOrRip3.Text))
            lineeOrizzontaliRipetute3.margineDx = CInt(Val(TextBoxDxOrRip3.Text))
            lineeOrizzontaliRipetute3.distanza = CInt(Val(TextBoxDistanzaOrRip3.Text))
            If lineeOrizzontaliRipetute3.distanza < 10 Then
                lineeOrizzontaliRipetute3.distanza = 10
                TextBoxDistanzaOrRip3.Text = "10"
            End If
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Thickness for the third horizontal repeated group.
    ''' </summary>
    Private Sub HScrollBarSpessoreOrRip3_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSpessoreOrRip3.Scroll
        lineeOrizzontaliRipetute3.spessore = HScrollBarSpessoreOrRip3.Value
        LabelSpessoreOrRip3.Text = "spessore " & HScrollBarSpessoreOrRip3.Value.ToString.Trim
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Rectangle bands have no thickness control; their size comes only from altezza and the
    ''' margins.
    ''' </summary>
    Private Sub CheckBoxRettangoliAttivi1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxRettangoliAttivi1.CheckedChanged
        rettangoli1.attivi = CheckBoxRettangoliAttivi1.Checked
        CreaPagina()
    End Sub

    ''' <summary>
    ''' The rectangle colour fills whole bands, and it goes through the same dialog and Cancel rule
    ''' as the line colours.
    ''' </summary>
    Private Sub ButtonColoreRettangoli1_Click(sender As Object, e As EventArgs) Handles ButtonColoreRettangoli1.Click
        Dim colorDialog As New ColorDialog
        colorDialog.FullOpen = True
        colorDialog.Color = rettangoli1.colore
        If colorDialog.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreRettangoli1.BackColor = colorDialog.Color
            rettangoli1.colore = colorDialog.Color
            CreaPagina()
        End If
    End Sub

    Private Sub TextBoxrettangoli1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxAltezzaRettangoli1.KeyUp, TextBoxSottoRettangoli1.KeyUp, TextBoxDistanzaRettangoli1.KeyUp, TextBoxSnRettangoli1.KeyUp, TextBoxDxRettangoli1.KeyUp, TextBoxSopraRettangoli1.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' No minimum is applied to distanza here, unlike the line handlers: DisegnaRettangoli
            ' draws a single band when it is not positive. All six boxes are read together on
            ' Enter, and a box left empty reads as 0.
            rettangoli1.altezza = CInt(Val(TextBoxAltezzaRettangoli1.Text))
            rettangoli1.distanza = CInt(Val(TextBoxDistanzaRettangoli1.Text))
            rettangoli1.margineSopra = CInt(Val(TextBoxSopraRettangoli1.Text))
            rettangoli1.margineSotto = CInt(Val(TextBoxSottoRettangoli1.Text))
            rettangoli1.margineSn = CInt(Val(TextBoxSnRettangoli1.Text))
            rettangoli1.margineDx = CInt(Val(TextBoxDxRettangoli1.Text))
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Second rectangle group; it behaves like the first.
    ''' </summary>
    Private Sub CheckBoxRettangoliAttivi2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxRettangoliAttivi2.CheckedChanged
        rettangoli2.attivi = CheckBoxRettangoliAttivi2.Checked
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Colour picker for the second rectangle group.
    ''' </summary>
    Private Sub ButtonColoreRettangoli2_Click(sender As Object, e As EventArgs) Handles ButtonColoreRettangoli2.Click
        Dim colorDialog As New ColorDialog
        colorDialog.FullOpen = True
        colorDialog.Color = rettangoli2.colore
        If colorDialog.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreRettangoli2.BackColor = colorDialog.Color
            rettangoli2.colore = colorDialog.Color
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Enter handler for the second rectangle group; as with the first, no floor is applied to
    ''' distanza.
    ''' </summary>
    Private Sub TextBoxrettangoli2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxAltezzaRettangoli2.KeyUp, TextBoxSottoRettangoli2.KeyUp, TextBoxDistanzaRettangoli2.KeyUp, TextBoxSnRettangoli2.KeyUp, TextBoxDxRettangoli2.KeyUp, TextBoxSopraRettangoli2.KeyUp
        If e.KeyCode = Keys.Enter Then
            rettangoli2.altezza = CInt(Val(TextBoxAltezzaRettangoli2.Text))
            rettangoli2.distanza = CInt(Val(TextBoxDistanzaRettangoli2.Text))
            rettangoli2.margineSopra = CInt(Val(TextBoxSopraRettangoli2.Text))
            rettangoli2.margineSotto = CInt(Val(TextBoxSottoRettangoli2.Text))
            rettangoli2.margineSn = CInt(Val(TextBoxSnRettangoli2.Text))
            rettangoli2.margineDx = CInt(Val(TextBoxDxRettangoli2.Text))
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Third rectangle group; it behaves like the first two.
    ''' </summary>
    Private Sub CheckBoxRettangoliAttivi3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxRettangoliAttivi3.CheckedChanged
        rettangoli3.attivi = CheckBoxRettangoliAttivi3.Checked
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Colour picker for the third rectangle group.
    ''' </summary>
    Private Sub ButtonColoreRettangoli3_Click(sender As Object, e As EventArgs) Handles ButtonColoreRettangoli3.Click
        Dim colorDialog As New ColorDialog
        colorDialog.FullOpen = True
        colorDialog.Color = rettangoli3.colore
        If colorDialog.ShowDialog() <> DialogResult.Cancel Then
            ButtonColoreRettangoli3.BackColor = colorDialog.Color
            rettangoli3.colore = colorDialog.Color
            CreaPagina()
        End If
    End Sub

    ''' <summary>
    ''' Enter handler for the third rectangle group, which reads all six boxes together.
    ''' </summary>
    Private Sub TextBoxrettangoli3_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxAltezzaRettangoli3.KeyUp, TextBoxSottoRettangoli3.KeyUp, TextBoxDistanzaRettangoli3.KeyUp, TextBoxSnRettangoli3.KeyUp, TextBoxDxRettangoli3.KeyUp, TextBoxSopraRettangoli3.KeyUp
        If e.KeyCode = Keys.Enter Then
            rettangoli3.altezza = CInt(Val(TextBoxAltezzaRettangoli3.Text))
            rettangoli3.distanza = CInt(Val(TextBoxDistanzaRettangoli3.Text))
            rettangoli3.margineSopra = CInt(Val(TextBoxSopraRettangoli3.Text))
            rettangoli3.margineSotto = CInt(Val(TextBoxSottoRettangoli3.Text))
            rettangoli3.margineSn = CInt(Val(TextBoxSnRettangoli3.Text))
            rettangoli3.margineDx = CInt(Val(TextBoxDxRettangoli3.Text))
            CreaPagina()
        End If
    End Sub

#Region "creazione della pagina con le linee"

    ''' <summary>
    ''' Builds a full-size bitmap of the sheet, sizes the preview box to the sheet's proportions,
    ''' and paints every group onto the bitmap. Every handler in this file ends by calling this
    ''' method, so each change redraws the whole page rather than patching it.
    ''' </summary>
    Private Sub CreaPagina()
        ' While risoluzioneImmagine is below 1, nothing is rebuilt and the current picture and
        ' preview size stay as they are.
        If risoluzioneImmagine < 1.0F Then Exit Sub
        ' The previous page is released once the new one has taken its place in PictureBox1.
        Dim imgPrecedente As Bitmap = imgFoglio
        ' The bitmap has the sheet's own pixel size, not the panel's. The PNG export therefore
        ' gets the full page, whatever the window size.
        imgFoglio = New Bitmap(larghezzaFoglio, altezzaFoglio)
        ' Only the resolution metadata changes; the pixel count set above is untouched.
        imgFoglio.SetResolution(96, 96)
        Dim larghezzaP, altezzaP As Integer
        larghezzaP = PanelFoglio.Width
        ' The preview is fitted to the panel's width first, then to its height if that is too
        ' tall. Example: a 794 x 1123 sheet in a 500 x 600 panel gives height 1123*500/794 = 707,
        ' which exceeds 600. The box then becomes 600 high and 794*600/1123 = 424 wide.
        altezzaP = CInt(altezzaFoglio * PanelFoglio.Width / larghezzaFoglio)
        If altezzaP > PanelFoglio.Height Then
            altezzaP = PanelFoglio.Height
            larghezzaP = CInt(larghezzaFoglio * PanelFoglio.Height / altezzaFoglio)
        End If
        PictureBox1.Width = larghezzaP
        PictureBox1.Height = altezzaP
        Using g As Graphics = Graphics.FromImage(imgFoglio)
            ' Clearing to the sheet colour also wipes anything left in the freshly created bitmap
            ' before the groups are painted.
            g.Clear(coloreFoglio)
            ' Order matters because later shapes paint over earlier ones. Rectangles go first, so
            ' every line lies on top of them, and the horizontal repeated lines are painted last
            ' of all.
            DisegnaRettangoli(g, rettangoli1)
            DisegnaRettangoli(g, rettangoli2)
            DisegnaRettangoli(g, rettangoli3)
            DisegnaLineaVerticale(g, lineaVerticaleSingola1)
            DisegnaLineaVerticale(g, lineaVerticaleSingola2)
            DisegnaLineaVerticale(g, lineaVerticaleSingola3)
            DisegnaLineaOrizzontale(g, lineaOrizzontaleSingola1)
            DisegnaLineaOrizzontale(g, lineaOrizzontaleSingola2)
            DisegnaLineaOrizzontale(g, lineaOrizzontaleSingola3)
            DisegnaLineeVerticali(g, lineeVerticaliRipetute1)
            DisegnaLineeVerticali(g, lineeVerticaliRipetute2)
            DisegnaLineeVerticali(g, lineeVerticaliRipetute3)
            DisegnaLineeOrizzontali(g, lineeOrizzontaliRipetute1)
            DisegnaLineeOrizzontali(g, lineeOrizzontaliRipetute2)
            DisegnaLineeOrizzontali(g, lineeOrizzontaliRipetute3)
        End Using
        ' The new bitmap is installed before the old one is disposed, so PictureBox1 never holds a
        ' disposed image.
        PictureBox1.Image = imgFoglio
        If imgPrecedente IsNot Nothing Then imgPrecedente.Dispose()
    End Sub

    ''' <summary>
    ''' Fills horizontal bands that run from margineSn to the right margin, starting at margineSopra
    ''' and stepping down by distanza. The caller's Graphics is used and left open.
    ''' </summary>
    Private Sub DisegnaRettangoli(graphics As Graphics, rettangolo As ClasseRettangoli)
        If rettangolo.attivi = False Then Exit Sub
        Dim brush As SolidBrush = New SolidBrush(rettangolo.colore)
        Dim x As Integer = rettangolo.margineSn
        Dim y As Integer = rettangolo.margineSopra
        ' Band width is the sheet width minus both side margins: 794 - (50 + 50) = 694.
        Dim larghezzaRettangolo As Integer = larghezzaFoglio - (rettangolo.margineSn + rettangolo.margineDx)
        ' Do...Loop While draws the first band before testing, so one band always appears at
        ' margineSopra, even when that already lies below the lower limit. Example: margineSopra
        ' 20, distanza 30, height 200 and margineSotto 20 give bands at 20, 50, 80, 110, 140 and
        ' 170. A distanza that is not positive would never take y past the limit, so it stops the
        ' loop after the first band.
        Do
            graphics.FillRectangle(brush, New Rectangle(x, y, larghezzaRettangolo, rettangolo.altezza))
            y += rettangolo.distanza
        Loop While y <= altezzaFoglio - rettangolo.margineSotto And rettangolo.distanza > 0
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Draws one vertical line at x = margineSn from margineSopra down to altezzaFoglio -
    ''' margineSotto. On a 1123-high sheet, margins of 100 and 100 give a line from y 100 to y 1023.
    ''' </summary>
    Private Sub DisegnaLineaVerticale(graphics As Graphics, linea As ClassLineaVerticale)
        If linea.attiva = False Then Exit Sub
        ' The "/" operator divides in floating point, so odd thickness values keep their half: 3
        ' gives a 1.5-pixel pen.
        Dim myPen As Pen = New Pen(linea.colore, CSng(linea.spessore / 2))
        Dim x1 As Integer = linea.margineSn
        Dim y1 As Integer = linea.margineSopra
        Dim x2 As Integer = x1
        Dim y2 As Integer = altezzaFoglio - linea.margineSotto
        graphics.DrawLine(myPen, x1, y1, x2, y2)
        myPen.Dispose()
    End Sub

    ''' <summary>
    ''' Draws one horizontal line at y = margineSopra from margineSn to larghezzaFoglio - margineDx.
    ''' margineSotto plays no part here, which matches the fields the save and load code keep for
    ''' this kind of line.
    ''' </summary>
    Private Sub DisegnaLineaOrizzontale(graphics As Graphics, linea As ClassLineaOrizzontale)
        If linea.attiva = False Then Exit Sub
        Dim myPen As Pen = New Pen(linea.colore, CSng(linea.spessore / 2))
        Dim x1 As Integer = linea.margineSn
        Dim x2 As Integer = larghezzaFoglio - linea.margineDx
        Dim y1 As Integer = linea.margineSopra
        Dim y2 As Integer = y1
        graphics.DrawLine(myPen, x1, y1, x2, y2)
        myPen.Dispose()
    End Sub

    ''' <summary>
    ''' Draws vertical lines of equal length, stepping right by distanza from margineSn. The
    ''' Do...Loop While draws the first line before testing, so one line always appears at
    ''' margineSn.
    ''' </summary>
    Private Sub DisegnaLineeVerticali(graphics As Graphics, linea As ClasseLineeRipetute)
        If linea.attive = False Then Exit Sub
        Dim myPen As Pen = New Pen(linea.colore, CSng(linea.spessore / 2))
        Dim x1 As Integer = linea.margineSn
        Dim y1 As Integer = linea.margineSopra
        Dim y2 As Integer = altezzaFoglio - linea.margineSotto
        Do
            graphics.DrawLine(myPen, x1, y1, x1, y2)
            x1 += linea.distanza
        Loop While x1 <= larghezzaFoglio - linea.margineDx
        myPen.Dispose()
    End Sub

    ''' <summary>
    ''' Draws horizontal lines of equal length, stepping down by distanza from margineSopra, with
    ''' the first line always drawn as in the vertical version.
    ''' </summary>
    Private Sub DisegnaLineeOrizzontali(graphics As Graphics, linea As ClasseLineeRipetute)
        If linea.attive = False Then Exit Sub
        Dim myPen As Pen = New Pen(linea.colore, CSng(linea.spessore / 2))
        Dim x1 As Integer = linea.margineSn
        Dim x2 As Integer = larghezzaFoglio - linea.margineDx
        Dim y1 As Integer = linea.margineSopra
        Do
            graphics.DrawLine(myPen, x1, y1, x2, y1)
            y1 += linea.distanza
        Loop While y1 <= altezzaFoglio - linea.margineSotto
        myPen.Dispose()
    End Sub

#End Region

#Region "salvataggio e apertura file dati"
    ''' <summary>
    ''' A new empty sheet: a white A4 page with every group inactive. The groups keep their other
    ''' values, so every control stays within its range.
    ''' </summary>
    Private Sub NuovoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem1.Click
        ' These are the same width and height that AggiornaControlli tests to select
        ' RadioButtonA4.
        larghezzaFoglio = 794
        altezzaFoglio = 1123
        coloreFoglio = Color.White
        lineaVerticaleSingola1.attiva = False
        lineaVerticaleSingola2.attiva = False
        lineaVerticaleSingola3.attiva = False
        lineaOrizzontaleSingola1.attiva = False
        lineaOrizzontaleSingola2.attiva = False
        lineaOrizzontaleSingola3.attiva = False
        lineeVerticaliRipetute1.attive = False
        lineeVerticaliRipetute2.attive = False
        lineeVerticaliRipetute3.attive = False
        lineeOrizzontaliRipetute1.attive = False
        lineeOrizzontaliRipetute2.attive = False
        lineeOrizzontaliRipetute3.attive = False
        rettangoli1.attivi = False
        rettangoli2.attivi = False
        rettangoli3.attivi = False
        ' AggiornaControlli writes the reset values into the controls and ends with CreaPagina, so
        ' no separate redraw is needed here.
        AggiornaControlli()
    End Sub

    ''' <summary>
    ''' Saves imgFoglio as PNG to a stream the dialog opens. Using closes that stream even if Save
    ''' throws.
    ''' </summary>
    Private Sub EsportaImmagineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsportaImmagineToolStripMenuItem.Click
        Dim saveFileDialog As New SaveFileDialog
        saveFileDialog.Filter = "Immagini PNG|*.png"
        saveFileDialog.Title = "Esporta l'immagine del foglio"
        saveFileDialog.InitialDirectory = cartellaImmagini
        ' The full-size page bitmap is saved, not the scaled preview.
        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            Using flusso As IO.Stream = saveFileDialog.OpenFile()
                imgFoglio.Save(flusso, Imaging.ImageFormat.Png)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Writes the sheet layout, not the picture, so it can be reopened and edited later.
    ''' </summary>
    Private Sub SalvaFoglioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaFoglioToolStripMenuItem.Click
        Dim saveFileDialog As New SaveFileDialog
        saveFileDialog.Filter = "Schemi fogli|*.csc"
        saveFileDialog.Title = "Salva lo schema di un foglio"
        saveFileDialog.InitialDirectory = cartellaArchivio
        saveFileDialog.ShowDialog()
        ' The dialog result is not checked; the file name alone decides whether SalvaDatiSuFile
        ' runs.
        If saveFileDialog.FileName > "" Then
            SalvaDatiSuFile(saveFileDialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes 16 lines in a fixed order: the sheet, three vertical singles, three horizontal
    ''' singles, three vertical repeated groups, three horizontal repeated groups, then three
    ''' rectangle groups. CaricaFileDatiFoglio reads them back by position, so both lists must
    ''' change together. The False argument overwrites an existing file.
    ''' </summary>
    Private Sub SalvaDatiSuFile(stringa As String)
        Dim fileScrivi As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(stringa, False)
        ' The first line holds the sheet fields, for example "794#1123#255,255,255".
        fileScrivi.WriteLine(StringaFoglio())
        fileScrivi.WriteLine(StringaLineaVerticaleSingola(lineaVerticaleSingola1))
        fileScrivi.WriteLine(StringaLineaVerticaleSingola(lineaVerticaleSingola2))
        fileScrivi.WriteLine(StringaLineaVerticaleSingola(lineaVerticaleSingola3))
        fileScrivi.WriteLine(StringaLineaOrizzontaleSingola(lineaOrizzontaleSingola1))
        fileScrivi.WriteLine(StringaLineaOrizzontaleSingola(lineaOrizzontaleSingola2))
        fileScrivi.WriteLine(StringaLineaOrizzontaleSingola(lineaOrizzontaleSingola3))
        fileScrivi.WriteLine(StringaLineeRipetute(lineeVerticaliRipetute1))
        fileScrivi.WriteLine(StringaLineeRipetute(lineeVerticaliRipetute2))
        fileScrivi.WriteLine(StringaLineeRipetute(lineeVerticaliRipetute3))
        fileScrivi.WriteLine(StringaLineeRipetute(lineeOrizzontaliRipetute1))
        fileScrivi.WriteLine(StringaLineeRipetute(lineeOrizzontaliRipetute2))
        fileScrivi.WriteLine(StringaLineeRipetute(lineeOrizzontaliRipetute3))
        fileScrivi.WriteLine(StringaRettangolo(rettangoli1))
        fileScrivi.WriteLine(StringaRettangolo(rettangoli2))
        fileScrivi.WriteLine(StringaRettangolo(rettangoli3))
        fileScrivi.Close()
    End Sub

    ''' <summary>
    ''' Produces width#height#colour, in the order CaricaParametriFoglio splits them back.
    ''' </summary>
    Private Function StringaFoglio() As String
        Dim stringaRitorno As String = larghezzaFoglio.ToString.Trim & "#"
        stringaRitorno &= altezzaFoglio.ToString.Trim & "#"
        stringaRitorno &= StringaColore(coloreFoglio)
        Return stringaRitorno
    End Function

    ''' <summary>
    ''' Six fields: state#margineSopra#margineSotto#margineSn#colour#spessore. There is no
    ''' margineDx, because a vertical single line uses only its left margin.
    ''' </summary>
    Private Function StringaLineaVerticaleSingola(lineaV As ClassLineaVerticale) As String
        Dim stringaLineaV As String = StringaAttiva(lineaV.attiva) & "#"
        stringaLineaV &= lineaV.margineSopra.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineSotto.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineSn.ToString.Trim & "#"
        stringaLineaV &= StringaColore(lineaV.colore) & "#"
        stringaLineaV &= lineaV.spessore.ToString.Trim
        Return stringaLineaV
    End Function

    ''' <summary>
    ''' Six fields: state#margineSopra#margineSn#margineDx#colour#spessore. There is no
    ''' margineSotto, which matches what DisegnaLineaOrizzontale uses.
    ''' </summary>
    Private Function StringaLineaOrizzontaleSingola(lineaV As ClassLineaOrizzontale) As String
        Dim stringaLineaV As String = StringaAttiva(lineaV.attiva) & "#"
        stringaLineaV &= lineaV.margineSopra.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineSn.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineDx.ToString.Trim & "#"
        stringaLineaV &= StringaColore(lineaV.colore) & "#"
        stringaLineaV &= lineaV.spessore.ToString.Trim
        Return stringaLineaV
    End Function

    ''' <summary>
    ''' Eight fields, the same for vertical and horizontal groups. Example:
    ''' "attiva#20#20#30#30#50#255,0,0#4" is an active red group with all four margins, spacing 50
    ''' and thickness 4.
    ''' </summary>
    Private Function StringaLineeRipetute(lineaV As ClasseLineeRipetute) As String
        Dim stringaLineaV As String = StringaAttiva(lineaV.attive) & "#"
        stringaLineaV &= lineaV.margineSopra.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineSotto.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineSn.ToString.Trim & "#"
        stringaLineaV &= lineaV.margineDx.ToString.Trim & "#"
        stringaLineaV &= lineaV.distanza.ToString.Trim & "#"
        stringaLineaV &= StringaColore(lineaV.colore) & "#"
        stringaLineaV &= lineaV.spessore.ToString.Trim
        Return stringaLineaV
    End Function

    ''' <summary>
    ''' Same layout and order as the repeated lines, but the last field is altezza, since rectangles
    ''' have no thickness.
    ''' </summary>
    Private Function StringaRettangolo(rettangolo As ClasseRettangoli) As String
        Dim stringaRitorno As String = StringaAttiva(rettangolo.attivi) & "#"
        stringaRitorno &= rettangolo.margineSopra.ToString.Trim & "#"
        stringaRitorno &= rettangolo.margineSotto.ToString.Trim & "#"
        stringaRitorno &= rettangolo.margineSn.ToString.Trim & "#"
        stringaRitorno &= rettangolo.margineDx.ToString.Trim & "#"
        stringaRitorno &= rettangolo.distanza.ToString.Trim & "#"
        stringaRitorno &= StringaColore(rettangolo.colore) & "#"
        stringaRitorno &= rettangolo.altezza.ToString.Trim
        Return stringaRitorno
    End Function

    ''' <summary>
    ''' The words written here must match what SeAttiva compares against on load.
    ''' </summary>
    Private Function StringaAttiva(attiva As Boolean) As String
        If attiva Then Return "attiva"
        Return "disattiva"
    End Function

    ''' <summary>
    ''' Only red, green and blue are written, so alpha is lost. ColoreDaStringa rebuilds every
    ''' colour as fully opaque.
    ''' </summary>
    Private Function StringaColore(colore As Color) As String
        Return CStr(colore.R) & "," & CStr(colore.G) & "," & CStr(colore.B)
    End Function

    ''' <summary>
    ''' Unlike saving, this loads only when the dialog returns OK.
    ''' </summary>
    Private Sub ApriFoglioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriFoglioToolStripMenuItem.Click
        Dim openFileDialog As New OpenFileDialog
        openFileDialog.Filter = "Schemi fogli|*.csc"
        openFileDialog.Title = "Apri lo schema di un foglio"
        openFileDialog.InitialDirectory = cartellaArchivio
        openFileDialog.Multiselect = False
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            CaricaFileDatiFoglio(openFileDialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Each line is handed to its parser by position, so the file must have the 16 lines in the
    ''' order SalvaDatiSuFile writes them. The controls are refreshed only after the reader is
    ''' closed.
    ''' </summary>
    Private Sub CaricaFileDatiFoglio(stringa As String)
        ' Using closes the reader even if a parser throws partway through the file.
        Using fileLeggi As New IO.StreamReader(stringa)
            ' Each parser writes straight into the shared objects. If one line fails to convert,
            ' the lines before it are already applied and AggiornaControlli is not reached.
            Dim testo As String = fileLeggi.ReadLine()
            CaricaParametriFoglio(testo)
            testo = fileLeggi.ReadLine()
            CaricaLineaVerticaleSingola(lineaVerticaleSingola1, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineaVerticaleSingola(lineaVerticaleSingola2, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineaVerticaleSingola(lineaVerticaleSingola3, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineaOrizzontaleSingola(lineaOrizzontaleSingola1, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineaOrizzontaleSingola(lineaOrizzontaleSingola2, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineaOrizzontaleSingola(lineaOrizzontaleSingola3, testo)

            testo = fileLeggi.ReadLine()
            CaricaLineeRipetute(lineeVerticaliRipetute1, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineeRipetute(lineeVerticaliRipetute2, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineeRipetute(lineeVerticaliRipetute3, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineeRipetute(lineeOrizzontaliRipetute1, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineeRipetute(lineeOrizzontaliRipetute2, testo)
            testo = fileLeggi.ReadLine()
            CaricaLineeRipetute(lineeOrizzontaliRipetute3, testo)

            testo = fileLeggi.ReadLine()
            CaricaRettangoli(rettangoli1, testo)
            testo = fileLeggi.ReadLine()
            CaricaRettangoli(rettangoli2, testo)
            testo = fileLeggi.ReadLine()
            CaricaRettangoli(rettangoli3, testo)
        End Using

        AggiornaControlli()
    End Sub

    ''' <summary>
    ''' Puts every loaded value back into its control, then redraws the page. The A4 button is
    ''' chosen when the sheet is 794 x 1123, the custom size otherwise.
    ''' </summary>
    Private Sub AggiornaControlli()
        ' The size boxes are filled before the radio buttons, so both show the loaded size.
        TextBoxDimW.Text = larghezzaFoglio.ToString.Trim
        TextBoxDimH.Text = altezzaFoglio.ToString.Trim
        ' Any size other than exactly 794 x 1123 counts as custom, even if it differs by one
        ' pixel.
        If larghezzaFoglio = 794 And altezzaFoglio = 1123 Then
            RadioButtonA4.Checked = True
        Else
            RadioButtonDimensioniPersonali.Checked = True
        End If
        ButtonColoreFoglio.BackColor = coloreFoglio

        ' Each call pairs one object with its own row of controls. The argument order must match
        ' the parameter order of the helper, since all the text boxes share one type and a swap
        ' would still compile.
        AggiornaLineaVerticale(lineaVerticaleSingola1, CB_LineaSingolaVerticale1, TextBoxMargineSopraVerticale1, TextBoxMargineSottoVerticale1, TextBoxMargineSinistraVerticale1, ButtonColoreVerticale1, HScrollBarVerticale1, LabelSpessoreVerticale1)
        AggiornaLineaVerticale(lineaVerticaleSingola2, CB_LineaSingolaVerticale2, TextBoxMargineSopraVerticale2, TextBoxMargineSottoVerticale2, TextBoxMargineSinistraVerticale2, ButtonColoreVerticale2, HScrollBarVerticale2, LabelSpessoreVerticale2)
        AggiornaLineaVerticale(lineaVerticaleSingola3, CB_LineaSingolaVerticale3, TextBoxMargineSopraVerticale3, TextBoxMargineSottoVerticale3, TextBoxMargineSinistraVerticale3, ButtonColoreVerticale3, HScrollBarVerticale3, LabelSpessoreVerticale3)
        AggiornaLineaOrizzontale(lineaOrizzontaleSingola1, CB_LineaSingolaOrizzontale1, TextBoxMargineSopraOrizzontale1, TextBoxMargineSnOrizzontale1, TextBoxMargineDxOrizzontale1, ButtonColoreOrizzontale1, HScrollBarOrizzontale1, LabelSpessoreOrizzontale1)
        AggiornaLineaOrizzontale(lineaOrizzontaleSingola2, CB_LineaSingolaOrizzontale2, TextBoxMargineSopraOrizzontale2, TextBoxMargineSnOrizzontale2, TextBoxMargineDxOrizzontale2, ButtonColoreOrizzontale2, HScrollBarOrizzontale2, LabelSpessoreOrizzontale2)
        AggiornaLineaOrizzontale(lineaOrizzontaleSingola3, CB_LineaSingolaOrizzontale3, TextBoxMargineSopraOrizzontale3, TextBoxMargineSnOrizzontale3, TextBoxMargineDxOrizzontale3, ButtonColoreOrizzontale3, HScrollBarOrizzontale3, LabelSpessoreOrizzontale3)
        AggiornaLineeRipetute(lineeVerticaliRipetute1, CB_AttivoVertRip1, TextBoxSopraVertRip1, TextBoxSottoVertRip1, TextBoxSnVertRip1, TextBoxDxVertRip1, TextBoxDistanzaVertRip1, BtnColoreVertRip1, HScrollBarSpessoreVertRip1, LabelSpessoreVertRip1)
        AggiornaLineeRipetute(lineeVerticaliRipetute2, CB_AttivoVertRip2, TextBoxSopraVertRip2, TextBoxSottoVertRip2, TextBoxSnVertRip2, TextBoxDxVertRip2, TextBoxDistanzaVertRip2, BtnColoreVertRip2, HScrollBarSpessoreVertRip2, LabelSpessoreVertRip2)
        AggiornaLineeRipetute(lineeVerticaliRipetute3, CB_AttivoVertRip3, TextBoxSopraVertRip3, TextBoxSottoVertRip3, TextBoxSnVertRip3, TextBoxDxVertRip3, TextBoxDistanzaVertRip3, BtnColoreVertRip3, HScrollBarSpessoreVertRip3, LabelSpessoreVertRip3)
        AggiornaLineeRipetute(lineeOrizzontaliRipetute1, CB_AttivoOrRip1, TextBoxSopraOrRip1, TextBoxSottoOrRip1, TextBoxSnOrRip1, TextBoxDxOrRip1, TextBoxDistanzaOrRip1, BtnColoreOrRip1, HScrollBarSpessoreOrRip1, LabelSpessoreOrRip1)
        AggiornaLineeRipetute(lineeOrizzontaliRipetute2, CB_AttivoOrRip2, TextBoxSopraOrRip2, TextBoxSottoOrRip2, TextBoxSnOrRip2, TextBoxDxOrRip2, TextBoxDistanzaOrRip2, BtnColoreOrRip2, HScrollBarSpessoreOrRip2, LabelSpessoreOrRip2)
        AggiornaLineeRipetute(lineeOrizzontaliRipetute3, CB_AttivoOrRip3, TextBoxSopraOrRip3, TextBoxSottoOrRip3, TextBoxSnOrRip3, TextBoxDxOrRip3, TextBoxDistanzaOrRip3, BtnColoreOrRip3, HScrollBarSpessoreOrRip3, LabelSpessoreOrRip3)
        AggiornaRettangoli(rettangoli1, CheckBoxRettangoliAttivi1, TextBoxSopraRettangoli1, TextBoxSottoRettangoli1, TextBoxSnRettangoli1, TextBoxDxRettangoli1, TextBoxDistanzaRettangoli1, ButtonColoreRettangoli1, TextBoxAltezzaRettangoli1)
        AggiornaRettangoli(rettangoli2, CheckBoxRettangoliAttivi2, TextBoxSopraRettangoli2, TextBoxSottoRettangoli2, TextBoxSnRettangoli2, TextBoxDxRettangoli2, TextBoxDistanzaRettangoli2, ButtonColoreRettangoli2, TextBoxAltezzaRettangoli2)
        AggiornaRettangoli(rettangoli3, CheckBoxRettangoliAttivi3, TextBoxSopraRettangoli3, TextBoxSottoRettangoli3, TextBoxSnRettangoli3, TextBoxDxRettangoli3, TextBoxDistanzaRettangoli3, ButtonColoreRettangoli3, TextBoxAltezzaRettangoli3)
        ' Redrawing last means the page reflects every value just written to the controls.
        CreaPagina()
    End Sub

    ''' <summary>
    ''' Copies a single vertical line into its checkbox, three margin boxes, colour button and
    ''' thickness bar.
    ''' </summary>
    Private Sub AggiornaLineaVerticale(lineaV As ClassLineaVerticale, attiva As CheckBox, sopra As TextBox, sotto As TextBox, sn As TextBox, colore As Button, spessore As HScrollBar, etichetta As Label)
        attiva.Checked = lineaV.attiva
        sopra.Text = lineaV.margineSopra.ToString.Trim
        sotto.Text = lineaV.margineSotto.ToString.Trim
        sn.Text = lineaV.margineSn.ToString.Trim
        colore.BackColor = lineaV.colore
        AggiornaSpessore(spessore, etichetta, lineaV.spessore)
    End Sub

    ''' <summary>
    ''' The horizontal version takes a right margin box instead of a lower one, matching the fields
    ''' this kind of line keeps.
    ''' </summary>
    Private Sub AggiornaLineaOrizzontale(lineaV As ClassLineaOrizzontale, attiva As CheckBox, sopra As TextBox, sn As TextBox, dx As TextBox, colore As Button, spessore As HScrollBar, etichetta As Label)
        attiva.Checked = lineaV.attiva
        sopra.Text = lineaV.margineSopra.ToString.Trim
        sn.Text = lineaV.margineSn.ToString.Trim
        dx.Text = lineaV.margineDx.ToString.Trim
        colore.BackColor = lineaV.colore
        AggiornaSpessore(spessore, etichetta, lineaV.spessore)
    End Sub

    ''' <summary>
    ''' Fills all ten controls of a repeated group, including the spacing box that the Enter
    ''' handlers read back.
    ''' </summary>
    Private Sub AggiornaLineeRipetute(lineaV As ClasseLineeRipetute, attive As CheckBox, sopra As TextBox, sotto As TextBox, sn As TextBox, dx As TextBox, distanza As TextBox, colore As Button, spessore As HScrollBar, etichetta As Label)
        attive.Checked = lineaV.attive
        sopra.Text = lineaV.margineSopra.ToString.Trim
        sotto.Text = lineaV.margineSotto.ToString.Trim
        sn.Text = lineaV.margineSn.ToString.Trim
        dx.Text = lineaV.margineDx.ToString.Trim
        distanza.Text = lineaV.distanza.ToString.Trim
        colore.BackColor = lineaV.colore
        AggiornaSpessore(spessore, etichetta, lineaV.spessore)
    End Sub

    ''' <summary>
    ''' Rectangle groups have a height box in place of the thickness bar and label.
    ''' </summary>
    Private Sub AggiornaRettangoli(rettangolo As ClasseRettangoli, attivi As CheckBox, sopra As TextBox, sotto As TextBox, sn As TextBox, dx As TextBox, distanza As TextBox, colore As Button, altezza As TextBox)
        attivi.Checked = rettangolo.attivi
        sopra.Text = rettangolo.margineSopra.ToString.Trim
        sotto.Text = rettangolo.margineSotto.ToString.Trim
        sn.Text = rettangolo.margineSn.ToString.Trim
        dx.Text = rettangolo.margineDx.ToString.Trim
        distanza.Text = rettangolo.distanza.ToString.Trim
        colore.BackColor = rettangolo.colore
        altezza.Text = rettangolo.altezza.ToString.Trim
    End Sub

    ''' <summary>
    ''' Setting Value must respect the scroll bar's Minimum and Maximum, or the scroll bar throws.
    ''' Setting it from code does not raise Scroll, so the label is updated here instead.
    ''' </summary>
    Private Sub AggiornaSpessore(spessore As HScrollBar, etichetta As Label, valore As Integer)
        spessore.Value = valore
        etichetta.Text = "spessore " & valore.ToString.Trim
    End Sub

    ''' <summary>
    ''' Splits "794#1123#255,255,255" into three fields. The colour field keeps its commas, because
    ''' only '#' separates fields.
    ''' </summary>
    Private Sub CaricaParametriFoglio(stringa As String)
        Dim ele() As String = stringa.Split(New Char() {"#"c})
        larghezzaFoglio = CInt(ele(0))
        altezzaFoglio = CInt(ele(1))
        coloreFoglio = ColoreDaStringa(ele(2))
    End Sub

    ''' <summary>
    ''' Field positions must match StringaLineaVerticaleSingola exactly; a reordered file would put
    ''' values into the wrong margins.
    ''' </summary>
    Private Sub CaricaLineaVerticaleSingola(lineaV As ClassLineaVerticale, stringa As String)
        Dim ele() As String = stringa.Split(New Char() {"#"c})
        lineaV.attiva = SeAttiva(ele(0))
        lineaV.margineSopra = CInt(ele(1))
        lineaV.margineSotto = CInt(ele(2))
        lineaV.margineSn = CInt(ele(3))
        lineaV.colore = ColoreDaStringa(ele(4))
        lineaV.spessore = CInt(ele(5))
    End Sub

    ''' <summary>
    ''' Positions follow StringaLineaOrizzontaleSingola: margineSopra, margineSn, margineDx.
    ''' </summary>
    Private Sub CaricaLineaOrizzontaleSingola(lineaV As ClassLineaOrizzontale, stringa As String)
        Dim ele() As String = stringa.Split(New Char() {"#"c})
        lineaV.attiva = SeAttiva(ele(0))
        lineaV.margineSopra = CInt(ele(1))
        lineaV.margineSn = CInt(ele(2))
        lineaV.margineDx = CInt(ele(3))
        lineaV.colore = ColoreDaStringa(ele(4))
        lineaV.spessore = CInt(ele(5))
    End Sub

    ''' <summary>
    ''' Eight positions, matching StringaLineeRipetute. The spacing read here does not pass through
    ''' the floor of 10 that the Enter handlers apply.
    ''' </summary>
    Private Sub CaricaLineeRipetute(lineaV As ClasseLineeRipetute, stringa As String)
        Dim ele() As String = stringa.Split(New Char() {"#"c})
        lineaV.attive = SeAttiva(ele(0))
        lineaV.margineSopra = CInt(ele(1))
        lineaV.margineSotto = CInt(ele(2))
        lineaV.margineSn = CInt(ele(3))
        lineaV.margineDx = CInt(ele(4))
        lineaV.distanza = CInt(ele(5))
        lineaV.colore = ColoreDaStringa(ele(6))
        lineaV.spessore = CInt(ele(7))
    End Sub

    ''' <summary>
    ''' Same positions as CaricaLineeRipetute, except that index 7 is altezza.
    ''' </summary>
    Private Sub CaricaRettangoli(rettangolo As ClasseRettangoli, stringa As String)
        Dim ele() As String = stringa.Split(New Char() {"#"c})
        rettangolo.attivi = SeAttiva(ele(0))
        rettangolo.margineSopra = CInt(ele(1))
        rettangolo.margineSotto = CInt(ele(2))
        rettangolo.margineSn = CInt(ele(3))
        rettangolo.margineDx = CInt(ele(4))
        rettangolo.distanza = CInt(ele(5))
        rettangolo.colore = ColoreDaStringa(ele(6))
        rettangolo.altezza = CInt(ele(7))
    End Sub

    ''' <summary>
    ''' Parses "R,G,B" into an opaque colour. For example, "255,0,0" gives red with alpha 255.
    ''' </summary>
    Private Function ColoreDaStringa(stringa As String) As Color
        Dim ele() As String = stringa.Split(New Char() {","c})
        Return Color.FromArgb(CInt(ele(0)), CInt(ele(1)), CInt(ele(2)))
    End Function

    ''' <summary>
    ''' Only the exact word "attiva" gives True; "disattiva" and any other text give False.
    ''' </summary>
    Private Function SeAttiva(stringa As String) As Boolean
        Return stringa = "attiva"
    End Function

#End Region

End Class
