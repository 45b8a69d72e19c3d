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

    ''' <summary>Calls one of Form1's private members by name.</summary>
    Public Function Chiama(nome As String, ParamArray argomenti() As Object) As Object
        Return GetType(Form1).GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Form, argomenti)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        File.WriteAllText(FileDefault, originale)
    End Sub

End Class
