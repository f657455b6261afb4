Partial Class FRM09_RAPOR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM09_RAPOR))
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmdRAPORTEMIZLE2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblSQL2 = New System.Windows.Forms.Label()
        Me.lblID2 = New System.Windows.Forms.Label()
        Me.lblOLUSTURAN2 = New System.Windows.Forms.Label()
        Me.cmdENVRAPORDEGISTIR2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmdENVHAZIRRAPORLA2 = New System.Windows.Forms.Button()
        Me.cmdENVRAPORKAYDET2 = New System.Windows.Forms.Button()
        Me.lstENVANTERRAPOR2 = New System.Windows.Forms.ListBox()
        Me.cbENVRAPORLARI2 = New System.Windows.Forms.ComboBox()
        Me.cbENVRAPORKIMIN2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmdRAPORUEXCELEAT2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lstENVANTERRAPx2 = New System.Windows.Forms.ListBox()
        Me.cmdENVRAPORLA2 = New System.Windows.Forms.Button()
        Me.cmdSIL2 = New System.Windows.Forms.Button()
        Me.cmdEKLE2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRAP_KRITER2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbRAP_KOSUL2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbRAP_ALAN2 = New System.Windows.Forms.ComboBox()
        Me.dgENVRAPOR2 = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdRAPORTEMIZLE = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblSQL = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblOLUSTURAN = New System.Windows.Forms.Label()
        Me.cmdENVRAPORDEGISTIR = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdENVHAZIRRAPORLA = New System.Windows.Forms.Button()
        Me.cmdENVRAPORKAYDET = New System.Windows.Forms.Button()
        Me.lstENVANTERRAPOR = New System.Windows.Forms.ListBox()
        Me.cbENVRAPORLARI = New System.Windows.Forms.ComboBox()
        Me.cbENVRAPORKIMIN = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdRAPORUEXCELEAT = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lstENVANTERRAPx = New System.Windows.Forms.ListBox()
        Me.cmdENVRAPORLA = New System.Windows.Forms.Button()
        Me.cmdSIL = New System.Windows.Forms.Button()
        Me.cmdEKLE = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRAP_KRITER = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbRAP_KOSUL = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbRAP_ALAN = New System.Windows.Forms.ComboBox()
        Me.dgENVRAPOR = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdENVGECTEMIZLE = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmdENVGECLISTELE = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtENVGECKRITER = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbENVGECKOSUL = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbENVGECALAN = New System.Windows.Forms.ComboBox()
        Me.lstENVGEC = New System.Windows.Forms.ListBox()
        Me.dgENVGEC = New System.Windows.Forms.DataGridView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmdEXCELEATTESLIM = New System.Windows.Forms.Button()
        Me.dgTESLIM = New System.Windows.Forms.DataGridView()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmdSORGUIADETAR = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dtpSONKULLANMA1 = New System.Windows.Forms.DateTimePicker()
        Me.dtpSONKULLANMA2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmdSORGUTESLIMTAR = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpTESLIM1 = New System.Windows.Forms.DateTimePicker()
        Me.dtpTESLIM2 = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgENVRAPOR2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgENVRAPOR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dgENVGEC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.dgTESLIM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1083, 656)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmdRAPORTEMIZLE2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.lblID2)
        Me.TabPage1.Controls.Add(Me.lblOLUSTURAN2)
        Me.TabPage1.Controls.Add(Me.cmdENVRAPORDEGISTIR2)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.cmdENVHAZIRRAPORLA2)
        Me.TabPage1.Controls.Add(Me.cmdENVRAPORKAYDET2)
        Me.TabPage1.Controls.Add(Me.lstENVANTERRAPOR2)
        Me.TabPage1.Controls.Add(Me.cbENVRAPORLARI2)
        Me.TabPage1.Controls.Add(Me.cbENVRAPORKIMIN2)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.cmdRAPORUEXCELEAT2)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.dgENVRAPOR2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1075, 630)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Kişi Raporu   "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmdRAPORTEMIZLE2
        '
        Me.cmdRAPORTEMIZLE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRAPORTEMIZLE2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdRAPORTEMIZLE2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdRAPORTEMIZLE2.Image = CType(resources.GetObject("cmdRAPORTEMIZLE2.Image"), System.Drawing.Image)
        Me.cmdRAPORTEMIZLE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRAPORTEMIZLE2.Location = New System.Drawing.Point(495, 1)
        Me.cmdRAPORTEMIZLE2.Name = "cmdRAPORTEMIZLE2"
        Me.cmdRAPORTEMIZLE2.Size = New System.Drawing.Size(82, 21)
        Me.cmdRAPORTEMIZLE2.TabIndex = 208
        Me.cmdRAPORTEMIZLE2.Text = "Temizle"
        Me.cmdRAPORTEMIZLE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRAPORTEMIZLE2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblSQL2)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(8, 569)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(265, 58)
        Me.GroupBox3.TabIndex = 207
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SQL Kodu:"
        Me.GroupBox3.Visible = False
        '
        'lblSQL2
        '
        Me.lblSQL2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblSQL2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSQL2.Location = New System.Drawing.Point(8, 16)
        Me.lblSQL2.Name = "lblSQL2"
        Me.lblSQL2.Size = New System.Drawing.Size(250, 55)
        Me.lblSQL2.TabIndex = 187
        '
        'lblID2
        '
        Me.lblID2.AutoSize = True
        Me.lblID2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblID2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblID2.Location = New System.Drawing.Point(470, 4)
        Me.lblID2.Name = "lblID2"
        Me.lblID2.Size = New System.Drawing.Size(19, 15)
        Me.lblID2.TabIndex = 206
        Me.lblID2.Text = "ID"
        Me.lblID2.Visible = False
        '
        'lblOLUSTURAN2
        '
        Me.lblOLUSTURAN2.AutoSize = True
        Me.lblOLUSTURAN2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblOLUSTURAN2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblOLUSTURAN2.Location = New System.Drawing.Point(394, 4)
        Me.lblOLUSTURAN2.Name = "lblOLUSTURAN2"
        Me.lblOLUSTURAN2.Size = New System.Drawing.Size(63, 15)
        Me.lblOLUSTURAN2.TabIndex = 205
        Me.lblOLUSTURAN2.Text = "oluşturan:"
        Me.lblOLUSTURAN2.Visible = False
        '
        'cmdENVRAPORDEGISTIR2
        '
        Me.cmdENVRAPORDEGISTIR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVRAPORDEGISTIR2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVRAPORDEGISTIR2.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVRAPORDEGISTIR2.Image = CType(resources.GetObject("cmdENVRAPORDEGISTIR2.Image"), System.Drawing.Image)
        Me.cmdENVRAPORDEGISTIR2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.cmdENVRAPORDEGISTIR2.Location = New System.Drawing.Point(807, 2)
        Me.cmdENVRAPORDEGISTIR2.Name = "cmdENVRAPORDEGISTIR2"
        Me.cmdENVRAPORDEGISTIR2.Size = New System.Drawing.Size(74, 44)
        Me.cmdENVRAPORDEGISTIR2.TabIndex = 204
        Me.cmdENVRAPORDEGISTIR2.Text = "Seçili Raporu Değiştir"
        Me.cmdENVRAPORDEGISTIR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVRAPORDEGISTIR2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(580, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 15)
        Me.Label9.TabIndex = 203
        Me.Label9.Text = "Rapor paylaşımı:"
        '
        'cmdENVHAZIRRAPORLA2
        '
        Me.cmdENVHAZIRRAPORLA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVHAZIRRAPORLA2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVHAZIRRAPORLA2.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVHAZIRRAPORLA2.Image = CType(resources.GetObject("cmdENVHAZIRRAPORLA2.Image"), System.Drawing.Image)
        Me.cmdENVHAZIRRAPORLA2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cmdENVHAZIRRAPORLA2.Location = New System.Drawing.Point(495, 22)
        Me.cmdENVHAZIRRAPORLA2.Name = "cmdENVHAZIRRAPORLA2"
        Me.cmdENVHAZIRRAPORLA2.Size = New System.Drawing.Size(82, 24)
        Me.cmdENVHAZIRRAPORLA2.TabIndex = 202
        Me.cmdENVHAZIRRAPORLA2.Text = "Raporla"
        Me.cmdENVHAZIRRAPORLA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVHAZIRRAPORLA2.UseVisualStyleBackColor = True
        '
        'cmdENVRAPORKAYDET2
        '
        Me.cmdENVRAPORKAYDET2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVRAPORKAYDET2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVRAPORKAYDET2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdENVRAPORKAYDET2.Image = CType(resources.GetObject("cmdENVRAPORKAYDET2.Image"), System.Drawing.Image)
        Me.cmdENVRAPORKAYDET2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cmdENVRAPORKAYDET2.Location = New System.Drawing.Point(728, 2)
        Me.cmdENVRAPORKAYDET2.Name = "cmdENVRAPORKAYDET2"
        Me.cmdENVRAPORKAYDET2.Size = New System.Drawing.Size(74, 44)
        Me.cmdENVRAPORKAYDET2.TabIndex = 201
        Me.cmdENVRAPORKAYDET2.Text = "Sorgulanan Raporu Kaydet"
        Me.cmdENVRAPORKAYDET2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVRAPORKAYDET2.UseVisualStyleBackColor = True
        '
        'lstENVANTERRAPOR2
        '
        Me.lstENVANTERRAPOR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstENVANTERRAPOR2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstENVANTERRAPOR2.FormattingEnabled = True
        Me.lstENVANTERRAPOR2.ItemHeight = 14
        Me.lstENVANTERRAPOR2.Location = New System.Drawing.Point(16, 419)
        Me.lstENVANTERRAPOR2.Name = "lstENVANTERRAPOR2"
        Me.lstENVANTERRAPOR2.Size = New System.Drawing.Size(250, 144)
        Me.lstENVANTERRAPOR2.TabIndex = 145
        Me.lstENVANTERRAPOR2.Visible = False
        '
        'cbENVRAPORLARI2
        '
        Me.cbENVRAPORLARI2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbENVRAPORLARI2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbENVRAPORLARI2.BackColor = System.Drawing.Color.White
        Me.cbENVRAPORLARI2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVRAPORLARI2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVRAPORLARI2.FormattingEnabled = True
        Me.cbENVRAPORLARI2.Items.AddRange(New Object() {""})
        Me.cbENVRAPORLARI2.Location = New System.Drawing.Point(277, 22)
        Me.cbENVRAPORLARI2.Name = "cbENVRAPORLARI2"
        Me.cbENVRAPORLARI2.Size = New System.Drawing.Size(216, 24)
        Me.cbENVRAPORLARI2.TabIndex = 200
        '
        'cbENVRAPORKIMIN2
        '
        Me.cbENVRAPORKIMIN2.BackColor = System.Drawing.Color.White
        Me.cbENVRAPORKIMIN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVRAPORKIMIN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVRAPORKIMIN2.FormattingEnabled = True
        Me.cbENVRAPORKIMIN2.Items.AddRange(New Object() {"", "Bana özel", "Herkese açık"})
        Me.cbENVRAPORKIMIN2.Location = New System.Drawing.Point(580, 22)
        Me.cbENVRAPORKIMIN2.Name = "cbENVRAPORKIMIN2"
        Me.cbENVRAPORKIMIN2.Size = New System.Drawing.Size(141, 23)
        Me.cbENVRAPORKIMIN2.TabIndex = 199
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(279, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 15)
        Me.Label10.TabIndex = 198
        Me.Label10.Text = "Kayıtlı rapor seç:"
        '
        'cmdRAPORUEXCELEAT2
        '
        Me.cmdRAPORUEXCELEAT2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdRAPORUEXCELEAT2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRAPORUEXCELEAT2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdRAPORUEXCELEAT2.ForeColor = System.Drawing.Color.Green
        Me.cmdRAPORUEXCELEAT2.Image = CType(resources.GetObject("cmdRAPORUEXCELEAT2.Image"), System.Drawing.Image)
        Me.cmdRAPORUEXCELEAT2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRAPORUEXCELEAT2.Location = New System.Drawing.Point(908, 2)
        Me.cmdRAPORUEXCELEAT2.Name = "cmdRAPORUEXCELEAT2"
        Me.cmdRAPORUEXCELEAT2.Size = New System.Drawing.Size(160, 44)
        Me.cmdRAPORUEXCELEAT2.TabIndex = 197
        Me.cmdRAPORUEXCELEAT2.Text = "Sonuçları Excel'e at"
        Me.cmdRAPORUEXCELEAT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRAPORUEXCELEAT2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lstENVANTERRAPx2)
        Me.GroupBox4.Controls.Add(Me.cmdENVRAPORLA2)
        Me.GroupBox4.Controls.Add(Me.cmdSIL2)
        Me.GroupBox4.Controls.Add(Me.cmdEKLE2)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.txtRAP_KRITER2)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.cbRAP_KOSUL2)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.cbRAP_ALAN2)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(265, 395)
        Me.GroupBox4.TabIndex = 196
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "  ::::  Filtre Koşulları ::::  "
        '
        'lstENVANTERRAPx2
        '
        Me.lstENVANTERRAPx2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstENVANTERRAPx2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstENVANTERRAPx2.FormattingEnabled = True
        Me.lstENVANTERRAPx2.ItemHeight = 14
        Me.lstENVANTERRAPx2.Location = New System.Drawing.Point(8, 130)
        Me.lstENVANTERRAPx2.Name = "lstENVANTERRAPx2"
        Me.lstENVANTERRAPx2.Size = New System.Drawing.Size(250, 256)
        Me.lstENVANTERRAPx2.TabIndex = 209
        '
        'cmdENVRAPORLA2
        '
        Me.cmdENVRAPORLA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVRAPORLA2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVRAPORLA2.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVRAPORLA2.Image = CType(resources.GetObject("cmdENVRAPORLA2.Image"), System.Drawing.Image)
        Me.cmdENVRAPORLA2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdENVRAPORLA2.Location = New System.Drawing.Point(181, 101)
        Me.cmdENVRAPORLA2.Name = "cmdENVRAPORLA2"
        Me.cmdENVRAPORLA2.Size = New System.Drawing.Size(77, 23)
        Me.cmdENVRAPORLA2.TabIndex = 187
        Me.cmdENVRAPORLA2.Text = "Raporla"
        Me.cmdENVRAPORLA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVRAPORLA2.UseVisualStyleBackColor = True
        '
        'cmdSIL2
        '
        Me.cmdSIL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSIL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdSIL2.ForeColor = System.Drawing.Color.Maroon
        Me.cmdSIL2.Image = CType(resources.GetObject("cmdSIL2.Image"), System.Drawing.Image)
        Me.cmdSIL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSIL2.Location = New System.Drawing.Point(95, 101)
        Me.cmdSIL2.Name = "cmdSIL2"
        Me.cmdSIL2.Size = New System.Drawing.Size(77, 23)
        Me.cmdSIL2.TabIndex = 185
        Me.cmdSIL2.Text = "Sil"
        Me.cmdSIL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSIL2.UseVisualStyleBackColor = True
        '
        'cmdEKLE2
        '
        Me.cmdEKLE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEKLE2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEKLE2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdEKLE2.Image = CType(resources.GetObject("cmdEKLE2.Image"), System.Drawing.Image)
        Me.cmdEKLE2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEKLE2.Location = New System.Drawing.Point(8, 101)
        Me.cmdEKLE2.Name = "cmdEKLE2"
        Me.cmdEKLE2.Size = New System.Drawing.Size(77, 23)
        Me.cmdEKLE2.TabIndex = 184
        Me.cmdEKLE2.Text = "Ekle"
        Me.cmdEKLE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEKLE2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(5, 77)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 15)
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "Kriter:"
        '
        'txtRAP_KRITER2
        '
        Me.txtRAP_KRITER2.BackColor = System.Drawing.Color.White
        Me.txtRAP_KRITER2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtRAP_KRITER2.Location = New System.Drawing.Point(50, 74)
        Me.txtRAP_KRITER2.Name = "txtRAP_KRITER2"
        Me.txtRAP_KRITER2.Size = New System.Drawing.Size(208, 21)
        Me.txtRAP_KRITER2.TabIndex = 150
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(5, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 15)
        Me.Label12.TabIndex = 149
        Me.Label12.Text = "Koşul:"
        '
        'cbRAP_KOSUL2
        '
        Me.cbRAP_KOSUL2.BackColor = System.Drawing.Color.White
        Me.cbRAP_KOSUL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAP_KOSUL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAP_KOSUL2.FormattingEnabled = True
        Me.cbRAP_KOSUL2.Location = New System.Drawing.Point(50, 50)
        Me.cbRAP_KOSUL2.Name = "cbRAP_KOSUL2"
        Me.cbRAP_KOSUL2.Size = New System.Drawing.Size(208, 23)
        Me.cbRAP_KOSUL2.TabIndex = 148
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(5, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 15)
        Me.Label13.TabIndex = 147
        Me.Label13.Text = "Alan:"
        '
        'cbRAP_ALAN2
        '
        Me.cbRAP_ALAN2.BackColor = System.Drawing.Color.White
        Me.cbRAP_ALAN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAP_ALAN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAP_ALAN2.FormattingEnabled = True
        Me.cbRAP_ALAN2.Items.AddRange(New Object() {"", "SICIL_NO", "ADI_SOYADI", "STATU", "DEPARTMAN", "UNVAN", "LOKASYON", "ISBASI_TARIHI", "CIKIS_TARIHI", "DOGUM_TARIHI", "CINSIYET", "EV_ADRES", "DURUM", "EGITIM_DURUMU", "OKUL", "SABIKA_DURUMU", "ASKERLIK_DURUMU", "EHLIYET", "SRC_BELGESI", "MESLEKI_YETERLILIK", "KAN_GRUBU"})
        Me.cbRAP_ALAN2.Location = New System.Drawing.Point(50, 26)
        Me.cbRAP_ALAN2.Name = "cbRAP_ALAN2"
        Me.cbRAP_ALAN2.Size = New System.Drawing.Size(208, 23)
        Me.cbRAP_ALAN2.TabIndex = 146
        '
        'dgENVRAPOR2
        '
        Me.dgENVRAPOR2.AllowUserToAddRows = False
        Me.dgENVRAPOR2.AllowUserToDeleteRows = False
        Me.dgENVRAPOR2.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.dgENVRAPOR2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.dgENVRAPOR2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgENVRAPOR2.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgENVRAPOR2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgENVRAPOR2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgENVRAPOR2.DefaultCellStyle = DataGridViewCellStyle28
        Me.dgENVRAPOR2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.dgENVRAPOR2.EnableHeadersVisualStyles = False
        Me.dgENVRAPOR2.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgENVRAPOR2.Location = New System.Drawing.Point(277, 47)
        Me.dgENVRAPOR2.MultiSelect = False
        Me.dgENVRAPOR2.Name = "dgENVRAPOR2"
        Me.dgENVRAPOR2.ReadOnly = True
        Me.dgENVRAPOR2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgENVRAPOR2.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        Me.dgENVRAPOR2.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgENVRAPOR2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgENVRAPOR2.ShowEditingIcon = False
        Me.dgENVRAPOR2.Size = New System.Drawing.Size(791, 577)
        Me.dgENVRAPOR2.TabIndex = 195
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmdRAPORTEMIZLE)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.lblID)
        Me.TabPage2.Controls.Add(Me.lblOLUSTURAN)
        Me.TabPage2.Controls.Add(Me.cmdENVRAPORDEGISTIR)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.cmdENVHAZIRRAPORLA)
        Me.TabPage2.Controls.Add(Me.cmdENVRAPORKAYDET)
        Me.TabPage2.Controls.Add(Me.lstENVANTERRAPOR)
        Me.TabPage2.Controls.Add(Me.cbENVRAPORLARI)
        Me.TabPage2.Controls.Add(Me.cbENVRAPORKIMIN)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.cmdRAPORUEXCELEAT)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.dgENVRAPOR)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1075, 630)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Envanter Raporu   "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdRAPORTEMIZLE
        '
        Me.cmdRAPORTEMIZLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRAPORTEMIZLE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdRAPORTEMIZLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdRAPORTEMIZLE.Image = CType(resources.GetObject("cmdRAPORTEMIZLE.Image"), System.Drawing.Image)
        Me.cmdRAPORTEMIZLE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRAPORTEMIZLE.Location = New System.Drawing.Point(495, 1)
        Me.cmdRAPORTEMIZLE.Name = "cmdRAPORTEMIZLE"
        Me.cmdRAPORTEMIZLE.Size = New System.Drawing.Size(82, 21)
        Me.cmdRAPORTEMIZLE.TabIndex = 194
        Me.cmdRAPORTEMIZLE.Text = "Temizle"
        Me.cmdRAPORTEMIZLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRAPORTEMIZLE.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblSQL)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(8, 566)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(265, 58)
        Me.GroupBox2.TabIndex = 193
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SQL Kodu:"
        Me.GroupBox2.Visible = False
        '
        'lblSQL
        '
        Me.lblSQL.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblSQL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSQL.Location = New System.Drawing.Point(8, 16)
        Me.lblSQL.Name = "lblSQL"
        Me.lblSQL.Size = New System.Drawing.Size(250, 45)
        Me.lblSQL.TabIndex = 187
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(470, 4)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(19, 15)
        Me.lblID.TabIndex = 192
        Me.lblID.Text = "ID"
        Me.lblID.Visible = False
        '
        'lblOLUSTURAN
        '
        Me.lblOLUSTURAN.AutoSize = True
        Me.lblOLUSTURAN.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblOLUSTURAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblOLUSTURAN.Location = New System.Drawing.Point(394, 4)
        Me.lblOLUSTURAN.Name = "lblOLUSTURAN"
        Me.lblOLUSTURAN.Size = New System.Drawing.Size(63, 15)
        Me.lblOLUSTURAN.TabIndex = 191
        Me.lblOLUSTURAN.Text = "oluşturan:"
        Me.lblOLUSTURAN.Visible = False
        '
        'cmdENVRAPORDEGISTIR
        '
        Me.cmdENVRAPORDEGISTIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVRAPORDEGISTIR.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVRAPORDEGISTIR.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVRAPORDEGISTIR.Image = CType(resources.GetObject("cmdENVRAPORDEGISTIR.Image"), System.Drawing.Image)
        Me.cmdENVRAPORDEGISTIR.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.cmdENVRAPORDEGISTIR.Location = New System.Drawing.Point(807, 2)
        Me.cmdENVRAPORDEGISTIR.Name = "cmdENVRAPORDEGISTIR"
        Me.cmdENVRAPORDEGISTIR.Size = New System.Drawing.Size(74, 44)
        Me.cmdENVRAPORDEGISTIR.TabIndex = 190
        Me.cmdENVRAPORDEGISTIR.Text = "Seçili Raporu Değiştir"
        Me.cmdENVRAPORDEGISTIR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVRAPORDEGISTIR.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(580, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 15)
        Me.Label5.TabIndex = 189
        Me.Label5.Text = "Rapor paylaşımı:"
        '
        'cmdENVHAZIRRAPORLA
        '
        Me.cmdENVHAZIRRAPORLA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVHAZIRRAPORLA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVHAZIRRAPORLA.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVHAZIRRAPORLA.Image = CType(resources.GetObject("cmdENVHAZIRRAPORLA.Image"), System.Drawing.Image)
        Me.cmdENVHAZIRRAPORLA.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cmdENVHAZIRRAPORLA.Location = New System.Drawing.Point(495, 22)
        Me.cmdENVHAZIRRAPORLA.Name = "cmdENVHAZIRRAPORLA"
        Me.cmdENVHAZIRRAPORLA.Size = New System.Drawing.Size(82, 24)
        Me.cmdENVHAZIRRAPORLA.TabIndex = 188
        Me.cmdENVHAZIRRAPORLA.Text = "Raporla"
        Me.cmdENVHAZIRRAPORLA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVHAZIRRAPORLA.UseVisualStyleBackColor = True
        '
        'cmdENVRAPORKAYDET
        '
        Me.cmdENVRAPORKAYDET.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVRAPORKAYDET.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVRAPORKAYDET.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdENVRAPORKAYDET.Image = CType(resources.GetObject("cmdENVRAPORKAYDET.Image"), System.Drawing.Image)
        Me.cmdENVRAPORKAYDET.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cmdENVRAPORKAYDET.Location = New System.Drawing.Point(728, 2)
        Me.cmdENVRAPORKAYDET.Name = "cmdENVRAPORKAYDET"
        Me.cmdENVRAPORKAYDET.Size = New System.Drawing.Size(74, 44)
        Me.cmdENVRAPORKAYDET.TabIndex = 185
        Me.cmdENVRAPORKAYDET.Text = "Sorgulanan Raporu Kaydet"
        Me.cmdENVRAPORKAYDET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVRAPORKAYDET.UseVisualStyleBackColor = True
        '
        'lstENVANTERRAPOR
        '
        Me.lstENVANTERRAPOR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstENVANTERRAPOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstENVANTERRAPOR.FormattingEnabled = True
        Me.lstENVANTERRAPOR.ItemHeight = 14
        Me.lstENVANTERRAPOR.Location = New System.Drawing.Point(16, 419)
        Me.lstENVANTERRAPOR.Name = "lstENVANTERRAPOR"
        Me.lstENVANTERRAPOR.Size = New System.Drawing.Size(250, 144)
        Me.lstENVANTERRAPOR.TabIndex = 145
        Me.lstENVANTERRAPOR.Visible = False
        '
        'cbENVRAPORLARI
        '
        Me.cbENVRAPORLARI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbENVRAPORLARI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbENVRAPORLARI.BackColor = System.Drawing.Color.White
        Me.cbENVRAPORLARI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVRAPORLARI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVRAPORLARI.FormattingEnabled = True
        Me.cbENVRAPORLARI.Items.AddRange(New Object() {""})
        Me.cbENVRAPORLARI.Location = New System.Drawing.Point(277, 22)
        Me.cbENVRAPORLARI.Name = "cbENVRAPORLARI"
        Me.cbENVRAPORLARI.Size = New System.Drawing.Size(216, 24)
        Me.cbENVRAPORLARI.TabIndex = 154
        '
        'cbENVRAPORKIMIN
        '
        Me.cbENVRAPORKIMIN.BackColor = System.Drawing.Color.White
        Me.cbENVRAPORKIMIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVRAPORKIMIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVRAPORKIMIN.FormattingEnabled = True
        Me.cbENVRAPORKIMIN.Items.AddRange(New Object() {"", "Bana özel", "Herkese açık"})
        Me.cbENVRAPORKIMIN.Location = New System.Drawing.Point(580, 22)
        Me.cbENVRAPORKIMIN.Name = "cbENVRAPORKIMIN"
        Me.cbENVRAPORKIMIN.Size = New System.Drawing.Size(141, 23)
        Me.cbENVRAPORKIMIN.TabIndex = 153
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(279, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 15)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "Kayıtlı rapor seç:"
        '
        'cmdRAPORUEXCELEAT
        '
        Me.cmdRAPORUEXCELEAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdRAPORUEXCELEAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRAPORUEXCELEAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdRAPORUEXCELEAT.ForeColor = System.Drawing.Color.Green
        Me.cmdRAPORUEXCELEAT.Image = CType(resources.GetObject("cmdRAPORUEXCELEAT.Image"), System.Drawing.Image)
        Me.cmdRAPORUEXCELEAT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRAPORUEXCELEAT.Location = New System.Drawing.Point(908, 2)
        Me.cmdRAPORUEXCELEAT.Name = "cmdRAPORUEXCELEAT"
        Me.cmdRAPORUEXCELEAT.Size = New System.Drawing.Size(160, 44)
        Me.cmdRAPORUEXCELEAT.TabIndex = 14
        Me.cmdRAPORUEXCELEAT.Text = "Sonuçları Excel'e at"
        Me.cmdRAPORUEXCELEAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRAPORUEXCELEAT.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstENVANTERRAPx)
        Me.GroupBox1.Controls.Add(Me.cmdENVRAPORLA)
        Me.GroupBox1.Controls.Add(Me.cmdSIL)
        Me.GroupBox1.Controls.Add(Me.cmdEKLE)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtRAP_KRITER)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbRAP_KOSUL)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cbRAP_ALAN)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 395)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  ::::  Filtre Koşulları ::::  "
        '
        'lstENVANTERRAPx
        '
        Me.lstENVANTERRAPx.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstENVANTERRAPx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstENVANTERRAPx.FormattingEnabled = True
        Me.lstENVANTERRAPx.ItemHeight = 14
        Me.lstENVANTERRAPx.Location = New System.Drawing.Point(8, 130)
        Me.lstENVANTERRAPx.Name = "lstENVANTERRAPx"
        Me.lstENVANTERRAPx.Size = New System.Drawing.Size(250, 256)
        Me.lstENVANTERRAPx.TabIndex = 188
        '
        'cmdENVRAPORLA
        '
        Me.cmdENVRAPORLA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVRAPORLA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVRAPORLA.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVRAPORLA.Image = CType(resources.GetObject("cmdENVRAPORLA.Image"), System.Drawing.Image)
        Me.cmdENVRAPORLA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdENVRAPORLA.Location = New System.Drawing.Point(181, 101)
        Me.cmdENVRAPORLA.Name = "cmdENVRAPORLA"
        Me.cmdENVRAPORLA.Size = New System.Drawing.Size(77, 23)
        Me.cmdENVRAPORLA.TabIndex = 187
        Me.cmdENVRAPORLA.Text = "Raporla"
        Me.cmdENVRAPORLA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVRAPORLA.UseVisualStyleBackColor = True
        '
        'cmdSIL
        '
        Me.cmdSIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSIL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdSIL.ForeColor = System.Drawing.Color.Maroon
        Me.cmdSIL.Image = CType(resources.GetObject("cmdSIL.Image"), System.Drawing.Image)
        Me.cmdSIL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSIL.Location = New System.Drawing.Point(95, 101)
        Me.cmdSIL.Name = "cmdSIL"
        Me.cmdSIL.Size = New System.Drawing.Size(77, 23)
        Me.cmdSIL.TabIndex = 185
        Me.cmdSIL.Text = "Sil"
        Me.cmdSIL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSIL.UseVisualStyleBackColor = True
        '
        'cmdEKLE
        '
        Me.cmdEKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEKLE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEKLE.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.cmdEKLE.Image = CType(resources.GetObject("cmdEKLE.Image"), System.Drawing.Image)
        Me.cmdEKLE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEKLE.Location = New System.Drawing.Point(8, 101)
        Me.cmdEKLE.Name = "cmdEKLE"
        Me.cmdEKLE.Size = New System.Drawing.Size(77, 23)
        Me.cmdEKLE.TabIndex = 184
        Me.cmdEKLE.Text = "Ekle"
        Me.cmdEKLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEKLE.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(5, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 151
        Me.Label2.Text = "Kriter:"
        '
        'txtRAP_KRITER
        '
        Me.txtRAP_KRITER.BackColor = System.Drawing.Color.White
        Me.txtRAP_KRITER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtRAP_KRITER.Location = New System.Drawing.Point(50, 74)
        Me.txtRAP_KRITER.Name = "txtRAP_KRITER"
        Me.txtRAP_KRITER.Size = New System.Drawing.Size(208, 21)
        Me.txtRAP_KRITER.TabIndex = 150
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "Koşul:"
        '
        'cbRAP_KOSUL
        '
        Me.cbRAP_KOSUL.BackColor = System.Drawing.Color.White
        Me.cbRAP_KOSUL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAP_KOSUL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAP_KOSUL.FormattingEnabled = True
        Me.cbRAP_KOSUL.Location = New System.Drawing.Point(50, 50)
        Me.cbRAP_KOSUL.Name = "cbRAP_KOSUL"
        Me.cbRAP_KOSUL.Size = New System.Drawing.Size(208, 23)
        Me.cbRAP_KOSUL.TabIndex = 148
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 15)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "Alan:"
        '
        'cbRAP_ALAN
        '
        Me.cbRAP_ALAN.BackColor = System.Drawing.Color.White
        Me.cbRAP_ALAN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAP_ALAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAP_ALAN.FormattingEnabled = True
        Me.cbRAP_ALAN.Items.AddRange(New Object() {"", "BARKOD", "SERI_NO", "ALINDIGI_FIRMA", "FATURA_NO", "FATURA_TARIHI", "GARANTI_BITIS_TARIHI", "URUN_BEDELI", "MARKA", "MODEL", "KATEGORI", "ALTKATEGORI", "TANIM", "ACIKLAMA", "ADI"})
        Me.cbRAP_ALAN.Location = New System.Drawing.Point(50, 26)
        Me.cbRAP_ALAN.Name = "cbRAP_ALAN"
        Me.cbRAP_ALAN.Size = New System.Drawing.Size(208, 23)
        Me.cbRAP_ALAN.TabIndex = 146
        '
        'dgENVRAPOR
        '
        Me.dgENVRAPOR.AllowUserToAddRows = False
        Me.dgENVRAPOR.AllowUserToDeleteRows = False
        Me.dgENVRAPOR.AllowUserToResizeRows = False
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        Me.dgENVRAPOR.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle31
        Me.dgENVRAPOR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgENVRAPOR.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgENVRAPOR.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.dgENVRAPOR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgENVRAPOR.DefaultCellStyle = DataGridViewCellStyle33
        Me.dgENVRAPOR.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.dgENVRAPOR.EnableHeadersVisualStyles = False
        Me.dgENVRAPOR.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgENVRAPOR.Location = New System.Drawing.Point(277, 47)
        Me.dgENVRAPOR.MultiSelect = False
        Me.dgENVRAPOR.Name = "dgENVRAPOR"
        Me.dgENVRAPOR.ReadOnly = True
        Me.dgENVRAPOR.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgENVRAPOR.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.dgENVRAPOR.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgENVRAPOR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgENVRAPOR.ShowEditingIcon = False
        Me.dgENVRAPOR.Size = New System.Drawing.Size(791, 577)
        Me.dgENVRAPOR.TabIndex = 5
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.dgENVGEC)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1075, 630)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   Envanter Geçmişi   "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdENVGECTEMIZLE)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.cmdENVGECLISTELE)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.txtENVGECKRITER)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.cbENVGECKOSUL)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.cbENVGECALAN)
        Me.GroupBox6.Controls.Add(Me.lstENVGEC)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(265, 608)
        Me.GroupBox6.TabIndex = 209
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "  ::::  Filtre Koşulları ::::  "
        '
        'cmdENVGECTEMIZLE
        '
        Me.cmdENVGECTEMIZLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVGECTEMIZLE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVGECTEMIZLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdENVGECTEMIZLE.Image = CType(resources.GetObject("cmdENVGECTEMIZLE.Image"), System.Drawing.Image)
        Me.cmdENVGECTEMIZLE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdENVGECTEMIZLE.Location = New System.Drawing.Point(160, 101)
        Me.cmdENVGECTEMIZLE.Name = "cmdENVGECTEMIZLE"
        Me.cmdENVGECTEMIZLE.Size = New System.Drawing.Size(98, 23)
        Me.cmdENVGECTEMIZLE.TabIndex = 189
        Me.cmdENVGECTEMIZLE.Text = "Temizle"
        Me.cmdENVGECTEMIZLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVGECTEMIZLE.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(2, 133)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 15)
        Me.Label15.TabIndex = 188
        Me.Label15.Text = "Seç:"
        '
        'cmdENVGECLISTELE
        '
        Me.cmdENVGECLISTELE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdENVGECLISTELE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdENVGECLISTELE.ForeColor = System.Drawing.Color.Teal
        Me.cmdENVGECLISTELE.Image = CType(resources.GetObject("cmdENVGECLISTELE.Image"), System.Drawing.Image)
        Me.cmdENVGECLISTELE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdENVGECLISTELE.Location = New System.Drawing.Point(57, 101)
        Me.cmdENVGECLISTELE.Name = "cmdENVGECLISTELE"
        Me.cmdENVGECLISTELE.Size = New System.Drawing.Size(97, 23)
        Me.cmdENVGECLISTELE.TabIndex = 187
        Me.cmdENVGECLISTELE.Text = "Sorgula"
        Me.cmdENVGECLISTELE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdENVGECLISTELE.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(5, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 15)
        Me.Label7.TabIndex = 151
        Me.Label7.Text = "Kriter:"
        '
        'txtENVGECKRITER
        '
        Me.txtENVGECKRITER.BackColor = System.Drawing.Color.White
        Me.txtENVGECKRITER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtENVGECKRITER.Location = New System.Drawing.Point(57, 74)
        Me.txtENVGECKRITER.Name = "txtENVGECKRITER"
        Me.txtENVGECKRITER.Size = New System.Drawing.Size(201, 21)
        Me.txtENVGECKRITER.TabIndex = 150
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(5, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 15)
        Me.Label8.TabIndex = 149
        Me.Label8.Text = "Koşul:"
        '
        'cbENVGECKOSUL
        '
        Me.cbENVGECKOSUL.BackColor = System.Drawing.Color.White
        Me.cbENVGECKOSUL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVGECKOSUL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVGECKOSUL.FormattingEnabled = True
        Me.cbENVGECKOSUL.Items.AddRange(New Object() {"", "=", "<>", "içerir", "içermez"})
        Me.cbENVGECKOSUL.Location = New System.Drawing.Point(57, 50)
        Me.cbENVGECKOSUL.Name = "cbENVGECKOSUL"
        Me.cbENVGECKOSUL.Size = New System.Drawing.Size(201, 23)
        Me.cbENVGECKOSUL.TabIndex = 148
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(5, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 15)
        Me.Label14.TabIndex = 147
        Me.Label14.Text = "Alan:"
        '
        'cbENVGECALAN
        '
        Me.cbENVGECALAN.BackColor = System.Drawing.Color.White
        Me.cbENVGECALAN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVGECALAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVGECALAN.FormattingEnabled = True
        Me.cbENVGECALAN.Items.AddRange(New Object() {"", "BARKOD", "SERI_NO"})
        Me.cbENVGECALAN.Location = New System.Drawing.Point(57, 26)
        Me.cbENVGECALAN.Name = "cbENVGECALAN"
        Me.cbENVGECALAN.Size = New System.Drawing.Size(201, 23)
        Me.cbENVGECALAN.TabIndex = 146
        '
        'lstENVGEC
        '
        Me.lstENVGEC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstENVGEC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstENVGEC.FormattingEnabled = True
        Me.lstENVGEC.ItemHeight = 16
        Me.lstENVGEC.Location = New System.Drawing.Point(57, 130)
        Me.lstENVGEC.Name = "lstENVGEC"
        Me.lstENVGEC.Size = New System.Drawing.Size(201, 468)
        Me.lstENVGEC.TabIndex = 145
        '
        'dgENVGEC
        '
        Me.dgENVGEC.AllowUserToAddRows = False
        Me.dgENVGEC.AllowUserToDeleteRows = False
        Me.dgENVGEC.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        Me.dgENVGEC.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgENVGEC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgENVGEC.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgENVGEC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgENVGEC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgENVGEC.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgENVGEC.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.dgENVGEC.EnableHeadersVisualStyles = False
        Me.dgENVGEC.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgENVGEC.Location = New System.Drawing.Point(276, 11)
        Me.dgENVGEC.MultiSelect = False
        Me.dgENVGEC.Name = "dgENVGEC"
        Me.dgENVGEC.ReadOnly = True
        Me.dgENVGEC.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgENVGEC.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        Me.dgENVGEC.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.dgENVGEC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgENVGEC.ShowEditingIcon = False
        Me.dgENVGEC.Size = New System.Drawing.Size(791, 606)
        Me.dgENVGEC.TabIndex = 208
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cmdEXCELEATTESLIM)
        Me.TabPage4.Controls.Add(Me.dgTESLIM)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1075, 630)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   Değişim ve İade Raporu   "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cmdEXCELEATTESLIM
        '
        Me.cmdEXCELEATTESLIM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdEXCELEATTESLIM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEXCELEATTESLIM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdEXCELEATTESLIM.ForeColor = System.Drawing.Color.Green
        Me.cmdEXCELEATTESLIM.Image = CType(resources.GetObject("cmdEXCELEATTESLIM.Image"), System.Drawing.Image)
        Me.cmdEXCELEATTESLIM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEXCELEATTESLIM.Location = New System.Drawing.Point(908, 6)
        Me.cmdEXCELEATTESLIM.Name = "cmdEXCELEATTESLIM"
        Me.cmdEXCELEATTESLIM.Size = New System.Drawing.Size(160, 26)
        Me.cmdEXCELEATTESLIM.TabIndex = 210
        Me.cmdEXCELEATTESLIM.Text = "Sonuçları Excel'e at"
        Me.cmdEXCELEATTESLIM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEXCELEATTESLIM.UseVisualStyleBackColor = True
        '
        'dgTESLIM
        '
        Me.dgTESLIM.AllowUserToAddRows = False
        Me.dgTESLIM.AllowUserToDeleteRows = False
        Me.dgTESLIM.AllowUserToResizeRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        Me.dgTESLIM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.dgTESLIM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTESLIM.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTESLIM.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgTESLIM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTESLIM.DefaultCellStyle = DataGridViewCellStyle24
        Me.dgTESLIM.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.dgTESLIM.EnableHeadersVisualStyles = False
        Me.dgTESLIM.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgTESLIM.Location = New System.Drawing.Point(239, 38)
        Me.dgTESLIM.MultiSelect = False
        Me.dgTESLIM.Name = "dgTESLIM"
        Me.dgTESLIM.ReadOnly = True
        Me.dgTESLIM.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTESLIM.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        Me.dgTESLIM.RowsDefaultCellStyle = DataGridViewCellStyle35
        Me.dgTESLIM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTESLIM.ShowEditingIcon = False
        Me.dgTESLIM.Size = New System.Drawing.Size(829, 586)
        Me.dgTESLIM.TabIndex = 209
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.cmdSORGUIADETAR)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.dtpSONKULLANMA1)
        Me.GroupBox7.Controls.Add(Me.dtpSONKULLANMA2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(18, 168)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(215, 111)
        Me.GroupBox7.TabIndex = 190
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "İade/değişim tarihi aralığına göre sorgula:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(34, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 16)
        Me.Label18.TabIndex = 191
        Me.Label18.Text = "Son tarih:"
        '
        'cmdSORGUIADETAR
        '
        Me.cmdSORGUIADETAR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSORGUIADETAR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdSORGUIADETAR.ForeColor = System.Drawing.Color.Teal
        Me.cmdSORGUIADETAR.Image = CType(resources.GetObject("cmdSORGUIADETAR.Image"), System.Drawing.Image)
        Me.cmdSORGUIADETAR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSORGUIADETAR.Location = New System.Drawing.Point(37, 80)
        Me.cmdSORGUIADETAR.Name = "cmdSORGUIADETAR"
        Me.cmdSORGUIADETAR.Size = New System.Drawing.Size(142, 23)
        Me.cmdSORGUIADETAR.TabIndex = 188
        Me.cmdSORGUIADETAR.Text = "Sorgula"
        Me.cmdSORGUIADETAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSORGUIADETAR.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(34, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 190
        Me.Label20.Text = "İlk tarih:"
        '
        'dtpSONKULLANMA1
        '
        Me.dtpSONKULLANMA1.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dtpSONKULLANMA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpSONKULLANMA1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSONKULLANMA1.Location = New System.Drawing.Point(103, 28)
        Me.dtpSONKULLANMA1.Name = "dtpSONKULLANMA1"
        Me.dtpSONKULLANMA1.Size = New System.Drawing.Size(76, 20)
        Me.dtpSONKULLANMA1.TabIndex = 167
        Me.dtpSONKULLANMA1.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'dtpSONKULLANMA2
        '
        Me.dtpSONKULLANMA2.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dtpSONKULLANMA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpSONKULLANMA2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSONKULLANMA2.Location = New System.Drawing.Point(103, 54)
        Me.dtpSONKULLANMA2.Name = "dtpSONKULLANMA2"
        Me.dtpSONKULLANMA2.Size = New System.Drawing.Size(76, 20)
        Me.dtpSONKULLANMA2.TabIndex = 168
        Me.dtpSONKULLANMA2.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.cmdSORGUTESLIMTAR)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.dtpTESLIM1)
        Me.GroupBox5.Controls.Add(Me.dtpTESLIM2)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(18, 33)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(215, 111)
        Me.GroupBox5.TabIndex = 189
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Teslim tarihi aralığına göre sorgula:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(34, 55)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 16)
        Me.Label17.TabIndex = 191
        Me.Label17.Text = "Son tarih:"
        '
        'cmdSORGUTESLIMTAR
        '
        Me.cmdSORGUTESLIMTAR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSORGUTESLIMTAR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdSORGUTESLIMTAR.ForeColor = System.Drawing.Color.Teal
        Me.cmdSORGUTESLIMTAR.Image = CType(resources.GetObject("cmdSORGUTESLIMTAR.Image"), System.Drawing.Image)
        Me.cmdSORGUTESLIMTAR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSORGUTESLIMTAR.Location = New System.Drawing.Point(37, 78)
        Me.cmdSORGUTESLIMTAR.Name = "cmdSORGUTESLIMTAR"
        Me.cmdSORGUTESLIMTAR.Size = New System.Drawing.Size(142, 23)
        Me.cmdSORGUTESLIMTAR.TabIndex = 188
        Me.cmdSORGUTESLIMTAR.Text = "Sorgula"
        Me.cmdSORGUTESLIMTAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSORGUTESLIMTAR.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(34, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 190
        Me.Label16.Text = "İlk tarih:"
        '
        'dtpTESLIM1
        '
        Me.dtpTESLIM1.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dtpTESLIM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpTESLIM1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTESLIM1.Location = New System.Drawing.Point(103, 26)
        Me.dtpTESLIM1.Name = "dtpTESLIM1"
        Me.dtpTESLIM1.Size = New System.Drawing.Size(76, 20)
        Me.dtpTESLIM1.TabIndex = 167
        Me.dtpTESLIM1.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'dtpTESLIM2
        '
        Me.dtpTESLIM2.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dtpTESLIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtpTESLIM2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTESLIM2.Location = New System.Drawing.Point(103, 52)
        Me.dtpTESLIM2.Name = "dtpTESLIM2"
        Me.dtpTESLIM2.Size = New System.Drawing.Size(76, 20)
        Me.dtpTESLIM2.TabIndex = 168
        Me.dtpTESLIM2.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'FRM09_RAPOR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM09_RAPOR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RAPORLAR:"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dgENVRAPOR2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgENVRAPOR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.dgENVGEC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.dgTESLIM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
