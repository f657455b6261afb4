Partial Class FRM02_KISILER
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM02_KISILER))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtPERS_RESIM = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.dgPERSONEL = New System.Windows.Forms.DataGridView()
        Me.cmdRESIMBUL = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtNOT1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtEVADRES = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEVTEL = New System.Windows.Forms.TextBox()
        Me.cbPERS_LOKASYON = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPERS_FAX = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPERS_CEP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPERS_TEL = New System.Windows.Forms.TextBox()
        Me.txtKISISEL_MAIL = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPERS_MAIL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.menuYENI = New System.Windows.Forms.ToolStripButton()
        Me.menuKAYDET = New System.Windows.Forms.ToolStripButton()
        Me.menuSIL = New System.Windows.Forms.ToolStripButton()
        Me.menuEXCEL = New System.Windows.Forms.ToolStripDropDownButton()
        Me.menuKisiyiExceleAt = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuListelenenKisileriExceleAt = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuEXIT = New System.Windows.Forms.ToolStripButton()
        Me.lblDURUM = New System.Windows.Forms.Label()
        Me.cbPERS_DURUM = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblSQL = New System.Windows.Forms.Label()
        Me.cbPERS_ADI = New System.Windows.Forms.ComboBox()
        Me.cbCINSIYET = New System.Windows.Forms.ComboBox()
        Me.lblCINSIYET = New System.Windows.Forms.Label()
        Me.dtpCIKIS = New System.Windows.Forms.DateTimePicker()
        Me.lblISTENCIKISTAR = New System.Windows.Forms.Label()
        Me.txtID_USER = New System.Windows.Forms.TextBox()
        Me.lblID = New System.Windows.Forms.Label()
        Me.dtpGIRIS = New System.Windows.Forms.DateTimePicker()
        Me.lblGIRIS_TAR = New System.Windows.Forms.Label()
        Me.dtpDOGUM = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPERS_TC = New System.Windows.Forms.TextBox()
        Me.lblPERS_TC_LISTELE = New System.Windows.Forms.Label()
        Me.cbPERS_GOREV = New System.Windows.Forms.ComboBox()
        Me.cbPERS_DEPART = New System.Windows.Forms.ComboBox()
        Me.lblGOREV = New System.Windows.Forms.Label()
        Me.lblDEPARTMAN = New System.Windows.Forms.Label()
        Me.cbSTATU = New System.Windows.Forms.ComboBox()
        Me.lblSTATU = New System.Windows.Forms.Label()
        Me.txtPERS_SICIL = New System.Windows.Forms.TextBox()
        Me.lblSICIL = New System.Windows.Forms.Label()
        Me.lblPERSONEL_ADI_LISTELE = New System.Windows.Forms.Label()
        Me.PicPERSONEL = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtID_EGIT2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cbDURUM2 = New System.Windows.Forms.ComboBox()
        Me.cmdEGITIMSIL2 = New System.Windows.Forms.Button()
        Me.cmdEGITIMDEGIS2 = New System.Windows.Forms.Button()
        Me.cmdEGITIMEKLE2 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dgEGITIM2 = New System.Windows.Forms.DataGridView()
        Me.txtEGITIM2 = New System.Windows.Forms.TextBox()
        Me.dtpEGITIM2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtID_EGIT1 = New System.Windows.Forms.TextBox()
        Me.cmdEGITIMGOSTER = New System.Windows.Forms.Button()
        Me.cmdEGITIMSIL1 = New System.Windows.Forms.Button()
        Me.cmdEGITIMDEGIS1 = New System.Windows.Forms.Button()
        Me.cmdEGITIMEKLE1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbDURUM1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dgEGITIM1 = New System.Windows.Forms.DataGridView()
        Me.txtEGITIM1 = New System.Windows.Forms.TextBox()
        Me.dtpEGITIM1 = New System.Windows.Forms.DateTimePicker()
        Me.cmdKAYDET = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.txtACIKLAMALAR = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txtNOTLAR = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbKANGRUBU = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cbMESLEKIYETER = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.cbSRC = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cbEHLIYET = New System.Windows.Forms.ComboBox()
        Me.cbASKERLIK = New System.Windows.Forms.ComboBox()
        Me.cbSABIKA = New System.Windows.Forms.ComboBox()
        Me.cbEGITIM = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtBOLUM = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtOKUL = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtACIL_YAKINI2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtACIL_TEL2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtACIL_ADI2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtACIL_YAKINI = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtACIL_TEL = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtACIL_ADI = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdGECMISZIMMET = New System.Windows.Forms.Button()
        Me.cmdZIMMETIEXCELEAT = New System.Windows.Forms.Button()
        Me.cmdZIMMETLISTELE = New System.Windows.Forms.Button()
        Me.dgZIMMET = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgPERSONEL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicPERSONEL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dgEGITIM2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dgEGITIM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgZIMMET, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 659)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1244, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1240, 660)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtPERS_RESIM)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.cmdRESIMBUL)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.ToolStrip1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PicPERSONEL)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1232, 631)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   KİŞİLER   "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtPERS_RESIM
        '
        Me.txtPERS_RESIM.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_RESIM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPERS_RESIM.Location = New System.Drawing.Point(524, 317)
        Me.txtPERS_RESIM.Name = "txtPERS_RESIM"
        Me.txtPERS_RESIM.Size = New System.Drawing.Size(161, 18)
        Me.txtPERS_RESIM.TabIndex = 9
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dgPERSONEL)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 341)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1218, 284)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Listelenen Kişiler:"
        '
        'dgPERSONEL
        '
        Me.dgPERSONEL.AllowUserToAddRows = False
        Me.dgPERSONEL.AllowUserToDeleteRows = False
        Me.dgPERSONEL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgPERSONEL.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgPERSONEL.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgPERSONEL.BackgroundColor = System.Drawing.Color.White
        Me.dgPERSONEL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPERSONEL.Location = New System.Drawing.Point(5, 20)
        Me.dgPERSONEL.MultiSelect = False
        Me.dgPERSONEL.Name = "dgPERSONEL"
        Me.dgPERSONEL.ReadOnly = True
        Me.dgPERSONEL.RowHeadersVisible = False
        Me.dgPERSONEL.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPERSONEL.Size = New System.Drawing.Size(1207, 258)
        Me.dgPERSONEL.TabIndex = 2
        '
        'cmdRESIMBUL
        '
        Me.cmdRESIMBUL.BackgroundImage = CType(resources.GetObject("cmdRESIMBUL.BackgroundImage"), System.Drawing.Image)
        Me.cmdRESIMBUL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdRESIMBUL.Location = New System.Drawing.Point(684, 316)
        Me.cmdRESIMBUL.Name = "cmdRESIMBUL"
        Me.cmdRESIMBUL.Size = New System.Drawing.Size(24, 20)
        Me.cmdRESIMBUL.TabIndex = 10
        Me.cmdRESIMBUL.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtNOT1)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtEVADRES)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtEVTEL)
        Me.GroupBox2.Controls.Add(Me.cbPERS_LOKASYON)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtPERS_FAX)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtPERS_CEP)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtPERS_TEL)
        Me.GroupBox2.Controls.Add(Me.txtKISISEL_MAIL)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtPERS_MAIL)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(710, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(514, 285)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'txtNOT1
        '
        Me.txtNOT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtNOT1.Location = New System.Drawing.Point(112, 209)
        Me.txtNOT1.Multiline = True
        Me.txtNOT1.Name = "txtNOT1"
        Me.txtNOT1.Size = New System.Drawing.Size(394, 65)
        Me.txtNOT1.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(11, 209)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 14)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "Açıklama:   "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(11, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 14)
        Me.Label12.TabIndex = 128
        Me.Label12.Text = "Ev Adresi:      "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEVADRES
        '
        Me.txtEVADRES.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtEVADRES.Location = New System.Drawing.Point(112, 184)
        Me.txtEVADRES.Name = "txtEVADRES"
        Me.txtEVADRES.Size = New System.Drawing.Size(394, 23)
        Me.txtEVADRES.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(11, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 14)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "Ev Telefonu:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEVTEL
        '
        Me.txtEVTEL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtEVTEL.Location = New System.Drawing.Point(112, 160)
        Me.txtEVTEL.Name = "txtEVTEL"
        Me.txtEVTEL.Size = New System.Drawing.Size(394, 23)
        Me.txtEVTEL.TabIndex = 6
        '
        'cbPERS_LOKASYON
        '
        Me.cbPERS_LOKASYON.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERS_LOKASYON.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERS_LOKASYON.BackColor = System.Drawing.Color.White
        Me.cbPERS_LOKASYON.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERS_LOKASYON.FormattingEnabled = True
        Me.cbPERS_LOKASYON.Location = New System.Drawing.Point(112, 134)
        Me.cbPERS_LOKASYON.Name = "cbPERS_LOKASYON"
        Me.cbPERS_LOKASYON.Size = New System.Drawing.Size(394, 24)
        Me.cbPERS_LOKASYON.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(11, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 14)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "Lokasyon:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(11, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 14)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "Fax Numarası:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPERS_FAX
        '
        Me.txtPERS_FAX.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_FAX.Location = New System.Drawing.Point(112, 109)
        Me.txtPERS_FAX.Name = "txtPERS_FAX"
        Me.txtPERS_FAX.Size = New System.Drawing.Size(394, 23)
        Me.txtPERS_FAX.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(11, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 14)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "Cep Telefonu:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPERS_CEP
        '
        Me.txtPERS_CEP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_CEP.Location = New System.Drawing.Point(112, 85)
        Me.txtPERS_CEP.Name = "txtPERS_CEP"
        Me.txtPERS_CEP.Size = New System.Drawing.Size(394, 23)
        Me.txtPERS_CEP.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(11, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 14)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Ofis Telefonu:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPERS_TEL
        '
        Me.txtPERS_TEL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_TEL.Location = New System.Drawing.Point(112, 60)
        Me.txtPERS_TEL.Name = "txtPERS_TEL"
        Me.txtPERS_TEL.Size = New System.Drawing.Size(394, 23)
        Me.txtPERS_TEL.TabIndex = 2
        '
        'txtKISISEL_MAIL
        '
        Me.txtKISISEL_MAIL.BackColor = System.Drawing.Color.White
        Me.txtKISISEL_MAIL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtKISISEL_MAIL.Location = New System.Drawing.Point(112, 35)
        Me.txtKISISEL_MAIL.Name = "txtKISISEL_MAIL"
        Me.txtKISISEL_MAIL.Size = New System.Drawing.Size(394, 23)
        Me.txtKISISEL_MAIL.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(12, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 14)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Kişisel Mail:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPERS_MAIL
        '
        Me.txtPERS_MAIL.BackColor = System.Drawing.Color.White
        Me.txtPERS_MAIL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_MAIL.Location = New System.Drawing.Point(112, 11)
        Me.txtPERS_MAIL.Name = "txtPERS_MAIL"
        Me.txtPERS_MAIL.Size = New System.Drawing.Size(394, 23)
        Me.txtPERS_MAIL.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(12, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 14)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Kurum Maili:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuYENI, Me.menuKAYDET, Me.menuSIL, Me.menuEXCEL, Me.menuEXIT})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1226, 39)
        Me.ToolStrip1.TabIndex = 41
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'menuYENI
        '
        Me.menuYENI.BackColor = System.Drawing.Color.Transparent
        Me.menuYENI.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuYENI.ForeColor = System.Drawing.Color.DarkGray
        Me.menuYENI.Image = CType(resources.GetObject("menuYENI.Image"), System.Drawing.Image)
        Me.menuYENI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuYENI.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuYENI.Name = "menuYENI"
        Me.menuYENI.Size = New System.Drawing.Size(36, 36)
        Me.menuYENI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuYENI.ToolTipText = "Yeni"
        '
        'menuKAYDET
        '
        Me.menuKAYDET.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuKAYDET.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.menuKAYDET.Image = CType(resources.GetObject("menuKAYDET.Image"), System.Drawing.Image)
        Me.menuKAYDET.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuKAYDET.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuKAYDET.Name = "menuKAYDET"
        Me.menuKAYDET.Size = New System.Drawing.Size(36, 36)
        Me.menuKAYDET.Tag = ""
        Me.menuKAYDET.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuKAYDET.ToolTipText = "Kaydet"
        '
        'menuSIL
        '
        Me.menuSIL.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuSIL.ForeColor = System.Drawing.Color.Maroon
        Me.menuSIL.Image = CType(resources.GetObject("menuSIL.Image"), System.Drawing.Image)
        Me.menuSIL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuSIL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuSIL.Name = "menuSIL"
        Me.menuSIL.Size = New System.Drawing.Size(36, 36)
        Me.menuSIL.Tag = ""
        Me.menuSIL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuSIL.ToolTipText = "Kişi Sil"
        '
        'menuEXCEL
        '
        Me.menuEXCEL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuEXCEL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuKisiyiExceleAt, Me.menuListelenenKisileriExceleAt})
        Me.menuEXCEL.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuEXCEL.Image = CType(resources.GetObject("menuEXCEL.Image"), System.Drawing.Image)
        Me.menuEXCEL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuEXCEL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuEXCEL.Name = "menuEXCEL"
        Me.menuEXCEL.Size = New System.Drawing.Size(45, 36)
        Me.menuEXCEL.ToolTipText = "Excel'e at"
        '
        'menuKisiyiExceleAt
        '
        Me.menuKisiyiExceleAt.ForeColor = System.Drawing.Color.Green
        Me.menuKisiyiExceleAt.Image = CType(resources.GetObject("menuKisiyiExceleAt.Image"), System.Drawing.Image)
        Me.menuKisiyiExceleAt.Name = "menuKisiyiExceleAt"
        Me.menuKisiyiExceleAt.Size = New System.Drawing.Size(397, 22)
        Me.menuKisiyiExceleAt.Text = "Seçilen kişiyi envanterleri ile birlikte Excel'e at"
        '
        'menuListelenenKisileriExceleAt
        '
        Me.menuListelenenKisileriExceleAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.menuListelenenKisileriExceleAt.Image = CType(resources.GetObject("menuListelenenKisileriExceleAt.Image"), System.Drawing.Image)
        Me.menuListelenenKisileriExceleAt.Name = "menuListelenenKisileriExceleAt"
        Me.menuListelenenKisileriExceleAt.Size = New System.Drawing.Size(397, 22)
        Me.menuListelenenKisileriExceleAt.Text = "Listelenen bütün kişileri envanterleri ile birlikte Excel'e at"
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
        Me.menuEXIT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.menuEXIT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuEXIT.ToolTipText = "Kapat"
        '
        'lblDURUM
        '
        Me.lblDURUM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblDURUM.ForeColor = System.Drawing.Color.Black
        Me.lblDURUM.Image = CType(resources.GetObject("lblDURUM.Image"), System.Drawing.Image)
        Me.lblDURUM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDURUM.Location = New System.Drawing.Point(13, 242)
        Me.lblDURUM.Name = "lblDURUM"
        Me.lblDURUM.Size = New System.Drawing.Size(117, 17)
        Me.lblDURUM.TabIndex = 135
        Me.lblDURUM.Text = "Çalışma Durumu:"
        Me.lblDURUM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbPERS_DURUM
        '
        Me.cbPERS_DURUM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERS_DURUM.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERS_DURUM.BackColor = System.Drawing.Color.White
        Me.cbPERS_DURUM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERS_DURUM.FormattingEnabled = True
        Me.cbPERS_DURUM.Items.AddRange(New Object() {"", "ÇALIŞIYOR", "YARI ZAMANLI", "AYRILDI", "EMEKLİ", "SABİT", "Bilinmiyor"})
        Me.cbPERS_DURUM.Location = New System.Drawing.Point(133, 239)
        Me.cbPERS_DURUM.Name = "cbPERS_DURUM"
        Me.cbPERS_DURUM.Size = New System.Drawing.Size(154, 24)
        Me.cbPERS_DURUM.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblSQL)
        Me.GroupBox1.Controls.Add(Me.cbPERS_ADI)
        Me.GroupBox1.Controls.Add(Me.cbCINSIYET)
        Me.GroupBox1.Controls.Add(Me.lblCINSIYET)
        Me.GroupBox1.Controls.Add(Me.dtpCIKIS)
        Me.GroupBox1.Controls.Add(Me.cbPERS_DURUM)
        Me.GroupBox1.Controls.Add(Me.lblDURUM)
        Me.GroupBox1.Controls.Add(Me.lblISTENCIKISTAR)
        Me.GroupBox1.Controls.Add(Me.txtID_USER)
        Me.GroupBox1.Controls.Add(Me.lblID)
        Me.GroupBox1.Controls.Add(Me.dtpGIRIS)
        Me.GroupBox1.Controls.Add(Me.lblGIRIS_TAR)
        Me.GroupBox1.Controls.Add(Me.dtpDOGUM)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtPERS_TC)
        Me.GroupBox1.Controls.Add(Me.lblPERS_TC_LISTELE)
        Me.GroupBox1.Controls.Add(Me.cbPERS_GOREV)
        Me.GroupBox1.Controls.Add(Me.cbPERS_DEPART)
        Me.GroupBox1.Controls.Add(Me.lblGOREV)
        Me.GroupBox1.Controls.Add(Me.lblDEPARTMAN)
        Me.GroupBox1.Controls.Add(Me.cbSTATU)
        Me.GroupBox1.Controls.Add(Me.lblSTATU)
        Me.GroupBox1.Controls.Add(Me.txtPERS_SICIL)
        Me.GroupBox1.Controls.Add(Me.lblSICIL)
        Me.GroupBox1.Controls.Add(Me.lblPERSONEL_ADI_LISTELE)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(510, 285)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblSQL
        '
        Me.lblSQL.AutoSize = True
        Me.lblSQL.BackColor = System.Drawing.Color.Transparent
        Me.lblSQL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblSQL.ForeColor = System.Drawing.Color.Black
        Me.lblSQL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSQL.Location = New System.Drawing.Point(365, 81)
        Me.lblSQL.Name = "lblSQL"
        Me.lblSQL.Size = New System.Drawing.Size(40, 14)
        Me.lblSQL.TabIndex = 141
        Me.lblSQL.Text = "lblSQL"
        Me.lblSQL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSQL.Visible = False
        '
        'cbPERS_ADI
        '
        Me.cbPERS_ADI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERS_ADI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERS_ADI.BackColor = System.Drawing.Color.Beige
        Me.cbPERS_ADI.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERS_ADI.FormattingEnabled = True
        Me.cbPERS_ADI.Location = New System.Drawing.Point(133, 12)
        Me.cbPERS_ADI.Name = "cbPERS_ADI"
        Me.cbPERS_ADI.Size = New System.Drawing.Size(366, 26)
        Me.cbPERS_ADI.TabIndex = 0
        '
        'cbCINSIYET
        '
        Me.cbCINSIYET.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbCINSIYET.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbCINSIYET.ForeColor = System.Drawing.Color.Black
        Me.cbCINSIYET.FormattingEnabled = True
        Me.cbCINSIYET.Items.AddRange(New Object() {"Kadın", "Erkek", "Diğer"})
        Me.cbCINSIYET.Location = New System.Drawing.Point(133, 99)
        Me.cbCINSIYET.Name = "cbCINSIYET"
        Me.cbCINSIYET.Size = New System.Drawing.Size(154, 24)
        Me.cbCINSIYET.TabIndex = 3
        '
        'lblCINSIYET
        '
        Me.lblCINSIYET.AutoSize = True
        Me.lblCINSIYET.BackColor = System.Drawing.Color.Transparent
        Me.lblCINSIYET.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblCINSIYET.ForeColor = System.Drawing.Color.Black
        Me.lblCINSIYET.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCINSIYET.Location = New System.Drawing.Point(13, 103)
        Me.lblCINSIYET.Name = "lblCINSIYET"
        Me.lblCINSIYET.Size = New System.Drawing.Size(52, 14)
        Me.lblCINSIYET.TabIndex = 140
        Me.lblCINSIYET.Text = "Cinsiyet:"
        Me.lblCINSIYET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpCIKIS
        '
        Me.dtpCIKIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpCIKIS.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCIKIS.Location = New System.Drawing.Point(411, 240)
        Me.dtpCIKIS.Name = "dtpCIKIS"
        Me.dtpCIKIS.Size = New System.Drawing.Size(88, 21)
        Me.dtpCIKIS.TabIndex = 9
        Me.dtpCIKIS.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'lblISTENCIKISTAR
        '
        Me.lblISTENCIKISTAR.AutoSize = True
        Me.lblISTENCIKISTAR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblISTENCIKISTAR.ForeColor = System.Drawing.Color.Black
        Me.lblISTENCIKISTAR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblISTENCIKISTAR.Location = New System.Drawing.Point(308, 244)
        Me.lblISTENCIKISTAR.Name = "lblISTENCIKISTAR"
        Me.lblISTENCIKISTAR.Size = New System.Drawing.Size(97, 14)
        Me.lblISTENCIKISTAR.TabIndex = 137
        Me.lblISTENCIKISTAR.Text = "İşten Çıkış Tarihi:"
        Me.lblISTENCIKISTAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtID_USER
        '
        Me.txtID_USER.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtID_USER.Location = New System.Drawing.Point(415, 48)
        Me.txtID_USER.Name = "txtID_USER"
        Me.txtID_USER.Size = New System.Drawing.Size(64, 23)
        Me.txtID_USER.TabIndex = 112
        Me.txtID_USER.TabStop = False
        Me.txtID_USER.Visible = False
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblID.Location = New System.Drawing.Point(365, 51)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(46, 13)
        Me.lblID.TabIndex = 113
        Me.lblID.Text = "User ID:"
        Me.lblID.Visible = False
        '
        'dtpGIRIS
        '
        Me.dtpGIRIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpGIRIS.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpGIRIS.Location = New System.Drawing.Point(411, 214)
        Me.dtpGIRIS.Name = "dtpGIRIS"
        Me.dtpGIRIS.Size = New System.Drawing.Size(88, 21)
        Me.dtpGIRIS.TabIndex = 8
        Me.dtpGIRIS.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'lblGIRIS_TAR
        '
        Me.lblGIRIS_TAR.AutoSize = True
        Me.lblGIRIS_TAR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblGIRIS_TAR.ForeColor = System.Drawing.Color.Black
        Me.lblGIRIS_TAR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblGIRIS_TAR.Location = New System.Drawing.Point(308, 219)
        Me.lblGIRIS_TAR.Name = "lblGIRIS_TAR"
        Me.lblGIRIS_TAR.Size = New System.Drawing.Size(88, 14)
        Me.lblGIRIS_TAR.TabIndex = 133
        Me.lblGIRIS_TAR.Text = "İşe Giriş Tarihi:"
        Me.lblGIRIS_TAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpDOGUM
        '
        Me.dtpDOGUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpDOGUM.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDOGUM.Location = New System.Drawing.Point(133, 213)
        Me.dtpDOGUM.Name = "dtpDOGUM"
        Me.dtpDOGUM.Size = New System.Drawing.Size(154, 21)
        Me.dtpDOGUM.TabIndex = 7
        Me.dtpDOGUM.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(13, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 14)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Doğum Tarihi:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPERS_TC
        '
        Me.txtPERS_TC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_TC.Location = New System.Drawing.Point(133, 46)
        Me.txtPERS_TC.MaxLength = 11
        Me.txtPERS_TC.Name = "txtPERS_TC"
        Me.txtPERS_TC.Size = New System.Drawing.Size(154, 23)
        Me.txtPERS_TC.TabIndex = 1
        Me.txtPERS_TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPERS_TC_LISTELE
        '
        Me.lblPERS_TC_LISTELE.AutoSize = True
        Me.lblPERS_TC_LISTELE.BackColor = System.Drawing.Color.Transparent
        Me.lblPERS_TC_LISTELE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblPERS_TC_LISTELE.ForeColor = System.Drawing.Color.Black
        Me.lblPERS_TC_LISTELE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPERS_TC_LISTELE.Location = New System.Drawing.Point(13, 50)
        Me.lblPERS_TC_LISTELE.Name = "lblPERS_TC_LISTELE"
        Me.lblPERS_TC_LISTELE.Size = New System.Drawing.Size(45, 14)
        Me.lblPERS_TC_LISTELE.TabIndex = 118
        Me.lblPERS_TC_LISTELE.Text = "TC No:"
        Me.lblPERS_TC_LISTELE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbPERS_GOREV
        '
        Me.cbPERS_GOREV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERS_GOREV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERS_GOREV.BackColor = System.Drawing.Color.White
        Me.cbPERS_GOREV.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERS_GOREV.FormattingEnabled = True
        Me.cbPERS_GOREV.Location = New System.Drawing.Point(133, 183)
        Me.cbPERS_GOREV.Name = "cbPERS_GOREV"
        Me.cbPERS_GOREV.Size = New System.Drawing.Size(366, 26)
        Me.cbPERS_GOREV.TabIndex = 6
        '
        'cbPERS_DEPART
        '
        Me.cbPERS_DEPART.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERS_DEPART.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERS_DEPART.BackColor = System.Drawing.Color.White
        Me.cbPERS_DEPART.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERS_DEPART.FormattingEnabled = True
        Me.cbPERS_DEPART.Location = New System.Drawing.Point(133, 154)
        Me.cbPERS_DEPART.Name = "cbPERS_DEPART"
        Me.cbPERS_DEPART.Size = New System.Drawing.Size(366, 26)
        Me.cbPERS_DEPART.TabIndex = 5
        '
        'lblGOREV
        '
        Me.lblGOREV.AutoSize = True
        Me.lblGOREV.BackColor = System.Drawing.Color.Transparent
        Me.lblGOREV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblGOREV.ForeColor = System.Drawing.Color.Black
        Me.lblGOREV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblGOREV.Location = New System.Drawing.Point(13, 188)
        Me.lblGOREV.Name = "lblGOREV"
        Me.lblGOREV.Size = New System.Drawing.Size(49, 14)
        Me.lblGOREV.TabIndex = 126
        Me.lblGOREV.Text = "Ünvan: "
        Me.lblGOREV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDEPARTMAN
        '
        Me.lblDEPARTMAN.AutoSize = True
        Me.lblDEPARTMAN.BackColor = System.Drawing.Color.Transparent
        Me.lblDEPARTMAN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblDEPARTMAN.ForeColor = System.Drawing.Color.Black
        Me.lblDEPARTMAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDEPARTMAN.Location = New System.Drawing.Point(13, 161)
        Me.lblDEPARTMAN.Name = "lblDEPARTMAN"
        Me.lblDEPARTMAN.Size = New System.Drawing.Size(75, 14)
        Me.lblDEPARTMAN.TabIndex = 125
        Me.lblDEPARTMAN.Text = "Departman: "
        Me.lblDEPARTMAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbSTATU
        '
        Me.cbSTATU.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbSTATU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbSTATU.ForeColor = System.Drawing.Color.Black
        Me.cbSTATU.FormattingEnabled = True
        Me.cbSTATU.Location = New System.Drawing.Point(133, 127)
        Me.cbSTATU.Name = "cbSTATU"
        Me.cbSTATU.Size = New System.Drawing.Size(154, 24)
        Me.cbSTATU.TabIndex = 4
        Me.cbSTATU.Text = "(Seçiniz)"
        '
        'lblSTATU
        '
        Me.lblSTATU.AutoSize = True
        Me.lblSTATU.BackColor = System.Drawing.Color.Transparent
        Me.lblSTATU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblSTATU.ForeColor = System.Drawing.Color.Black
        Me.lblSTATU.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSTATU.Location = New System.Drawing.Point(13, 131)
        Me.lblSTATU.Name = "lblSTATU"
        Me.lblSTATU.Size = New System.Drawing.Size(41, 14)
        Me.lblSTATU.TabIndex = 122
        Me.lblSTATU.Text = "Statü:"
        Me.lblSTATU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPERS_SICIL
        '
        Me.txtPERS_SICIL.BackColor = System.Drawing.Color.White
        Me.txtPERS_SICIL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPERS_SICIL.Location = New System.Drawing.Point(133, 72)
        Me.txtPERS_SICIL.Name = "txtPERS_SICIL"
        Me.txtPERS_SICIL.Size = New System.Drawing.Size(154, 23)
        Me.txtPERS_SICIL.TabIndex = 2
        Me.txtPERS_SICIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSICIL
        '
        Me.lblSICIL.AutoSize = True
        Me.lblSICIL.BackColor = System.Drawing.Color.Transparent
        Me.lblSICIL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblSICIL.ForeColor = System.Drawing.Color.Black
        Me.lblSICIL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSICIL.Location = New System.Drawing.Point(13, 76)
        Me.lblSICIL.Name = "lblSICIL"
        Me.lblSICIL.Size = New System.Drawing.Size(49, 14)
        Me.lblSICIL.TabIndex = 120
        Me.lblSICIL.Text = "Sicil No:"
        Me.lblSICIL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPERSONEL_ADI_LISTELE
        '
        Me.lblPERSONEL_ADI_LISTELE.BackColor = System.Drawing.Color.Transparent
        Me.lblPERSONEL_ADI_LISTELE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblPERSONEL_ADI_LISTELE.ForeColor = System.Drawing.Color.Black
        Me.lblPERSONEL_ADI_LISTELE.Image = CType(resources.GetObject("lblPERSONEL_ADI_LISTELE.Image"), System.Drawing.Image)
        Me.lblPERSONEL_ADI_LISTELE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPERSONEL_ADI_LISTELE.Location = New System.Drawing.Point(13, 17)
        Me.lblPERSONEL_ADI_LISTELE.Name = "lblPERSONEL_ADI_LISTELE"
        Me.lblPERSONEL_ADI_LISTELE.Size = New System.Drawing.Size(91, 18)
        Me.lblPERSONEL_ADI_LISTELE.TabIndex = 117
        Me.lblPERSONEL_ADI_LISTELE.Text = "Adı Soyadı:   "
        Me.lblPERSONEL_ADI_LISTELE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicPERSONEL
        '
        Me.PicPERSONEL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPERSONEL.Location = New System.Drawing.Point(524, 60)
        Me.PicPERSONEL.Name = "PicPERSONEL"
        Me.PicPERSONEL.Size = New System.Drawing.Size(180, 250)
        Me.PicPERSONEL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPERSONEL.TabIndex = 114
        Me.PicPERSONEL.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.cmdKAYDET)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1232, 631)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "    > Kişisel Bilgiler   "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtID_EGIT2)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.cbDURUM2)
        Me.GroupBox7.Controls.Add(Me.cmdEGITIMSIL2)
        Me.GroupBox7.Controls.Add(Me.cmdEGITIMDEGIS2)
        Me.GroupBox7.Controls.Add(Me.cmdEGITIMEKLE2)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.dgEGITIM2)
        Me.GroupBox7.Controls.Add(Me.txtEGITIM2)
        Me.GroupBox7.Controls.Add(Me.dtpEGITIM2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox7.Location = New System.Drawing.Point(758, 277)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(467, 257)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "   :::: Alınan Eğitimler ::::"
        '
        'txtID_EGIT2
        '
        Me.txtID_EGIT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtID_EGIT2.Location = New System.Drawing.Point(6, 228)
        Me.txtID_EGIT2.Name = "txtID_EGIT2"
        Me.txtID_EGIT2.Size = New System.Drawing.Size(64, 23)
        Me.txtID_EGIT2.TabIndex = 185
        Me.txtID_EGIT2.TabStop = False
        Me.txtID_EGIT2.Visible = False
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(283, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 24)
        Me.Label17.TabIndex = 184
        Me.Label17.Text = "Durum:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbDURUM2
        '
        Me.cbDURUM2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbDURUM2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbDURUM2.BackColor = System.Drawing.Color.White
        Me.cbDURUM2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbDURUM2.FormattingEnabled = True
        Me.cbDURUM2.Items.AddRange(New Object() {"Alınacak", "Alındı"})
        Me.cbDURUM2.Location = New System.Drawing.Point(336, 21)
        Me.cbDURUM2.Name = "cbDURUM2"
        Me.cbDURUM2.Size = New System.Drawing.Size(128, 24)
        Me.cbDURUM2.TabIndex = 7
        '
        'cmdEGITIMSIL2
        '
        Me.cmdEGITIMSIL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMSIL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMSIL2.ForeColor = System.Drawing.Color.Maroon
        Me.cmdEGITIMSIL2.Image = CType(resources.GetObject("cmdEGITIMSIL2.Image"), System.Drawing.Image)
        Me.cmdEGITIMSIL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMSIL2.Location = New System.Drawing.Point(275, 228)
        Me.cmdEGITIMSIL2.Name = "cmdEGITIMSIL2"
        Me.cmdEGITIMSIL2.Size = New System.Drawing.Size(83, 23)
        Me.cmdEGITIMSIL2.TabIndex = 182
        Me.cmdEGITIMSIL2.Text = "Sil"
        Me.cmdEGITIMSIL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMSIL2.UseVisualStyleBackColor = True
        '
        'cmdEGITIMDEGIS2
        '
        Me.cmdEGITIMDEGIS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMDEGIS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMDEGIS2.ForeColor = System.Drawing.Color.Teal
        Me.cmdEGITIMDEGIS2.Image = CType(resources.GetObject("cmdEGITIMDEGIS2.Image"), System.Drawing.Image)
        Me.cmdEGITIMDEGIS2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMDEGIS2.Location = New System.Drawing.Point(195, 228)
        Me.cmdEGITIMDEGIS2.Name = "cmdEGITIMDEGIS2"
        Me.cmdEGITIMDEGIS2.Size = New System.Drawing.Size(83, 23)
        Me.cmdEGITIMDEGIS2.TabIndex = 181
        Me.cmdEGITIMDEGIS2.Text = "Değiştir"
        Me.cmdEGITIMDEGIS2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMDEGIS2.UseVisualStyleBackColor = True
        '
        'cmdEGITIMEKLE2
        '
        Me.cmdEGITIMEKLE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMEKLE2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMEKLE2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdEGITIMEKLE2.Image = CType(resources.GetObject("cmdEGITIMEKLE2.Image"), System.Drawing.Image)
        Me.cmdEGITIMEKLE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMEKLE2.Location = New System.Drawing.Point(112, 228)
        Me.cmdEGITIMEKLE2.Name = "cmdEGITIMEKLE2"
        Me.cmdEGITIMEKLE2.Size = New System.Drawing.Size(83, 23)
        Me.cmdEGITIMEKLE2.TabIndex = 180
        Me.cmdEGITIMEKLE2.Text = "Ekle"
        Me.cmdEGITIMEKLE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMEKLE2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(6, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 23)
        Me.Label15.TabIndex = 179
        Me.Label15.Text = "Eğitim Adı:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(6, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 23)
        Me.Label16.TabIndex = 178
        Me.Label16.Text = "Eğitim Tarihi:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgEGITIM2
        '
        Me.dgEGITIM2.AllowUserToAddRows = False
        Me.dgEGITIM2.AllowUserToDeleteRows = False
        Me.dgEGITIM2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEGITIM2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgEGITIM2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgEGITIM2.BackgroundColor = System.Drawing.Color.White
        Me.dgEGITIM2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEGITIM2.Location = New System.Drawing.Point(6, 74)
        Me.dgEGITIM2.MultiSelect = False
        Me.dgEGITIM2.Name = "dgEGITIM2"
        Me.dgEGITIM2.ReadOnly = True
        Me.dgEGITIM2.RowHeadersVisible = False
        Me.dgEGITIM2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgEGITIM2.Size = New System.Drawing.Size(458, 151)
        Me.dgEGITIM2.TabIndex = 8
        '
        'txtEGITIM2
        '
        Me.txtEGITIM2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtEGITIM2.Location = New System.Drawing.Point(89, 45)
        Me.txtEGITIM2.Name = "txtEGITIM2"
        Me.txtEGITIM2.Size = New System.Drawing.Size(375, 23)
        Me.txtEGITIM2.TabIndex = 6
        '
        'dtpEGITIM2
        '
        Me.dtpEGITIM2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpEGITIM2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEGITIM2.Location = New System.Drawing.Point(89, 22)
        Me.dtpEGITIM2.Name = "dtpEGITIM2"
        Me.dtpEGITIM2.Size = New System.Drawing.Size(90, 23)
        Me.dtpEGITIM2.TabIndex = 5
        Me.dtpEGITIM2.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtID_EGIT1)
        Me.GroupBox6.Controls.Add(Me.cmdEGITIMGOSTER)
        Me.GroupBox6.Controls.Add(Me.cmdEGITIMSIL1)
        Me.GroupBox6.Controls.Add(Me.cmdEGITIMDEGIS1)
        Me.GroupBox6.Controls.Add(Me.cmdEGITIMEKLE1)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.cbDURUM1)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.dgEGITIM1)
        Me.GroupBox6.Controls.Add(Me.txtEGITIM1)
        Me.GroupBox6.Controls.Add(Me.dtpEGITIM1)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(758, 13)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(468, 257)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "  :::: Alınması gereken eğitimler ::::"
        '
        'txtID_EGIT1
        '
        Me.txtID_EGIT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtID_EGIT1.Location = New System.Drawing.Point(6, 231)
        Me.txtID_EGIT1.Name = "txtID_EGIT1"
        Me.txtID_EGIT1.Size = New System.Drawing.Size(64, 23)
        Me.txtID_EGIT1.TabIndex = 185
        Me.txtID_EGIT1.TabStop = False
        Me.txtID_EGIT1.Visible = False
        '
        'cmdEGITIMGOSTER
        '
        Me.cmdEGITIMGOSTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMGOSTER.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMGOSTER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdEGITIMGOSTER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMGOSTER.Location = New System.Drawing.Point(185, 28)
        Me.cmdEGITIMGOSTER.Name = "cmdEGITIMGOSTER"
        Me.cmdEGITIMGOSTER.Size = New System.Drawing.Size(93, 23)
        Me.cmdEGITIMGOSTER.TabIndex = 0
        Me.cmdEGITIMGOSTER.Text = "Eğitim Göster"
        Me.cmdEGITIMGOSTER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMGOSTER.UseVisualStyleBackColor = True
        '
        'cmdEGITIMSIL1
        '
        Me.cmdEGITIMSIL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMSIL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMSIL1.ForeColor = System.Drawing.Color.Maroon
        Me.cmdEGITIMSIL1.Image = CType(resources.GetObject("cmdEGITIMSIL1.Image"), System.Drawing.Image)
        Me.cmdEGITIMSIL1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMSIL1.Location = New System.Drawing.Point(275, 231)
        Me.cmdEGITIMSIL1.Name = "cmdEGITIMSIL1"
        Me.cmdEGITIMSIL1.Size = New System.Drawing.Size(83, 23)
        Me.cmdEGITIMSIL1.TabIndex = 183
        Me.cmdEGITIMSIL1.Text = "Sil"
        Me.cmdEGITIMSIL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMSIL1.UseVisualStyleBackColor = True
        '
        'cmdEGITIMDEGIS1
        '
        Me.cmdEGITIMDEGIS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMDEGIS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMDEGIS1.ForeColor = System.Drawing.Color.Teal
        Me.cmdEGITIMDEGIS1.Image = CType(resources.GetObject("cmdEGITIMDEGIS1.Image"), System.Drawing.Image)
        Me.cmdEGITIMDEGIS1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMDEGIS1.Location = New System.Drawing.Point(195, 231)
        Me.cmdEGITIMDEGIS1.Name = "cmdEGITIMDEGIS1"
        Me.cmdEGITIMDEGIS1.Size = New System.Drawing.Size(83, 23)
        Me.cmdEGITIMDEGIS1.TabIndex = 182
        Me.cmdEGITIMDEGIS1.Text = "Değiştir"
        Me.cmdEGITIMDEGIS1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMDEGIS1.UseVisualStyleBackColor = True
        '
        'cmdEGITIMEKLE1
        '
        Me.cmdEGITIMEKLE1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEGITIMEKLE1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEGITIMEKLE1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdEGITIMEKLE1.Image = CType(resources.GetObject("cmdEGITIMEKLE1.Image"), System.Drawing.Image)
        Me.cmdEGITIMEKLE1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEGITIMEKLE1.Location = New System.Drawing.Point(112, 231)
        Me.cmdEGITIMEKLE1.Name = "cmdEGITIMEKLE1"
        Me.cmdEGITIMEKLE1.Size = New System.Drawing.Size(83, 23)
        Me.cmdEGITIMEKLE1.TabIndex = 181
        Me.cmdEGITIMEKLE1.Text = "Ekle"
        Me.cmdEGITIMEKLE1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEGITIMEKLE1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(286, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 23)
        Me.Label1.TabIndex = 180
        Me.Label1.Text = "Durum:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(6, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 23)
        Me.Label14.TabIndex = 179
        Me.Label14.Text = "Eğitim Adı:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbDURUM1
        '
        Me.cbDURUM1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbDURUM1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbDURUM1.BackColor = System.Drawing.Color.White
        Me.cbDURUM1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbDURUM1.FormattingEnabled = True
        Me.cbDURUM1.Items.AddRange(New Object() {"Alınacak", "Alındı"})
        Me.cbDURUM1.Location = New System.Drawing.Point(339, 28)
        Me.cbDURUM1.Name = "cbDURUM1"
        Me.cbDURUM1.Size = New System.Drawing.Size(128, 24)
        Me.cbDURUM1.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(6, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 23)
        Me.Label23.TabIndex = 175
        Me.Label23.Text = "Eğitim Tarihi:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgEGITIM1
        '
        Me.dgEGITIM1.AllowUserToAddRows = False
        Me.dgEGITIM1.AllowUserToDeleteRows = False
        Me.dgEGITIM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEGITIM1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgEGITIM1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgEGITIM1.BackgroundColor = System.Drawing.Color.White
        Me.dgEGITIM1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEGITIM1.Location = New System.Drawing.Point(6, 77)
        Me.dgEGITIM1.MultiSelect = False
        Me.dgEGITIM1.Name = "dgEGITIM1"
        Me.dgEGITIM1.ReadOnly = True
        Me.dgEGITIM1.RowHeadersVisible = False
        Me.dgEGITIM1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgEGITIM1.Size = New System.Drawing.Size(461, 152)
        Me.dgEGITIM1.TabIndex = 4
        '
        'txtEGITIM1
        '
        Me.txtEGITIM1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtEGITIM1.Location = New System.Drawing.Point(89, 51)
        Me.txtEGITIM1.Name = "txtEGITIM1"
        Me.txtEGITIM1.Size = New System.Drawing.Size(378, 23)
        Me.txtEGITIM1.TabIndex = 2
        '
        'dtpEGITIM1
        '
        Me.dtpEGITIM1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpEGITIM1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEGITIM1.Location = New System.Drawing.Point(89, 28)
        Me.dtpEGITIM1.Name = "dtpEGITIM1"
        Me.dtpEGITIM1.Size = New System.Drawing.Size(86, 23)
        Me.dtpEGITIM1.TabIndex = 1
        Me.dtpEGITIM1.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'cmdKAYDET
        '
        Me.cmdKAYDET.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdKAYDET.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdKAYDET.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdKAYDET.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdKAYDET.ForeColor = System.Drawing.Color.Green
        Me.cmdKAYDET.Image = CType(resources.GetObject("cmdKAYDET.Image"), System.Drawing.Image)
        Me.cmdKAYDET.Location = New System.Drawing.Point(387, 216)
        Me.cmdKAYDET.Name = "cmdKAYDET"
        Me.cmdKAYDET.Size = New System.Drawing.Size(358, 54)
        Me.cmdKAYDET.TabIndex = 17
        Me.cmdKAYDET.Text = "KAYDET"
        Me.cmdKAYDET.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdKAYDET.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdKAYDET.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtACIKLAMALAR)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(387, 277)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(365, 348)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = " ::::  Açıklamalar  ::::"
        '
        'txtACIKLAMALAR
        '
        Me.txtACIKLAMALAR.BackColor = System.Drawing.Color.White
        Me.txtACIKLAMALAR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIKLAMALAR.Location = New System.Drawing.Point(6, 21)
        Me.txtACIKLAMALAR.Multiline = True
        Me.txtACIKLAMALAR.Name = "txtACIKLAMALAR"
        Me.txtACIKLAMALAR.Size = New System.Drawing.Size(352, 321)
        Me.txtACIKLAMALAR.TabIndex = 16
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtNOTLAR)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(9, 277)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(370, 348)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " ::::  Notlar  ::::"
        '
        'txtNOTLAR
        '
        Me.txtNOTLAR.BackColor = System.Drawing.Color.White
        Me.txtNOTLAR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtNOTLAR.Location = New System.Drawing.Point(6, 21)
        Me.txtNOTLAR.Multiline = True
        Me.txtNOTLAR.Name = "txtNOTLAR"
        Me.txtNOTLAR.Size = New System.Drawing.Size(357, 321)
        Me.txtNOTLAR.TabIndex = 15
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cbKANGRUBU)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.cbMESLEKIYETER)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.cbSRC)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.cbEHLIYET)
        Me.GroupBox5.Controls.Add(Me.cbASKERLIK)
        Me.GroupBox5.Controls.Add(Me.cbSABIKA)
        Me.GroupBox5.Controls.Add(Me.cbEGITIM)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.txtBOLUM)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.txtOKUL)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox5.Location = New System.Drawing.Point(9, 13)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(370, 257)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " ::::  Kişisel Bilgiler ::::"
        '
        'cbKANGRUBU
        '
        Me.cbKANGRUBU.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKANGRUBU.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKANGRUBU.BackColor = System.Drawing.Color.White
        Me.cbKANGRUBU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKANGRUBU.FormattingEnabled = True
        Me.cbKANGRUBU.Items.AddRange(New Object() {"0+", "0-", "A+", "A-", "B+", "B-", "AB+", "AB-"})
        Me.cbKANGRUBU.Location = New System.Drawing.Point(108, 222)
        Me.cbKANGRUBU.Name = "cbKANGRUBU"
        Me.cbKANGRUBU.Size = New System.Drawing.Size(255, 24)
        Me.cbKANGRUBU.TabIndex = 8
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Location = New System.Drawing.Point(11, 228)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 14)
        Me.Label40.TabIndex = 173
        Me.Label40.Text = "Kan Grubu:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbMESLEKIYETER
        '
        Me.cbMESLEKIYETER.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbMESLEKIYETER.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbMESLEKIYETER.BackColor = System.Drawing.Color.White
        Me.cbMESLEKIYETER.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbMESLEKIYETER.FormattingEnabled = True
        Me.cbMESLEKIYETER.Items.AddRange(New Object() {"Yok", "Var", ""})
        Me.cbMESLEKIYETER.Location = New System.Drawing.Point(108, 197)
        Me.cbMESLEKIYETER.Name = "cbMESLEKIYETER"
        Me.cbMESLEKIYETER.Size = New System.Drawing.Size(255, 24)
        Me.cbMESLEKIYETER.TabIndex = 7
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Location = New System.Drawing.Point(11, 203)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 14)
        Me.Label39.TabIndex = 171
        Me.Label39.Text = "Mesleki Yeterlilik:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbSRC
        '
        Me.cbSRC.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbSRC.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbSRC.BackColor = System.Drawing.Color.White
        Me.cbSRC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbSRC.FormattingEnabled = True
        Me.cbSRC.Items.AddRange(New Object() {"Yok", "Var", ""})
        Me.cbSRC.Location = New System.Drawing.Point(108, 172)
        Me.cbSRC.Name = "cbSRC"
        Me.cbSRC.Size = New System.Drawing.Size(255, 24)
        Me.cbSRC.TabIndex = 6
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label38.Location = New System.Drawing.Point(11, 178)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(73, 14)
        Me.Label38.TabIndex = 169
        Me.Label38.Text = "SRC Belgesi:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbEHLIYET
        '
        Me.cbEHLIYET.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbEHLIYET.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbEHLIYET.BackColor = System.Drawing.Color.White
        Me.cbEHLIYET.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbEHLIYET.FormattingEnabled = True
        Me.cbEHLIYET.Items.AddRange(New Object() {"Yok", "Var", "A", "A1", "A2", "B", "B1", "BE", "C", "C1", "C1E", "D", "D1", "D1E", "DE", "F", "G", "M", "", ""})
        Me.cbEHLIYET.Location = New System.Drawing.Point(108, 147)
        Me.cbEHLIYET.Name = "cbEHLIYET"
        Me.cbEHLIYET.Size = New System.Drawing.Size(255, 24)
        Me.cbEHLIYET.TabIndex = 5
        '
        'cbASKERLIK
        '
        Me.cbASKERLIK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbASKERLIK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbASKERLIK.BackColor = System.Drawing.Color.White
        Me.cbASKERLIK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbASKERLIK.FormattingEnabled = True
        Me.cbASKERLIK.Items.AddRange(New Object() {"Yapıldı", "Tecilli", "Muaf", "O Şimdi Asker"})
        Me.cbASKERLIK.Location = New System.Drawing.Point(108, 122)
        Me.cbASKERLIK.Name = "cbASKERLIK"
        Me.cbASKERLIK.Size = New System.Drawing.Size(255, 24)
        Me.cbASKERLIK.TabIndex = 4
        '
        'cbSABIKA
        '
        Me.cbSABIKA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbSABIKA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbSABIKA.BackColor = System.Drawing.Color.White
        Me.cbSABIKA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbSABIKA.FormattingEnabled = True
        Me.cbSABIKA.Items.AddRange(New Object() {"Yok", "Var", "Eski Hükümlü"})
        Me.cbSABIKA.Location = New System.Drawing.Point(108, 97)
        Me.cbSABIKA.Name = "cbSABIKA"
        Me.cbSABIKA.Size = New System.Drawing.Size(255, 24)
        Me.cbSABIKA.TabIndex = 3
        '
        'cbEGITIM
        '
        Me.cbEGITIM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbEGITIM.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbEGITIM.BackColor = System.Drawing.Color.White
        Me.cbEGITIM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbEGITIM.FormattingEnabled = True
        Me.cbEGITIM.Items.AddRange(New Object() {"Yok", "İlkokul", "Ortaokul", "Lise", "Yüksekokul", "Fakülte", "Yüksek Lisans", "Doktora"})
        Me.cbEGITIM.Location = New System.Drawing.Point(108, 24)
        Me.cbEGITIM.Name = "cbEGITIM"
        Me.cbEGITIM.Size = New System.Drawing.Size(255, 24)
        Me.cbEGITIM.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Location = New System.Drawing.Point(11, 153)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 14)
        Me.Label32.TabIndex = 164
        Me.Label32.Text = "Ehliyet:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Location = New System.Drawing.Point(11, 128)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 14)
        Me.Label33.TabIndex = 162
        Me.Label33.Text = "Askerlik Durumu:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Location = New System.Drawing.Point(11, 103)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 14)
        Me.Label34.TabIndex = 160
        Me.Label34.Text = "Sabıka kaydı:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBOLUM
        '
        Me.txtBOLUM.BackColor = System.Drawing.Color.White
        Me.txtBOLUM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtBOLUM.Location = New System.Drawing.Point(108, 73)
        Me.txtBOLUM.Name = "txtBOLUM"
        Me.txtBOLUM.Size = New System.Drawing.Size(255, 23)
        Me.txtBOLUM.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Location = New System.Drawing.Point(11, 78)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 14)
        Me.Label35.TabIndex = 158
        Me.Label35.Text = "Bölüm:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOKUL
        '
        Me.txtOKUL.BackColor = System.Drawing.Color.White
        Me.txtOKUL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtOKUL.Location = New System.Drawing.Point(108, 49)
        Me.txtOKUL.Name = "txtOKUL"
        Me.txtOKUL.Size = New System.Drawing.Size(255, 23)
        Me.txtOKUL.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Location = New System.Drawing.Point(11, 55)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 14)
        Me.Label36.TabIndex = 156
        Me.Label36.Text = "Okul:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Location = New System.Drawing.Point(11, 31)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 14)
        Me.Label37.TabIndex = 154
        Me.Label37.Text = "Eğitim Durumu:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtACIL_YAKINI2)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.txtACIL_TEL2)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.txtACIL_ADI2)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.txtACIL_YAKINI)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.txtACIL_TEL)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.txtACIL_ADI)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.ForeColor = System.Drawing.Color.Red
        Me.GroupBox4.Location = New System.Drawing.Point(387, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(365, 196)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " ::::  Acil durumda ulaşılacak kişiler ::::"
        '
        'txtACIL_YAKINI2
        '
        Me.txtACIL_YAKINI2.BackColor = System.Drawing.Color.White
        Me.txtACIL_YAKINI2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIL_YAKINI2.Location = New System.Drawing.Point(111, 163)
        Me.txtACIL_YAKINI2.Name = "txtACIL_YAKINI2"
        Me.txtACIL_YAKINI2.Size = New System.Drawing.Size(247, 23)
        Me.txtACIL_YAKINI2.TabIndex = 14
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Location = New System.Drawing.Point(6, 168)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 14)
        Me.Label29.TabIndex = 164
        Me.Label29.Text = "Yakınlık derecesi:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACIL_TEL2
        '
        Me.txtACIL_TEL2.BackColor = System.Drawing.Color.White
        Me.txtACIL_TEL2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIL_TEL2.Location = New System.Drawing.Point(79, 139)
        Me.txtACIL_TEL2.Name = "txtACIL_TEL2"
        Me.txtACIL_TEL2.Size = New System.Drawing.Size(279, 23)
        Me.txtACIL_TEL2.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Location = New System.Drawing.Point(6, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 14)
        Me.Label30.TabIndex = 162
        Me.Label30.Text = "Telefonu:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACIL_ADI2
        '
        Me.txtACIL_ADI2.BackColor = System.Drawing.Color.White
        Me.txtACIL_ADI2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIL_ADI2.Location = New System.Drawing.Point(79, 115)
        Me.txtACIL_ADI2.Name = "txtACIL_ADI2"
        Me.txtACIL_ADI2.Size = New System.Drawing.Size(279, 23)
        Me.txtACIL_ADI2.TabIndex = 12
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Location = New System.Drawing.Point(6, 121)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(67, 14)
        Me.Label31.TabIndex = 160
        Me.Label31.Text = "Adı Soyadı:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACIL_YAKINI
        '
        Me.txtACIL_YAKINI.BackColor = System.Drawing.Color.White
        Me.txtACIL_YAKINI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIL_YAKINI.Location = New System.Drawing.Point(111, 73)
        Me.txtACIL_YAKINI.Name = "txtACIL_YAKINI"
        Me.txtACIL_YAKINI.Size = New System.Drawing.Size(247, 23)
        Me.txtACIL_YAKINI.TabIndex = 11
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.Location = New System.Drawing.Point(6, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(99, 14)
        Me.Label28.TabIndex = 158
        Me.Label28.Text = "Yakınlık derecesi:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACIL_TEL
        '
        Me.txtACIL_TEL.BackColor = System.Drawing.Color.White
        Me.txtACIL_TEL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIL_TEL.Location = New System.Drawing.Point(79, 49)
        Me.txtACIL_TEL.Name = "txtACIL_TEL"
        Me.txtACIL_TEL.Size = New System.Drawing.Size(279, 23)
        Me.txtACIL_TEL.TabIndex = 10
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Location = New System.Drawing.Point(6, 55)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 14)
        Me.Label27.TabIndex = 156
        Me.Label27.Text = "Telefonu:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACIL_ADI
        '
        Me.txtACIL_ADI.BackColor = System.Drawing.Color.White
        Me.txtACIL_ADI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtACIL_ADI.Location = New System.Drawing.Point(79, 25)
        Me.txtACIL_ADI.Name = "txtACIL_ADI"
        Me.txtACIL_ADI.Size = New System.Drawing.Size(279, 23)
        Me.txtACIL_ADI.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(6, 31)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 14)
        Me.Label26.TabIndex = 154
        Me.Label26.Text = "Adı Soyadı:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.cmdGECMISZIMMET)
        Me.TabPage2.Controls.Add(Me.cmdZIMMETIEXCELEAT)
        Me.TabPage2.Controls.Add(Me.cmdZIMMETLISTELE)
        Me.TabPage2.Controls.Add(Me.dgZIMMET)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1232, 631)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "     > Kayıtlı Envanterler   "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdGECMISZIMMET
        '
        Me.cmdGECMISZIMMET.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGECMISZIMMET.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdGECMISZIMMET.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdGECMISZIMMET.Image = CType(resources.GetObject("cmdGECMISZIMMET.Image"), System.Drawing.Image)
        Me.cmdGECMISZIMMET.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdGECMISZIMMET.Location = New System.Drawing.Point(222, 4)
        Me.cmdGECMISZIMMET.Name = "cmdGECMISZIMMET"
        Me.cmdGECMISZIMMET.Size = New System.Drawing.Size(208, 31)
        Me.cmdGECMISZIMMET.TabIndex = 15
        Me.cmdGECMISZIMMET.Text = "Tüm Zimmet Kayıt Logları"
        Me.cmdGECMISZIMMET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGECMISZIMMET.UseVisualStyleBackColor = True
        '
        'cmdZIMMETIEXCELEAT
        '
        Me.cmdZIMMETIEXCELEAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdZIMMETIEXCELEAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdZIMMETIEXCELEAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdZIMMETIEXCELEAT.ForeColor = System.Drawing.Color.Green
        Me.cmdZIMMETIEXCELEAT.Image = CType(resources.GetObject("cmdZIMMETIEXCELEAT.Image"), System.Drawing.Image)
        Me.cmdZIMMETIEXCELEAT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdZIMMETIEXCELEAT.Location = New System.Drawing.Point(467, 4)
        Me.cmdZIMMETIEXCELEAT.Name = "cmdZIMMETIEXCELEAT"
        Me.cmdZIMMETIEXCELEAT.Size = New System.Drawing.Size(110, 30)
        Me.cmdZIMMETIEXCELEAT.TabIndex = 13
        Me.cmdZIMMETIEXCELEAT.Text = "Excel'e at"
        Me.cmdZIMMETIEXCELEAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdZIMMETIEXCELEAT.UseVisualStyleBackColor = True
        '
        'cmdZIMMETLISTELE
        '
        Me.cmdZIMMETLISTELE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdZIMMETLISTELE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdZIMMETLISTELE.ForeColor = System.Drawing.Color.DarkOrchid
        Me.cmdZIMMETLISTELE.Image = CType(resources.GetObject("cmdZIMMETLISTELE.Image"), System.Drawing.Image)
        Me.cmdZIMMETLISTELE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdZIMMETLISTELE.Location = New System.Drawing.Point(8, 4)
        Me.cmdZIMMETLISTELE.Name = "cmdZIMMETLISTELE"
        Me.cmdZIMMETLISTELE.Size = New System.Drawing.Size(193, 30)
        Me.cmdZIMMETLISTELE.TabIndex = 12
        Me.cmdZIMMETLISTELE.Text = "Mevcut Zimmet Listesi"
        Me.cmdZIMMETLISTELE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdZIMMETLISTELE.UseVisualStyleBackColor = True
        '
        'dgZIMMET
        '
        Me.dgZIMMET.AllowUserToAddRows = False
        Me.dgZIMMET.AllowUserToDeleteRows = False
        Me.dgZIMMET.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgZIMMET.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgZIMMET.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgZIMMET.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgZIMMET.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgZIMMET.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgZIMMET.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgZIMMET.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.dgZIMMET.EnableHeadersVisualStyles = False
        Me.dgZIMMET.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgZIMMET.Location = New System.Drawing.Point(8, 38)
        Me.dgZIMMET.MultiSelect = False
        Me.dgZIMMET.Name = "dgZIMMET"
        Me.dgZIMMET.ReadOnly = True
        Me.dgZIMMET.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgZIMMET.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.dgZIMMET.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgZIMMET.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgZIMMET.ShowEditingIcon = False
        Me.dgZIMMET.Size = New System.Drawing.Size(1218, 585)
        Me.dgZIMMET.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FRM02_KISILER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1244, 681)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM02_KISILER"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KİŞİ BİLGİLERİ:"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgPERSONEL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicPERSONEL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.dgEGITIM2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.dgEGITIM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.dgZIMMET, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
