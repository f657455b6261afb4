<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM00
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM00))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.menuENVANTERLER = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuKISILER = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuRAPOR = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuAYARLAR = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuOTOCOMBOLAR = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuKULLANICIYETKI = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuGENELAYAR = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuKAPAT = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusUSER = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusTASARLAYAN = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusLISANS = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblLisans2 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.MenuStrip1.AllowItemReorder = True
        Me.MenuStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.MenuStrip1.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuENVANTERLER, Me.menuKISILER, Me.menuRAPOR, Me.menuAYARLAR, Me.menuKAPAT})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(776, 160)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menuENVANTERLER
        '
        Me.menuENVANTERLER.AutoSize = False
        Me.menuENVANTERLER.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuENVANTERLER.ForeColor = System.Drawing.Color.White
        Me.menuENVANTERLER.Image = CType(resources.GetObject("menuENVANTERLER.Image"), System.Drawing.Image)
        Me.menuENVANTERLER.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuENVANTERLER.Name = "menuENVANTERLER"
        Me.menuENVANTERLER.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.menuENVANTERLER.Size = New System.Drawing.Size(140, 156)
        Me.menuENVANTERLER.Text = "ENVANTER"
        Me.menuENVANTERLER.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.menuENVANTERLER.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.menuENVANTERLER.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menuKISILER
        '
        Me.menuKISILER.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuKISILER.ForeColor = System.Drawing.Color.White
        Me.menuKISILER.Image = CType(resources.GetObject("menuKISILER.Image"), System.Drawing.Image)
        Me.menuKISILER.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuKISILER.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.menuKISILER.Name = "menuKISILER"
        Me.menuKISILER.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.menuKISILER.Size = New System.Drawing.Size(140, 156)
        Me.menuKISILER.Text = "KİŞİLER"
        Me.menuKISILER.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.menuKISILER.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menuRAPOR
        '
        Me.menuRAPOR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuRAPOR.ForeColor = System.Drawing.Color.White
        Me.menuRAPOR.Image = CType(resources.GetObject("menuRAPOR.Image"), System.Drawing.Image)
        Me.menuRAPOR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuRAPOR.Name = "menuRAPOR"
        Me.menuRAPOR.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.menuRAPOR.Size = New System.Drawing.Size(140, 156)
        Me.menuRAPOR.Text = "RAPORLAR"
        Me.menuRAPOR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menuAYARLAR
        '
        Me.menuAYARLAR.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuOTOCOMBOLAR, Me.menuKULLANICIYETKI, Me.menuGENELAYAR})
        Me.menuAYARLAR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuAYARLAR.ForeColor = System.Drawing.Color.White
        Me.menuAYARLAR.Image = CType(resources.GetObject("menuAYARLAR.Image"), System.Drawing.Image)
        Me.menuAYARLAR.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.menuAYARLAR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuAYARLAR.Name = "menuAYARLAR"
        Me.menuAYARLAR.ShortcutKeyDisplayString = "Alt+A"
        Me.menuAYARLAR.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.menuAYARLAR.Size = New System.Drawing.Size(140, 156)
        Me.menuAYARLAR.Text = "AYARLAR"
        Me.menuAYARLAR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menuOTOCOMBOLAR
        '
        Me.menuOTOCOMBOLAR.BackColor = System.Drawing.Color.Azure
        Me.menuOTOCOMBOLAR.ForeColor = System.Drawing.Color.DarkCyan
        Me.menuOTOCOMBOLAR.Image = CType(resources.GetObject("menuOTOCOMBOLAR.Image"), System.Drawing.Image)
        Me.menuOTOCOMBOLAR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuOTOCOMBOLAR.Name = "menuOTOCOMBOLAR"
        Me.menuOTOCOMBOLAR.Size = New System.Drawing.Size(332, 134)
        Me.menuOTOCOMBOLAR.Text = "Seçimli Alan Ayarları"
        '
        'menuKULLANICIYETKI
        '
        Me.menuKULLANICIYETKI.BackColor = System.Drawing.Color.Azure
        Me.menuKULLANICIYETKI.ForeColor = System.Drawing.Color.Coral
        Me.menuKULLANICIYETKI.Image = CType(resources.GetObject("menuKULLANICIYETKI.Image"), System.Drawing.Image)
        Me.menuKULLANICIYETKI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuKULLANICIYETKI.Name = "menuKULLANICIYETKI"
        Me.menuKULLANICIYETKI.Size = New System.Drawing.Size(332, 134)
        Me.menuKULLANICIYETKI.Text = "Kullanıcı Yetki Ayarları"
        '
        'menuGENELAYAR
        '
        Me.menuGENELAYAR.BackColor = System.Drawing.Color.Azure
        Me.menuGENELAYAR.ForeColor = System.Drawing.Color.Sienna
        Me.menuGENELAYAR.Image = CType(resources.GetObject("menuGENELAYAR.Image"), System.Drawing.Image)
        Me.menuGENELAYAR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuGENELAYAR.Name = "menuGENELAYAR"
        Me.menuGENELAYAR.Size = New System.Drawing.Size(332, 134)
        Me.menuGENELAYAR.Text = "Genel Ayarları (v.2)"
        Me.menuGENELAYAR.Visible = False
        '
        'menuKAPAT
        '
        Me.menuKAPAT.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.menuKAPAT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.menuKAPAT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.menuKAPAT.Image = CType(resources.GetObject("menuKAPAT.Image"), System.Drawing.Image)
        Me.menuKAPAT.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.menuKAPAT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuKAPAT.Name = "menuKAPAT"
        Me.menuKAPAT.ShortcutKeyDisplayString = "Alt+Q"
        Me.menuKAPAT.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.menuKAPAT.Size = New System.Drawing.Size(140, 156)
        Me.menuKAPAT.Text = "ÇIKIŞ"
        Me.menuKAPAT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusUSER, Me.ToolStripSplitButton1, Me.StatusDate, Me.ToolStripStatusLabel2, Me.StatusTime, Me.ToolStripStatusLabel1, Me.statusTASARLAYAN, Me.ToolStripStatusLabel3, Me.statusLISANS})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 209)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(776, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusUSER
        '
        Me.StatusUSER.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.StatusUSER.ForeColor = System.Drawing.Color.Red
        Me.StatusUSER.Image = CType(resources.GetObject("StatusUSER.Image"), System.Drawing.Image)
        Me.StatusUSER.Name = "StatusUSER"
        Me.StatusUSER.Size = New System.Drawing.Size(49, 17)
        Me.StatusUSER.Text = "User"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripSplitButton1.Text = "|"
        '
        'StatusDate
        '
        Me.StatusDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.StatusDate.ForeColor = System.Drawing.Color.Gray
        Me.StatusDate.Image = CType(resources.GetObject("StatusDate.Image"), System.Drawing.Image)
        Me.StatusDate.Name = "StatusDate"
        Me.StatusDate.Size = New System.Drawing.Size(52, 17)
        Me.StatusDate.Text = "Date"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel2.Text = "|"
        '
        'StatusTime
        '
        Me.StatusTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.StatusTime.ForeColor = System.Drawing.Color.Gray
        Me.StatusTime.Image = CType(resources.GetObject("StatusTime.Image"), System.Drawing.Image)
        Me.StatusTime.Name = "StatusTime"
        Me.StatusTime.Size = New System.Drawing.Size(51, 17)
        Me.StatusTime.Text = "Time"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel1.Text = "|    "
        '
        'statusTASARLAYAN
        '
        Me.statusTASARLAYAN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.statusTASARLAYAN.ForeColor = System.Drawing.Color.RoyalBlue
        Me.statusTASARLAYAN.Image = CType(resources.GetObject("statusTASARLAYAN.Image"), System.Drawing.Image)
        Me.statusTASARLAYAN.IsLink = True
        Me.statusTASARLAYAN.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.statusTASARLAYAN.LinkColor = System.Drawing.Color.SteelBlue
        Me.statusTASARLAYAN.Name = "statusTASARLAYAN"
        Me.statusTASARLAYAN.Size = New System.Drawing.Size(158, 17)
        Me.statusTASARLAYAN.Text = "Destek: Deniz Kaya"
        Me.statusTASARLAYAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel3.Text = "|    "
        '
        'statusLISANS
        '
        Me.statusLISANS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.statusLISANS.ForeColor = System.Drawing.Color.Red
        Me.statusLISANS.Name = "statusLISANS"
        Me.statusLISANS.Size = New System.Drawing.Size(90, 17)
        Me.statusLISANS.Text = "Lisans kaydet"
        '
        'Timer1
        '
        '
        'lblLisans2
        '
        Me.lblLisans2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLisans2.BackColor = System.Drawing.Color.Transparent
        Me.lblLisans2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblLisans2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLisans2.Image = CType(resources.GetObject("lblLisans2.Image"), System.Drawing.Image)
        Me.lblLisans2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLisans2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblLisans2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLisans2.Location = New System.Drawing.Point(10, 164)
        Me.lblLisans2.Name = "lblLisans2"
        Me.lblLisans2.Size = New System.Drawing.Size(754, 45)
        Me.lblLisans2.TabIndex = 11
        Me.lblLisans2.TabStop = True
        Me.lblLisans2.Text = "Programı ücretsiz ve süresiz olarak 100 kayıta kadar kullanabilirsiniz. Lisanslı t" & _
            "am sürüm için destek@mail.example adresinden irtibata geçebilirsiniz."
        Me.lblLisans2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLisans2.Visible = False
        '
        'FRM00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 231)
        Me.Controls.Add(Me.lblLisans2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM00"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXRIZA v.1.1 - Kişi Zimmet Takip Programı"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents menuENVANTERLER As ToolStripMenuItem
    Friend WithEvents menuKISILER As ToolStripMenuItem
    Friend WithEvents menuAYARLAR As ToolStripMenuItem
    Friend WithEvents menuOTOCOMBOLAR As ToolStripMenuItem
    Friend WithEvents menuKULLANICIYETKI As ToolStripMenuItem
    Friend WithEvents menuRAPOR As ToolStripMenuItem
    Friend WithEvents menuKAPAT As ToolStripMenuItem
    Friend WithEvents menuGENELAYAR As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents StatusUSER As ToolStripStatusLabel
    Friend WithEvents StatusDate As ToolStripStatusLabel
    Friend WithEvents StatusTime As ToolStripStatusLabel
    Friend WithEvents ToolStripSplitButton1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents statusTASARLAYAN As ToolStripStatusLabel
    Friend WithEvents lblLisans2 As LinkLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents statusLISANS As ToolStripStatusLabel
End Class
