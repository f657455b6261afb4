<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM09_RAPOR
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

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents dgENVRAPOR As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRAP_KRITER As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbRAP_KOSUL As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbRAP_ALAN As System.Windows.Forms.ComboBox
    Friend WithEvents lstENVANTERRAPOR As System.Windows.Forms.ListBox
    Friend WithEvents cmdSIL As System.Windows.Forms.Button
    Friend WithEvents cmdEKLE As System.Windows.Forms.Button
    Friend WithEvents cmdENVRAPORLA As System.Windows.Forms.Button
    Friend WithEvents cmdRAPORUEXCELEAT As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbENVRAPORKIMIN As System.Windows.Forms.ComboBox
    Friend WithEvents cmdENVHAZIRRAPORLA As System.Windows.Forms.Button
    Friend WithEvents cmdENVRAPORKAYDET As System.Windows.Forms.Button
    Friend WithEvents cbENVRAPORLARI As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdENVRAPORDEGISTIR As System.Windows.Forms.Button
    Friend WithEvents lblOLUSTURAN As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSQL As System.Windows.Forms.Label
    Friend WithEvents cmdRAPORTEMIZLE As System.Windows.Forms.Button
    Friend WithEvents cmdRAPORTEMIZLE2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSQL2 As System.Windows.Forms.Label
    Friend WithEvents lblID2 As System.Windows.Forms.Label
    Friend WithEvents lblOLUSTURAN2 As System.Windows.Forms.Label
    Friend WithEvents cmdENVRAPORDEGISTIR2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdENVHAZIRRAPORLA2 As System.Windows.Forms.Button
    Friend WithEvents cmdENVRAPORKAYDET2 As System.Windows.Forms.Button
    Friend WithEvents cbENVRAPORLARI2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbENVRAPORKIMIN2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdRAPORUEXCELEAT2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdENVRAPORLA2 As System.Windows.Forms.Button
    Friend WithEvents cmdSIL2 As System.Windows.Forms.Button
    Friend WithEvents cmdEKLE2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtRAP_KRITER2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbRAP_KOSUL2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbRAP_ALAN2 As System.Windows.Forms.ComboBox
    Friend WithEvents lstENVANTERRAPOR2 As System.Windows.Forms.ListBox
    Friend WithEvents dgENVRAPOR2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdENVGECLISTELE As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtENVGECKRITER As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbENVGECKOSUL As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cbENVGECALAN As System.Windows.Forms.ComboBox
    Friend WithEvents lstENVGEC As System.Windows.Forms.ListBox
    Friend WithEvents dgENVGEC As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmdENVGECTEMIZLE As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents dtpTESLIM2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTESLIM1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdSORGUTESLIMTAR As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dgTESLIM As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmdSORGUIADETAR As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents dtpSONKULLANMA1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSONKULLANMA2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdEXCELEATTESLIM As System.Windows.Forms.Button
    Friend WithEvents lstENVANTERRAPx As System.Windows.Forms.ListBox
    Friend WithEvents lstENVANTERRAPx2 As System.Windows.Forms.ListBox
End Class
