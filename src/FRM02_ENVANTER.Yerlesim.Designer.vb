Partial Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

    'NOT: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM02_ENVANTER))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.menuYENI = New System.Windows.Forms.ToolStripButton()
        Me.menuEKLE = New System.Windows.Forms.ToolStripButton()
        Me.menuDEGISTIR = New System.Windows.Forms.ToolStripButton()
        Me.menuSIL = New System.Windows.Forms.ToolStripButton()
        Me.menuCOGALT = New System.Windows.Forms.ToolStripButton()
        Me.menuEXIT = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtACIKLAMA = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbALTKATEGORI = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdSECFATURA = New System.Windows.Forms.Button()
        Me.txtFATURALINKI = New System.Windows.Forms.TextBox()
        Me.lblFATURAAC = New System.Windows.Forms.Label()
        Me.txtURUNBEDELI = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dtpGARANTI = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpFATURA = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtFATURA = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmFIRMA = New System.Windows.Forms.ComboBox()
        Me.lblFIRMAYUKLE = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.cbKATEGORI = New System.Windows.Forms.ComboBox()
        Me.cbMODEL = New System.Windows.Forms.ComboBox()
        Me.cbMARKA = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblMODELYUKLE = New System.Windows.Forms.Label()
        Me.lblMARKAYUKLE = New System.Windows.Forms.Label()
        Me.cbURUNTANIM = New System.Windows.Forms.ComboBox()
        Me.lblTANIMYUKLE = New System.Windows.Forms.Label()
        Me.cbSERINO = New System.Windows.Forms.ComboBox()
        Me.cbBARKOD = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtARA = New System.Windows.Forms.TextBox()
        Me.cbARANANALAN = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstURUNLER = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblKISIID = New System.Windows.Forms.Label()
        Me.cbZIMMETTUR = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dtpSONKULLANMA = New System.Windows.Forms.DateTimePicker()
        Me.dtpTESLIM = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtUNVAN = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtDEPARTMAN = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPERS_TC = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbPERS_ADI = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdSECURUNRESMI = New System.Windows.Forms.Button()
        Me.txtRESIMLINKI = New System.Windows.Forms.TextBox()
        Me.lblUSER = New System.Windows.Forms.Label()
        Me.lblISLEMSAATI = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblSonKullanmatarihi = New System.Windows.Forms.Label()
        Me.cmdARAA = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe MDL2 Assets", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuYENI, Me.menuEKLE, Me.menuDEGISTIR, Me.menuSIL, Me.menuCOGALT, Me.ToolStripButton1, Me.menuEXIT})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1105, 39)
        Me.ToolStrip1.TabIndex = 126
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'menuYENI
        '
        Me.menuYENI.BackColor = System.Drawing.Color.Transparent
        Me.menuYENI.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuYENI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.menuYENI.Image = CType(resources.GetObject("menuYENI.Image"), System.Drawing.Image)
        Me.menuYENI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuYENI.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuYENI.Name = "menuYENI"
        Me.menuYENI.Size = New System.Drawing.Size(36, 36)
        Me.menuYENI.Tag = ""
        Me.menuYENI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuYENI.ToolTipText = "Temizle"
        '
        'menuEKLE
        '
        Me.menuEKLE.Enabled = False
        Me.menuEKLE.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuEKLE.ForeColor = System.Drawing.Color.OliveDrab
        Me.menuEKLE.Image = CType(resources.GetObject("menuEKLE.Image"), System.Drawing.Image)
        Me.menuEKLE.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuEKLE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuEKLE.Name = "menuEKLE"
        Me.menuEKLE.Size = New System.Drawing.Size(36, 36)
        Me.menuEKLE.Tag = ""
        Me.menuEKLE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuEKLE.ToolTipText = "Yeni Envanter Ekle"
        '
        'menuDEGISTIR
        '
        Me.menuDEGISTIR.Enabled = False
        Me.menuDEGISTIR.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuDEGISTIR.ForeColor = System.Drawing.Color.SteelBlue
        Me.menuDEGISTIR.Image = CType(resources.GetObject("menuDEGISTIR.Image"), System.Drawing.Image)
        Me.menuDEGISTIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuDEGISTIR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuDEGISTIR.Name = "menuDEGISTIR"
        Me.menuDEGISTIR.Size = New System.Drawing.Size(36, 36)
        Me.menuDEGISTIR.Tag = ""
        Me.menuDEGISTIR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuDEGISTIR.ToolTipText = "Seçili Envanteri Değiştir"
        '
        'menuSIL
        '
        Me.menuSIL.Enabled = False
        Me.menuSIL.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuSIL.ForeColor = System.Drawing.Color.Tomato
        Me.menuSIL.Image = CType(resources.GetObject("menuSIL.Image"), System.Drawing.Image)
        Me.menuSIL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuSIL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuSIL.Name = "menuSIL"
        Me.menuSIL.Size = New System.Drawing.Size(36, 36)
        Me.menuSIL.Tag = ""
        Me.menuSIL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuSIL.ToolTipText = "Seçili Envanteri Sil"
        '
        'menuCOGALT
        '
        Me.menuCOGALT.Enabled = False
        Me.menuCOGALT.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.menuCOGALT.ForeColor = System.Drawing.Color.OliveDrab
        Me.menuCOGALT.Image = CType(resources.GetObject("menuCOGALT.Image"), System.Drawing.Image)
        Me.menuCOGALT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuCOGALT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuCOGALT.Name = "menuCOGALT"
        Me.menuCOGALT.Size = New System.Drawing.Size(36, 36)
        Me.menuCOGALT.Tag = ""
        Me.menuCOGALT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuCOGALT.ToolTipText = "Seçili Envanteri Çoğalt"
        '
        'menuEXIT
        '
        Me.menuEXIT.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuEXIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.menuEXIT.Image = CType(resources.GetObject("menuEXIT.Image"), System.Drawing.Image)
        Me.menuEXIT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuEXIT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuEXIT.Name = "menuEXIT"
        Me.menuEXIT.Size = New System.Drawing.Size(36, 36)
        Me.menuEXIT.Tag = ""
        Me.menuEXIT.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.menuEXIT.ToolTipText = "Formu Kapat"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtACIKLAMA)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cbALTKATEGORI)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmdSECFATURA)
        Me.GroupBox1.Controls.Add(Me.txtFATURALINKI)
        Me.GroupBox1.Controls.Add(Me.lblFATURAAC)
        Me.GroupBox1.Controls.Add(Me.txtURUNBEDELI)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.dtpGARANTI)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.dtpFATURA)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtFATURA)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.cmFIRMA)
        Me.GroupBox1.Controls.Add(Me.lblFIRMAYUKLE)
        Me.GroupBox1.Controls.Add(Me.lblID)
        Me.GroupBox1.Controls.Add(Me.cbKATEGORI)
        Me.GroupBox1.Controls.Add(Me.cbMODEL)
        Me.GroupBox1.Controls.Add(Me.cbMARKA)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lblMODELYUKLE)
        Me.GroupBox1.Controls.Add(Me.lblMARKAYUKLE)
        Me.GroupBox1.Controls.Add(Me.cbURUNTANIM)
        Me.GroupBox1.Controls.Add(Me.lblTANIMYUKLE)
        Me.GroupBox1.Controls.Add(Me.cbSERINO)
        Me.GroupBox1.Controls.Add(Me.cbBARKOD)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(255, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(443, 471)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "::: Envanter Bilgileri :::"
        '
        'txtACIKLAMA
        '
        Me.txtACIKLAMA.BackColor = System.Drawing.Color.White
        Me.txtACIKLAMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIKLAMA.Location = New System.Drawing.Point(97, 325)
        Me.txtACIKLAMA.Multiline = True
        Me.txtACIKLAMA.Name = "txtACIKLAMA"
        Me.txtACIKLAMA.Size = New System.Drawing.Size(340, 130)
        Me.txtACIKLAMA.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 15)
        Me.Label8.TabIndex = 163
        Me.Label8.Text = "Açıklama:"
        '
        'cbALTKATEGORI
        '
        Me.cbALTKATEGORI.BackColor = System.Drawing.Color.White
        Me.cbALTKATEGORI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbALTKATEGORI.FormattingEnabled = True
        Me.cbALTKATEGORI.Location = New System.Drawing.Point(97, 273)
        Me.cbALTKATEGORI.Name = "cbALTKATEGORI"
        Me.cbALTKATEGORI.Size = New System.Drawing.Size(340, 23)
        Me.cbALTKATEGORI.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 278)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "Alt kategori:"
        '
        'cmdSECFATURA
        '
        Me.cmdSECFATURA.BackgroundImage = CType(resources.GetObject("cmdSECFATURA.BackgroundImage"), System.Drawing.Image)
        Me.cmdSECFATURA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSECFATURA.Location = New System.Drawing.Point(416, 173)
        Me.cmdSECFATURA.Name = "cmdSECFATURA"
        Me.cmdSECFATURA.Size = New System.Drawing.Size(19, 19)
        Me.cmdSECFATURA.TabIndex = 12
        Me.cmdSECFATURA.Text = "..."
        Me.cmdSECFATURA.UseVisualStyleBackColor = True
        '
        'txtFATURALINKI
        '
        Me.txtFATURALINKI.BackColor = System.Drawing.SystemColors.Control
        Me.txtFATURALINKI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFATURALINKI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFATURALINKI.Location = New System.Drawing.Point(97, 172)
        Me.txtFATURALINKI.Name = "txtFATURALINKI"
        Me.txtFATURALINKI.Size = New System.Drawing.Size(340, 21)
        Me.txtFATURALINKI.TabIndex = 11
        '
        'lblFATURAAC
        '
        Me.lblFATURAAC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFATURAAC.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblFATURAAC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFATURAAC.Image = CType(resources.GetObject("lblFATURAAC.Image"), System.Drawing.Image)
        Me.lblFATURAAC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFATURAAC.Location = New System.Drawing.Point(8, 175)
        Me.lblFATURAAC.Name = "lblFATURAAC"
        Me.lblFATURAAC.Size = New System.Drawing.Size(89, 18)
        Me.lblFATURAAC.TabIndex = 159
        Me.lblFATURAAC.Text = "Fatura Linki:"
        Me.lblFATURAAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtURUNBEDELI
        '
        Me.txtURUNBEDELI.BackColor = System.Drawing.Color.White
        Me.txtURUNBEDELI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtURUNBEDELI.Location = New System.Drawing.Point(97, 148)
        Me.txtURUNBEDELI.Name = "txtURUNBEDELI"
        Me.txtURUNBEDELI.Size = New System.Drawing.Size(340, 21)
        Me.txtURUNBEDELI.TabIndex = 10
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(8, 151)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 15)
        Me.Label19.TabIndex = 158
        Me.Label19.Text = "Ürün Bedeli:"
        '
        'dtpGARANTI
        '
        Me.dtpGARANTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpGARANTI.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpGARANTI.Location = New System.Drawing.Point(354, 125)
        Me.dtpGARANTI.Name = "dtpGARANTI"
        Me.dtpGARANTI.Size = New System.Drawing.Size(83, 20)
        Me.dtpGARANTI.TabIndex = 9
        Me.dtpGARANTI.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(241, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(109, 15)
        Me.Label18.TabIndex = 157
        Me.Label18.Text = "Garanti Bitiş Tarihi:"
        '
        'dtpFATURA
        '
        Me.dtpFATURA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpFATURA.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFATURA.Location = New System.Drawing.Point(97, 125)
        Me.dtpFATURA.Name = "dtpFATURA"
        Me.dtpFATURA.Size = New System.Drawing.Size(83, 20)
        Me.dtpFATURA.TabIndex = 8
        Me.dtpFATURA.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(8, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 15)
        Me.Label17.TabIndex = 156
        Me.Label17.Text = "Fatura Tarihi:"
        '
        'txtFATURA
        '
        Me.txtFATURA.BackColor = System.Drawing.Color.White
        Me.txtFATURA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFATURA.Location = New System.Drawing.Point(97, 101)
        Me.txtFATURA.Name = "txtFATURA"
        Me.txtFATURA.Size = New System.Drawing.Size(340, 21)
        Me.txtFATURA.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 15)
        Me.Label16.TabIndex = 155
        Me.Label16.Text = "Fatura No:"
        '
        'cmFIRMA
        '
        Me.cmFIRMA.BackColor = System.Drawing.Color.White
        Me.cmFIRMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmFIRMA.FormattingEnabled = True
        Me.cmFIRMA.Location = New System.Drawing.Point(97, 75)
        Me.cmFIRMA.Name = "cmFIRMA"
        Me.cmFIRMA.Size = New System.Drawing.Size(340, 23)
        Me.cmFIRMA.TabIndex = 6
        '
        'lblFIRMAYUKLE
        '
        Me.lblFIRMAYUKLE.AutoSize = True
        Me.lblFIRMAYUKLE.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblFIRMAYUKLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFIRMAYUKLE.Location = New System.Drawing.Point(8, 79)
        Me.lblFIRMAYUKLE.Name = "lblFIRMAYUKLE"
        Me.lblFIRMAYUKLE.Size = New System.Drawing.Size(85, 15)
        Me.lblFIRMAYUKLE.TabIndex = 154
        Me.lblFIRMAYUKLE.Text = "Alındığı Firma:"
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.Color.Transparent
        Me.lblID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.Transparent
        Me.lblID.Location = New System.Drawing.Point(9, 387)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(58, 17)
        Me.lblID.TabIndex = 153
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbKATEGORI
        '
        Me.cbKATEGORI.BackColor = System.Drawing.Color.White
        Me.cbKATEGORI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKATEGORI.FormattingEnabled = True
        Me.cbKATEGORI.Location = New System.Drawing.Point(97, 247)
        Me.cbKATEGORI.Name = "cbKATEGORI"
        Me.cbKATEGORI.Size = New System.Drawing.Size(340, 23)
        Me.cbKATEGORI.TabIndex = 15
        '
        'cbMODEL
        '
        Me.cbMODEL.BackColor = System.Drawing.Color.White
        Me.cbMODEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbMODEL.FormattingEnabled = True
        Me.cbMODEL.Location = New System.Drawing.Point(97, 221)
        Me.cbMODEL.Name = "cbMODEL"
        Me.cbMODEL.Size = New System.Drawing.Size(340, 23)
        Me.cbMODEL.TabIndex = 14
        '
        'cbMARKA
        '
        Me.cbMARKA.BackColor = System.Drawing.Color.White
        Me.cbMARKA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbMARKA.FormattingEnabled = True
        Me.cbMARKA.Location = New System.Drawing.Point(97, 195)
        Me.cbMARKA.Name = "cbMARKA"
        Me.cbMARKA.Size = New System.Drawing.Size(340, 23)
        Me.cbMARKA.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 15)
        Me.Label9.TabIndex = 152
        Me.Label9.Text = "Kategori:"
        '
        'lblMODELYUKLE
        '
        Me.lblMODELYUKLE.AutoSize = True
        Me.lblMODELYUKLE.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblMODELYUKLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMODELYUKLE.Location = New System.Drawing.Point(8, 227)
        Me.lblMODELYUKLE.Name = "lblMODELYUKLE"
        Me.lblMODELYUKLE.Size = New System.Drawing.Size(49, 15)
        Me.lblMODELYUKLE.TabIndex = 151
        Me.lblMODELYUKLE.Text = "Modeli:"
        '
        'lblMARKAYUKLE
        '
        Me.lblMARKAYUKLE.AutoSize = True
        Me.lblMARKAYUKLE.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblMARKAYUKLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMARKAYUKLE.Location = New System.Drawing.Point(8, 199)
        Me.lblMARKAYUKLE.Name = "lblMARKAYUKLE"
        Me.lblMARKAYUKLE.Size = New System.Drawing.Size(45, 15)
        Me.lblMARKAYUKLE.TabIndex = 150
        Me.lblMARKAYUKLE.Text = "Marka:"
        '
        'cbURUNTANIM
        '
        Me.cbURUNTANIM.BackColor = System.Drawing.Color.White
        Me.cbURUNTANIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbURUNTANIM.FormattingEnabled = True
        Me.cbURUNTANIM.Location = New System.Drawing.Point(97, 299)
        Me.cbURUNTANIM.Name = "cbURUNTANIM"
        Me.cbURUNTANIM.Size = New System.Drawing.Size(340, 23)
        Me.cbURUNTANIM.TabIndex = 17
        '
        'lblTANIMYUKLE
        '
        Me.lblTANIMYUKLE.AutoSize = True
        Me.lblTANIMYUKLE.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblTANIMYUKLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTANIMYUKLE.Location = New System.Drawing.Point(8, 304)
        Me.lblTANIMYUKLE.Name = "lblTANIMYUKLE"
        Me.lblTANIMYUKLE.Size = New System.Drawing.Size(43, 15)
        Me.lblTANIMYUKLE.TabIndex = 149
        Me.lblTANIMYUKLE.Text = "Tanım:"
        '
        'cbSERINO
        '
        Me.cbSERINO.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbSERINO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbSERINO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbSERINO.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbSERINO.FormattingEnabled = True
        Me.cbSERINO.Location = New System.Drawing.Point(97, 47)
        Me.cbSERINO.Name = "cbSERINO"
        Me.cbSERINO.Size = New System.Drawing.Size(340, 26)
        Me.cbSERINO.TabIndex = 5
        '
        'cbBARKOD
        '
        Me.cbBARKOD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbBARKOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbBARKOD.FormattingEnabled = True
        Me.cbBARKOD.Location = New System.Drawing.Point(97, 19)
        Me.cbBARKOD.Name = "cbBARKOD"
        Me.cbBARKOD.Size = New System.Drawing.Size(340, 26)
        Me.cbBARKOD.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "SERİ NO:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "BARKOD:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdARAA)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtARA)
        Me.GroupBox2.Controls.Add(Me.cbARANANALAN)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.lstURUNLER)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 471)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Envanter ara:"
        '
        'txtARA
        '
        Me.txtARA.BackColor = System.Drawing.Color.White
        Me.txtARA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtARA.Location = New System.Drawing.Point(6, 65)
        Me.txtARA.Name = "txtARA"
        Me.txtARA.Size = New System.Drawing.Size(194, 24)
        Me.txtARA.TabIndex = 1
        '
        'cbARANANALAN
        '
        Me.cbARANANALAN.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbARANANALAN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbARANANALAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbARANANALAN.FormattingEnabled = True
        Me.cbARANANALAN.Items.AddRange(New Object() {"", "Barkoda göre", "Seri no ya göre", "Envanter türüne göre", "Zimmetli kişiye göre", "Markaya göre", "Tüm Demirbaşları Listele"})
        Me.cbARANANALAN.Location = New System.Drawing.Point(6, 37)
        Me.cbARANANALAN.Name = "cbARANANALAN"
        Me.cbARANANALAN.Size = New System.Drawing.Size(224, 26)
        Me.cbARANANALAN.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(5, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 15)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "Aranacak alan:"
        '
        'lstURUNLER
        '
        Me.lstURUNLER.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstURUNLER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstURUNLER.FormattingEnabled = True
        Me.lstURUNLER.ItemHeight = 16
        Me.lstURUNLER.Location = New System.Drawing.Point(6, 115)
        Me.lstURUNLER.Name = "lstURUNLER"
        Me.lstURUNLER.Size = New System.Drawing.Size(224, 340)
        Me.lstURUNLER.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblSonKullanmatarihi)
        Me.GroupBox3.Controls.Add(Me.cbZIMMETTUR)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.dtpSONKULLANMA)
        Me.GroupBox3.Controls.Add(Me.dtpTESLIM)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtUNVAN)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtDEPARTMAN)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtPERS_TC)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.cbPERS_ADI)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.lblKISIID)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(704, 52)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(393, 193)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Zimmet Bilgileri:"
        '
        'lblKISIID
        '
        Me.lblKISIID.BackColor = System.Drawing.Color.Transparent
        Me.lblKISIID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblKISIID.ForeColor = System.Drawing.Color.Transparent
        Me.lblKISIID.Location = New System.Drawing.Point(43, 40)
        Me.lblKISIID.Name = "lblKISIID"
        Me.lblKISIID.Size = New System.Drawing.Size(37, 16)
        Me.lblKISIID.TabIndex = 168
        '
        'cbZIMMETTUR
        '
        Me.cbZIMMETTUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbZIMMETTUR.FormattingEnabled = True
        Me.cbZIMMETTUR.Items.AddRange(New Object() {"", "DEPO", "Çalışma süresi boyunca", "Son kullanma tarihli", "Kalıcı olarak verildi", "Satıldı"})
        Me.cbZIMMETTUR.Location = New System.Drawing.Point(81, 125)
        Me.cbZIMMETTUR.Name = "cbZIMMETTUR"
        Me.cbZIMMETTUR.Size = New System.Drawing.Size(306, 26)
        Me.cbZIMMETTUR.TabIndex = 25
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(3, 129)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 15)
        Me.Label22.TabIndex = 166
        Me.Label22.Text = "Zimmet türü:"
        '
        'dtpSONKULLANMA
        '
        Me.dtpSONKULLANMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpSONKULLANMA.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSONKULLANMA.Location = New System.Drawing.Point(311, 158)
        Me.dtpSONKULLANMA.Name = "dtpSONKULLANMA"
        Me.dtpSONKULLANMA.Size = New System.Drawing.Size(76, 20)
        Me.dtpSONKULLANMA.TabIndex = 24
        Me.dtpSONKULLANMA.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'dtpTESLIM
        '
        Me.dtpTESLIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpTESLIM.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTESLIM.Location = New System.Drawing.Point(81, 159)
        Me.dtpTESLIM.Name = "dtpTESLIM"
        Me.dtpTESLIM.Size = New System.Drawing.Size(76, 20)
        Me.dtpTESLIM.TabIndex = 23
        Me.dtpTESLIM.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 161)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 15)
        Me.Label14.TabIndex = 163
        Me.Label14.Text = "Teslim tarihi:"
        '
        'txtUNVAN
        '
        Me.txtUNVAN.BackColor = System.Drawing.Color.White
        Me.txtUNVAN.Enabled = False
        Me.txtUNVAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtUNVAN.Location = New System.Drawing.Point(81, 100)
        Me.txtUNVAN.Name = "txtUNVAN"
        Me.txtUNVAN.Size = New System.Drawing.Size(306, 21)
        Me.txtUNVAN.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 103)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 15)
        Me.Label13.TabIndex = 160
        Me.Label13.Text = "Ünvan:"
        '
        'txtDEPARTMAN
        '
        Me.txtDEPARTMAN.BackColor = System.Drawing.Color.White
        Me.txtDEPARTMAN.Enabled = False
        Me.txtDEPARTMAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtDEPARTMAN.Location = New System.Drawing.Point(81, 74)
        Me.txtDEPARTMAN.Name = "txtDEPARTMAN"
        Me.txtDEPARTMAN.Size = New System.Drawing.Size(306, 21)
        Me.txtDEPARTMAN.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(3, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 15)
        Me.Label12.TabIndex = 158
        Me.Label12.Text = "Departman:"
        '
        'txtPERS_TC
        '
        Me.txtPERS_TC.BackColor = System.Drawing.Color.White
        Me.txtPERS_TC.Enabled = False
        Me.txtPERS_TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_TC.Location = New System.Drawing.Point(81, 49)
        Me.txtPERS_TC.Name = "txtPERS_TC"
        Me.txtPERS_TC.Size = New System.Drawing.Size(306, 21)
        Me.txtPERS_TC.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(3, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 15)
        Me.Label11.TabIndex = 156
        Me.Label11.Text = "TC No:"
        '
        'cbPERS_ADI
        '
        Me.cbPERS_ADI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbPERS_ADI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERS_ADI.BackColor = System.Drawing.Color.White
        Me.cbPERS_ADI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERS_ADI.FormattingEnabled = True
        Me.cbPERS_ADI.Location = New System.Drawing.Point(81, 19)
        Me.cbPERS_ADI.Name = "cbPERS_ADI"
        Me.cbPERS_ADI.Size = New System.Drawing.Size(306, 26)
        Me.cbPERS_ADI.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(3, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 15)
        Me.Label10.TabIndex = 140
        Me.Label10.Text = "Adı soyadı:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.cmdSECURUNRESMI)
        Me.GroupBox4.Controls.Add(Me.txtRESIMLINKI)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(704, 251)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(393, 271)
        Me.GroupBox4.TabIndex = 133
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Envanter Resmi:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(9, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(378, 211)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 162
        Me.PictureBox1.TabStop = False
        '
        'cmdSECURUNRESMI
        '
        Me.cmdSECURUNRESMI.BackgroundImage = CType(resources.GetObject("cmdSECURUNRESMI.BackgroundImage"), System.Drawing.Image)
        Me.cmdSECURUNRESMI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSECURUNRESMI.Location = New System.Drawing.Point(366, 20)
        Me.cmdSECURUNRESMI.Name = "cmdSECURUNRESMI"
        Me.cmdSECURUNRESMI.Size = New System.Drawing.Size(20, 19)
        Me.cmdSECURUNRESMI.TabIndex = 27
        Me.cmdSECURUNRESMI.Text = "..."
        Me.cmdSECURUNRESMI.UseVisualStyleBackColor = True
        '
        'txtRESIMLINKI
        '
        Me.txtRESIMLINKI.BackColor = System.Drawing.SystemColors.Control
        Me.txtRESIMLINKI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtRESIMLINKI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRESIMLINKI.Location = New System.Drawing.Point(10, 19)
        Me.txtRESIMLINKI.Name = "txtRESIMLINKI"
        Me.txtRESIMLINKI.Size = New System.Drawing.Size(377, 21)
        Me.txtRESIMLINKI.TabIndex = 26
        '
        'lblUSER
        '
        Me.lblUSER.AutoSize = True
        Me.lblUSER.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblUSER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUSER.Location = New System.Drawing.Point(706, 528)
        Me.lblUSER.Name = "lblUSER"
        Me.lblUSER.Size = New System.Drawing.Size(10, 15)
        Me.lblUSER.TabIndex = 164
        Me.lblUSER.Text = "."
        '
        'lblISLEMSAATI
        '
        Me.lblISLEMSAATI.AutoSize = True
        Me.lblISLEMSAATI.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblISLEMSAATI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblISLEMSAATI.Location = New System.Drawing.Point(903, 529)
        Me.lblISLEMSAATI.Name = "lblISLEMSAATI"
        Me.lblISLEMSAATI.Size = New System.Drawing.Size(10, 15)
        Me.lblISLEMSAATI.TabIndex = 165
        Me.lblISLEMSAATI.Text = "."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(576, 528)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 15)
        Me.Label20.TabIndex = 166
        Me.Label20.Text = "Önceki işlem kaydı:"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 36)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(6, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 15)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = "Eşleşen Seri No'lar"
        '
        'lblSonKullanmatarihi
        '
        Me.lblSonKullanmatarihi.AutoSize = True
        Me.lblSonKullanmatarihi.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblSonKullanmatarihi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSonKullanmatarihi.Location = New System.Drawing.Point(190, 160)
        Me.lblSonKullanmatarihi.Name = "lblSonKullanmatarihi"
        Me.lblSonKullanmatarihi.Size = New System.Drawing.Size(115, 15)
        Me.lblSonKullanmatarihi.TabIndex = 169
        Me.lblSonKullanmatarihi.Text = "Son kullanma tarihi:"
        '
        'cmdARAA
        '
        Me.cmdARAA.BackColor = System.Drawing.Color.White
        Me.cmdARAA.BackgroundImage = CType(resources.GetObject("cmdARAA.BackgroundImage"), System.Drawing.Image)
        Me.cmdARAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdARAA.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdARAA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdARAA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdARAA.Location = New System.Drawing.Point(200, 65)
        Me.cmdARAA.Name = "cmdARAA"
        Me.cmdARAA.Size = New System.Drawing.Size(30, 24)
        Me.cmdARAA.TabIndex = 134
        Me.cmdARAA.UseVisualStyleBackColor = False
        '
        'FRM02_ENVANTER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1105, 549)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lblISLEMSAATI)
        Me.Controls.Add(Me.lblUSER)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM02_ENVANTER"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Envanter Giriş, Düzenleme, Zimmet kaydetme Formu"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
