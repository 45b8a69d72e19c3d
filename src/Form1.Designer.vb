Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelDimensioni = New System.Windows.Forms.Panel()
        Me.TextBoxDimH = New System.Windows.Forms.TextBox()
        Me.TextBoxDimW = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButtonDimensioniPersonali = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA4 = New System.Windows.Forms.RadioButton()
        Me.PanelFoglio = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelSpessoreVerticale1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HScrollBarVerticale1 = New System.Windows.Forms.HScrollBar()
        Me.ButtonColoreVerticale1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_LineaSingolaVerticale1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxMargineSopraVerticale1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSottoVerticale1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSinistraVerticale1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ApriFoglioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaFoglioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EsportaImmagineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelSpessoreVerticale3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.HScrollBarVerticale3 = New System.Windows.Forms.HScrollBar()
        Me.ButtonColoreVerticale3 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CB_LineaSingolaVerticale3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxMargineSopraVerticale3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSottoVerticale3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSinistraVerticale3 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelSpessoreVerticale2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HScrollBarVerticale2 = New System.Windows.Forms.HScrollBar()
        Me.ButtonColoreVerticale2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CB_LineaSingolaVerticale2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxMargineSopraVerticale2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSottoVerticale2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSinistraVerticale2 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LabelSpessoreOrizzontale3 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.HScrollBarOrizzontale3 = New System.Windows.Forms.HScrollBar()
        Me.ButtonColoreOrizzontale3 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CB_LineaSingolaOrizzontale3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxMargineSopraOrizzontale3 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSnOrizzontale3 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBoxMargineDxOrizzontale3 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LabelSpessoreOrizzontale2 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.HScrollBarOrizzontale2 = New System.Windows.Forms.HScrollBar()
        Me.ButtonColoreOrizzontale2 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CB_LineaSingolaOrizzontale2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxMargineSopraOrizzontale2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSnOrizzontale2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBoxMargineDxOrizzontale2 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelSpessoreOrizzontale1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HScrollBarOrizzontale1 = New System.Windows.Forms.HScrollBar()
        Me.ButtonColoreOrizzontale1 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CB_LineaSingolaOrizzontale1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxMargineSopraOrizzontale1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxMargineSnOrizzontale1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBoxMargineDxOrizzontale1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBoxDxVertRip3 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaVertRip3 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.LabelSpessoreVertRip3 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.HScrollBarSpessoreVertRip3 = New System.Windows.Forms.HScrollBar()
        Me.BtnColoreVertRip3 = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CB_AttivoVertRip3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSopraVertRip3 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBoxSottoVertRip3 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBoxSnVertRip3 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBoxDxVertRip2 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaVertRip2 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LabelSpessoreVertRip2 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.HScrollBarSpessoreVertRip2 = New System.Windows.Forms.HScrollBar()
        Me.BtnColoreVertRip2 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CB_AttivoVertRip2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSopraVertRip2 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBoxSottoVertRip2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBoxSnVertRip2 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBoxDxVertRip1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaVertRip1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LabelSpessoreVertRip1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.HScrollBarSpessoreVertRip1 = New System.Windows.Forms.HScrollBar()
        Me.BtnColoreVertRip1 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.CB_AttivoVertRip1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSopraVertRip1 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBoxSottoVertRip1 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBoxSnVertRip1 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxSottoOrRip3 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaOrRip3 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.LabelSpessoreOrRip3 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.HScrollBarSpessoreOrRip3 = New System.Windows.Forms.HScrollBar()
        Me.BtnColoreOrRip3 = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.CB_AttivoOrRip3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSnOrRip3 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBoxDxOrRip3 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBoxSopraOrRip3 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBoxSottoOrRip2 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaOrRip2 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.LabelSpessoreOrRip2 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.HScrollBarSpessoreOrRip2 = New System.Windows.Forms.HScrollBar()
        Me.BtnColoreOrRip2 = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.CB_AttivoOrRip2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSnOrRip2 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBoxDxOrRip2 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBoxSopraOrRip2 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxSottoOrRip1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaOrRip1 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LabelSpessoreOrRip1 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.HScrollBarSpessoreOrRip1 = New System.Windows.Forms.HScrollBar()
        Me.BtnColoreOrRip1 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CB_AttivoOrRip1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSnOrRip1 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBoxDxOrRip1 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBoxSopraOrRip1 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAltezzaRettangoli3 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBoxSottoRettangoli3 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaRettangoli3 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.ButtonColoreRettangoli3 = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.CheckBoxRettangoliAttivi3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSnRettangoli3 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBoxDxRettangoli3 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBoxSopraRettangoli3 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAltezzaRettangoli2 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBoxSottoRettangoli2 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaRettangoli2 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.ButtonColoreRettangoli2 = New System.Windows.Forms.Button()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.CheckBoxRettangoliAttivi2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSnRettangoli2 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TextBoxDxRettangoli2 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBoxSopraRettangoli2 = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAltezzaRettangoli1 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBoxSottoRettangoli1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDistanzaRettangoli1 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ButtonColoreRettangoli1 = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.CheckBoxRettangoliAttivi1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxSnRettangoli1 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBoxDxRettangoli1 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBoxSopraRettangoli1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonColoreFoglio = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PanelDimensioni.SuspendLayout()
        Me.PanelFoglio.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(358, 457)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.PanelDimensioni)
        Me.GroupBox1.Controls.Add(Me.RadioButtonDimensioniPersonali)
        Me.GroupBox1.Controls.Add(Me.RadioButtonA4)
        Me.GroupBox1.Location = New System.Drawing.Point(451, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(561, 60)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dimensioni immagine"
        'PanelDimensioni
        Me.PanelDimensioni.Controls.Add(Me.TextBoxDimH)
        Me.PanelDimensioni.Controls.Add(Me.TextBoxDimW)
        Me.PanelDimensioni.Controls.Add(Me.Label2)
        Me.PanelDimensioni.Controls.Add(Me.Label1)
        Me.PanelDimensioni.Location = New System.Drawing.Point(247, 15)
        Me.PanelDimensioni.Name = "PanelDimensioni"
        Me.PanelDimensioni.Size = New System.Drawing.Size(308, 39)
        Me.PanelDimensioni.TabIndex = 2
        Me.PanelDimensioni.Visible = False
        'TextBoxDimH
        Me.TextBoxDimH.Location = New System.Drawing.Point(167, 9)
        Me.TextBoxDimH.MaxLength = 4
        Me.TextBoxDimH.Name = "TextBoxDimH"
        Me.TextBoxDimH.Size = New System.Drawing.Size(69, 27)
        Me.TextBoxDimH.TabIndex = 3
        'TextBoxDimW
        Me.TextBoxDimW.Location = New System.Drawing.Point(37, 10)
        Me.TextBoxDimW.MaxLength = 4
        Me.TextBoxDimW.Name = "TextBoxDimW"
        Me.TextBoxDimW.Size = New System.Drawing.Size(69, 27)
        Me.TextBoxDimW.TabIndex = 2
        'Label2
        Me.Label2.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(131, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "alt"
        'Label1
        Me.Label1.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "larg"
        'RadioButtonDimensioniPersonali
        Me.RadioButtonDimensioniPersonali.AutoSize = True
        Me.RadioButtonDimensioniPersonali.Location = New System.Drawing.Point(117, 24)
        Me.RadioButtonDimensioniPersonali.Name = "RadioButtonDimensioniPersonali"
        Me.RadioButtonDimensioniPersonali.Size = New System.Drawing.Size(108, 22)
        Me.RadioButtonDimensioniPersonali.TabIndex = 1
        Me.RadioButtonDimensioniPersonali.Text = "Personali"
        Me.RadioButtonDimensioniPersonali.UseVisualStyleBackColor = True
        'RadioButtonA4
        Me.RadioButtonA4.AutoSize = True
        Me.RadioButtonA4.Checked = True
        Me.RadioButtonA4.Location = New System.Drawing.Point(20, 24)
        Me.RadioButtonA4.Name = "RadioButtonA4"
        Me.RadioButtonA4.Size = New System.Drawing.Size(54, 22)
        Me.RadioButtonA4.TabIndex = 0
        Me.RadioButtonA4.TabStop = True
        Me.RadioButtonA4.Text = "A4"
        Me.RadioButtonA4.UseVisualStyleBackColor = True
        'PanelFoglio
        Me.PanelFoglio.Controls.Add(Me.PictureBox1)
        Me.PanelFoglio.Location = New System.Drawing.Point(12, 48)
        Me.PanelFoglio.Name = "PanelFoglio"
        Me.PanelFoglio.Size = New System.Drawing.Size(413, 690)
        Me.PanelFoglio.TabIndex = 2
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.LabelSpessoreVerticale1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.HScrollBarVerticale1)
        Me.GroupBox2.Controls.Add(Me.ButtonColoreVerticale1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CB_LineaSingolaVerticale1)
        Me.GroupBox2.Controls.Add(Me.TextBoxMargineSopraVerticale1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBoxMargineSottoVerticale1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBoxMargineSinistraVerticale1)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(557, 125)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Linea singola verticale 1"
        'LabelSpessoreVerticale1
        Me.LabelSpessoreVerticale1.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreVerticale1.Location = New System.Drawing.Point(254, 33)
        Me.LabelSpessoreVerticale1.Name = "LabelSpessoreVerticale1"
        Me.LabelSpessoreVerticale1.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreVerticale1.TabIndex = 15
        Me.LabelSpessoreVerticale1.Text = "spessore =1"
        Me.LabelSpessoreVerticale1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label8
        Me.Label8.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(120, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "colore"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarVerticale1
        Me.HScrollBarVerticale1.LargeChange = 1
        Me.HScrollBarVerticale1.Location = New System.Drawing.Point(372, 26)
        Me.HScrollBarVerticale1.Maximum = 20
        Me.HScrollBarVerticale1.Minimum = 1
        Me.HScrollBarVerticale1.Name = "HScrollBarVerticale1"
        Me.HScrollBarVerticale1.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarVerticale1.TabIndex = 13
        Me.HScrollBarVerticale1.Value = 1
        'ButtonColoreVerticale1
        Me.ButtonColoreVerticale1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreVerticale1.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreVerticale1.Name = "ButtonColoreVerticale1"
        Me.ButtonColoreVerticale1.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreVerticale1.TabIndex = 12
        Me.ButtonColoreVerticale1.UseVisualStyleBackColor = True
        'Label7
        Me.Label7.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 20)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "margini"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_LineaSingolaVerticale1
        Me.CB_LineaSingolaVerticale1.AutoSize = True
        Me.CB_LineaSingolaVerticale1.Checked = True
        Me.CB_LineaSingolaVerticale1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_LineaSingolaVerticale1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_LineaSingolaVerticale1.Location = New System.Drawing.Point(19, 31)
        Me.CB_LineaSingolaVerticale1.Name = "CB_LineaSingolaVerticale1"
        Me.CB_LineaSingolaVerticale1.Size = New System.Drawing.Size(83, 22)
        Me.CB_LineaSingolaVerticale1.TabIndex = 10
        Me.CB_LineaSingolaVerticale1.Text = "Attiva"
        Me.CB_LineaSingolaVerticale1.UseVisualStyleBackColor = True
        'TextBoxMargineSopraVerticale1
        Me.TextBoxMargineSopraVerticale1.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxMargineSopraVerticale1.MaxLength = 4
        Me.TextBoxMargineSopraVerticale1.Name = "TextBoxMargineSopraVerticale1"
        Me.TextBoxMargineSopraVerticale1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSopraVerticale1.TabIndex = 2
        'Label3
        Me.Label3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(203, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "sotto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSottoVerticale1
        Me.TextBoxMargineSottoVerticale1.Location = New System.Drawing.Point(266, 81)
        Me.TextBoxMargineSottoVerticale1.MaxLength = 4
        Me.TextBoxMargineSottoVerticale1.Name = "TextBoxMargineSottoVerticale1"
        Me.TextBoxMargineSottoVerticale1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSottoVerticale1.TabIndex = 3
        'Label4
        Me.Label4.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(84, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "sopra"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label6
        Me.Label6.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(322, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "sn"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSinistraVerticale1
        Me.TextBoxMargineSinistraVerticale1.Location = New System.Drawing.Point(372, 81)
        Me.TextBoxMargineSinistraVerticale1.MaxLength = 4
        Me.TextBoxMargineSinistraVerticale1.Name = "TextBoxMargineSinistraVerticale1"
        Me.TextBoxMargineSinistraVerticale1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSinistraVerticale1.TabIndex = 7
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.InformazioniToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 33)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovoToolStripMenuItem1, Me.ToolStripSeparator2, Me.ApriFoglioToolStripMenuItem, Me.SalvaFoglioToolStripMenuItem, Me.ToolStripSeparator1, Me.EsportaImmagineToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(54, 29)
        Me.FileToolStripMenuItem.Text = "File"
        'NuovoToolStripMenuItem1
        Me.NuovoToolStripMenuItem1.Name = "NuovoToolStripMenuItem1"
        Me.NuovoToolStripMenuItem1.Size = New System.Drawing.Size(258, 34)
        Me.NuovoToolStripMenuItem1.Text = "Nuovo"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(255, 6)
        'ApriFoglioToolStripMenuItem
        Me.ApriFoglioToolStripMenuItem.Name = "ApriFoglioToolStripMenuItem"
        Me.ApriFoglioToolStripMenuItem.Size = New System.Drawing.Size(258, 34)
        Me.ApriFoglioToolStripMenuItem.Text = "Apri foglio"
        'SalvaFoglioToolStripMenuItem
        Me.SalvaFoglioToolStripMenuItem.Name = "SalvaFoglioToolStripMenuItem"
        Me.SalvaFoglioToolStripMenuItem.Size = New System.Drawing.Size(258, 34)
        Me.SalvaFoglioToolStripMenuItem.Text = "Salva foglio"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(255, 6)
        'EsportaImmagineToolStripMenuItem
        Me.EsportaImmagineToolStripMenuItem.Name = "EsportaImmagineToolStripMenuItem"
        Me.EsportaImmagineToolStripMenuItem.Size = New System.Drawing.Size(258, 34)
        Me.EsportaImmagineToolStripMenuItem.Text = "Esporta immagine"
        'InformazioniToolStripMenuItem
        Me.InformazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        Me.InformazioniToolStripMenuItem.Size = New System.Drawing.Size(128, 29)
        Me.InformazioniToolStripMenuItem.Text = "Informazioni"
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(161, 34)
        Me.AboutToolStripMenuItem.Text = "about"
        'EsciToolStripMenuItem
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(57, 29)
        Me.EsciToolStripMenuItem.Text = "Esci"
        'Label5
        Me.Label5.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(448, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(537, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Esprimere tutte le misure in pixel"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(431, 182)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(581, 574)
        Me.TabControl1.TabIndex = 6
        'TabPage1
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(573, 543)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Linee singole verticali"
        Me.TabPage1.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.LabelSpessoreVerticale3)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.HScrollBarVerticale3)
        Me.GroupBox4.Controls.Add(Me.ButtonColoreVerticale3)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.CB_LineaSingolaVerticale3)
        Me.GroupBox4.Controls.Add(Me.TextBoxMargineSopraVerticale3)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TextBoxMargineSottoVerticale3)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.TextBoxMargineSinistraVerticale3)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(10, 347)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(557, 125)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Linea singola verticale 1"
        'LabelSpessoreVerticale3
        Me.LabelSpessoreVerticale3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreVerticale3.Location = New System.Drawing.Point(254, 33)
        Me.LabelSpessoreVerticale3.Name = "LabelSpessoreVerticale3"
        Me.LabelSpessoreVerticale3.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreVerticale3.TabIndex = 15
        Me.LabelSpessoreVerticale3.Text = "spessore =1"
        Me.LabelSpessoreVerticale3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label17
        Me.Label17.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(120, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 20)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "colore"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarVerticale3
        Me.HScrollBarVerticale3.LargeChange = 1
        Me.HScrollBarVerticale3.Location = New System.Drawing.Point(372, 26)
        Me.HScrollBarVerticale3.Maximum = 20
        Me.HScrollBarVerticale3.Minimum = 1
        Me.HScrollBarVerticale3.Name = "HScrollBarVerticale3"
        Me.HScrollBarVerticale3.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarVerticale3.TabIndex = 13
        Me.HScrollBarVerticale3.Value = 1
        'ButtonColoreVerticale3
        Me.ButtonColoreVerticale3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreVerticale3.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreVerticale3.Name = "ButtonColoreVerticale3"
        Me.ButtonColoreVerticale3.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreVerticale3.TabIndex = 12
        Me.ButtonColoreVerticale3.UseVisualStyleBackColor = True
        'Label18
        Me.Label18.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 20)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "margini"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_LineaSingolaVerticale3
        Me.CB_LineaSingolaVerticale3.AutoSize = True
        Me.CB_LineaSingolaVerticale3.Checked = True
        Me.CB_LineaSingolaVerticale3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_LineaSingolaVerticale3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_LineaSingolaVerticale3.Location = New System.Drawing.Point(19, 31)
        Me.CB_LineaSingolaVerticale3.Name = "CB_LineaSingolaVerticale3"
        Me.CB_LineaSingolaVerticale3.Size = New System.Drawing.Size(83, 22)
        Me.CB_LineaSingolaVerticale3.TabIndex = 10
        Me.CB_LineaSingolaVerticale3.Text = "Attiva"
        Me.CB_LineaSingolaVerticale3.UseVisualStyleBackColor = True
        'TextBoxMargineSopraVerticale3
        Me.TextBoxMargineSopraVerticale3.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxMargineSopraVerticale3.MaxLength = 4
        Me.TextBoxMargineSopraVerticale3.Name = "TextBoxMargineSopraVerticale3"
        Me.TextBoxMargineSopraVerticale3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSopraVerticale3.TabIndex = 2
        'Label19
        Me.Label19.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(203, 85)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 20)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "sotto"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSottoVerticale3
        Me.TextBoxMargineSottoVerticale3.Location = New System.Drawing.Point(266, 81)
        Me.TextBoxMargineSottoVerticale3.MaxLength = 4
        Me.TextBoxMargineSottoVerticale3.Name = "TextBoxMargineSottoVerticale3"
        Me.TextBoxMargineSottoVerticale3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSottoVerticale3.TabIndex = 3
        'Label20
        Me.Label20.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(84, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "sopra"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label21
        Me.Label21.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(322, 85)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 20)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "sn"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSinistraVerticale3
        Me.TextBoxMargineSinistraVerticale3.Location = New System.Drawing.Point(372, 81)
        Me.TextBoxMargineSinistraVerticale3.MaxLength = 4
        Me.TextBoxMargineSinistraVerticale3.Name = "TextBoxMargineSinistraVerticale3"
        Me.TextBoxMargineSinistraVerticale3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSinistraVerticale3.TabIndex = 7
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.LabelSpessoreVerticale2)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.HScrollBarVerticale2)
        Me.GroupBox3.Controls.Add(Me.ButtonColoreVerticale2)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.CB_LineaSingolaVerticale2)
        Me.GroupBox3.Controls.Add(Me.TextBoxMargineSopraVerticale2)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBoxMargineSottoVerticale2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBoxMargineSinistraVerticale2)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 186)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(557, 125)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Linea singola verticale 2"
        'LabelSpessoreVerticale2
        Me.LabelSpessoreVerticale2.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreVerticale2.Location = New System.Drawing.Point(254, 33)
        Me.LabelSpessoreVerticale2.Name = "LabelSpessoreVerticale2"
        Me.LabelSpessoreVerticale2.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreVerticale2.TabIndex = 15
        Me.LabelSpessoreVerticale2.Text = "spessore =1"
        Me.LabelSpessoreVerticale2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label11
        Me.Label11.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(120, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 20)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "colore"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarVerticale2
        Me.HScrollBarVerticale2.LargeChange = 1
        Me.HScrollBarVerticale2.Location = New System.Drawing.Point(372, 26)
        Me.HScrollBarVerticale2.Maximum = 20
        Me.HScrollBarVerticale2.Minimum = 1
        Me.HScrollBarVerticale2.Name = "HScrollBarVerticale2"
        Me.HScrollBarVerticale2.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarVerticale2.TabIndex = 13
        Me.HScrollBarVerticale2.Value = 1
        'ButtonColoreVerticale2
        Me.ButtonColoreVerticale2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreVerticale2.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreVerticale2.Name = "ButtonColoreVerticale2"
        Me.ButtonColoreVerticale2.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreVerticale2.TabIndex = 12
        Me.ButtonColoreVerticale2.UseVisualStyleBackColor = True
        'Label12
        Me.Label12.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 20)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "margini"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_LineaSingolaVerticale2
        Me.CB_LineaSingolaVerticale2.AutoSize = True
        Me.CB_LineaSingolaVerticale2.Checked = True
        Me.CB_LineaSingolaVerticale2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_LineaSingolaVerticale2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_LineaSingolaVerticale2.Location = New System.Drawing.Point(19, 31)
        Me.CB_LineaSingolaVerticale2.Name = "CB_LineaSingolaVerticale2"
        Me.CB_LineaSingolaVerticale2.Size = New System.Drawing.Size(83, 22)
        Me.CB_LineaSingolaVerticale2.TabIndex = 10
        Me.CB_LineaSingolaVerticale2.Text = "Attiva"
        Me.CB_LineaSingolaVerticale2.UseVisualStyleBackColor = True
        'TextBoxMargineSopraVerticale2
        Me.TextBoxMargineSopraVerticale2.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxMargineSopraVerticale2.MaxLength = 4
        Me.TextBoxMargineSopraVerticale2.Name = "TextBoxMargineSopraVerticale2"
        Me.TextBoxMargineSopraVerticale2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSopraVerticale2.TabIndex = 2
        'Label13
        Me.Label13.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(203, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "sotto"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSottoVerticale2
        Me.TextBoxMargineSottoVerticale2.Location = New System.Drawing.Point(266, 81)
        Me.TextBoxMargineSottoVerticale2.MaxLength = 4
        Me.TextBoxMargineSottoVerticale2.Name = "TextBoxMargineSottoVerticale2"
        Me.TextBoxMargineSottoVerticale2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSottoVerticale2.TabIndex = 3
        'Label14
        Me.Label14.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(84, 85)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "sopra"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label15
        Me.Label15.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(322, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 20)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "sn"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSinistraVerticale2
        Me.TextBoxMargineSinistraVerticale2.Location = New System.Drawing.Point(372, 81)
        Me.TextBoxMargineSinistraVerticale2.MaxLength = 4
        Me.TextBoxMargineSinistraVerticale2.Name = "TextBoxMargineSinistraVerticale2"
        Me.TextBoxMargineSinistraVerticale2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSinistraVerticale2.TabIndex = 7
        'TabPage2
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(573, 543)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Linee singole orizzontali"
        Me.TabPage2.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.LabelSpessoreOrizzontale3)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.HScrollBarOrizzontale3)
        Me.GroupBox7.Controls.Add(Me.ButtonColoreOrizzontale3)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.CB_LineaSingolaOrizzontale3)
        Me.GroupBox7.Controls.Add(Me.TextBoxMargineSopraOrizzontale3)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.TextBoxMargineSnOrizzontale3)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.TextBoxMargineDxOrizzontale3)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 380)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(557, 125)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Linea singola orizzontale 3"
        'LabelSpessoreOrizzontale3
        Me.LabelSpessoreOrizzontale3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreOrizzontale3.Location = New System.Drawing.Point(254, 33)
        Me.LabelSpessoreOrizzontale3.Name = "LabelSpessoreOrizzontale3"
        Me.LabelSpessoreOrizzontale3.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreOrizzontale3.TabIndex = 15
        Me.LabelSpessoreOrizzontale3.Text = "spessore =1"
        Me.LabelSpessoreOrizzontale3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label33
        Me.Label33.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(120, 31)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(57, 20)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "colore"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarOrizzontale3
        Me.HScrollBarOrizzontale3.LargeChange = 1
        Me.HScrollBarOrizzontale3.Location = New System.Drawing.Point(372, 26)
        Me.HScrollBarOrizzontale3.Maximum = 20
        Me.HScrollBarOrizzontale3.Minimum = 1
        Me.HScrollBarOrizzontale3.Name = "HScrollBarOrizzontale3"
        Me.HScrollBarOrizzontale3.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarOrizzontale3.TabIndex = 13
        Me.HScrollBarOrizzontale3.Value = 1
        'ButtonColoreOrizzontale3
        Me.ButtonColoreOrizzontale3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreOrizzontale3.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreOrizzontale3.Name = "ButtonColoreOrizzontale3"
        Me.ButtonColoreOrizzontale3.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreOrizzontale3.TabIndex = 12
        Me.ButtonColoreOrizzontale3.UseVisualStyleBackColor = True
        'Label34
        Me.Label34.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 85)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(75, 20)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "margini"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_LineaSingolaOrizzontale3
        Me.CB_LineaSingolaOrizzontale3.AutoSize = True
        Me.CB_LineaSingolaOrizzontale3.Checked = True
        Me.CB_LineaSingolaOrizzontale3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_LineaSingolaOrizzontale3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_LineaSingolaOrizzontale3.Location = New System.Drawing.Point(19, 31)
        Me.CB_LineaSingolaOrizzontale3.Name = "CB_LineaSingolaOrizzontale3"
        Me.CB_LineaSingolaOrizzontale3.Size = New System.Drawing.Size(83, 22)
        Me.CB_LineaSingolaOrizzontale3.TabIndex = 10
        Me.CB_LineaSingolaOrizzontale3.Text = "Attiva"
        Me.CB_LineaSingolaOrizzontale3.UseVisualStyleBackColor = True
        'TextBoxMargineSopraOrizzontale3
        Me.TextBoxMargineSopraOrizzontale3.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxMargineSopraOrizzontale3.MaxLength = 4
        Me.TextBoxMargineSopraOrizzontale3.Name = "TextBoxMargineSopraOrizzontale3"
        Me.TextBoxMargineSopraOrizzontale3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSopraOrizzontale3.TabIndex = 2
        'Label35
        Me.Label35.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(203, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 20)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "sn"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSnOrizzontale3
        Me.TextBoxMargineSnOrizzontale3.Location = New System.Drawing.Point(266, 81)
        Me.TextBoxMargineSnOrizzontale3.MaxLength = 4
        Me.TextBoxMargineSnOrizzontale3.Name = "TextBoxMargineSnOrizzontale3"
        Me.TextBoxMargineSnOrizzontale3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSnOrizzontale3.TabIndex = 3
        'Label36
        Me.Label36.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(84, 85)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "sopra"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label37
        Me.Label37.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(322, 85)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 20)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "dx"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineDxOrizzontale3
        Me.TextBoxMargineDxOrizzontale3.Location = New System.Drawing.Point(372, 81)
        Me.TextBoxMargineDxOrizzontale3.MaxLength = 4
        Me.TextBoxMargineDxOrizzontale3.Name = "TextBoxMargineDxOrizzontale3"
        Me.TextBoxMargineDxOrizzontale3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineDxOrizzontale3.TabIndex = 7
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.LabelSpessoreOrizzontale2)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.HScrollBarOrizzontale2)
        Me.GroupBox6.Controls.Add(Me.ButtonColoreOrizzontale2)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.CB_LineaSingolaOrizzontale2)
        Me.GroupBox6.Controls.Add(Me.TextBoxMargineSopraOrizzontale2)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.TextBoxMargineSnOrizzontale2)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.TextBoxMargineDxOrizzontale2)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 199)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(557, 125)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Linea singola orizzontale 3"
        'LabelSpessoreOrizzontale2
        Me.LabelSpessoreOrizzontale2.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreOrizzontale2.Location = New System.Drawing.Point(254, 33)
        Me.LabelSpessoreOrizzontale2.Name = "LabelSpessoreOrizzontale2"
        Me.LabelSpessoreOrizzontale2.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreOrizzontale2.TabIndex = 15
        Me.LabelSpessoreOrizzontale2.Text = "spessore =1"
        Me.LabelSpessoreOrizzontale2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label27
        Me.Label27.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(120, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 20)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "colore"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarOrizzontale2
        Me.HScrollBarOrizzontale2.LargeChange = 1
        Me.HScrollBarOrizzontale2.Location = New System.Drawing.Point(372, 26)
        Me.HScrollBarOrizzontale2.Maximum = 20
        Me.HScrollBarOrizzontale2.Minimum = 1
        Me.HScrollBarOrizzontale2.Name = "HScrollBarOrizzontale2"
        Me.HScrollBarOrizzontale2.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarOrizzontale2.TabIndex = 13
        Me.HScrollBarOrizzontale2.Value = 1
        'ButtonColoreOrizzontale2
        Me.ButtonColoreOrizzontale2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreOrizzontale2.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreOrizzontale2.Name = "ButtonColoreOrizzontale2"
        Me.ButtonColoreOrizzontale2.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreOrizzontale2.TabIndex = 12
        Me.ButtonColoreOrizzontale2.UseVisualStyleBackColor = True
        'Label28
        Me.Label28.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(16, 85)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 20)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "margini"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_LineaSingolaOrizzontale2
        Me.CB_LineaSingolaOrizzontale2.AutoSize = True
        Me.CB_LineaSingolaOrizzontale2.Checked = True
        Me.CB_LineaSingolaOrizzontale2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_LineaSingolaOrizzontale2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_LineaSingolaOrizzontale2.Location = New System.Drawing.Point(19, 31)
        Me.CB_LineaSingolaOrizzontale2.Name = "CB_LineaSingolaOrizzontale2"
        Me.CB_LineaSingolaOrizzontale2.Size = New System.Drawing.Size(83, 22)
        Me.CB_LineaSingolaOrizzontale2.TabIndex = 10
        Me.CB_LineaSingolaOrizzontale2.Text = "Attiva"
        Me.CB_LineaSingolaOrizzontale2.UseVisualStyleBackColor = True
        'TextBoxMargineSopraOrizzontale2
        Me.TextBoxMargineSopraOrizzontale2.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxMargineSopraOrizzontale2.MaxLength = 4
        Me.TextBoxMargineSopraOrizzontale2.Name = "TextBoxMargineSopraOrizzontale2"
        Me.TextBoxMargineSopraOrizzontale2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSopraOrizzontale2.TabIndex = 2
        'Label29
        Me.Label29.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(203, 85)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 20)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "sn"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSnOrizzontale2
        Me.TextBoxMargineSnOrizzontale2.Location = New System.Drawing.Point(266, 81)
        Me.TextBoxMargineSnOrizzontale2.MaxLength = 4
        Me.TextBoxMargineSnOrizzontale2.Name = "TextBoxMargineSnOrizzontale2"
        Me.TextBoxMargineSnOrizzontale2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSnOrizzontale2.TabIndex = 3
        'Label30
        Me.Label30.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(84, 85)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "sopra"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label31
        Me.Label31.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(322, 85)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 20)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "dx"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineDxOrizzontale2
        Me.TextBoxMargineDxOrizzontale2.Location = New System.Drawing.Point(372, 81)
        Me.TextBoxMargineDxOrizzontale2.MaxLength = 4
        Me.TextBoxMargineDxOrizzontale2.Name = "TextBoxMargineDxOrizzontale2"
        Me.TextBoxMargineDxOrizzontale2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineDxOrizzontale2.TabIndex = 7
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.LabelSpessoreOrizzontale1)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.HScrollBarOrizzontale1)
        Me.GroupBox5.Controls.Add(Me.ButtonColoreOrizzontale1)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.CB_LineaSingolaOrizzontale1)
        Me.GroupBox5.Controls.Add(Me.TextBoxMargineSopraOrizzontale1)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.TextBoxMargineSnOrizzontale1)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.TextBoxMargineDxOrizzontale1)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(557, 125)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Linea singola orizzontale 1"
        'LabelSpessoreOrizzontale1
        Me.LabelSpessoreOrizzontale1.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreOrizzontale1.Location = New System.Drawing.Point(254, 33)
        Me.LabelSpessoreOrizzontale1.Name = "LabelSpessoreOrizzontale1"
        Me.LabelSpessoreOrizzontale1.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreOrizzontale1.TabIndex = 15
        Me.LabelSpessoreOrizzontale1.Text = "spessore =1"
        Me.LabelSpessoreOrizzontale1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label16
        Me.Label16.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(120, 31)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 20)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "colore"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarOrizzontale1
        Me.HScrollBarOrizzontale1.LargeChange = 1
        Me.HScrollBarOrizzontale1.Location = New System.Drawing.Point(372, 26)
        Me.HScrollBarOrizzontale1.Maximum = 20
        Me.HScrollBarOrizzontale1.Minimum = 1
        Me.HScrollBarOrizzontale1.Name = "HScrollBarOrizzontale1"
        Me.HScrollBarOrizzontale1.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarOrizzontale1.TabIndex = 13
        Me.HScrollBarOrizzontale1.Value = 1
        'ButtonColoreOrizzontale1
        Me.ButtonColoreOrizzontale1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreOrizzontale1.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreOrizzontale1.Name = "ButtonColoreOrizzontale1"
        Me.ButtonColoreOrizzontale1.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreOrizzontale1.TabIndex = 12
        Me.ButtonColoreOrizzontale1.UseVisualStyleBackColor = True
        'Label22
        Me.Label22.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 85)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 20)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "margini"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_LineaSingolaOrizzontale1
        Me.CB_LineaSingolaOrizzontale1.AutoSize = True
        Me.CB_LineaSingolaOrizzontale1.Checked = True
        Me.CB_LineaSingolaOrizzontale1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_LineaSingolaOrizzontale1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_LineaSingolaOrizzontale1.Location = New System.Drawing.Point(19, 31)
        Me.CB_LineaSingolaOrizzontale1.Name = "CB_LineaSingolaOrizzontale1"
        Me.CB_LineaSingolaOrizzontale1.Size = New System.Drawing.Size(83, 22)
        Me.CB_LineaSingolaOrizzontale1.TabIndex = 10
        Me.CB_LineaSingolaOrizzontale1.Text = "Attiva"
        Me.CB_LineaSingolaOrizzontale1.UseVisualStyleBackColor = True
        'TextBoxMargineSopraOrizzontale1
        Me.TextBoxMargineSopraOrizzontale1.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxMargineSopraOrizzontale1.MaxLength = 4
        Me.TextBoxMargineSopraOrizzontale1.Name = "TextBoxMargineSopraOrizzontale1"
        Me.TextBoxMargineSopraOrizzontale1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSopraOrizzontale1.TabIndex = 2
        'Label23
        Me.Label23.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(203, 85)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 20)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "sn"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineSnOrizzontale1
        Me.TextBoxMargineSnOrizzontale1.Location = New System.Drawing.Point(266, 81)
        Me.TextBoxMargineSnOrizzontale1.MaxLength = 4
        Me.TextBoxMargineSnOrizzontale1.Name = "TextBoxMargineSnOrizzontale1"
        Me.TextBoxMargineSnOrizzontale1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineSnOrizzontale1.TabIndex = 3
        'Label24
        Me.Label24.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(84, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "sopra"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label25
        Me.Label25.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(322, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 20)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "dx"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxMargineDxOrizzontale1
        Me.TextBoxMargineDxOrizzontale1.Location = New System.Drawing.Point(372, 81)
        Me.TextBoxMargineDxOrizzontale1.MaxLength = 4
        Me.TextBoxMargineDxOrizzontale1.Name = "TextBoxMargineDxOrizzontale1"
        Me.TextBoxMargineDxOrizzontale1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxMargineDxOrizzontale1.TabIndex = 7
        'TabPage3
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(573, 543)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Linee ripetute verticali"
        Me.TabPage3.UseVisualStyleBackColor = True
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.TextBoxDxVertRip3)
        Me.GroupBox10.Controls.Add(Me.TextBoxDistanzaVertRip3)
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Controls.Add(Me.LabelSpessoreVertRip3)
        Me.GroupBox10.Controls.Add(Me.Label54)
        Me.GroupBox10.Controls.Add(Me.HScrollBarSpessoreVertRip3)
        Me.GroupBox10.Controls.Add(Me.BtnColoreVertRip3)
        Me.GroupBox10.Controls.Add(Me.Label55)
        Me.GroupBox10.Controls.Add(Me.CB_AttivoVertRip3)
        Me.GroupBox10.Controls.Add(Me.TextBoxSopraVertRip3)
        Me.GroupBox10.Controls.Add(Me.Label56)
        Me.GroupBox10.Controls.Add(Me.TextBoxSottoVertRip3)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Controls.Add(Me.Label58)
        Me.GroupBox10.Controls.Add(Me.TextBoxSnVertRip3)
        Me.GroupBox10.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(9, 380)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Linee ripetute verticali 3"
        'Label51
        Me.Label51.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(441, 78)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 20)
        Me.Label51.TabIndex = 18
        Me.Label51.Text = "dx"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxVertRip3
        Me.TextBoxDxVertRip3.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxDxVertRip3.MaxLength = 4
        Me.TextBoxDxVertRip3.Name = "TextBoxDxVertRip3"
        Me.TextBoxDxVertRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxVertRip3.TabIndex = 19
        'TextBoxDistanzaVertRip3
        Me.TextBoxDistanzaVertRip3.Location = New System.Drawing.Point(183, 119)
        Me.TextBoxDistanzaVertRip3.MaxLength = 4
        Me.TextBoxDistanzaVertRip3.Name = "TextBoxDistanzaVertRip3"
        Me.TextBoxDistanzaVertRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaVertRip3.TabIndex = 17
        'Label52
        Me.Label52.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(6, 123)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(161, 20)
        Me.Label52.TabIndex = 16
        Me.Label52.Text = "distanza tra linee"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelSpessoreVertRip3
        Me.LabelSpessoreVertRip3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreVertRip3.Location = New System.Drawing.Point(254, 29)
        Me.LabelSpessoreVertRip3.Name = "LabelSpessoreVertRip3"
        Me.LabelSpessoreVertRip3.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreVertRip3.TabIndex = 15
        Me.LabelSpessoreVertRip3.Text = "spessore =1"
        Me.LabelSpessoreVertRip3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label54
        Me.Label54.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(120, 31)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 20)
        Me.Label54.TabIndex = 14
        Me.Label54.Text = "colore"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarSpessoreVertRip3
        Me.HScrollBarSpessoreVertRip3.LargeChange = 1
        Me.HScrollBarSpessoreVertRip3.Location = New System.Drawing.Point(372, 23)
        Me.HScrollBarSpessoreVertRip3.Maximum = 20
        Me.HScrollBarSpessoreVertRip3.Minimum = 1
        Me.HScrollBarSpessoreVertRip3.Name = "HScrollBarSpessoreVertRip3"
        Me.HScrollBarSpessoreVertRip3.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarSpessoreVertRip3.TabIndex = 13
        Me.HScrollBarSpessoreVertRip3.Value = 1
        'BtnColoreVertRip3
        Me.BtnColoreVertRip3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BtnColoreVertRip3.Location = New System.Drawing.Point(183, 26)
        Me.BtnColoreVertRip3.Name = "BtnColoreVertRip3"
        Me.BtnColoreVertRip3.Size = New System.Drawing.Size(50, 30)
        Me.BtnColoreVertRip3.TabIndex = 12
        Me.BtnColoreVertRip3.UseVisualStyleBackColor = True
        'Label55
        Me.Label55.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(16, 78)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(75, 20)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "margini"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_AttivoVertRip3
        Me.CB_AttivoVertRip3.AutoSize = True
        Me.CB_AttivoVertRip3.Checked = True
        Me.CB_AttivoVertRip3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AttivoVertRip3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_AttivoVertRip3.Location = New System.Drawing.Point(19, 31)
        Me.CB_AttivoVertRip3.Name = "CB_AttivoVertRip3"
        Me.CB_AttivoVertRip3.Size = New System.Drawing.Size(83, 22)
        Me.CB_AttivoVertRip3.TabIndex = 10
        Me.CB_AttivoVertRip3.Text = "Attive"
        Me.CB_AttivoVertRip3.UseVisualStyleBackColor = True
        'TextBoxSopraVertRip3
        Me.TextBoxSopraVertRip3.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSopraVertRip3.MaxLength = 4
        Me.TextBoxSopraVertRip3.Name = "TextBoxSopraVertRip3"
        Me.TextBoxSopraVertRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraVertRip3.TabIndex = 2
        'Label56
        Me.Label56.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(203, 78)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(57, 20)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "sotto"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoVertRip3
        Me.TextBoxSottoVertRip3.Location = New System.Drawing.Point(266, 74)
        Me.TextBoxSottoVertRip3.MaxLength = 4
        Me.TextBoxSottoVertRip3.Name = "TextBoxSottoVertRip3"
        Me.TextBoxSottoVertRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoVertRip3.TabIndex = 3
        'Label57
        Me.Label57.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(84, 78)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(57, 20)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "sopra"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label58
        Me.Label58.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(322, 78)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(44, 20)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "sn"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSnVertRip3
        Me.TextBoxSnVertRip3.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSnVertRip3.MaxLength = 4
        Me.TextBoxSnVertRip3.Name = "TextBoxSnVertRip3"
        Me.TextBoxSnVertRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnVertRip3.TabIndex = 7
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.TextBoxDxVertRip2)
        Me.GroupBox9.Controls.Add(Me.TextBoxDistanzaVertRip2)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.LabelSpessoreVertRip2)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.HScrollBarSpessoreVertRip2)
        Me.GroupBox9.Controls.Add(Me.BtnColoreVertRip2)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Controls.Add(Me.CB_AttivoVertRip2)
        Me.GroupBox9.Controls.Add(Me.TextBoxSopraVertRip2)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.TextBoxSottoVertRip2)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.TextBoxSnVertRip2)
        Me.GroupBox9.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(9, 197)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Linee ripetute verticali 2"
        'Label43
        Me.Label43.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(441, 78)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 20)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "dx"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxVertRip2
        Me.TextBoxDxVertRip2.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxDxVertRip2.MaxLength = 4
        Me.TextBoxDxVertRip2.Name = "TextBoxDxVertRip2"
        Me.TextBoxDxVertRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxVertRip2.TabIndex = 19
        'TextBoxDistanzaVertRip2
        Me.TextBoxDistanzaVertRip2.Location = New System.Drawing.Point(183, 119)
        Me.TextBoxDistanzaVertRip2.MaxLength = 4
        Me.TextBoxDistanzaVertRip2.Name = "TextBoxDistanzaVertRip2"
        Me.TextBoxDistanzaVertRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaVertRip2.TabIndex = 17
        'Label44
        Me.Label44.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 123)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(161, 20)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "distanza tra linee"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelSpessoreVertRip2
        Me.LabelSpessoreVertRip2.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreVertRip2.Location = New System.Drawing.Point(254, 29)
        Me.LabelSpessoreVertRip2.Name = "LabelSpessoreVertRip2"
        Me.LabelSpessoreVertRip2.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreVertRip2.TabIndex = 15
        Me.LabelSpessoreVertRip2.Text = "spessore =1"
        Me.LabelSpessoreVertRip2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label46
        Me.Label46.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(120, 31)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(57, 20)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "colore"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarSpessoreVertRip2
        Me.HScrollBarSpessoreVertRip2.LargeChange = 1
        Me.HScrollBarSpessoreVertRip2.Location = New System.Drawing.Point(372, 23)
        Me.HScrollBarSpessoreVertRip2.Maximum = 20
        Me.HScrollBarSpessoreVertRip2.Minimum = 1
        Me.HScrollBarSpessoreVertRip2.Name = "HScrollBarSpessoreVertRip2"
        Me.HScrollBarSpessoreVertRip2.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarSpessoreVertRip2.TabIndex = 13
        Me.HScrollBarSpessoreVertRip2.Value = 1
        'BtnColoreVertRip2
        Me.BtnColoreVertRip2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BtnColoreVertRip2.Location = New System.Drawing.Point(183, 26)
        Me.BtnColoreVertRip2.Name = "BtnColoreVertRip2"
        Me.BtnColoreVertRip2.Size = New System.Drawing.Size(50, 30)
        Me.BtnColoreVertRip2.TabIndex = 12
        Me.BtnColoreVertRip2.UseVisualStyleBackColor = True
        'Label47
        Me.Label47.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(16, 78)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(75, 20)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "margini"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_AttivoVertRip2
        Me.CB_AttivoVertRip2.AutoSize = True
        Me.CB_AttivoVertRip2.Checked = True
        Me.CB_AttivoVertRip2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AttivoVertRip2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_AttivoVertRip2.Location = New System.Drawing.Point(19, 31)
        Me.CB_AttivoVertRip2.Name = "CB_AttivoVertRip2"
        Me.CB_AttivoVertRip2.Size = New System.Drawing.Size(83, 22)
        Me.CB_AttivoVertRip2.TabIndex = 10
        Me.CB_AttivoVertRip2.Text = "Attive"
        Me.CB_AttivoVertRip2.UseVisualStyleBackColor = True
        'TextBoxSopraVertRip2
        Me.TextBoxSopraVertRip2.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSopraVertRip2.MaxLength = 4
        Me.TextBoxSopraVertRip2.Name = "TextBoxSopraVertRip2"
        Me.TextBoxSopraVertRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraVertRip2.TabIndex = 2
        'Label48
        Me.Label48.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(203, 78)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 20)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "sotto"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoVertRip2
        Me.TextBoxSottoVertRip2.Location = New System.Drawing.Point(266, 74)
        Me.TextBoxSottoVertRip2.MaxLength = 4
        Me.TextBoxSottoVertRip2.Name = "TextBoxSottoVertRip2"
        Me.TextBoxSottoVertRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoVertRip2.TabIndex = 3
        'Label49
        Me.Label49.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(84, 78)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(57, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "sopra"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label50
        Me.Label50.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(322, 78)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 20)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "sn"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSnVertRip2
        Me.TextBoxSnVertRip2.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSnVertRip2.MaxLength = 4
        Me.TextBoxSnVertRip2.Name = "TextBoxSnVertRip2"
        Me.TextBoxSnVertRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnVertRip2.TabIndex = 7
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.TextBoxDxVertRip1)
        Me.GroupBox8.Controls.Add(Me.TextBoxDistanzaVertRip1)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.LabelSpessoreVertRip1)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.HScrollBarSpessoreVertRip1)
        Me.GroupBox8.Controls.Add(Me.BtnColoreVertRip1)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.CB_AttivoVertRip1)
        Me.GroupBox8.Controls.Add(Me.TextBoxSopraVertRip1)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.TextBoxSottoVertRip1)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.TextBoxSnVertRip1)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(9, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Linee ripetute verticali 1"
        'Label42
        Me.Label42.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(441, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(44, 20)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "dx"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxVertRip1
        Me.TextBoxDxVertRip1.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxDxVertRip1.MaxLength = 4
        Me.TextBoxDxVertRip1.Name = "TextBoxDxVertRip1"
        Me.TextBoxDxVertRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxVertRip1.TabIndex = 19
        'TextBoxDistanzaVertRip1
        Me.TextBoxDistanzaVertRip1.Location = New System.Drawing.Point(183, 119)
        Me.TextBoxDistanzaVertRip1.MaxLength = 4
        Me.TextBoxDistanzaVertRip1.Name = "TextBoxDistanzaVertRip1"
        Me.TextBoxDistanzaVertRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaVertRip1.TabIndex = 17
        'Label41
        Me.Label41.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 123)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(161, 20)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "distanza tra linee"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelSpessoreVertRip1
        Me.LabelSpessoreVertRip1.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreVertRip1.Location = New System.Drawing.Point(254, 29)
        Me.LabelSpessoreVertRip1.Name = "LabelSpessoreVertRip1"
        Me.LabelSpessoreVertRip1.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreVertRip1.TabIndex = 15
        Me.LabelSpessoreVertRip1.Text = "spessore =1"
        Me.LabelSpessoreVertRip1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label26
        Me.Label26.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(120, 31)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 20)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "colore"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarSpessoreVertRip1
        Me.HScrollBarSpessoreVertRip1.LargeChange = 1
        Me.HScrollBarSpessoreVertRip1.Location = New System.Drawing.Point(372, 23)
        Me.HScrollBarSpessoreVertRip1.Maximum = 20
        Me.HScrollBarSpessoreVertRip1.Minimum = 1
        Me.HScrollBarSpessoreVertRip1.Name = "HScrollBarSpessoreVertRip1"
        Me.HScrollBarSpessoreVertRip1.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarSpessoreVertRip1.TabIndex = 13
        Me.HScrollBarSpessoreVertRip1.Value = 1
        'BtnColoreVertRip1
        Me.BtnColoreVertRip1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BtnColoreVertRip1.Location = New System.Drawing.Point(183, 26)
        Me.BtnColoreVertRip1.Name = "BtnColoreVertRip1"
        Me.BtnColoreVertRip1.Size = New System.Drawing.Size(50, 30)
        Me.BtnColoreVertRip1.TabIndex = 12
        Me.BtnColoreVertRip1.UseVisualStyleBackColor = True
        'Label32
        Me.Label32.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 78)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 20)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "margini"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_AttivoVertRip1
        Me.CB_AttivoVertRip1.AutoSize = True
        Me.CB_AttivoVertRip1.Checked = True
        Me.CB_AttivoVertRip1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AttivoVertRip1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_AttivoVertRip1.Location = New System.Drawing.Point(19, 31)
        Me.CB_AttivoVertRip1.Name = "CB_AttivoVertRip1"
        Me.CB_AttivoVertRip1.Size = New System.Drawing.Size(83, 22)
        Me.CB_AttivoVertRip1.TabIndex = 10
        Me.CB_AttivoVertRip1.Text = "Attive"
        Me.CB_AttivoVertRip1.UseVisualStyleBackColor = True
        'TextBoxSopraVertRip1
        Me.TextBoxSopraVertRip1.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSopraVertRip1.MaxLength = 4
        Me.TextBoxSopraVertRip1.Name = "TextBoxSopraVertRip1"
        Me.TextBoxSopraVertRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraVertRip1.TabIndex = 2
        'Label38
        Me.Label38.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(203, 78)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 20)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "sotto"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoVertRip1
        Me.TextBoxSottoVertRip1.Location = New System.Drawing.Point(266, 74)
        Me.TextBoxSottoVertRip1.MaxLength = 4
        Me.TextBoxSottoVertRip1.Name = "TextBoxSottoVertRip1"
        Me.TextBoxSottoVertRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoVertRip1.TabIndex = 3
        'Label39
        Me.Label39.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(84, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "sopra"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label40
        Me.Label40.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(322, 78)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 20)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "sn"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSnVertRip1
        Me.TextBoxSnVertRip1.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSnVertRip1.MaxLength = 4
        Me.TextBoxSnVertRip1.Name = "TextBoxSnVertRip1"
        Me.TextBoxSnVertRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnVertRip1.TabIndex = 7
        'TabPage4
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(573, 543)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Linee ripetute orizzontali"
        Me.TabPage4.UseVisualStyleBackColor = True
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.TextBoxSottoOrRip3)
        Me.GroupBox13.Controls.Add(Me.TextBoxDistanzaOrRip3)
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Controls.Add(Me.LabelSpessoreOrRip3)
        Me.GroupBox13.Controls.Add(Me.Label75)
        Me.GroupBox13.Controls.Add(Me.HScrollBarSpessoreOrRip3)
        Me.GroupBox13.Controls.Add(Me.BtnColoreOrRip3)
        Me.GroupBox13.Controls.Add(Me.Label76)
        Me.GroupBox13.Controls.Add(Me.CB_AttivoOrRip3)
        Me.GroupBox13.Controls.Add(Me.TextBoxSnOrRip3)
        Me.GroupBox13.Controls.Add(Me.Label77)
        Me.GroupBox13.Controls.Add(Me.TextBoxDxOrRip3)
        Me.GroupBox13.Controls.Add(Me.Label78)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Controls.Add(Me.TextBoxSopraOrRip3)
        Me.GroupBox13.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(8, 379)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Linee ripetute orizzontali 3"
        'Label72
        Me.Label72.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(428, 78)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(57, 20)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "sotto"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoOrRip3
        Me.TextBoxSottoOrRip3.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxSottoOrRip3.MaxLength = 4
        Me.TextBoxSottoOrRip3.Name = "TextBoxSottoOrRip3"
        Me.TextBoxSottoOrRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoOrRip3.TabIndex = 19
        'TextBoxDistanzaOrRip3
        Me.TextBoxDistanzaOrRip3.Location = New System.Drawing.Point(183, 119)
        Me.TextBoxDistanzaOrRip3.MaxLength = 4
        Me.TextBoxDistanzaOrRip3.Name = "TextBoxDistanzaOrRip3"
        Me.TextBoxDistanzaOrRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaOrRip3.TabIndex = 17
        'Label73
        Me.Label73.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 123)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(161, 20)
        Me.Label73.TabIndex = 16
        Me.Label73.Text = "distanza tra linee"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelSpessoreOrRip3
        Me.LabelSpessoreOrRip3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreOrRip3.Location = New System.Drawing.Point(254, 29)
        Me.LabelSpessoreOrRip3.Name = "LabelSpessoreOrRip3"
        Me.LabelSpessoreOrRip3.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreOrRip3.TabIndex = 15
        Me.LabelSpessoreOrRip3.Text = "spessore =1"
        Me.LabelSpessoreOrRip3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label75
        Me.Label75.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(120, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(57, 20)
        Me.Label75.TabIndex = 14
        Me.Label75.Text = "colore"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarSpessoreOrRip3
        Me.HScrollBarSpessoreOrRip3.LargeChange = 1
        Me.HScrollBarSpessoreOrRip3.Location = New System.Drawing.Point(372, 23)
        Me.HScrollBarSpessoreOrRip3.Maximum = 20
        Me.HScrollBarSpessoreOrRip3.Minimum = 1
        Me.HScrollBarSpessoreOrRip3.Name = "HScrollBarSpessoreOrRip3"
        Me.HScrollBarSpessoreOrRip3.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarSpessoreOrRip3.TabIndex = 13
        Me.HScrollBarSpessoreOrRip3.Value = 1
        'BtnColoreOrRip3
        Me.BtnColoreOrRip3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BtnColoreOrRip3.Location = New System.Drawing.Point(183, 26)
        Me.BtnColoreOrRip3.Name = "BtnColoreOrRip3"
        Me.BtnColoreOrRip3.Size = New System.Drawing.Size(50, 30)
        Me.BtnColoreOrRip3.TabIndex = 12
        Me.BtnColoreOrRip3.UseVisualStyleBackColor = True
        'Label76
        Me.Label76.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(16, 78)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(75, 20)
        Me.Label76.TabIndex = 11
        Me.Label76.Text = "margini"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_AttivoOrRip3
        Me.CB_AttivoOrRip3.AutoSize = True
        Me.CB_AttivoOrRip3.Checked = True
        Me.CB_AttivoOrRip3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AttivoOrRip3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_AttivoOrRip3.Location = New System.Drawing.Point(19, 31)
        Me.CB_AttivoOrRip3.Name = "CB_AttivoOrRip3"
        Me.CB_AttivoOrRip3.Size = New System.Drawing.Size(83, 22)
        Me.CB_AttivoOrRip3.TabIndex = 10
        Me.CB_AttivoOrRip3.Text = "Attive"
        Me.CB_AttivoOrRip3.UseVisualStyleBackColor = True
        'TextBoxSnOrRip3
        Me.TextBoxSnOrRip3.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSnOrRip3.MaxLength = 4
        Me.TextBoxSnOrRip3.Name = "TextBoxSnOrRip3"
        Me.TextBoxSnOrRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnOrRip3.TabIndex = 2
        'Label77
        Me.Label77.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(203, 78)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(44, 20)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "dx"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxOrRip3
        Me.TextBoxDxOrRip3.Location = New System.Drawing.Point(253, 74)
        Me.TextBoxDxOrRip3.MaxLength = 4
        Me.TextBoxDxOrRip3.Name = "TextBoxDxOrRip3"
        Me.TextBoxDxOrRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxOrRip3.TabIndex = 3
        'Label78
        Me.Label78.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(84, 78)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(57, 20)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "sn"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label79
        Me.Label79.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(297, 78)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(69, 20)
        Me.Label79.TabIndex = 6
        Me.Label79.Text = "sopra"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSopraOrRip3
        Me.TextBoxSopraOrRip3.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSopraOrRip3.MaxLength = 4
        Me.TextBoxSopraOrRip3.Name = "TextBoxSopraOrRip3"
        Me.TextBoxSopraOrRip3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraOrRip3.TabIndex = 7
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.Label64)
        Me.GroupBox12.Controls.Add(Me.TextBoxSottoOrRip2)
        Me.GroupBox12.Controls.Add(Me.TextBoxDistanzaOrRip2)
        Me.GroupBox12.Controls.Add(Me.Label65)
        Me.GroupBox12.Controls.Add(Me.LabelSpessoreOrRip2)
        Me.GroupBox12.Controls.Add(Me.Label67)
        Me.GroupBox12.Controls.Add(Me.HScrollBarSpessoreOrRip2)
        Me.GroupBox12.Controls.Add(Me.BtnColoreOrRip2)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.CB_AttivoOrRip2)
        Me.GroupBox12.Controls.Add(Me.TextBoxSnOrRip2)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.TextBoxDxOrRip2)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Controls.Add(Me.Label71)
        Me.GroupBox12.Controls.Add(Me.TextBoxSopraOrRip2)
        Me.GroupBox12.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(8, 198)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox12.TabIndex = 6
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Linee ripetute orizzontali 2"
        'Label64
        Me.Label64.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(428, 78)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(57, 20)
        Me.Label64.TabIndex = 18
        Me.Label64.Text = "sotto"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoOrRip2
        Me.TextBoxSottoOrRip2.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxSottoOrRip2.MaxLength = 4
        Me.TextBoxSottoOrRip2.Name = "TextBoxSottoOrRip2"
        Me.TextBoxSottoOrRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoOrRip2.TabIndex = 19
        'TextBoxDistanzaOrRip2
        Me.TextBoxDistanzaOrRip2.Location = New System.Drawing.Point(183, 119)
        Me.TextBoxDistanzaOrRip2.MaxLength = 4
        Me.TextBoxDistanzaOrRip2.Name = "TextBoxDistanzaOrRip2"
        Me.TextBoxDistanzaOrRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaOrRip2.TabIndex = 17
        'Label65
        Me.Label65.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(6, 123)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(161, 20)
        Me.Label65.TabIndex = 16
        Me.Label65.Text = "distanza tra linee"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelSpessoreOrRip2
        Me.LabelSpessoreOrRip2.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreOrRip2.Location = New System.Drawing.Point(254, 29)
        Me.LabelSpessoreOrRip2.Name = "LabelSpessoreOrRip2"
        Me.LabelSpessoreOrRip2.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreOrRip2.TabIndex = 15
        Me.LabelSpessoreOrRip2.Text = "spessore =1"
        Me.LabelSpessoreOrRip2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label67
        Me.Label67.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(120, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(57, 20)
        Me.Label67.TabIndex = 14
        Me.Label67.Text = "colore"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarSpessoreOrRip2
        Me.HScrollBarSpessoreOrRip2.LargeChange = 1
        Me.HScrollBarSpessoreOrRip2.Location = New System.Drawing.Point(372, 23)
        Me.HScrollBarSpessoreOrRip2.Maximum = 20
        Me.HScrollBarSpessoreOrRip2.Minimum = 1
        Me.HScrollBarSpessoreOrRip2.Name = "HScrollBarSpessoreOrRip2"
        Me.HScrollBarSpessoreOrRip2.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarSpessoreOrRip2.TabIndex = 13
        Me.HScrollBarSpessoreOrRip2.Value = 1
        'BtnColoreOrRip2
        Me.BtnColoreOrRip2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BtnColoreOrRip2.Location = New System.Drawing.Point(183, 26)
        Me.BtnColoreOrRip2.Name = "BtnColoreOrRip2"
        Me.BtnColoreOrRip2.Size = New System.Drawing.Size(50, 30)
        Me.BtnColoreOrRip2.TabIndex = 12
        Me.BtnColoreOrRip2.UseVisualStyleBackColor = True
        'Label68
        Me.Label68.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(16, 78)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(75, 20)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "margini"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_AttivoOrRip2
        Me.CB_AttivoOrRip2.AutoSize = True
        Me.CB_AttivoOrRip2.Checked = True
        Me.CB_AttivoOrRip2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AttivoOrRip2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_AttivoOrRip2.Location = New System.Drawing.Point(19, 31)
        Me.CB_AttivoOrRip2.Name = "CB_AttivoOrRip2"
        Me.CB_AttivoOrRip2.Size = New System.Drawing.Size(83, 22)
        Me.CB_AttivoOrRip2.TabIndex = 10
        Me.CB_AttivoOrRip2.Text = "Attive"
        Me.CB_AttivoOrRip2.UseVisualStyleBackColor = True
        'TextBoxSnOrRip2
        Me.TextBoxSnOrRip2.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSnOrRip2.MaxLength = 4
        Me.TextBoxSnOrRip2.Name = "TextBoxSnOrRip2"
        Me.TextBoxSnOrRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnOrRip2.TabIndex = 2
        'Label69
        Me.Label69.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(203, 78)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(44, 20)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "dx"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxOrRip2
        Me.TextBoxDxOrRip2.Location = New System.Drawing.Point(253, 74)
        Me.TextBoxDxOrRip2.MaxLength = 4
        Me.TextBoxDxOrRip2.Name = "TextBoxDxOrRip2"
        Me.TextBoxDxOrRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxOrRip2.TabIndex = 3
        'Label70
        Me.Label70.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(84, 78)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(57, 20)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "sn"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label71
        Me.Label71.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(297, 78)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(69, 20)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "sopra"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSopraOrRip2
        Me.TextBoxSopraOrRip2.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSopraOrRip2.MaxLength = 4
        Me.TextBoxSopraOrRip2.Name = "TextBoxSopraOrRip2"
        Me.TextBoxSopraOrRip2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraOrRip2.TabIndex = 7
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.Label9)
        Me.GroupBox11.Controls.Add(Me.TextBoxSottoOrRip1)
        Me.GroupBox11.Controls.Add(Me.TextBoxDistanzaOrRip1)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.LabelSpessoreOrRip1)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.Controls.Add(Me.HScrollBarSpessoreOrRip1)
        Me.GroupBox11.Controls.Add(Me.BtnColoreOrRip1)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Controls.Add(Me.CB_AttivoOrRip1)
        Me.GroupBox11.Controls.Add(Me.TextBoxSnOrRip1)
        Me.GroupBox11.Controls.Add(Me.Label61)
        Me.GroupBox11.Controls.Add(Me.TextBoxDxOrRip1)
        Me.GroupBox11.Controls.Add(Me.Label62)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Controls.Add(Me.TextBoxSopraOrRip1)
        Me.GroupBox11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(3, 17)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Linee ripetute orizzontali 1"
        'Label9
        Me.Label9.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(428, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "sotto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoOrRip1
        Me.TextBoxSottoOrRip1.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxSottoOrRip1.MaxLength = 4
        Me.TextBoxSottoOrRip1.Name = "TextBoxSottoOrRip1"
        Me.TextBoxSottoOrRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoOrRip1.TabIndex = 19
        'TextBoxDistanzaOrRip1
        Me.TextBoxDistanzaOrRip1.Location = New System.Drawing.Point(183, 119)
        Me.TextBoxDistanzaOrRip1.MaxLength = 4
        Me.TextBoxDistanzaOrRip1.Name = "TextBoxDistanzaOrRip1"
        Me.TextBoxDistanzaOrRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaOrRip1.TabIndex = 17
        'Label45
        Me.Label45.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(6, 123)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(161, 20)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "distanza tra linee"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelSpessoreOrRip1
        Me.LabelSpessoreOrRip1.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpessoreOrRip1.Location = New System.Drawing.Point(254, 29)
        Me.LabelSpessoreOrRip1.Name = "LabelSpessoreOrRip1"
        Me.LabelSpessoreOrRip1.Size = New System.Drawing.Size(115, 20)
        Me.LabelSpessoreOrRip1.TabIndex = 15
        Me.LabelSpessoreOrRip1.Text = "spessore =1"
        Me.LabelSpessoreOrRip1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label59
        Me.Label59.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(120, 31)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(57, 20)
        Me.Label59.TabIndex = 14
        Me.Label59.Text = "colore"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        'HScrollBarSpessoreOrRip1
        Me.HScrollBarSpessoreOrRip1.LargeChange = 1
        Me.HScrollBarSpessoreOrRip1.Location = New System.Drawing.Point(372, 23)
        Me.HScrollBarSpessoreOrRip1.Maximum = 20
        Me.HScrollBarSpessoreOrRip1.Minimum = 1
        Me.HScrollBarSpessoreOrRip1.Name = "HScrollBarSpessoreOrRip1"
        Me.HScrollBarSpessoreOrRip1.Size = New System.Drawing.Size(182, 26)
        Me.HScrollBarSpessoreOrRip1.TabIndex = 13
        Me.HScrollBarSpessoreOrRip1.Value = 1
        'BtnColoreOrRip1
        Me.BtnColoreOrRip1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BtnColoreOrRip1.Location = New System.Drawing.Point(183, 26)
        Me.BtnColoreOrRip1.Name = "BtnColoreOrRip1"
        Me.BtnColoreOrRip1.Size = New System.Drawing.Size(50, 30)
        Me.BtnColoreOrRip1.TabIndex = 12
        Me.BtnColoreOrRip1.UseVisualStyleBackColor = True
        'Label60
        Me.Label60.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(16, 78)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(75, 20)
        Me.Label60.TabIndex = 11
        Me.Label60.Text = "margini"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CB_AttivoOrRip1
        Me.CB_AttivoOrRip1.AutoSize = True
        Me.CB_AttivoOrRip1.Checked = True
        Me.CB_AttivoOrRip1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AttivoOrRip1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CB_AttivoOrRip1.Location = New System.Drawing.Point(19, 31)
        Me.CB_AttivoOrRip1.Name = "CB_AttivoOrRip1"
        Me.CB_AttivoOrRip1.Size = New System.Drawing.Size(83, 22)
        Me.CB_AttivoOrRip1.TabIndex = 10
        Me.CB_AttivoOrRip1.Text = "Attive"
        Me.CB_AttivoOrRip1.UseVisualStyleBackColor = True
        'TextBoxSnOrRip1
        Me.TextBoxSnOrRip1.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSnOrRip1.MaxLength = 4
        Me.TextBoxSnOrRip1.Name = "TextBoxSnOrRip1"
        Me.TextBoxSnOrRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnOrRip1.TabIndex = 2
        'Label61
        Me.Label61.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(203, 78)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 20)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "dx"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxOrRip1
        Me.TextBoxDxOrRip1.Location = New System.Drawing.Point(253, 74)
        Me.TextBoxDxOrRip1.MaxLength = 4
        Me.TextBoxDxOrRip1.Name = "TextBoxDxOrRip1"
        Me.TextBoxDxOrRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxOrRip1.TabIndex = 3
        'Label62
        Me.Label62.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(84, 78)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 20)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "sn"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label63
        Me.Label63.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(297, 78)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(69, 20)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "sopra"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSopraOrRip1
        Me.TextBoxSopraOrRip1.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSopraOrRip1.MaxLength = 4
        Me.TextBoxSopraOrRip1.Name = "TextBoxSopraOrRip1"
        Me.TextBoxSopraOrRip1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraOrRip1.TabIndex = 7
        'TabPage5
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(573, 543)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Rettangoli colorati"
        Me.TabPage5.UseVisualStyleBackColor = True
        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.TextBoxAltezzaRettangoli3)
        Me.GroupBox16.Controls.Add(Me.Label93)
        Me.GroupBox16.Controls.Add(Me.Label94)
        Me.GroupBox16.Controls.Add(Me.TextBoxSottoRettangoli3)
        Me.GroupBox16.Controls.Add(Me.TextBoxDistanzaRettangoli3)
        Me.GroupBox16.Controls.Add(Me.Label95)
        Me.GroupBox16.Controls.Add(Me.Label96)
        Me.GroupBox16.Controls.Add(Me.ButtonColoreRettangoli3)
        Me.GroupBox16.Controls.Add(Me.Label97)
        Me.GroupBox16.Controls.Add(Me.CheckBoxRettangoliAttivi3)
        Me.GroupBox16.Controls.Add(Me.TextBoxSnRettangoli3)
        Me.GroupBox16.Controls.Add(Me.Label98)
        Me.GroupBox16.Controls.Add(Me.TextBoxDxRettangoli3)
        Me.GroupBox16.Controls.Add(Me.Label99)
        Me.GroupBox16.Controls.Add(Me.Label100)
        Me.GroupBox16.Controls.Add(Me.TextBoxSopraRettangoli3)
        Me.GroupBox16.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(6, 366)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox16.TabIndex = 23
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Rettangoli colorati 3"
        'TextBoxAltezzaRettangoli3
        Me.TextBoxAltezzaRettangoli3.Location = New System.Drawing.Point(334, 23)
        Me.TextBoxAltezzaRettangoli3.MaxLength = 4
        Me.TextBoxAltezzaRettangoli3.Name = "TextBoxAltezzaRettangoli3"
        Me.TextBoxAltezzaRettangoli3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxAltezzaRettangoli3.TabIndex = 21
        'Label93
        Me.Label93.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(248, 30)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 20)
        Me.Label93.TabIndex = 20
        Me.Label93.Text = "altezza"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label94
        Me.Label94.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(428, 78)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(57, 20)
        Me.Label94.TabIndex = 18
        Me.Label94.Text = "sotto"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoRettangoli3
        Me.TextBoxSottoRettangoli3.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxSottoRettangoli3.MaxLength = 4
        Me.TextBoxSottoRettangoli3.Name = "TextBoxSottoRettangoli3"
        Me.TextBoxSottoRettangoli3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoRettangoli3.TabIndex = 19
        'TextBoxDistanzaRettangoli3
        Me.TextBoxDistanzaRettangoli3.Location = New System.Drawing.Point(501, 27)
        Me.TextBoxDistanzaRettangoli3.MaxLength = 4
        Me.TextBoxDistanzaRettangoli3.Name = "TextBoxDistanzaRettangoli3"
        Me.TextBoxDistanzaRettangoli3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaRettangoli3.TabIndex = 17
        'Label95
        Me.Label95.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(405, 31)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(80, 20)
        Me.Label95.TabIndex = 16
        Me.Label95.Text = "distanza"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label96
        Me.Label96.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(120, 31)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(57, 20)
        Me.Label96.TabIndex = 14
        Me.Label96.Text = "colore"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopRight
        'ButtonColoreRettangoli3
        Me.ButtonColoreRettangoli3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreRettangoli3.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreRettangoli3.Name = "ButtonColoreRettangoli3"
        Me.ButtonColoreRettangoli3.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreRettangoli3.TabIndex = 12
        Me.ButtonColoreRettangoli3.UseVisualStyleBackColor = True
        'Label97
        Me.Label97.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(16, 78)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(75, 20)
        Me.Label97.TabIndex = 11
        Me.Label97.Text = "margini"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CheckBoxRettangoliAttivi3
        Me.CheckBoxRettangoliAttivi3.AutoSize = True
        Me.CheckBoxRettangoliAttivi3.Checked = True
        Me.CheckBoxRettangoliAttivi3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRettangoliAttivi3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CheckBoxRettangoliAttivi3.Location = New System.Drawing.Point(19, 31)
        Me.CheckBoxRettangoliAttivi3.Name = "CheckBoxRettangoliAttivi3"
        Me.CheckBoxRettangoliAttivi3.Size = New System.Drawing.Size(78, 22)
        Me.CheckBoxRettangoliAttivi3.TabIndex = 10
        Me.CheckBoxRettangoliAttivi3.Text = "Attivi"
        Me.CheckBoxRettangoliAttivi3.UseVisualStyleBackColor = True
        'TextBoxSnRettangoli3
        Me.TextBoxSnRettangoli3.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSnRettangoli3.MaxLength = 4
        Me.TextBoxSnRettangoli3.Name = "TextBoxSnRettangoli3"
        Me.TextBoxSnRettangoli3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnRettangoli3.TabIndex = 2
        'Label98
        Me.Label98.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(203, 78)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(44, 20)
        Me.Label98.TabIndex = 1
        Me.Label98.Text = "dx"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxRettangoli3
        Me.TextBoxDxRettangoli3.Location = New System.Drawing.Point(253, 74)
        Me.TextBoxDxRettangoli3.MaxLength = 4
        Me.TextBoxDxRettangoli3.Name = "TextBoxDxRettangoli3"
        Me.TextBoxDxRettangoli3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxRettangoli3.TabIndex = 3
        'Label99
        Me.Label99.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(84, 78)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(57, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "sn"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label100
        Me.Label100.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(297, 78)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(69, 20)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "sopra"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSopraRettangoli3
        Me.TextBoxSopraRettangoli3.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSopraRettangoli3.MaxLength = 4
        Me.TextBoxSopraRettangoli3.Name = "TextBoxSopraRettangoli3"
        Me.TextBoxSopraRettangoli3.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraRettangoli3.TabIndex = 7
        'GroupBox15
        Me.GroupBox15.Controls.Add(Me.TextBoxAltezzaRettangoli2)
        Me.GroupBox15.Controls.Add(Me.Label85)
        Me.GroupBox15.Controls.Add(Me.Label86)
        Me.GroupBox15.Controls.Add(Me.TextBoxSottoRettangoli2)
        Me.GroupBox15.Controls.Add(Me.TextBoxDistanzaRettangoli2)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.Label88)
        Me.GroupBox15.Controls.Add(Me.ButtonColoreRettangoli2)
        Me.GroupBox15.Controls.Add(Me.Label89)
        Me.GroupBox15.Controls.Add(Me.CheckBoxRettangoliAttivi2)
        Me.GroupBox15.Controls.Add(Me.TextBoxSnRettangoli2)
        Me.GroupBox15.Controls.Add(Me.Label90)
        Me.GroupBox15.Controls.Add(Me.TextBoxDxRettangoli2)
        Me.GroupBox15.Controls.Add(Me.Label91)
        Me.GroupBox15.Controls.Add(Me.Label92)
        Me.GroupBox15.Controls.Add(Me.TextBoxSopraRettangoli2)
        Me.GroupBox15.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(6, 190)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox15.TabIndex = 22
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Rettangoli colorati 2"
        'TextBoxAltezzaRettangoli2
        Me.TextBoxAltezzaRettangoli2.Location = New System.Drawing.Point(334, 23)
        Me.TextBoxAltezzaRettangoli2.MaxLength = 4
        Me.TextBoxAltezzaRettangoli2.Name = "TextBoxAltezzaRettangoli2"
        Me.TextBoxAltezzaRettangoli2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxAltezzaRettangoli2.TabIndex = 21
        'Label85
        Me.Label85.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(248, 30)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(80, 20)
        Me.Label85.TabIndex = 20
        Me.Label85.Text = "altezza"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label86
        Me.Label86.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(428, 78)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(57, 20)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "sotto"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoRettangoli2
        Me.TextBoxSottoRettangoli2.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxSottoRettangoli2.MaxLength = 4
        Me.TextBoxSottoRettangoli2.Name = "TextBoxSottoRettangoli2"
        Me.TextBoxSottoRettangoli2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoRettangoli2.TabIndex = 19
        'TextBoxDistanzaRettangoli2
        Me.TextBoxDistanzaRettangoli2.Location = New System.Drawing.Point(501, 27)
        Me.TextBoxDistanzaRettangoli2.MaxLength = 4
        Me.TextBoxDistanzaRettangoli2.Name = "TextBoxDistanzaRettangoli2"
        Me.TextBoxDistanzaRettangoli2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaRettangoli2.TabIndex = 17
        'Label87
        Me.Label87.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(405, 31)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(80, 20)
        Me.Label87.TabIndex = 16
        Me.Label87.Text = "distanza"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label88
        Me.Label88.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(120, 31)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(57, 20)
        Me.Label88.TabIndex = 14
        Me.Label88.Text = "colore"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        'ButtonColoreRettangoli2
        Me.ButtonColoreRettangoli2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreRettangoli2.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreRettangoli2.Name = "ButtonColoreRettangoli2"
        Me.ButtonColoreRettangoli2.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreRettangoli2.TabIndex = 12
        Me.ButtonColoreRettangoli2.UseVisualStyleBackColor = True
        'Label89
        Me.Label89.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(16, 78)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(75, 20)
        Me.Label89.TabIndex = 11
        Me.Label89.Text = "margini"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CheckBoxRettangoliAttivi2
        Me.CheckBoxRettangoliAttivi2.AutoSize = True
        Me.CheckBoxRettangoliAttivi2.Checked = True
        Me.CheckBoxRettangoliAttivi2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRettangoliAttivi2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CheckBoxRettangoliAttivi2.Location = New System.Drawing.Point(19, 31)
        Me.CheckBoxRettangoliAttivi2.Name = "CheckBoxRettangoliAttivi2"
        Me.CheckBoxRettangoliAttivi2.Size = New System.Drawing.Size(78, 22)
        Me.CheckBoxRettangoliAttivi2.TabIndex = 10
        Me.CheckBoxRettangoliAttivi2.Text = "Attivi"
        Me.CheckBoxRettangoliAttivi2.UseVisualStyleBackColor = True
        'TextBoxSnRettangoli2
        Me.TextBoxSnRettangoli2.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSnRettangoli2.MaxLength = 4
        Me.TextBoxSnRettangoli2.Name = "TextBoxSnRettangoli2"
        Me.TextBoxSnRettangoli2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnRettangoli2.TabIndex = 2
        'Label90
        Me.Label90.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(203, 78)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(44, 20)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "dx"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxRettangoli2
        Me.TextBoxDxRettangoli2.Location = New System.Drawing.Point(253, 74)
        Me.TextBoxDxRettangoli2.MaxLength = 4
        Me.TextBoxDxRettangoli2.Name = "TextBoxDxRettangoli2"
        Me.TextBoxDxRettangoli2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxRettangoli2.TabIndex = 3
        'Label91
        Me.Label91.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(84, 78)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(57, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "sn"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label92
        Me.Label92.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(297, 78)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(69, 20)
        Me.Label92.TabIndex = 6
        Me.Label92.Text = "sopra"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSopraRettangoli2
        Me.TextBoxSopraRettangoli2.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSopraRettangoli2.MaxLength = 4
        Me.TextBoxSopraRettangoli2.Name = "TextBoxSopraRettangoli2"
        Me.TextBoxSopraRettangoli2.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraRettangoli2.TabIndex = 7
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.TextBoxAltezzaRettangoli1)
        Me.GroupBox14.Controls.Add(Me.Label74)
        Me.GroupBox14.Controls.Add(Me.Label53)
        Me.GroupBox14.Controls.Add(Me.TextBoxSottoRettangoli1)
        Me.GroupBox14.Controls.Add(Me.TextBoxDistanzaRettangoli1)
        Me.GroupBox14.Controls.Add(Me.Label66)
        Me.GroupBox14.Controls.Add(Me.Label80)
        Me.GroupBox14.Controls.Add(Me.ButtonColoreRettangoli1)
        Me.GroupBox14.Controls.Add(Me.Label81)
        Me.GroupBox14.Controls.Add(Me.CheckBoxRettangoliAttivi1)
        Me.GroupBox14.Controls.Add(Me.TextBoxSnRettangoli1)
        Me.GroupBox14.Controls.Add(Me.Label82)
        Me.GroupBox14.Controls.Add(Me.TextBoxDxRettangoli1)
        Me.GroupBox14.Controls.Add(Me.Label83)
        Me.GroupBox14.Controls.Add(Me.Label84)
        Me.GroupBox14.Controls.Add(Me.TextBoxSopraRettangoli1)
        Me.GroupBox14.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(6, 14)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(557, 160)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Rettangoli colorati 1"
        'TextBoxAltezzaRettangoli1
        Me.TextBoxAltezzaRettangoli1.Location = New System.Drawing.Point(334, 23)
        Me.TextBoxAltezzaRettangoli1.MaxLength = 4
        Me.TextBoxAltezzaRettangoli1.Name = "TextBoxAltezzaRettangoli1"
        Me.TextBoxAltezzaRettangoli1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxAltezzaRettangoli1.TabIndex = 21
        'Label74
        Me.Label74.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(248, 30)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(80, 20)
        Me.Label74.TabIndex = 20
        Me.Label74.Text = "altezza"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label53
        Me.Label53.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(428, 78)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(57, 20)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "sotto"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSottoRettangoli1
        Me.TextBoxSottoRettangoli1.Location = New System.Drawing.Point(491, 74)
        Me.TextBoxSottoRettangoli1.MaxLength = 4
        Me.TextBoxSottoRettangoli1.Name = "TextBoxSottoRettangoli1"
        Me.TextBoxSottoRettangoli1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSottoRettangoli1.TabIndex = 19
        'TextBoxDistanzaRettangoli1
        Me.TextBoxDistanzaRettangoli1.Location = New System.Drawing.Point(501, 23)
        Me.TextBoxDistanzaRettangoli1.MaxLength = 4
        Me.TextBoxDistanzaRettangoli1.Name = "TextBoxDistanzaRettangoli1"
        Me.TextBoxDistanzaRettangoli1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDistanzaRettangoli1.TabIndex = 17
        'Label66
        Me.Label66.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(405, 31)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 20)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "distanza"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label80
        Me.Label80.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(120, 31)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(57, 20)
        Me.Label80.TabIndex = 14
        Me.Label80.Text = "colore"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        'ButtonColoreRettangoli1
        Me.ButtonColoreRettangoli1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreRettangoli1.Location = New System.Drawing.Point(183, 26)
        Me.ButtonColoreRettangoli1.Name = "ButtonColoreRettangoli1"
        Me.ButtonColoreRettangoli1.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreRettangoli1.TabIndex = 12
        Me.ButtonColoreRettangoli1.UseVisualStyleBackColor = True
        'Label81
        Me.Label81.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(16, 78)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(75, 20)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = "margini"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CheckBoxRettangoliAttivi1
        Me.CheckBoxRettangoliAttivi1.AutoSize = True
        Me.CheckBoxRettangoliAttivi1.Checked = True
        Me.CheckBoxRettangoliAttivi1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRettangoliAttivi1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CheckBoxRettangoliAttivi1.Location = New System.Drawing.Point(19, 31)
        Me.CheckBoxRettangoliAttivi1.Name = "CheckBoxRettangoliAttivi1"
        Me.CheckBoxRettangoliAttivi1.Size = New System.Drawing.Size(78, 22)
        Me.CheckBoxRettangoliAttivi1.TabIndex = 10
        Me.CheckBoxRettangoliAttivi1.Text = "Attivi"
        Me.CheckBoxRettangoliAttivi1.UseVisualStyleBackColor = True
        'TextBoxSnRettangoli1
        Me.TextBoxSnRettangoli1.Location = New System.Drawing.Point(147, 74)
        Me.TextBoxSnRettangoli1.MaxLength = 4
        Me.TextBoxSnRettangoli1.Name = "TextBoxSnRettangoli1"
        Me.TextBoxSnRettangoli1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSnRettangoli1.TabIndex = 2
        'Label82
        Me.Label82.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(203, 78)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(44, 20)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "dx"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxDxRettangoli1
        Me.TextBoxDxRettangoli1.Location = New System.Drawing.Point(253, 74)
        Me.TextBoxDxRettangoli1.MaxLength = 4
        Me.TextBoxDxRettangoli1.Name = "TextBoxDxRettangoli1"
        Me.TextBoxDxRettangoli1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxDxRettangoli1.TabIndex = 3
        'Label83
        Me.Label83.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(84, 78)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(57, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "sn"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label84
        Me.Label84.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(297, 78)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(69, 20)
        Me.Label84.TabIndex = 6
        Me.Label84.Text = "sopra"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TextBoxSopraRettangoli1
        Me.TextBoxSopraRettangoli1.Location = New System.Drawing.Point(372, 74)
        Me.TextBoxSopraRettangoli1.MaxLength = 4
        Me.TextBoxSopraRettangoli1.Name = "TextBoxSopraRettangoli1"
        Me.TextBoxSopraRettangoli1.Size = New System.Drawing.Size(50, 27)
        Me.TextBoxSopraRettangoli1.TabIndex = 7
        'Label10
        Me.Label10.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(448, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 20)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "colore sfondo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        'ButtonColoreFoglio
        Me.ButtonColoreFoglio.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.ButtonColoreFoglio.Location = New System.Drawing.Point(582, 141)
        Me.ButtonColoreFoglio.Name = "ButtonColoreFoglio"
        Me.ButtonColoreFoglio.Size = New System.Drawing.Size(50, 30)
        Me.ButtonColoreFoglio.TabIndex = 15
        Me.ButtonColoreFoglio.UseVisualStyleBackColor = True
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ButtonColoreFoglio)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PanelFoglio)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "CreaSchemi - www.quaderni.example"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelDimensioni.ResumeLayout(False)
        Me.PanelDimensioni.PerformLayout()
        Me.PanelFoglio.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
