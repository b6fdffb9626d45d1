' Declares a configuration form whose controls sit on tabs: data provider and connection settings,
' an error log file, a grid of category check boxes with select-all and clear-all buttons, a ping
' option, and further settings such as a registry list and an encrypt option. Every control is a
' WithEvents field, so handlers declared with Handles elsewhere in this partial class attach to
' them. The constructor builds the controls, and Dispose releases the designer's component
' container before the form itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmConfigure
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new control to any of these fields moves every Handles-bound
    ''' handler to that new instance. The fields stay Nothing until InitializeComponent assigns
    ''' them.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpRequired As System.Windows.Forms.TabPage
    Friend WithEvents tpSelection As System.Windows.Forms.TabPage
    Friend WithEvents bnSave As System.Windows.Forms.Button
    Friend WithEvents bnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbConnect As System.Windows.Forms.TextBox
    Friend WithEvents cmbProvider As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bnDbBuilder As System.Windows.Forms.Button
    Friend WithEvents bnClearAll As System.Windows.Forms.Button
    Friend WithEvents bnSelectAll As System.Windows.Forms.Button
    Friend WithEvents bnErrLogFile As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbErrLogFile As System.Windows.Forms.TextBox
    Friend WithEvents tpPolling As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These check boxes sit on one group box of the selection tab. The select-all and clear-all
    ''' buttons act on them as a set, so a new category box added here also needs adding wherever
    ''' that set is handled.
    ''' </summary>
    Friend WithEvents cbRegistry As System.Windows.Forms.CheckBox
    Friend WithEvents cbFileInfo As System.Windows.Forms.CheckBox
    Friend WithEvents cbTasks As System.Windows.Forms.CheckBox
    Friend WithEvents cbDevices As System.Windows.Forms.CheckBox
    Friend WithEvents cbPermissions As System.Windows.Forms.CheckBox
    Friend WithEvents cbAdmins As System.Windows.Forms.CheckBox
    Friend WithEvents cbAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents cbShares As System.Windows.Forms.CheckBox
    Friend WithEvents cbEventLogs As System.Windows.Forms.CheckBox
    Friend WithEvents cbVirus As System.Windows.Forms.CheckBox
    Friend WithEvents cbVideo As System.Windows.Forms.CheckBox
    Friend WithEvents cbUserLogin As System.Windows.Forms.CheckBox
    Friend WithEvents cbSystemInfo As System.Windows.Forms.CheckBox
    Friend WithEvents cbSoftware As System.Windows.Forms.CheckBox
    Friend WithEvents cbServices As System.Windows.Forms.CheckBox
    Friend WithEvents cbQFE As System.Windows.Forms.CheckBox
    Friend WithEvents cbProcesses As System.Windows.Forms.CheckBox
    Friend WithEvents cbPrinters As System.Windows.Forms.CheckBox
    Friend WithEvents cbPorts As System.Windows.Forms.CheckBox
    Friend WithEvents cbPC As System.Windows.Forms.CheckBox
    Friend WithEvents cbOS As System.Windows.Forms.CheckBox
    Friend WithEvents cbNetConfig As System.Windows.Forms.CheckBox
    Friend WithEvents cbNetAdapter As System.Windows.Forms.CheckBox
    Friend WithEvents cbMouse As System.Windows.Forms.CheckBox
    Friend WithEvents cbMotherboard As System.Windows.Forms.CheckBox
    Friend WithEvents cbMonitor As System.Windows.Forms.CheckBox
    Friend WithEvents cbModem As System.Windows.Forms.CheckBox
    Friend WithEvents cbMemory As System.Windows.Forms.CheckBox
    Friend WithEvents cbMapped As System.Windows.Forms.CheckBox
    Friend WithEvents cbDrives As System.Windows.Forms.CheckBox
    Friend WithEvents cbDisks As System.Windows.Forms.CheckBox
    Friend WithEvents cbCPU As System.Windows.Forms.CheckBox
    Friend WithEvents cbComponents As System.Windows.Forms.CheckBox
    Friend WithEvents cbBIOS As System.Windows.Forms.CheckBox
    Friend WithEvents cbAccounts As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This check box sits on the polling tab apart from the category boxes, so it is a separate
    ''' option rather than one of the selectable categories.
    ''' </summary>
    Friend WithEvents cbUsePing As System.Windows.Forms.CheckBox
    Friend WithEvents tpSettings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents tbRegistryList As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbListView As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbGenerate As System.Windows.Forms.ComboBox
    Friend WithEvents cbEventLogSettings As System.Windows.Forms.CheckBox
    Friend WithEvents cbEncrypt As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Both fields are still Nothing when the constructor returns, because the constructor shown
    ''' assigns neither, so any use must come after they are set.
    ''' </summary>
    Private cfg As ConfigXML
    Private cryptor As Crypt

    ''' <summary>
    ''' InitializeComponent has to run first, since every control field stays Nothing until it does
    ''' and any earlier access would throw.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed objects must not be
        ' touched. Components can also be Nothing if no designer component needed a container,
        ' which the check guards against.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths and releases the form's window handle and child
        ' controls, so it must not be skipped.
        MyBase.Dispose(disposing)
    End Sub
End Class
