<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRML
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
        Dim lblLISANSLI As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRML))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.lblPERS_TC_LISTELE = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdLISANS = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        lblLISANSLI = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblLISANSLI
        '
        lblLISANSLI.AutoSize = True
        lblLISANSLI.BackColor = System.Drawing.Color.Transparent
        lblLISANSLI.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lblLISANSLI.ForeColor = System.Drawing.Color.Gainsboro
        lblLISANSLI.Location = New System.Drawing.Point(316, 188)
        lblLISANSLI.Name = "lblLISANSLI"
        lblLISANSLI.Size = New System.Drawing.Size(292, 18)
        lblLISANSLI.TabIndex = 0
        lblLISANSLI.Text = "Lisanslı program kullandığınız için teşekkürler."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(114, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(494, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(114, 54)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(494, 20)
        Me.TextBox2.TabIndex = 0
        '
        'lblPERS_TC_LISTELE
        '
        Me.lblPERS_TC_LISTELE.AutoSize = True
        Me.lblPERS_TC_LISTELE.BackColor = System.Drawing.Color.Transparent
        Me.lblPERS_TC_LISTELE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblPERS_TC_LISTELE.ForeColor = System.Drawing.Color.Yellow
        Me.lblPERS_TC_LISTELE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPERS_TC_LISTELE.Location = New System.Drawing.Point(9, 31)
        Me.lblPERS_TC_LISTELE.Name = "lblPERS_TC_LISTELE"
        Me.lblPERS_TC_LISTELE.Size = New System.Drawing.Size(99, 14)
        Me.lblPERS_TC_LISTELE.TabIndex = 119
        Me.lblPERS_TC_LISTELE.Text = "Talep numaranız:"
        Me.lblPERS_TC_LISTELE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(11, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 14)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "Lisans kodunuz:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdLISANS
        '
        Me.cmdLISANS.BackColor = System.Drawing.Color.Transparent
        Me.cmdLISANS.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.cmdLISANS.FlatAppearance.BorderSize = 2
        Me.cmdLISANS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdLISANS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLISANS.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdLISANS.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cmdLISANS.Location = New System.Drawing.Point(114, 85)
        Me.cmdLISANS.Name = "cmdLISANS"
        Me.cmdLISANS.Size = New System.Drawing.Size(494, 30)
        Me.cmdLISANS.TabIndex = 1
        Me.cmdLISANS.Text = "Lisans Kaydet"
        Me.cmdLISANS.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 176)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(163, 30)
        Me.LinkLabel1.TabIndex = 122
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Deniz Kaya"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FRML
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(630, 215)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.cmdLISANS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPERS_TC_LISTELE)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(lblLISANSLI)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRML"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lisans Kayıt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPERS_TC_LISTELE As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdLISANS As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
