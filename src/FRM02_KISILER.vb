' Declares the controls of a Windows Forms form and the plumbing that builds and tears it down;
' the DesignerGenerated attribute marks the class as maintained by the form designer. The
' constructor builds every control through InitializeComponent, then Dispose releases the
' component container before handing off to the base form. Each control is a Friend WithEvents
' field, so handlers elsewhere in the partial class can bind to it with Handles clauses. The
' fields are shared state that the layout code fills and that event code reads.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRM02_KISILER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any added setup, because until it returns every control
    ''' field below is still Nothing.
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even when disposing the container
        ' throws.
        Try
            ' disposing is True only on an explicit Dispose call, when managed objects may still
            ' be touched; the container can be Nothing if no component needing it was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves its Handles-bound handlers to that
    ''' control and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtACIL_ADI2 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtBOLUM As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtOKUL As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cbEGITIM As System.Windows.Forms.ComboBox
    Friend WithEvents cbSABIKA As System.Windows.Forms.ComboBox
    Friend WithEvents cbASKERLIK As System.Windows.Forms.ComboBox
    Friend WithEvents cbSRC As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cbEHLIYET As System.Windows.Forms.ComboBox
    Friend WithEvents cbMESLEKIYETER As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents cbKANGRUBU As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNOTLAR As System.Windows.Forms.TextBox
    Friend WithEvents lblSQL As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents txtACIKLAMALAR As System.Windows.Forms.TextBox
    Friend WithEvents cmdKAYDET As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cbDURUM1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The controls ending in 1 each have a same-typed counterpart ending in 2: grid, text box,
    ''' date picker, combo box and three buttons.
    ''' </summary>
    Friend WithEvents dgEGITIM1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtEGITIM1 As System.Windows.Forms.TextBox
    Friend WithEvents dtpEGITIM1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdEGITIMSIL1 As System.Windows.Forms.Button
    Friend WithEvents cmdEGITIMDEGIS1 As System.Windows.Forms.Button
    Friend WithEvents cmdEGITIMEKLE1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdEGITIMSIL2 As System.Windows.Forms.Button
    Friend WithEvents cmdEGITIMDEGIS2 As System.Windows.Forms.Button
    Friend WithEvents cmdEGITIMEKLE2 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dgEGITIM2 As System.Windows.Forms.DataGridView
    Friend WithEvents txtEGITIM2 As System.Windows.Forms.TextBox
    Friend WithEvents dtpEGITIM2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdEGITIMGOSTER As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cbDURUM2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These two text boxes also follow that pairing, one belonging to each set.
    ''' </summary>
    Friend WithEvents txtID_EGIT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtID_EGIT1 As System.Windows.Forms.TextBox

End Class
