<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM99_YETKI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM99_YETKI))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbGETIR = New System.Windows.Forms.Button()
        Me.cmdSIFREDEGIS = New System.Windows.Forms.Button()
        Me.cbYETKIgiris = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSIFRE = New System.Windows.Forms.TextBox()
        Me.cbADI = New System.Windows.Forms.ComboBox()
        Me.lblADI_LISTELE = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.menuYENI = New System.Windows.Forms.ToolStripButton()
        Me.menuEKLE = New System.Windows.Forms.ToolStripButton()
        Me.menuDEGISTIR = New System.Windows.Forms.ToolStripButton()
        Me.menuSIL = New System.Windows.Forms.ToolStripButton()
        Me.menuEXIT = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.cbKULLANICIS = New System.Windows.Forms.ComboBox()
        Me.cbKULLANICIK = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbKULLANICIG = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbPERSONELS = New System.Windows.Forms.ComboBox()
        Me.cbPERSONELK = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbPERSONELG = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbKISIZIMMETS = New System.Windows.Forms.ComboBox()
        Me.cbKISIZIMMETK = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbKISIZIMMETG = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cbKISIBORDROS = New System.Windows.Forms.ComboBox()
        Me.cbKISIBORDROK = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbKISIBORDROG = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbYILLIKIZINS = New System.Windows.Forms.ComboBox()
        Me.cbYILLIKIZINK = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbYILLIKIZING = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cbENVANTERS = New System.Windows.Forms.ComboBox()
        Me.cbENVANTERK = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbENVANTERG = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cbOTOCOMBOS = New System.Windows.Forms.ComboBox()
        Me.cbOTOCOMBOK = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbOTOCOMBOG = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.cbAYARS = New System.Windows.Forms.ComboBox()
        Me.cbAYARK = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cbAYARG = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.cbRAPORS = New System.Windows.Forms.ComboBox()
        Me.cbRAPORK = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cbRAPORG = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbGETIR)
        Me.GroupBox1.Controls.Add(Me.cmdSIFREDEGIS)
        Me.GroupBox1.Controls.Add(Me.cbYETKIgiris)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtSIFRE)
        Me.GroupBox1.Controls.Add(Me.cbADI)
        Me.GroupBox1.Controls.Add(Me.lblADI_LISTELE)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(12, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 116)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kullanıcı Bilgileri:"
        '
        'cbGETIR
        '
        Me.cbGETIR.FlatAppearance.BorderSize = 0
        Me.cbGETIR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbGETIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbGETIR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbGETIR.ForeColor = System.Drawing.Color.RoyalBlue
        Me.cbGETIR.Image = CType(resources.GetObject("cbGETIR.Image"), System.Drawing.Image)
        Me.cbGETIR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbGETIR.Location = New System.Drawing.Point(304, 23)
        Me.cbGETIR.Name = "cbGETIR"
        Me.cbGETIR.Size = New System.Drawing.Size(131, 26)
        Me.cbGETIR.TabIndex = 3
        Me.cbGETIR.Text = "Yetkilerini Göster"
        Me.cbGETIR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbGETIR.UseVisualStyleBackColor = True
        '
        'cmdSIFREDEGIS
        '
        Me.cmdSIFREDEGIS.FlatAppearance.BorderSize = 0
        Me.cmdSIFREDEGIS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSIFREDEGIS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSIFREDEGIS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdSIFREDEGIS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSIFREDEGIS.Image = CType(resources.GetObject("cmdSIFREDEGIS.Image"), System.Drawing.Image)
        Me.cmdSIFREDEGIS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSIFREDEGIS.Location = New System.Drawing.Point(304, 54)
        Me.cmdSIFREDEGIS.Name = "cmdSIFREDEGIS"
        Me.cmdSIFREDEGIS.Size = New System.Drawing.Size(131, 23)
        Me.cmdSIFREDEGIS.TabIndex = 4
        Me.cmdSIFREDEGIS.Text = "Şifresini Değiştir"
        Me.cmdSIFREDEGIS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSIFREDEGIS.UseVisualStyleBackColor = True
        '
        'cbYETKIgiris
        '
        Me.cbYETKIgiris.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbYETKIgiris.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbYETKIgiris.BackColor = System.Drawing.Color.Beige
        Me.cbYETKIgiris.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbYETKIgiris.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbYETKIgiris.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbYETKIgiris.FormattingEnabled = True
        Me.cbYETKIgiris.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbYETKIgiris.Location = New System.Drawing.Point(106, 82)
        Me.cbYETKIgiris.Name = "cbYETKIgiris"
        Me.cbYETKIgiris.Size = New System.Drawing.Size(192, 24)
        Me.cbYETKIgiris.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(3, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 18)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Giriş Yetkisi:     "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(6, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 18)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Şifre:               "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSIFRE
        '
        Me.txtSIFRE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtSIFRE.Location = New System.Drawing.Point(107, 55)
        Me.txtSIFRE.Name = "txtSIFRE"
        Me.txtSIFRE.Size = New System.Drawing.Size(191, 22)
        Me.txtSIFRE.TabIndex = 1
        '
        'cbADI
        '
        Me.cbADI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbADI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbADI.BackColor = System.Drawing.Color.Beige
        Me.cbADI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbADI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbADI.FormattingEnabled = True
        Me.cbADI.Location = New System.Drawing.Point(107, 24)
        Me.cbADI.Name = "cbADI"
        Me.cbADI.Size = New System.Drawing.Size(191, 24)
        Me.cbADI.TabIndex = 0
        '
        'lblADI_LISTELE
        '
        Me.lblADI_LISTELE.AutoSize = True
        Me.lblADI_LISTELE.BackColor = System.Drawing.Color.Transparent
        Me.lblADI_LISTELE.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADI_LISTELE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblADI_LISTELE.Image = CType(resources.GetObject("lblADI_LISTELE.Image"), System.Drawing.Image)
        Me.lblADI_LISTELE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblADI_LISTELE.Location = New System.Drawing.Point(4, 27)
        Me.lblADI_LISTELE.Name = "lblADI_LISTELE"
        Me.lblADI_LISTELE.Size = New System.Drawing.Size(102, 18)
        Me.lblADI_LISTELE.TabIndex = 119
        Me.lblADI_LISTELE.Text = "Kullanıcı adı:     "
        Me.lblADI_LISTELE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuYENI, Me.menuEKLE, Me.menuDEGISTIR, Me.menuSIL, Me.menuEXIT})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(658, 39)
        Me.ToolStrip1.TabIndex = 49
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'menuYENI
        '
        Me.menuYENI.BackColor = System.Drawing.Color.Transparent
        Me.menuYENI.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuYENI.ForeColor = System.Drawing.Color.Gray
        Me.menuYENI.Image = CType(resources.GetObject("menuYENI.Image"), System.Drawing.Image)
        Me.menuYENI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuYENI.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuYENI.Name = "menuYENI"
        Me.menuYENI.Size = New System.Drawing.Size(36, 36)
        Me.menuYENI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuYENI.ToolTipText = "Yeni"
        '
        'menuEKLE
        '
        Me.menuEKLE.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuEKLE.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.menuEKLE.Image = CType(resources.GetObject("menuEKLE.Image"), System.Drawing.Image)
        Me.menuEKLE.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuEKLE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuEKLE.Name = "menuEKLE"
        Me.menuEKLE.Size = New System.Drawing.Size(36, 36)
        Me.menuEKLE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuEKLE.ToolTipText = "Yeni Kullanıcıyı Ekle"
        '
        'menuDEGISTIR
        '
        Me.menuDEGISTIR.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.menuDEGISTIR.ForeColor = System.Drawing.Color.Teal
        Me.menuDEGISTIR.Image = CType(resources.GetObject("menuDEGISTIR.Image"), System.Drawing.Image)
        Me.menuDEGISTIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuDEGISTIR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuDEGISTIR.Name = "menuDEGISTIR"
        Me.menuDEGISTIR.Size = New System.Drawing.Size(36, 36)
        Me.menuDEGISTIR.Tag = "Yetki Değiştir"
        Me.menuDEGISTIR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuDEGISTIR.ToolTipText = "Seçili Kullanıcı Yetkilerini Değiştir"
        '
        'menuSIL
        '
        Me.menuSIL.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuSIL.ForeColor = System.Drawing.Color.Maroon
        Me.menuSIL.Image = CType(resources.GetObject("menuSIL.Image"), System.Drawing.Image)
        Me.menuSIL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuSIL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuSIL.Name = "menuSIL"
        Me.menuSIL.Size = New System.Drawing.Size(36, 36)
        Me.menuSIL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.menuSIL.ToolTipText = "Sil"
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
        Me.menuEXIT.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.menuEXIT.ToolTipText = "Kapat"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackgroundImage = CType(resources.GetObject("GroupBox8.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox8.Controls.Add(Me.cbKULLANICIS)
        Me.GroupBox8.Controls.Add(Me.cbKULLANICIK)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.cbKULLANICIG)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(479, 59)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "   Kullanıcı Ayar Yetkisi:  "
        '
        'cbKULLANICIS
        '
        Me.cbKULLANICIS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKULLANICIS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKULLANICIS.BackColor = System.Drawing.Color.Beige
        Me.cbKULLANICIS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKULLANICIS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKULLANICIS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKULLANICIS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKULLANICIS.FormattingEnabled = True
        Me.cbKULLANICIS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKULLANICIS.Location = New System.Drawing.Point(77, 81)
        Me.cbKULLANICIS.Name = "cbKULLANICIS"
        Me.cbKULLANICIS.Size = New System.Drawing.Size(80, 22)
        Me.cbKULLANICIS.TabIndex = 7
        '
        'cbKULLANICIK
        '
        Me.cbKULLANICIK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKULLANICIK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKULLANICIK.BackColor = System.Drawing.Color.Beige
        Me.cbKULLANICIK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKULLANICIK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKULLANICIK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKULLANICIK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKULLANICIK.FormattingEnabled = True
        Me.cbKULLANICIK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKULLANICIK.Location = New System.Drawing.Point(77, 53)
        Me.cbKULLANICIK.Name = "cbKULLANICIK"
        Me.cbKULLANICIK.Size = New System.Drawing.Size(80, 22)
        Me.cbKULLANICIK.TabIndex = 6
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(6, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 18)
        Me.Label21.TabIndex = 124
        Me.Label21.Text = "Görüntüle:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(6, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 18)
        Me.Label22.TabIndex = 123
        Me.Label22.Text = "Sil:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbKULLANICIG
        '
        Me.cbKULLANICIG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKULLANICIG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKULLANICIG.BackColor = System.Drawing.Color.Beige
        Me.cbKULLANICIG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKULLANICIG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKULLANICIG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKULLANICIG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKULLANICIG.FormattingEnabled = True
        Me.cbKULLANICIG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKULLANICIG.Location = New System.Drawing.Point(77, 25)
        Me.cbKULLANICIG.Name = "cbKULLANICIG"
        Me.cbKULLANICIG.Size = New System.Drawing.Size(80, 22)
        Me.cbKULLANICIG.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(6, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 18)
        Me.Label23.TabIndex = 121
        Me.Label23.Text = "Kaydet:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox2.Controls.Add(Me.cbPERSONELS)
        Me.GroupBox2.Controls.Add(Me.cbPERSONELK)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cbPERSONELG)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox2.Location = New System.Drawing.Point(12, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "     Kişi Bilgileri:              "
        '
        'cbPERSONELS
        '
        Me.cbPERSONELS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERSONELS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERSONELS.BackColor = System.Drawing.Color.Beige
        Me.cbPERSONELS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPERSONELS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbPERSONELS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERSONELS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbPERSONELS.FormattingEnabled = True
        Me.cbPERSONELS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbPERSONELS.Location = New System.Drawing.Point(77, 81)
        Me.cbPERSONELS.Name = "cbPERSONELS"
        Me.cbPERSONELS.Size = New System.Drawing.Size(80, 22)
        Me.cbPERSONELS.TabIndex = 10
        '
        'cbPERSONELK
        '
        Me.cbPERSONELK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERSONELK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERSONELK.BackColor = System.Drawing.Color.Beige
        Me.cbPERSONELK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPERSONELK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbPERSONELK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERSONELK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbPERSONELK.FormattingEnabled = True
        Me.cbPERSONELK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbPERSONELK.Location = New System.Drawing.Point(77, 53)
        Me.cbPERSONELK.Name = "cbPERSONELK"
        Me.cbPERSONELK.Size = New System.Drawing.Size(80, 22)
        Me.cbPERSONELK.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(6, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 18)
        Me.Label3.TabIndex = 124
        Me.Label3.Text = "Görüntüle:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(6, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 18)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Sil:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbPERSONELG
        '
        Me.cbPERSONELG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPERSONELG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPERSONELG.BackColor = System.Drawing.Color.Beige
        Me.cbPERSONELG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPERSONELG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbPERSONELG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbPERSONELG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbPERSONELG.FormattingEnabled = True
        Me.cbPERSONELG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbPERSONELG.Location = New System.Drawing.Point(77, 25)
        Me.cbPERSONELG.Name = "cbPERSONELG"
        Me.cbPERSONELG.Size = New System.Drawing.Size(80, 22)
        Me.cbPERSONELG.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(6, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 18)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "Kaydet:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox3.Controls.Add(Me.cbKISIZIMMETS)
        Me.GroupBox3.Controls.Add(Me.cbKISIZIMMETK)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.cbKISIZIMMETG)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox3.Location = New System.Drawing.Point(238, 182)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "       Kişi Zimmet:           "
        '
        'cbKISIZIMMETS
        '
        Me.cbKISIZIMMETS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKISIZIMMETS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKISIZIMMETS.BackColor = System.Drawing.Color.Beige
        Me.cbKISIZIMMETS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKISIZIMMETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKISIZIMMETS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKISIZIMMETS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKISIZIMMETS.FormattingEnabled = True
        Me.cbKISIZIMMETS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKISIZIMMETS.Location = New System.Drawing.Point(77, 81)
        Me.cbKISIZIMMETS.Name = "cbKISIZIMMETS"
        Me.cbKISIZIMMETS.Size = New System.Drawing.Size(80, 22)
        Me.cbKISIZIMMETS.TabIndex = 13
        '
        'cbKISIZIMMETK
        '
        Me.cbKISIZIMMETK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKISIZIMMETK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKISIZIMMETK.BackColor = System.Drawing.Color.Beige
        Me.cbKISIZIMMETK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKISIZIMMETK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKISIZIMMETK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKISIZIMMETK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKISIZIMMETK.FormattingEnabled = True
        Me.cbKISIZIMMETK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKISIZIMMETK.Location = New System.Drawing.Point(77, 53)
        Me.cbKISIZIMMETK.Name = "cbKISIZIMMETK"
        Me.cbKISIZIMMETK.Size = New System.Drawing.Size(80, 22)
        Me.cbKISIZIMMETK.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(6, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 18)
        Me.Label6.TabIndex = 124
        Me.Label6.Text = "Görüntüle:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(6, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 18)
        Me.Label7.TabIndex = 123
        Me.Label7.Text = "Sil:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbKISIZIMMETG
        '
        Me.cbKISIZIMMETG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKISIZIMMETG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKISIZIMMETG.BackColor = System.Drawing.Color.Beige
        Me.cbKISIZIMMETG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKISIZIMMETG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKISIZIMMETG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKISIZIMMETG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKISIZIMMETG.FormattingEnabled = True
        Me.cbKISIZIMMETG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKISIZIMMETG.Location = New System.Drawing.Point(77, 25)
        Me.cbKISIZIMMETG.Name = "cbKISIZIMMETG"
        Me.cbKISIZIMMETG.Size = New System.Drawing.Size(80, 22)
        Me.cbKISIZIMMETG.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(6, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 18)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "Kaydet:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox4.Controls.Add(Me.cbKISIBORDROS)
        Me.GroupBox4.Controls.Add(Me.cbKISIBORDROK)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.cbKISIBORDROG)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox4.Location = New System.Drawing.Point(648, 182)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox4.TabIndex = 61
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "        Kişi Bordro:          "
        Me.GroupBox4.Visible = False
        '
        'cbKISIBORDROS
        '
        Me.cbKISIBORDROS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKISIBORDROS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKISIBORDROS.BackColor = System.Drawing.Color.Beige
        Me.cbKISIBORDROS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKISIBORDROS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKISIBORDROS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKISIBORDROS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKISIBORDROS.FormattingEnabled = True
        Me.cbKISIBORDROS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKISIBORDROS.Location = New System.Drawing.Point(77, 81)
        Me.cbKISIBORDROS.Name = "cbKISIBORDROS"
        Me.cbKISIBORDROS.Size = New System.Drawing.Size(80, 22)
        Me.cbKISIBORDROS.TabIndex = 126
        '
        'cbKISIBORDROK
        '
        Me.cbKISIBORDROK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKISIBORDROK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKISIBORDROK.BackColor = System.Drawing.Color.Beige
        Me.cbKISIBORDROK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKISIBORDROK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKISIBORDROK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKISIBORDROK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKISIBORDROK.FormattingEnabled = True
        Me.cbKISIBORDROK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKISIBORDROK.Location = New System.Drawing.Point(77, 53)
        Me.cbKISIBORDROK.Name = "cbKISIBORDROK"
        Me.cbKISIBORDROK.Size = New System.Drawing.Size(80, 22)
        Me.cbKISIBORDROK.TabIndex = 125
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(6, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 18)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "Görüntüle:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(6, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 18)
        Me.Label10.TabIndex = 123
        Me.Label10.Text = "Sil:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbKISIBORDROG
        '
        Me.cbKISIBORDROG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKISIBORDROG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKISIBORDROG.BackColor = System.Drawing.Color.Beige
        Me.cbKISIBORDROG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKISIBORDROG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbKISIBORDROG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbKISIBORDROG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbKISIBORDROG.FormattingEnabled = True
        Me.cbKISIBORDROG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbKISIBORDROG.Location = New System.Drawing.Point(77, 25)
        Me.cbKISIBORDROG.Name = "cbKISIBORDROG"
        Me.cbKISIBORDROG.Size = New System.Drawing.Size(80, 22)
        Me.cbKISIBORDROG.TabIndex = 122
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(6, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 18)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "Kaydet:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox5.Controls.Add(Me.cbYILLIKIZINS)
        Me.GroupBox5.Controls.Add(Me.cbYILLIKIZINK)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.cbYILLIKIZING)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox5.Location = New System.Drawing.Point(648, 317)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox5.TabIndex = 62
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "        Yıllık İzinler:         "
        Me.GroupBox5.Visible = False
        '
        'cbYILLIKIZINS
        '
        Me.cbYILLIKIZINS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbYILLIKIZINS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbYILLIKIZINS.BackColor = System.Drawing.Color.Beige
        Me.cbYILLIKIZINS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbYILLIKIZINS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbYILLIKIZINS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbYILLIKIZINS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbYILLIKIZINS.FormattingEnabled = True
        Me.cbYILLIKIZINS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbYILLIKIZINS.Location = New System.Drawing.Point(77, 81)
        Me.cbYILLIKIZINS.Name = "cbYILLIKIZINS"
        Me.cbYILLIKIZINS.Size = New System.Drawing.Size(80, 22)
        Me.cbYILLIKIZINS.TabIndex = 126
        '
        'cbYILLIKIZINK
        '
        Me.cbYILLIKIZINK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbYILLIKIZINK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbYILLIKIZINK.BackColor = System.Drawing.Color.Beige
        Me.cbYILLIKIZINK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbYILLIKIZINK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbYILLIKIZINK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbYILLIKIZINK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbYILLIKIZINK.FormattingEnabled = True
        Me.cbYILLIKIZINK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbYILLIKIZINK.Location = New System.Drawing.Point(77, 53)
        Me.cbYILLIKIZINK.Name = "cbYILLIKIZINK"
        Me.cbYILLIKIZINK.Size = New System.Drawing.Size(80, 22)
        Me.cbYILLIKIZINK.TabIndex = 125
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(6, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 18)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "Görüntüle:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(6, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 18)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "Sil:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbYILLIKIZING
        '
        Me.cbYILLIKIZING.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbYILLIKIZING.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbYILLIKIZING.BackColor = System.Drawing.Color.Beige
        Me.cbYILLIKIZING.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbYILLIKIZING.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbYILLIKIZING.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbYILLIKIZING.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbYILLIKIZING.FormattingEnabled = True
        Me.cbYILLIKIZING.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbYILLIKIZING.Location = New System.Drawing.Point(77, 25)
        Me.cbYILLIKIZING.Name = "cbYILLIKIZING"
        Me.cbYILLIKIZING.Size = New System.Drawing.Size(80, 22)
        Me.cbYILLIKIZING.TabIndex = 122
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(6, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 18)
        Me.Label14.TabIndex = 121
        Me.Label14.Text = "Kaydet:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox6.Controls.Add(Me.cbENVANTERS)
        Me.GroupBox6.Controls.Add(Me.cbENVANTERK)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.cbENVANTERG)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox6.Location = New System.Drawing.Point(479, 182)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "     Envanter Kayıtları:     "
        '
        'cbENVANTERS
        '
        Me.cbENVANTERS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbENVANTERS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbENVANTERS.BackColor = System.Drawing.Color.Beige
        Me.cbENVANTERS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVANTERS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbENVANTERS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVANTERS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbENVANTERS.FormattingEnabled = True
        Me.cbENVANTERS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbENVANTERS.Location = New System.Drawing.Point(77, 81)
        Me.cbENVANTERS.Name = "cbENVANTERS"
        Me.cbENVANTERS.Size = New System.Drawing.Size(80, 22)
        Me.cbENVANTERS.TabIndex = 16
        '
        'cbENVANTERK
        '
        Me.cbENVANTERK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbENVANTERK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbENVANTERK.BackColor = System.Drawing.Color.Beige
        Me.cbENVANTERK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVANTERK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbENVANTERK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVANTERK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbENVANTERK.FormattingEnabled = True
        Me.cbENVANTERK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbENVANTERK.Location = New System.Drawing.Point(77, 53)
        Me.cbENVANTERK.Name = "cbENVANTERK"
        Me.cbENVANTERK.Size = New System.Drawing.Size(80, 22)
        Me.cbENVANTERK.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(6, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 18)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "Görüntüle:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(6, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 18)
        Me.Label16.TabIndex = 123
        Me.Label16.Text = "Sil:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbENVANTERG
        '
        Me.cbENVANTERG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbENVANTERG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbENVANTERG.BackColor = System.Drawing.Color.Beige
        Me.cbENVANTERG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbENVANTERG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbENVANTERG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbENVANTERG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbENVANTERG.FormattingEnabled = True
        Me.cbENVANTERG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbENVANTERG.Location = New System.Drawing.Point(77, 25)
        Me.cbENVANTERG.Name = "cbENVANTERG"
        Me.cbENVANTERG.Size = New System.Drawing.Size(80, 22)
        Me.cbENVANTERG.TabIndex = 14
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(6, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 18)
        Me.Label17.TabIndex = 121
        Me.Label17.Text = "Kaydet:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox7.Controls.Add(Me.cbOTOCOMBOS)
        Me.GroupBox7.Controls.Add(Me.cbOTOCOMBOK)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.cbOTOCOMBOG)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox7.Location = New System.Drawing.Point(12, 317)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "       Alan Ayarları:           "
        '
        'cbOTOCOMBOS
        '
        Me.cbOTOCOMBOS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbOTOCOMBOS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbOTOCOMBOS.BackColor = System.Drawing.Color.Beige
        Me.cbOTOCOMBOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOTOCOMBOS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOTOCOMBOS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbOTOCOMBOS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbOTOCOMBOS.FormattingEnabled = True
        Me.cbOTOCOMBOS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbOTOCOMBOS.Location = New System.Drawing.Point(77, 81)
        Me.cbOTOCOMBOS.Name = "cbOTOCOMBOS"
        Me.cbOTOCOMBOS.Size = New System.Drawing.Size(80, 22)
        Me.cbOTOCOMBOS.TabIndex = 19
        '
        'cbOTOCOMBOK
        '
        Me.cbOTOCOMBOK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbOTOCOMBOK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbOTOCOMBOK.BackColor = System.Drawing.Color.Beige
        Me.cbOTOCOMBOK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOTOCOMBOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOTOCOMBOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbOTOCOMBOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbOTOCOMBOK.FormattingEnabled = True
        Me.cbOTOCOMBOK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbOTOCOMBOK.Location = New System.Drawing.Point(77, 53)
        Me.cbOTOCOMBOK.Name = "cbOTOCOMBOK"
        Me.cbOTOCOMBOK.Size = New System.Drawing.Size(80, 22)
        Me.cbOTOCOMBOK.TabIndex = 18
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Location = New System.Drawing.Point(6, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 18)
        Me.Label18.TabIndex = 124
        Me.Label18.Text = "Görüntüle:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(6, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 18)
        Me.Label19.TabIndex = 123
        Me.Label19.Text = "Sil:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbOTOCOMBOG
        '
        Me.cbOTOCOMBOG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbOTOCOMBOG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbOTOCOMBOG.BackColor = System.Drawing.Color.Beige
        Me.cbOTOCOMBOG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOTOCOMBOG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOTOCOMBOG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbOTOCOMBOG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbOTOCOMBOG.FormattingEnabled = True
        Me.cbOTOCOMBOG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbOTOCOMBOG.Location = New System.Drawing.Point(77, 25)
        Me.cbOTOCOMBOG.Name = "cbOTOCOMBOG"
        Me.cbOTOCOMBOG.Size = New System.Drawing.Size(80, 22)
        Me.cbOTOCOMBOG.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(6, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 18)
        Me.Label20.TabIndex = 121
        Me.Label20.Text = "Kaydet:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.BackgroundImage = CType(resources.GetObject("GroupBox9.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox9.Controls.Add(Me.cbAYARS)
        Me.GroupBox9.Controls.Add(Me.cbAYARK)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.cbAYARG)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox9.Location = New System.Drawing.Point(238, 317)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "       Genel Ayarlar:           "
        '
        'cbAYARS
        '
        Me.cbAYARS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAYARS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAYARS.BackColor = System.Drawing.Color.Beige
        Me.cbAYARS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAYARS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAYARS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbAYARS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbAYARS.FormattingEnabled = True
        Me.cbAYARS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbAYARS.Location = New System.Drawing.Point(77, 81)
        Me.cbAYARS.Name = "cbAYARS"
        Me.cbAYARS.Size = New System.Drawing.Size(80, 22)
        Me.cbAYARS.TabIndex = 22
        '
        'cbAYARK
        '
        Me.cbAYARK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAYARK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAYARK.BackColor = System.Drawing.Color.Beige
        Me.cbAYARK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAYARK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAYARK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbAYARK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbAYARK.FormattingEnabled = True
        Me.cbAYARK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbAYARK.Location = New System.Drawing.Point(77, 53)
        Me.cbAYARK.Name = "cbAYARK"
        Me.cbAYARK.Size = New System.Drawing.Size(80, 22)
        Me.cbAYARK.TabIndex = 21
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Location = New System.Drawing.Point(6, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 18)
        Me.Label24.TabIndex = 124
        Me.Label24.Text = "Görüntüle:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Location = New System.Drawing.Point(6, 83)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 18)
        Me.Label25.TabIndex = 123
        Me.Label25.Text = "Sil:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbAYARG
        '
        Me.cbAYARG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAYARG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAYARG.BackColor = System.Drawing.Color.Beige
        Me.cbAYARG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAYARG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAYARG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbAYARG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbAYARG.FormattingEnabled = True
        Me.cbAYARG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbAYARG.Location = New System.Drawing.Point(77, 25)
        Me.cbAYARG.Name = "cbAYARG"
        Me.cbAYARG.Size = New System.Drawing.Size(80, 22)
        Me.cbAYARG.TabIndex = 20
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(6, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 18)
        Me.Label26.TabIndex = 121
        Me.Label26.Text = "Kaydet:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.BackgroundImage = CType(resources.GetObject("GroupBox10.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox10.Controls.Add(Me.cbRAPORS)
        Me.GroupBox10.Controls.Add(Me.cbRAPORK)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.cbRAPORG)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox10.Location = New System.Drawing.Point(479, 317)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(163, 116)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "          Raporlar:           "
        '
        'cbRAPORS
        '
        Me.cbRAPORS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbRAPORS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbRAPORS.BackColor = System.Drawing.Color.Beige
        Me.cbRAPORS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAPORS.Enabled = False
        Me.cbRAPORS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRAPORS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAPORS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbRAPORS.FormattingEnabled = True
        Me.cbRAPORS.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbRAPORS.Location = New System.Drawing.Point(77, 81)
        Me.cbRAPORS.Name = "cbRAPORS"
        Me.cbRAPORS.Size = New System.Drawing.Size(80, 22)
        Me.cbRAPORS.TabIndex = 25
        '
        'cbRAPORK
        '
        Me.cbRAPORK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbRAPORK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbRAPORK.BackColor = System.Drawing.Color.Beige
        Me.cbRAPORK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAPORK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRAPORK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAPORK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbRAPORK.FormattingEnabled = True
        Me.cbRAPORK.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbRAPORK.Location = New System.Drawing.Point(77, 53)
        Me.cbRAPORK.Name = "cbRAPORK"
        Me.cbRAPORK.Size = New System.Drawing.Size(80, 22)
        Me.cbRAPORK.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Location = New System.Drawing.Point(6, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 18)
        Me.Label27.TabIndex = 124
        Me.Label27.Text = "Görüntüle:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.Location = New System.Drawing.Point(6, 83)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(26, 18)
        Me.Label28.TabIndex = 123
        Me.Label28.Text = "Sil:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbRAPORG
        '
        Me.cbRAPORG.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbRAPORG.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbRAPORG.BackColor = System.Drawing.Color.Beige
        Me.cbRAPORG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRAPORG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbRAPORG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbRAPORG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbRAPORG.FormattingEnabled = True
        Me.cbRAPORG.Items.AddRange(New Object() {"Evet", "Hayır"})
        Me.cbRAPORG.Location = New System.Drawing.Point(77, 25)
        Me.cbRAPORG.Name = "cbRAPORG"
        Me.cbRAPORG.Size = New System.Drawing.Size(80, 22)
        Me.cbRAPORG.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Location = New System.Drawing.Point(6, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 18)
        Me.Label29.TabIndex = 121
        Me.Label29.Text = "Kaydet:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FRM99_YETKI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 445)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM99_YETKI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kullanıcı Yetki Ayarları:"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbGETIR As System.Windows.Forms.Button
    Friend WithEvents cmdSIFREDEGIS As System.Windows.Forms.Button
    Friend WithEvents cbYETKIgiris As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSIFRE As System.Windows.Forms.TextBox
    Friend WithEvents cbADI As System.Windows.Forms.ComboBox
    Friend WithEvents lblADI_LISTELE As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents menuYENI As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuEKLE As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuDEGISTIR As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuSIL As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuEXIT As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents cbKULLANICIS As System.Windows.Forms.ComboBox
    Friend WithEvents cbKULLANICIK As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cbKULLANICIG As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbPERSONELS As System.Windows.Forms.ComboBox
    Friend WithEvents cbPERSONELK As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbPERSONELG As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbKISIZIMMETS As System.Windows.Forms.ComboBox
    Friend WithEvents cbKISIZIMMETK As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbKISIZIMMETG As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbKISIBORDROS As System.Windows.Forms.ComboBox
    Friend WithEvents cbKISIBORDROK As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbKISIBORDROG As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbYILLIKIZINS As System.Windows.Forms.ComboBox
    Friend WithEvents cbYILLIKIZINK As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbYILLIKIZING As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cbENVANTERS As System.Windows.Forms.ComboBox
    Friend WithEvents cbENVANTERK As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cbENVANTERG As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cbOTOCOMBOS As System.Windows.Forms.ComboBox
    Friend WithEvents cbOTOCOMBOK As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cbOTOCOMBOG As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents cbAYARS As System.Windows.Forms.ComboBox
    Friend WithEvents cbAYARK As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cbAYARG As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents cbRAPORS As System.Windows.Forms.ComboBox
    Friend WithEvents cbRAPORK As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cbRAPORG As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
End Class
