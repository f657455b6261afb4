<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM00_ALANAYAR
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM00_ALANAYAR))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SilSTATU = New System.Windows.Forms.Button()
        Me.KaydetSTATU = New System.Windows.Forms.Button()
        Me.txtSTATU = New System.Windows.Forms.TextBox()
        Me.lstSTATU = New System.Windows.Forms.ListBox()
        Me.TemizleSTATU = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SilKAT = New System.Windows.Forms.Button()
        Me.KaydetKAT = New System.Windows.Forms.Button()
        Me.txtKATEGORI = New System.Windows.Forms.TextBox()
        Me.lstKATEGORI = New System.Windows.Forms.ListBox()
        Me.TemizleKAT = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SilALTKAT = New System.Windows.Forms.Button()
        Me.KaydetALTKAT = New System.Windows.Forms.Button()
        Me.txtALTKATEGORI = New System.Windows.Forms.TextBox()
        Me.lstALTKATEGORI = New System.Windows.Forms.ListBox()
        Me.TemizleALTKAT = New System.Windows.Forms.Button()
        Me.cmdYARDIM = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SilSTATU)
        Me.GroupBox1.Controls.Add(Me.KaydetSTATU)
        Me.GroupBox1.Controls.Add(Me.txtSTATU)
        Me.GroupBox1.Controls.Add(Me.lstSTATU)
        Me.GroupBox1.Controls.Add(Me.TemizleSTATU)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(259, 473)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Statü:"
        '
        'SilSTATU
        '
        Me.SilSTATU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SilSTATU.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.SilSTATU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SilSTATU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SilSTATU.ForeColor = System.Drawing.Color.DarkRed
        Me.SilSTATU.Image = CType(resources.GetObject("SilSTATU.Image"), System.Drawing.Image)
        Me.SilSTATU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SilSTATU.Location = New System.Drawing.Point(179, 48)
        Me.SilSTATU.Name = "SilSTATU"
        Me.SilSTATU.Size = New System.Drawing.Size(74, 23)
        Me.SilSTATU.TabIndex = 3
        Me.SilSTATU.Text = "   Sil"
        Me.SilSTATU.UseVisualStyleBackColor = True
        '
        'KaydetSTATU
        '
        Me.KaydetSTATU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.KaydetSTATU.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.KaydetSTATU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaydetSTATU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KaydetSTATU.ForeColor = System.Drawing.Color.Green
        Me.KaydetSTATU.Image = CType(resources.GetObject("KaydetSTATU.Image"), System.Drawing.Image)
        Me.KaydetSTATU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.KaydetSTATU.Location = New System.Drawing.Point(92, 48)
        Me.KaydetSTATU.Name = "KaydetSTATU"
        Me.KaydetSTATU.Size = New System.Drawing.Size(74, 23)
        Me.KaydetSTATU.TabIndex = 2
        Me.KaydetSTATU.Text = "Kaydet"
        Me.KaydetSTATU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaydetSTATU.UseVisualStyleBackColor = True
        '
        'txtSTATU
        '
        Me.txtSTATU.Location = New System.Drawing.Point(6, 20)
        Me.txtSTATU.Name = "txtSTATU"
        Me.txtSTATU.Size = New System.Drawing.Size(247, 22)
        Me.txtSTATU.TabIndex = 1
        '
        'lstSTATU
        '
        Me.lstSTATU.FormattingEnabled = True
        Me.lstSTATU.ItemHeight = 14
        Me.lstSTATU.Location = New System.Drawing.Point(6, 84)
        Me.lstSTATU.Name = "lstSTATU"
        Me.lstSTATU.Size = New System.Drawing.Size(247, 368)
        Me.lstSTATU.TabIndex = 4
        '
        'TemizleSTATU
        '
        Me.TemizleSTATU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TemizleSTATU.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.TemizleSTATU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TemizleSTATU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TemizleSTATU.ForeColor = System.Drawing.Color.DimGray
        Me.TemizleSTATU.Image = CType(resources.GetObject("TemizleSTATU.Image"), System.Drawing.Image)
        Me.TemizleSTATU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TemizleSTATU.Location = New System.Drawing.Point(6, 48)
        Me.TemizleSTATU.Name = "TemizleSTATU"
        Me.TemizleSTATU.Size = New System.Drawing.Size(74, 23)
        Me.TemizleSTATU.TabIndex = 0
        Me.TemizleSTATU.Text = "Yeni"
        Me.TemizleSTATU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TemizleSTATU.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SilKAT)
        Me.GroupBox2.Controls.Add(Me.KaydetKAT)
        Me.GroupBox2.Controls.Add(Me.txtKATEGORI)
        Me.GroupBox2.Controls.Add(Me.lstKATEGORI)
        Me.GroupBox2.Controls.Add(Me.TemizleKAT)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(307, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(259, 473)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kategori:"
        '
        'SilKAT
        '
        Me.SilKAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SilKAT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.SilKAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SilKAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SilKAT.ForeColor = System.Drawing.Color.DarkRed
        Me.SilKAT.Image = CType(resources.GetObject("SilKAT.Image"), System.Drawing.Image)
        Me.SilKAT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SilKAT.Location = New System.Drawing.Point(179, 48)
        Me.SilKAT.Name = "SilKAT"
        Me.SilKAT.Size = New System.Drawing.Size(74, 23)
        Me.SilKAT.TabIndex = 3
        Me.SilKAT.Text = "   Sil"
        Me.SilKAT.UseVisualStyleBackColor = True
        '
        'KaydetKAT
        '
        Me.KaydetKAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.KaydetKAT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.KaydetKAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaydetKAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KaydetKAT.ForeColor = System.Drawing.Color.Green
        Me.KaydetKAT.Image = CType(resources.GetObject("KaydetKAT.Image"), System.Drawing.Image)
        Me.KaydetKAT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.KaydetKAT.Location = New System.Drawing.Point(91, 48)
        Me.KaydetKAT.Name = "KaydetKAT"
        Me.KaydetKAT.Size = New System.Drawing.Size(74, 23)
        Me.KaydetKAT.TabIndex = 2
        Me.KaydetKAT.Text = "Kaydet"
        Me.KaydetKAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaydetKAT.UseVisualStyleBackColor = True
        '
        'txtKATEGORI
        '
        Me.txtKATEGORI.Location = New System.Drawing.Point(6, 20)
        Me.txtKATEGORI.Name = "txtKATEGORI"
        Me.txtKATEGORI.Size = New System.Drawing.Size(247, 22)
        Me.txtKATEGORI.TabIndex = 1
        '
        'lstKATEGORI
        '
        Me.lstKATEGORI.FormattingEnabled = True
        Me.lstKATEGORI.ItemHeight = 14
        Me.lstKATEGORI.Location = New System.Drawing.Point(6, 84)
        Me.lstKATEGORI.Name = "lstKATEGORI"
        Me.lstKATEGORI.Size = New System.Drawing.Size(247, 368)
        Me.lstKATEGORI.TabIndex = 4
        '
        'TemizleKAT
        '
        Me.TemizleKAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TemizleKAT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.TemizleKAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TemizleKAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TemizleKAT.ForeColor = System.Drawing.Color.DimGray
        Me.TemizleKAT.Image = CType(resources.GetObject("TemizleKAT.Image"), System.Drawing.Image)
        Me.TemizleKAT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TemizleKAT.Location = New System.Drawing.Point(6, 48)
        Me.TemizleKAT.Name = "TemizleKAT"
        Me.TemizleKAT.Size = New System.Drawing.Size(74, 23)
        Me.TemizleKAT.TabIndex = 0
        Me.TemizleKAT.Text = "Yeni"
        Me.TemizleKAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TemizleKAT.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SilALTKAT)
        Me.GroupBox3.Controls.Add(Me.KaydetALTKAT)
        Me.GroupBox3.Controls.Add(Me.txtALTKATEGORI)
        Me.GroupBox3.Controls.Add(Me.lstALTKATEGORI)
        Me.GroupBox3.Controls.Add(Me.TemizleALTKAT)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(598, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(259, 473)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Alt Kategori:"
        '
        'SilALTKAT
        '
        Me.SilALTKAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SilALTKAT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.SilALTKAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SilALTKAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SilALTKAT.ForeColor = System.Drawing.Color.DarkRed
        Me.SilALTKAT.Image = CType(resources.GetObject("SilALTKAT.Image"), System.Drawing.Image)
        Me.SilALTKAT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SilALTKAT.Location = New System.Drawing.Point(179, 48)
        Me.SilALTKAT.Name = "SilALTKAT"
        Me.SilALTKAT.Size = New System.Drawing.Size(74, 23)
        Me.SilALTKAT.TabIndex = 3
        Me.SilALTKAT.Text = "   Sil"
        Me.SilALTKAT.UseVisualStyleBackColor = True
        '
        'KaydetALTKAT
        '
        Me.KaydetALTKAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.KaydetALTKAT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.KaydetALTKAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KaydetALTKAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KaydetALTKAT.ForeColor = System.Drawing.Color.Green
        Me.KaydetALTKAT.Image = CType(resources.GetObject("KaydetALTKAT.Image"), System.Drawing.Image)
        Me.KaydetALTKAT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.KaydetALTKAT.Location = New System.Drawing.Point(92, 48)
        Me.KaydetALTKAT.Name = "KaydetALTKAT"
        Me.KaydetALTKAT.Size = New System.Drawing.Size(74, 23)
        Me.KaydetALTKAT.TabIndex = 2
        Me.KaydetALTKAT.Text = "Kaydet"
        Me.KaydetALTKAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KaydetALTKAT.UseVisualStyleBackColor = True
        '
        'txtALTKATEGORI
        '
        Me.txtALTKATEGORI.Location = New System.Drawing.Point(6, 20)
        Me.txtALTKATEGORI.Name = "txtALTKATEGORI"
        Me.txtALTKATEGORI.Size = New System.Drawing.Size(247, 22)
        Me.txtALTKATEGORI.TabIndex = 1
        '
        'lstALTKATEGORI
        '
        Me.lstALTKATEGORI.FormattingEnabled = True
        Me.lstALTKATEGORI.ItemHeight = 14
        Me.lstALTKATEGORI.Location = New System.Drawing.Point(6, 84)
        Me.lstALTKATEGORI.Name = "lstALTKATEGORI"
        Me.lstALTKATEGORI.Size = New System.Drawing.Size(247, 368)
        Me.lstALTKATEGORI.TabIndex = 4
        '
        'TemizleALTKAT
        '
        Me.TemizleALTKAT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TemizleALTKAT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.TemizleALTKAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TemizleALTKAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TemizleALTKAT.ForeColor = System.Drawing.Color.DimGray
        Me.TemizleALTKAT.Image = CType(resources.GetObject("TemizleALTKAT.Image"), System.Drawing.Image)
        Me.TemizleALTKAT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TemizleALTKAT.Location = New System.Drawing.Point(6, 48)
        Me.TemizleALTKAT.Name = "TemizleALTKAT"
        Me.TemizleALTKAT.Size = New System.Drawing.Size(74, 23)
        Me.TemizleALTKAT.TabIndex = 0
        Me.TemizleALTKAT.Text = "Yeni"
        Me.TemizleALTKAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TemizleALTKAT.UseVisualStyleBackColor = True
        '
        'cmdYARDIM
        '
        Me.cmdYARDIM.BackColor = System.Drawing.Color.Transparent
        Me.cmdYARDIM.BackgroundImage = CType(resources.GetObject("cmdYARDIM.BackgroundImage"), System.Drawing.Image)
        Me.cmdYARDIM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdYARDIM.FlatAppearance.BorderSize = 0
        Me.cmdYARDIM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdYARDIM.Location = New System.Drawing.Point(839, 0)
        Me.cmdYARDIM.Name = "cmdYARDIM"
        Me.cmdYARDIM.Size = New System.Drawing.Size(26, 18)
        Me.cmdYARDIM.TabIndex = 3
        Me.cmdYARDIM.UseVisualStyleBackColor = False
        '
        'FRM00_ALANAYAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 493)
        Me.Controls.Add(Me.cmdYARDIM)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FRM00_ALANAYAR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seçimli Alan Ayarları:"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SilSTATU As System.Windows.Forms.Button
    Friend WithEvents KaydetSTATU As System.Windows.Forms.Button
    Friend WithEvents txtSTATU As System.Windows.Forms.TextBox
    Friend WithEvents lstSTATU As System.Windows.Forms.ListBox
    Friend WithEvents TemizleSTATU As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SilKAT As System.Windows.Forms.Button
    Friend WithEvents KaydetKAT As System.Windows.Forms.Button
    Friend WithEvents txtKATEGORI As System.Windows.Forms.TextBox
    Friend WithEvents lstKATEGORI As System.Windows.Forms.ListBox
    Friend WithEvents TemizleKAT As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SilALTKAT As System.Windows.Forms.Button
    Friend WithEvents KaydetALTKAT As System.Windows.Forms.Button
    Friend WithEvents txtALTKATEGORI As System.Windows.Forms.TextBox
    Friend WithEvents lstALTKATEGORI As System.Windows.Forms.ListBox
    Friend WithEvents TemizleALTKAT As System.Windows.Forms.Button
    Friend WithEvents cmdYARDIM As System.Windows.Forms.Button
End Class
