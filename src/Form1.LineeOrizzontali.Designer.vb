Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonColoreVerticale2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CB_LineaSingolaVerticale2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxMargineSopraVerticale2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineSottoVerticale2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineSinistraVerticale2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSpessoreOrizzontale3 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents HScrollBarOrizzontale3 As System.Windows.Forms.HScrollBar
    Friend WithEvents ButtonColoreOrizzontale3 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CB_LineaSingolaOrizzontale3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxMargineSopraOrizzontale3 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineSnOrizzontale3 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineDxOrizzontale3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSpessoreOrizzontale2 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents HScrollBarOrizzontale2 As System.Windows.Forms.HScrollBar
    Friend WithEvents ButtonColoreOrizzontale2 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CB_LineaSingolaOrizzontale2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxMargineSopraOrizzontale2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineSnOrizzontale2 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineDxOrizzontale2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSpessoreOrizzontale1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HScrollBarOrizzontale1 As System.Windows.Forms.HScrollBar
    Friend WithEvents ButtonColoreOrizzontale1 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CB_LineaSingolaOrizzontale1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxMargineSopraOrizzontale1 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineSnOrizzontale1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMargineDxOrizzontale1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label

End Class
