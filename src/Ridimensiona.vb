''' <summary>
''' Records the form's size and the bounds of every control in it, nested ones included, and on
''' each resize gives every recorded control its recorded bounds scaled by the form's current size
''' over the recorded one. Until TrovaControlli has run, RidimensionaControlli changes nothing.
''' </summary>
Public Class Ridimensiona

    Private larghezzaIniziale As Integer
    Private altezzaIniziale As Integer
    Private ReadOnly controlliIniziali As New Dictionary(Of Control, Rectangle)

    Public Sub TrovaControlli(form As Control)
        larghezzaIniziale = form.Width
        altezzaIniziale = form.Height
        RegistraControlli(form)
    End Sub

    Private Sub RegistraControlli(contenitore As Control)
        For Each controllo As Control In contenitore.Controls
            controlliIniziali(controllo) = controllo.Bounds
            RegistraControlli(controllo)
        Next
    End Sub

    Public Sub RidimensionaControlli(form As Control)
        Dim scalaX As Double = form.Width / larghezzaIniziale
        Dim scalaY As Double = form.Height / altezzaIniziale
        For Each voce As KeyValuePair(Of Control, Rectangle) In controlliIniziali
            Dim r As Rectangle = voce.Value
            voce.Key.SetBounds(CInt(r.X * scalaX), CInt(r.Y * scalaY), CInt(r.Width * scalaX), CInt(r.Height * scalaY))
        Next
    End Sub

End Class
