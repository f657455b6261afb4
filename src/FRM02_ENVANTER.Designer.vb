<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents menuYENI As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuEKLE As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuDEGISTIR As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuSIL As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuEXIT As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtACIKLAMA As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbALTKATEGORI As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdSECFATURA As System.Windows.Forms.Button
    Friend WithEvents txtFATURALINKI As System.Windows.Forms.TextBox
    Friend WithEvents lblFATURAAC As System.Windows.Forms.Label
    Friend WithEvents txtURUNBEDELI As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents dtpGARANTI As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpFATURA As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFATURA As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmFIRMA As System.Windows.Forms.ComboBox
    Friend WithEvents lblFIRMAYUKLE As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents cbKATEGORI As System.Windows.Forms.ComboBox
    Friend WithEvents cbMODEL As System.Windows.Forms.ComboBox
    Friend WithEvents cbMARKA As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMODELYUKLE As System.Windows.Forms.Label
    Friend WithEvents lblMARKAYUKLE As System.Windows.Forms.Label
    Friend WithEvents cbURUNTANIM As System.Windows.Forms.ComboBox
    Friend WithEvents lblTANIMYUKLE As System.Windows.Forms.Label
    Friend WithEvents cbSERINO As System.Windows.Forms.ComboBox
    Friend WithEvents cbBARKOD As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbARANANALAN As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstURUNLER As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbPERS_ADI As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDEPARTMAN As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPERS_TC As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtUNVAN As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbZIMMETTUR As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents dtpSONKULLANMA As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTESLIM As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSECURUNRESMI As System.Windows.Forms.Button
    Friend WithEvents txtRESIMLINKI As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtARA As System.Windows.Forms.TextBox
    Friend WithEvents menuCOGALT As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblKISIID As System.Windows.Forms.Label
    Friend WithEvents lblUSER As System.Windows.Forms.Label
    Friend WithEvents lblISLEMSAATI As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblSonKullanmatarihi As System.Windows.Forms.Label
    Friend WithEvents cmdARAA As System.Windows.Forms.Button

    Public alan As String
    Public ilkkisi As String
    Public yenimi As Boolean

End Class
