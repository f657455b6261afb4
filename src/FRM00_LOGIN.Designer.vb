<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM00_LOGIN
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtKULLANICI = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSIFRE = New System.Windows.Forms.TextBox()
        Me.cmdGIRIS = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Kullanıcı adı:"
        '
        'txtKULLANICI
        '
        Me.txtKULLANICI.Location = New System.Drawing.Point(110, 12)
        Me.txtKULLANICI.Name = "txtKULLANICI"
        Me.txtKULLANICI.Size = New System.Drawing.Size(180, 20)
        Me.txtKULLANICI.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Şifre:"
        '
        'txtSIFRE
        '
        Me.txtSIFRE.Location = New System.Drawing.Point(110, 42)
        Me.txtSIFRE.Name = "txtSIFRE"
        Me.txtSIFRE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSIFRE.Size = New System.Drawing.Size(180, 20)
        Me.txtSIFRE.TabIndex = 1
        '
        'cmdGIRIS
        '
        Me.cmdGIRIS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdGIRIS.Location = New System.Drawing.Point(110, 75)
        Me.cmdGIRIS.Name = "cmdGIRIS"
        Me.cmdGIRIS.Size = New System.Drawing.Size(180, 28)
        Me.cmdGIRIS.TabIndex = 2
        Me.cmdGIRIS.Text = "Giriş"
        '
        'FRM00_LOGIN
        '
        Me.AcceptButton = Me.cmdGIRIS
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 116)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtKULLANICI)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSIFRE)
        Me.Controls.Add(Me.cmdGIRIS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FRM00_LOGIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXRIZA - Giriş"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKULLANICI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSIFRE As System.Windows.Forms.TextBox
    Friend WithEvents cmdGIRIS As System.Windows.Forms.Button
End Class
