' Partial designer form class holding the state of a sheet image (bitmap, resolution, pixel size,
' colour), small nested data classes that describe drawable lines and rectangle rows by margins,
' colour, thickness and an on/off flag, and the menu fields of the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private imgFoglio As Bitmap 'immagine del foglio (facsimile)
    Private risoluzioneImmagine As Single 'risoluzione dell'immagine del foglio
    Private larghezzaFoglio As Integer  'dimensioni effettive dell'immagine del foglio
    Private altezzaFoglio As Integer    'dimensioni effettive dell'immagine del foglio
    Private coloreFoglio As Color       'colore del foglio

    'CLASSI OGGETTI VISUALI CURVE/RETTE
    Public Class ClassLineaVerticale
        Public attiva As Boolean
        ''' <summary>
        ''' Only top, bottom and left margins are kept here, with no right margin.
        ''' </summary>
        Public margineSopra, margineSotto, margineSn As Integer
        Public colore As Color
        Public spessore As Integer
    End Class

    Public Class ClassLineaOrizzontale
        Public attiva As Boolean
        ''' <summary>
        ''' Only top, left and right margins are kept here, with no bottom margin.
        ''' </summary>
        Public margineSopra, margineSn, margineDx As Integer
        Public colore As Color
        Public spessore As Integer
    End Class

    Public Class ClasseLineeRipetute
        Public attive As Boolean
        ''' <summary>
        ''' Unlike the single lines, this class keeps all four margins plus a distanza value.
        ''' </summary>
        Public margineSopra, margineSotto, margineSn, margineDx, distanza As Integer
        Public colore As Color
        Public spessore As Integer
    End Class

    Public Class ClasseRettangoli
        Public attivi As Boolean
        Public margineSopra, margineSotto, margineSn, margineDx, distanza As Integer
        Public colore As Color
        ''' <summary>
        ''' Rectangles carry altezza where the line classes carry spessore.
        ''' </summary>
        Public altezza As Integer
    End Class

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets these menu fields be bound to handlers through Handles clauses.
    ''' </summary>
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents EsportaImmagineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuovoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator

End Class
