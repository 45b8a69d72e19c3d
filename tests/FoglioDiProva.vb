Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as the program does, on a default.csc written by the test; Dispose closes the form
''' and puts the shipped default.csc back.
''' </summary>
Friend NotInheritable Class FoglioDiProva
    Implements IDisposable

    Public Shared ReadOnly CartellaProgramma As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    Public Shared ReadOnly FileDefault As String = Path.Combine(CartellaProgramma, "Archivio", "default.csc")
    Public ReadOnly Form As Form1
    Private ReadOnly originale As String = File.ReadAllText(FileDefault)

    ''' <summary>
    ''' A sheet of 16 records in the .csc format: a white A4 page with every group inactive.
    ''' </summary>
    Public Shared Function SchedaVuota() As String()
        Dim righe(15) As String
        righe(0) = "794#1123#255,255,255"
        For i As Integer = 1 To 6
            righe(i) = "disattiva#0#0#0#0,0,0#1"
        Next
        For i As Integer = 7 To 12
            righe(i) = "disattiva#0#0#0#0#10#0,0,0#1"
        Next
        For i As Integer = 13 To 15
            righe(i) = "disattiva#0#0#0#0#10#0,0,0#10"
        Next
        Return righe
    End Function

    ''' <summary>Starts the form; with righe Nothing, on the default.csc that is there.</summary>
    Public Sub New(righe As String())
        If righe IsNot Nothing Then File.WriteAllLines(FileDefault, righe)
        Form = New Form1
        Form.Show()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Public ReadOnly Property Immagine As Bitmap
        Get
            Return CType(Form.PictureBox1.Image, Bitmap)
        End Get
    End Property

    ''' <summary>The page colour at a point, as an ARGB number.</summary>
    Public Function Pixel(x As Integer, y As Integer) As Integer
        Return Immagine.GetPixel(x, y).ToArgb
    End Function

    ''' <summary>Raises a protected event method (OnKeyUp, OnKeyPress, OnScroll) on a control.</summary>
    Public Shared Sub Solleva(controllo As Control, metodo As String, argomenti As EventArgs)
        controllo.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controllo, {argomenti})
    End Sub

    ''' <summary>Types a value into a box and presses Enter in it.</summary>
    Public Shared Sub Scrivi(casella As TextBox, testo As String)
        casella.Text = testo
        Solleva(casella, "OnKeyUp", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Moves a thickness scroll bar as the user does.</summary>
    Public Shared Sub Scorri(barra As HScrollBar, valore As Integer)
        barra.Value = valore
        Solleva(barra, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, valore))
    End Sub

    ''' <summary>How many pixels of row y, or of column x, have the colour.</summary>
    Public Function ContaRiga(y As Integer, colore As Color) As Integer
        Return Enumerable.Range(0, Immagine.Width).Count(Function(x) Immagine.GetPixel(x, y).ToArgb = colore.ToArgb)
    End Function

    Public Function ContaColonna(x As Integer, colore As Color) As Integer
        Return Enumerable.Range(0, Immagine.Height).Count(Function(y) Immagine.GetPixel(x, y).ToArgb = colore.ToArgb)
    End Function

    ''' <summary>
    ''' Runs apri, which opens a modal window, and hands that window to risposta once it shows;
    ''' risposta must close it.
    ''' </summary>
    Public Sub RispondiAlDialogo(apri As Action, risposta As Action(Of Form))
        Using orologio As New Timer With {.Interval = 100}
            AddHandler orologio.Tick,
                Sub()
                    For Each aperta As Form In Application.OpenForms
                        If aperta IsNot Form And aperta.Visible Then
                            orologio.Stop()
                            risposta(aperta)
                            Exit For
                        End If
                    Next
                End Sub
            orologio.Start()
            apri()
        End Using
    End Sub

    ''' <summary>
    ''' Shows the button's tab, clicks the button and picks colore in the ColorDialog it opens,
    ''' then presses OK, or closes the dialog (Cancel) when conferma is False.
    ''' </summary>
    Public Sub ScegliColore(pulsante As Button, colore As Color, Optional conferma As Boolean = True)
        If TypeOf pulsante.Parent.Parent Is TabPage Then Form.TabControl1.SelectedTab = CType(pulsante.Parent.Parent, TabPage)
        RispondiAlDialogo(AddressOf pulsante.PerformClick,
            Sub(dialogo)
                For Each campo As FieldInfo In dialogo.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                    Dim valore As Object = campo.GetValue(dialogo)
                    If TypeOf valore Is ColorDialog Then CType(valore, ColorDialog).Color = colore
                Next
                If conferma Then
                    dialogo.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                Else
                    dialogo.Close()
                End If
            End Sub)
    End Sub

    ''' <summary>
    ''' Clicks a menu item that opens a file dialog, types nomeFile and presses pulsante ("Save" or
    ''' "Open"), or closes the dialog (Cancel) when nomeFile is Nothing. Returns the name of the
    ''' folder the dialog opened on.
    ''' </summary>
    Public Function RispondiAlFile(voce As ToolStripMenuItem, nomeFile As String, Optional pulsante As String = Nothing) As String
        Dim cartella As String = Nothing
        RispondiAlDialogo(AddressOf voce.PerformClick,
            Sub(dialogo)
                cartella = dialogo.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType().Name = "DirComboBox").Text
                If nomeFile Is Nothing Then
                    dialogo.Close()
                Else
                    dialogo.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = nomeFile
                    dialogo.Controls.OfType(Of Button)().First(Function(b) b.Text = pulsante).PerformClick()
                End If
            End Sub)
        Return cartella
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        File.WriteAllText(FileDefault, originale)
    End Sub

End Class
