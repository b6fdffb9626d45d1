<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSOS
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim PC_NameLabel As System.Windows.Forms.Label
        Dim PC_DomainLabel As System.Windows.Forms.Label
        Dim PC_ModelLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim IsAdminLabel As System.Windows.Forms.Label
        Dim RecordTypeLabel As System.Windows.Forms.Label
        Dim PC_CommentLabel As System.Windows.Forms.Label
        Dim CurrentDateLabel As System.Windows.Forms.Label
        Dim IP_AddressLabel As System.Windows.Forms.Label
        Dim MAC_AddressLabel As System.Windows.Forms.Label
        Dim NetCardLabel As System.Windows.Forms.Label
        Dim OSLabel As System.Windows.Forms.Label
        Dim OS_BuildLabel As System.Windows.Forms.Label
        Dim CPU_TypeLabel As System.Windows.Forms.Label
        Dim CPU_SpeedLabel As System.Windows.Forms.Label
        Dim CPU_CountLabel As System.Windows.Forms.Label
        Dim MemoryLabel As System.Windows.Forms.Label
        Dim Disk_SizeLabel As System.Windows.Forms.Label
        Dim Disk_FreeLabel As System.Windows.Forms.Label
        Dim Disk_CountLabel As System.Windows.Forms.Label
        Dim CDROMLabel As System.Windows.Forms.Label
        Dim SoundCardLabel As System.Windows.Forms.Label
        Dim ModemLabel As System.Windows.Forms.Label
        Dim PCMCIALabel As System.Windows.Forms.Label
        Dim SCSILabel As System.Windows.Forms.Label
        Dim USBLabel As System.Windows.Forms.Label
        Dim SmartCardLabel As System.Windows.Forms.Label
        Dim PrinterLabel As System.Windows.Forms.Label
        Dim Install_RevLabel As System.Windows.Forms.Label
        Dim Install_DateLabel As System.Windows.Forms.Label
        Dim MSOffice_VersionLabel As System.Windows.Forms.Label
        Dim IE_VersionLabel As System.Windows.Forms.Label
        Dim Virus_VersionLabel As System.Windows.Forms.Label
        Dim Virus_DefsLabel As System.Windows.Forms.Label
        Dim Virus_ScanLabel As System.Windows.Forms.Label
        Dim AutoUpdateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSOS))
        Me.PC_NameTextBox = New System.Windows.Forms.TextBox
        Me.SOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PC_DomainTextBox = New System.Windows.Forms.TextBox
        Me.PC_ModelTextBox = New System.Windows.Forms.TextBox
        Me.UserNameTextBox = New System.Windows.Forms.TextBox
        Me.IsAdminCheckBox = New System.Windows.Forms.CheckBox
        Me.RecordTypeTextBox = New System.Windows.Forms.TextBox
        Me.PC_CommentTextBox = New System.Windows.Forms.TextBox
        Me.CurrentDateTextBox = New System.Windows.Forms.TextBox
        Me.IP_AddressTextBox = New System.Windows.Forms.TextBox
        Me.MAC_AddressTextBox = New System.Windows.Forms.TextBox
        Me.NetCardTextBox = New System.Windows.Forms.TextBox
        Me.OSTextBox = New System.Windows.Forms.TextBox
        Me.OS_BuildTextBox = New System.Windows.Forms.TextBox
        Me.CPU_TypeTextBox = New System.Windows.Forms.TextBox
        Me.CPU_SpeedTextBox = New System.Windows.Forms.TextBox
        Me.CPU_CountTextBox = New System.Windows.Forms.TextBox
        Me.MemoryTextBox = New System.Windows.Forms.TextBox
        Me.Disk_SizeTextBox = New System.Windows.Forms.TextBox
        Me.Disk_FreeTextBox = New System.Windows.Forms.TextBox
        Me.Disk_CountTextBox = New System.Windows.Forms.TextBox
        Me.CDROMCheckBox = New System.Windows.Forms.CheckBox
        Me.SoundCardCheckBox = New System.Windows.Forms.CheckBox
        Me.ModemCheckBox = New System.Windows.Forms.CheckBox
        Me.PCMCIACheckBox = New System.Windows.Forms.CheckBox
        Me.SCSICheckBox = New System.Windows.Forms.CheckBox
        Me.USBCheckBox = New System.Windows.Forms.CheckBox
        Me.SmartCardCheckBox = New System.Windows.Forms.CheckBox
        Me.PrinterTextBox = New System.Windows.Forms.TextBox
        Me.Install_RevTextBox = New System.Windows.Forms.TextBox
        Me.Install_DateTextBox = New System.Windows.Forms.TextBox
        Me.MSOffice_VersionTextBox = New System.Windows.Forms.TextBox
        Me.IE_VersionTextBox = New System.Windows.Forms.TextBox
        Me.Virus_VersionTextBox = New System.Windows.Forms.TextBox
        Me.Virus_DefsTextBox = New System.Windows.Forms.TextBox
        Me.Virus_ScanTextBox = New System.Windows.Forms.TextBox
        Me.AutoUpdateCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        PC_NameLabel = New System.Windows.Forms.Label
        PC_DomainLabel = New System.Windows.Forms.Label
        PC_ModelLabel = New System.Windows.Forms.Label
        UserNameLabel = New System.Windows.Forms.Label
        IsAdminLabel = New System.Windows.Forms.Label
        RecordTypeLabel = New System.Windows.Forms.Label
        PC_CommentLabel = New System.Windows.Forms.Label
        CurrentDateLabel = New System.Windows.Forms.Label
        IP_AddressLabel = New System.Windows.Forms.Label
        MAC_AddressLabel = New System.Windows.Forms.Label
        NetCardLabel = New System.Windows.Forms.Label
        OSLabel = New System.Windows.Forms.Label
        OS_BuildLabel = New System.Windows.Forms.Label
        CPU_TypeLabel = New System.Windows.Forms.Label
        CPU_SpeedLabel = New System.Windows.Forms.Label
        CPU_CountLabel = New System.Windows.Forms.Label
        MemoryLabel = New System.Windows.Forms.Label
        Disk_SizeLabel = New System.Windows.Forms.Label
        Disk_FreeLabel = New System.Windows.Forms.Label
        Disk_CountLabel = New System.Windows.Forms.Label
        CDROMLabel = New System.Windows.Forms.Label
        SoundCardLabel = New System.Windows.Forms.Label
        ModemLabel = New System.Windows.Forms.Label
        PCMCIALabel = New System.Windows.Forms.Label
        SCSILabel = New System.Windows.Forms.Label
        USBLabel = New System.Windows.Forms.Label
        SmartCardLabel = New System.Windows.Forms.Label
        PrinterLabel = New System.Windows.Forms.Label
        Install_RevLabel = New System.Windows.Forms.Label
        Install_DateLabel = New System.Windows.Forms.Label
        MSOffice_VersionLabel = New System.Windows.Forms.Label
        IE_VersionLabel = New System.Windows.Forms.Label
        Virus_VersionLabel = New System.Windows.Forms.Label
        Virus_DefsLabel = New System.Windows.Forms.Label
        Virus_ScanLabel = New System.Windows.Forms.Label
        AutoUpdateLabel = New System.Windows.Forms.Label
        CType(Me.SOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PC_NameLabel
        '
        PC_NameLabel.AutoSize = True
        PC_NameLabel.Location = New System.Drawing.Point(30, 103)
        PC_NameLabel.Name = "PC_NameLabel"
        PC_NameLabel.Size = New System.Drawing.Size(55, 13)
        PC_NameLabel.TabIndex = 1
        PC_NameLabel.Text = "PC Name:"
        PC_NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_DomainLabel
        '
        PC_DomainLabel.AutoSize = True
        PC_DomainLabel.Location = New System.Drawing.Point(22, 134)
        PC_DomainLabel.Name = "PC_DomainLabel"
        PC_DomainLabel.Size = New System.Drawing.Size(63, 13)
        PC_DomainLabel.TabIndex = 3
        PC_DomainLabel.Text = "PC Domain:"
        PC_DomainLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_ModelLabel
        '
        PC_ModelLabel.AutoSize = True
        PC_ModelLabel.Location = New System.Drawing.Point(29, 165)
        PC_ModelLabel.Name = "PC_ModelLabel"
        PC_ModelLabel.Size = New System.Drawing.Size(56, 13)
        PC_ModelLabel.TabIndex = 5
        PC_ModelLabel.Text = "PC Model:"
        PC_ModelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(22, 196)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(63, 13)
        UserNameLabel.TabIndex = 7
        UserNameLabel.Text = "User Name:"
        UserNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IsAdminLabel
        '
        IsAdminLabel.AutoSize = True
        IsAdminLabel.Location = New System.Drawing.Point(614, 500)
        IsAdminLabel.Name = "IsAdminLabel"
        IsAdminLabel.Size = New System.Drawing.Size(50, 13)
        IsAdminLabel.TabIndex = 9
        IsAdminLabel.Text = "Is Admin:"
        IsAdminLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RecordTypeLabel
        '
        RecordTypeLabel.AutoSize = True
        RecordTypeLabel.Location = New System.Drawing.Point(13, 227)
        RecordTypeLabel.Name = "RecordTypeLabel"
        RecordTypeLabel.Size = New System.Drawing.Size(72, 13)
        RecordTypeLabel.TabIndex = 11
        RecordTypeLabel.Text = "Record Type:"
        RecordTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_CommentLabel
        '
        PC_CommentLabel.AutoSize = True
        PC_CommentLabel.Location = New System.Drawing.Point(14, 258)
        PC_CommentLabel.Name = "PC_CommentLabel"
        PC_CommentLabel.Size = New System.Drawing.Size(71, 13)
        PC_CommentLabel.TabIndex = 13
        PC_CommentLabel.Text = "PC Comment:"
        PC_CommentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentDateLabel
        '
        CurrentDateLabel.AutoSize = True
        CurrentDateLabel.Location = New System.Drawing.Point(15, 289)
        CurrentDateLabel.Name = "CurrentDateLabel"
        CurrentDateLabel.Size = New System.Drawing.Size(70, 13)
        CurrentDateLabel.TabIndex = 15
        CurrentDateLabel.Text = "Current Date:"
        CurrentDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IP_AddressLabel
        '
        IP_AddressLabel.AutoSize = True
        IP_AddressLabel.Location = New System.Drawing.Point(24, 320)
        IP_AddressLabel.Name = "IP_AddressLabel"
        IP_AddressLabel.Size = New System.Drawing.Size(61, 13)
        IP_AddressLabel.TabIndex = 17
        IP_AddressLabel.Text = "IP Address:"
        IP_AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MAC_AddressLabel
        '
        MAC_AddressLabel.AutoSize = True
        MAC_AddressLabel.Location = New System.Drawing.Point(11, 351)
        MAC_AddressLabel.Name = "MAC_AddressLabel"
        MAC_AddressLabel.Size = New System.Drawing.Size(74, 13)
        MAC_AddressLabel.TabIndex = 19
        MAC_AddressLabel.Text = "MAC Address:"
        MAC_AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetCardLabel
        '
        NetCardLabel.AutoSize = True
        NetCardLabel.Location = New System.Drawing.Point(33, 382)
        NetCardLabel.Name = "NetCardLabel"
        NetCardLabel.Size = New System.Drawing.Size(52, 13)
        NetCardLabel.TabIndex = 21
        NetCardLabel.Text = "Net Card:"
        NetCardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OSLabel
        '
        OSLabel.AutoSize = True
        OSLabel.Location = New System.Drawing.Point(60, 413)
        OSLabel.Name = "OSLabel"
        OSLabel.Size = New System.Drawing.Size(25, 13)
        OSLabel.TabIndex = 23
        OSLabel.Text = "OS:"
        OSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OS_BuildLabel
        '
        OS_BuildLabel.AutoSize = True
        OS_BuildLabel.Location = New System.Drawing.Point(34, 448)
        OS_BuildLabel.Name = "OS_BuildLabel"
        OS_BuildLabel.Size = New System.Drawing.Size(51, 13)
        OS_BuildLabel.TabIndex = 25
        OS_BuildLabel.Text = "OS Build:"
        OS_BuildLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_TypeLabel
        '
        CPU_TypeLabel.AutoSize = True
        CPU_TypeLabel.Location = New System.Drawing.Point(26, 475)
        CPU_TypeLabel.Name = "CPU_TypeLabel"
        CPU_TypeLabel.Size = New System.Drawing.Size(59, 13)
        CPU_TypeLabel.TabIndex = 27
        CPU_TypeLabel.Text = "CPU Type:"
        CPU_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_SpeedLabel
        '
        CPU_SpeedLabel.AutoSize = True
        CPU_SpeedLabel.Location = New System.Drawing.Point(19, 506)
        CPU_SpeedLabel.Name = "CPU_SpeedLabel"
        CPU_SpeedLabel.Size = New System.Drawing.Size(66, 13)
        CPU_SpeedLabel.TabIndex = 29
        CPU_SpeedLabel.Text = "CPU Speed:"
        CPU_SpeedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_CountLabel
        '
        CPU_CountLabel.AutoSize = True
        CPU_CountLabel.Location = New System.Drawing.Point(22, 537)
        CPU_CountLabel.Name = "CPU_CountLabel"
        CPU_CountLabel.Size = New System.Drawing.Size(63, 13)
        CPU_CountLabel.TabIndex = 31
        CPU_CountLabel.Text = "CPU Count:"
        CPU_CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MemoryLabel
        '
        MemoryLabel.AutoSize = True
        MemoryLabel.Location = New System.Drawing.Point(393, 103)
        MemoryLabel.Name = "MemoryLabel"
        MemoryLabel.Size = New System.Drawing.Size(47, 13)
        MemoryLabel.TabIndex = 33
        MemoryLabel.Text = "Memory:"
        MemoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Disk_SizeLabel
        '
        Disk_SizeLabel.AutoSize = True
        Disk_SizeLabel.Location = New System.Drawing.Point(386, 134)
        Disk_SizeLabel.Name = "Disk_SizeLabel"
        Disk_SizeLabel.Size = New System.Drawing.Size(54, 13)
        Disk_SizeLabel.TabIndex = 35
        Disk_SizeLabel.Text = "Disk Size:"
        Disk_SizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Disk_FreeLabel
        '
        Disk_FreeLabel.AutoSize = True
        Disk_FreeLabel.Location = New System.Drawing.Point(385, 165)
        Disk_FreeLabel.Name = "Disk_FreeLabel"
        Disk_FreeLabel.Size = New System.Drawing.Size(55, 13)
        Disk_FreeLabel.TabIndex = 37
        Disk_FreeLabel.Text = "Disk Free:"
        Disk_FreeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Disk_CountLabel
        '
        Disk_CountLabel.AutoSize = True
        Disk_CountLabel.Location = New System.Drawing.Point(378, 196)
        Disk_CountLabel.Name = "Disk_CountLabel"
        Disk_CountLabel.Size = New System.Drawing.Size(62, 13)
        Disk_CountLabel.TabIndex = 39
        Disk_CountLabel.Text = "Disk Count:"
        Disk_CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CDROMLabel
        '
        CDROMLabel.AutoSize = True
        CDROMLabel.Location = New System.Drawing.Point(390, 479)
        CDROMLabel.Name = "CDROMLabel"
        CDROMLabel.Size = New System.Drawing.Size(50, 13)
        CDROMLabel.TabIndex = 41
        CDROMLabel.Text = "CDROM:"
        CDROMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SoundCardLabel
        '
        SoundCardLabel.AutoSize = True
        SoundCardLabel.Location = New System.Drawing.Point(374, 503)
        SoundCardLabel.Name = "SoundCardLabel"
        SoundCardLabel.Size = New System.Drawing.Size(66, 13)
        SoundCardLabel.TabIndex = 43
        SoundCardLabel.Text = "Sound Card:"
        SoundCardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ModemLabel
        '
        ModemLabel.AutoSize = True
        ModemLabel.Location = New System.Drawing.Point(395, 523)
        ModemLabel.Name = "ModemLabel"
        ModemLabel.Size = New System.Drawing.Size(45, 13)
        ModemLabel.TabIndex = 45
        ModemLabel.Text = "Modem:"
        ModemLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCMCIALabel
        '
        PCMCIALabel.AutoSize = True
        PCMCIALabel.Location = New System.Drawing.Point(390, 547)
        PCMCIALabel.Name = "PCMCIALabel"
        PCMCIALabel.Size = New System.Drawing.Size(50, 13)
        PCMCIALabel.TabIndex = 47
        PCMCIALabel.Text = "PCMCIA:"
        PCMCIALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SCSILabel
        '
        SCSILabel.AutoSize = True
        SCSILabel.Location = New System.Drawing.Point(513, 478)
        SCSILabel.Name = "SCSILabel"
        SCSILabel.Size = New System.Drawing.Size(34, 13)
        SCSILabel.TabIndex = 49
        SCSILabel.Text = "SCSI:"
        SCSILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'USBLabel
        '
        USBLabel.AutoSize = True
        USBLabel.Location = New System.Drawing.Point(515, 500)
        USBLabel.Name = "USBLabel"
        USBLabel.Size = New System.Drawing.Size(32, 13)
        USBLabel.TabIndex = 51
        USBLabel.Text = "USB:"
        USBLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmartCardLabel
        '
        SmartCardLabel.AutoSize = True
        SmartCardLabel.Location = New System.Drawing.Point(485, 524)
        SmartCardLabel.Name = "SmartCardLabel"
        SmartCardLabel.Size = New System.Drawing.Size(62, 13)
        SmartCardLabel.TabIndex = 53
        SmartCardLabel.Text = "Smart Card:"
        SmartCardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrinterLabel
        '
        PrinterLabel.AutoSize = True
        PrinterLabel.Location = New System.Drawing.Point(400, 227)
        PrinterLabel.Name = "PrinterLabel"
        PrinterLabel.Size = New System.Drawing.Size(40, 13)
        PrinterLabel.TabIndex = 55
        PrinterLabel.Text = "Printer:"
        PrinterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Install_RevLabel
        '
        Install_RevLabel.AutoSize = True
        Install_RevLabel.Location = New System.Drawing.Point(380, 258)
        Install_RevLabel.Name = "Install_RevLabel"
        Install_RevLabel.Size = New System.Drawing.Size(60, 13)
        Install_RevLabel.TabIndex = 57
        Install_RevLabel.Text = "Install Rev:"
        Install_RevLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Install_DateLabel
        '
        Install_DateLabel.AutoSize = True
        Install_DateLabel.Location = New System.Drawing.Point(377, 289)
        Install_DateLabel.Name = "Install_DateLabel"
        Install_DateLabel.Size = New System.Drawing.Size(63, 13)
        Install_DateLabel.TabIndex = 59
        Install_DateLabel.Text = "Install Date:"
        Install_DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MSOffice_VersionLabel
        '
        MSOffice_VersionLabel.AutoSize = True
        MSOffice_VersionLabel.Location = New System.Drawing.Point(348, 320)
        MSOffice_VersionLabel.Name = "MSOffice_VersionLabel"
        MSOffice_VersionLabel.Size = New System.Drawing.Size(92, 13)
        MSOffice_VersionLabel.TabIndex = 61
        MSOffice_VersionLabel.Text = "MSOffice Version:"
        MSOffice_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IE_VersionLabel
        '
        IE_VersionLabel.AutoSize = True
        IE_VersionLabel.Location = New System.Drawing.Point(382, 351)
        IE_VersionLabel.Name = "IE_VersionLabel"
        IE_VersionLabel.Size = New System.Drawing.Size(58, 13)
        IE_VersionLabel.TabIndex = 63
        IE_VersionLabel.Text = "IE Version:"
        IE_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Virus_VersionLabel
        '
        Virus_VersionLabel.AutoSize = True
        Virus_VersionLabel.Location = New System.Drawing.Point(369, 382)
        Virus_VersionLabel.Name = "Virus_VersionLabel"
        Virus_VersionLabel.Size = New System.Drawing.Size(71, 13)
        Virus_VersionLabel.TabIndex = 65
        Virus_VersionLabel.Text = "Virus Version:"
        Virus_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Virus_DefsLabel
        '
        Virus_DefsLabel.AutoSize = True
        Virus_DefsLabel.Location = New System.Drawing.Point(382, 413)
        Virus_DefsLabel.Name = "Virus_DefsLabel"
        Virus_DefsLabel.Size = New System.Drawing.Size(58, 13)
        Virus_DefsLabel.TabIndex = 67
        Virus_DefsLabel.Text = "Virus Defs:"
        Virus_DefsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Virus_ScanLabel
        '
        Virus_ScanLabel.AutoSize = True
        Virus_ScanLabel.Location = New System.Drawing.Point(379, 444)
        Virus_ScanLabel.Name = "Virus_ScanLabel"
        Virus_ScanLabel.Size = New System.Drawing.Size(61, 13)
        Virus_ScanLabel.TabIndex = 69
        Virus_ScanLabel.Text = "Virus Scan:"
        Virus_ScanLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdateLabel
        '
        AutoUpdateLabel.AutoSize = True
        AutoUpdateLabel.Location = New System.Drawing.Point(594, 479)
        AutoUpdateLabel.Name = "AutoUpdateLabel"
        AutoUpdateLabel.Size = New System.Drawing.Size(70, 13)
        AutoUpdateLabel.TabIndex = 71
        AutoUpdateLabel.Text = "Auto Update:"
        AutoUpdateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_NameTextBox
        '
        Me.PC_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "PC_Name", True))
        Me.PC_NameTextBox.Location = New System.Drawing.Point(91, 100)
        Me.PC_NameTextBox.Name = "PC_NameTextBox"
        Me.PC_NameTextBox.Size = New System.Drawing.Size(171, 20)
        Me.PC_NameTextBox.TabIndex = 2
        '
        'PC_DomainTextBox
        '
        Me.PC_DomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "PC_Domain", True))
        Me.PC_DomainTextBox.Location = New System.Drawing.Point(91, 131)
        Me.PC_DomainTextBox.Name = "PC_DomainTextBox"
        Me.PC_DomainTextBox.Size = New System.Drawing.Size(171, 20)
        Me.PC_DomainTextBox.TabIndex = 4
        '
        'PC_ModelTextBox
        '
        Me.PC_ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "PC_Model", True))
        Me.PC_ModelTextBox.Location = New System.Drawing.Point(91, 162)
        Me.PC_ModelTextBox.Name = "PC_ModelTextBox"
        Me.PC_ModelTextBox.Size = New System.Drawing.Size(187, 20)
        Me.PC_ModelTextBox.TabIndex = 6
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "UserName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(91, 193)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(171, 20)
        Me.UserNameTextBox.TabIndex = 8
        '
        'IsAdminCheckBox
        '
        Me.IsAdminCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "IsAdmin", True))
        Me.IsAdminCheckBox.Location = New System.Drawing.Point(670, 495)
        Me.IsAdminCheckBox.Name = "IsAdminCheckBox"
        Me.IsAdminCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.IsAdminCheckBox.TabIndex = 10
        '
        'RecordTypeTextBox
        '
        Me.RecordTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "RecordType", True))
        Me.RecordTypeTextBox.Location = New System.Drawing.Point(91, 224)
        Me.RecordTypeTextBox.Name = "RecordTypeTextBox"
        Me.RecordTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RecordTypeTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.RecordTypeTextBox, resources.GetString("RecordTypeTextBox.ToolTip"))
        '
        'PC_CommentTextBox
        '
        Me.PC_CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "PC_Comment", True))
        Me.PC_CommentTextBox.Location = New System.Drawing.Point(91, 255)
        Me.PC_CommentTextBox.Name = "PC_CommentTextBox"
        Me.PC_CommentTextBox.Size = New System.Drawing.Size(267, 20)
        Me.PC_CommentTextBox.TabIndex = 14
        '
        'CurrentDateTextBox
        '
        Me.CurrentDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "CurrentDate", True))
        Me.CurrentDateTextBox.Location = New System.Drawing.Point(91, 286)
        Me.CurrentDateTextBox.Name = "CurrentDateTextBox"
        Me.CurrentDateTextBox.Size = New System.Drawing.Size(116, 20)
        Me.CurrentDateTextBox.TabIndex = 16
        '
        'IP_AddressTextBox
        '
        Me.IP_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "IP_Address", True))
        Me.IP_AddressTextBox.Location = New System.Drawing.Point(91, 317)
        Me.IP_AddressTextBox.Name = "IP_AddressTextBox"
        Me.IP_AddressTextBox.Size = New System.Drawing.Size(171, 20)
        Me.IP_AddressTextBox.TabIndex = 18
        '
        'MAC_AddressTextBox
        '
        Me.MAC_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "MAC_Address", True))
        Me.MAC_AddressTextBox.Location = New System.Drawing.Point(91, 348)
        Me.MAC_AddressTextBox.Name = "MAC_AddressTextBox"
        Me.MAC_AddressTextBox.Size = New System.Drawing.Size(171, 20)
        Me.MAC_AddressTextBox.TabIndex = 20
        '
        'NetCardTextBox
        '
        Me.NetCardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "NetCard", True))
        Me.NetCardTextBox.Location = New System.Drawing.Point(91, 379)
        Me.NetCardTextBox.Name = "NetCardTextBox"
        Me.NetCardTextBox.Size = New System.Drawing.Size(269, 20)
        Me.NetCardTextBox.TabIndex = 22
        '
        'OSTextBox
        '
        Me.OSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "OS", True))
        Me.OSTextBox.Location = New System.Drawing.Point(91, 410)
        Me.OSTextBox.Name = "OSTextBox"
        Me.OSTextBox.Size = New System.Drawing.Size(267, 20)
        Me.OSTextBox.TabIndex = 24
        '
        'OS_BuildTextBox
        '
        Me.OS_BuildTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "OS_Build", True))
        Me.OS_BuildTextBox.Location = New System.Drawing.Point(91, 441)
        Me.OS_BuildTextBox.Name = "OS_BuildTextBox"
        Me.OS_BuildTextBox.Size = New System.Drawing.Size(176, 20)
        Me.OS_BuildTextBox.TabIndex = 26
        '
        'CPU_TypeTextBox
        '
        Me.CPU_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "CPU_Type", True))
        Me.CPU_TypeTextBox.Location = New System.Drawing.Point(91, 472)
        Me.CPU_TypeTextBox.Name = "CPU_TypeTextBox"
        Me.CPU_TypeTextBox.Size = New System.Drawing.Size(176, 20)
        Me.CPU_TypeTextBox.TabIndex = 28
        '
        'CPU_SpeedTextBox
        '
        Me.CPU_SpeedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "CPU_Speed", True))
        Me.CPU_SpeedTextBox.Location = New System.Drawing.Point(91, 503)
        Me.CPU_SpeedTextBox.Name = "CPU_SpeedTextBox"
        Me.CPU_SpeedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPU_SpeedTextBox.TabIndex = 30
        '
        'CPU_CountTextBox
        '
        Me.CPU_CountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "CPU_Count", True))
        Me.CPU_CountTextBox.Location = New System.Drawing.Point(91, 534)
        Me.CPU_CountTextBox.Name = "CPU_CountTextBox"
        Me.CPU_CountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPU_CountTextBox.TabIndex = 32
        '
        'MemoryTextBox
        '
        Me.MemoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Memory", True))
        Me.MemoryTextBox.Location = New System.Drawing.Point(446, 100)
        Me.MemoryTextBox.Name = "MemoryTextBox"
        Me.MemoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemoryTextBox.TabIndex = 34
        '
        'Disk_SizeTextBox
        '
        Me.Disk_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Disk_Size", True))
        Me.Disk_SizeTextBox.Location = New System.Drawing.Point(446, 131)
        Me.Disk_SizeTextBox.Name = "Disk_SizeTextBox"
        Me.Disk_SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Disk_SizeTextBox.TabIndex = 36
        '
        'Disk_FreeTextBox
        '
        Me.Disk_FreeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Disk_Free", True))
        Me.Disk_FreeTextBox.Location = New System.Drawing.Point(446, 162)
        Me.Disk_FreeTextBox.Name = "Disk_FreeTextBox"
        Me.Disk_FreeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Disk_FreeTextBox.TabIndex = 38
        '
        'Disk_CountTextBox
        '
        Me.Disk_CountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Disk_Count", True))
        Me.Disk_CountTextBox.Location = New System.Drawing.Point(446, 193)
        Me.Disk_CountTextBox.Name = "Disk_CountTextBox"
        Me.Disk_CountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Disk_CountTextBox.TabIndex = 40
        '
        'CDROMCheckBox
        '
        Me.CDROMCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "CDROM", True))
        Me.CDROMCheckBox.Location = New System.Drawing.Point(446, 473)
        Me.CDROMCheckBox.Name = "CDROMCheckBox"
        Me.CDROMCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.CDROMCheckBox.TabIndex = 42
        '
        'SoundCardCheckBox
        '
        Me.SoundCardCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "SoundCard", True))
        Me.SoundCardCheckBox.Location = New System.Drawing.Point(446, 495)
        Me.SoundCardCheckBox.Name = "SoundCardCheckBox"
        Me.SoundCardCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.SoundCardCheckBox.TabIndex = 44
        '
        'ModemCheckBox
        '
        Me.ModemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "Modem", True))
        Me.ModemCheckBox.Location = New System.Drawing.Point(446, 518)
        Me.ModemCheckBox.Name = "ModemCheckBox"
        Me.ModemCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.ModemCheckBox.TabIndex = 46
        '
        'PCMCIACheckBox
        '
        Me.PCMCIACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "PCMCIA", True))
        Me.PCMCIACheckBox.Location = New System.Drawing.Point(446, 542)
        Me.PCMCIACheckBox.Name = "PCMCIACheckBox"
        Me.PCMCIACheckBox.Size = New System.Drawing.Size(20, 24)
        Me.PCMCIACheckBox.TabIndex = 48
        '
        'SCSICheckBox
        '
        Me.SCSICheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "SCSI", True))
        Me.SCSICheckBox.Location = New System.Drawing.Point(552, 473)
        Me.SCSICheckBox.Name = "SCSICheckBox"
        Me.SCSICheckBox.Size = New System.Drawing.Size(21, 24)
        Me.SCSICheckBox.TabIndex = 50
        '
        'USBCheckBox
        '
        Me.USBCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "USB", True))
        Me.USBCheckBox.Location = New System.Drawing.Point(552, 495)
        Me.USBCheckBox.Name = "USBCheckBox"
        Me.USBCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.USBCheckBox.TabIndex = 52
        '
        'SmartCardCheckBox
        '
        Me.SmartCardCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "SmartCard", True))
        Me.SmartCardCheckBox.Location = New System.Drawing.Point(552, 518)
        Me.SmartCardCheckBox.Name = "SmartCardCheckBox"
        Me.SmartCardCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.SmartCardCheckBox.TabIndex = 54
        '
        'PrinterTextBox
        '
        Me.PrinterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Printer", True))
        Me.PrinterTextBox.Location = New System.Drawing.Point(446, 224)
        Me.PrinterTextBox.Name = "PrinterTextBox"
        Me.PrinterTextBox.Size = New System.Drawing.Size(281, 20)
        Me.PrinterTextBox.TabIndex = 56
        '
        'Install_RevTextBox
        '
        Me.Install_RevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Install_Rev", True))
        Me.Install_RevTextBox.Location = New System.Drawing.Point(446, 255)
        Me.Install_RevTextBox.Name = "Install_RevTextBox"
        Me.Install_RevTextBox.Size = New System.Drawing.Size(136, 20)
        Me.Install_RevTextBox.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.Install_RevTextBox, "The ""revision"" of this install" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Useful in organizations that deploy operating sys" & _
                "tem images")
        '
        'Install_DateTextBox
        '
        Me.Install_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Install_Date", True))
        Me.Install_DateTextBox.Location = New System.Drawing.Point(446, 286)
        Me.Install_DateTextBox.Name = "Install_DateTextBox"
        Me.Install_DateTextBox.Size = New System.Drawing.Size(136, 20)
        Me.Install_DateTextBox.TabIndex = 60
        '
        'MSOffice_VersionTextBox
        '
        Me.MSOffice_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "MSOffice_Version", True))
        Me.MSOffice_VersionTextBox.Location = New System.Drawing.Point(446, 317)
        Me.MSOffice_VersionTextBox.Name = "MSOffice_VersionTextBox"
        Me.MSOffice_VersionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSOffice_VersionTextBox.TabIndex = 62
        '
        'IE_VersionTextBox
        '
        Me.IE_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "IE_Version", True))
        Me.IE_VersionTextBox.Location = New System.Drawing.Point(446, 348)
        Me.IE_VersionTextBox.Name = "IE_VersionTextBox"
        Me.IE_VersionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IE_VersionTextBox.TabIndex = 64
        '
        'Virus_VersionTextBox
        '
        Me.Virus_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Virus_Version", True))
        Me.Virus_VersionTextBox.Location = New System.Drawing.Point(446, 379)
        Me.Virus_VersionTextBox.Name = "Virus_VersionTextBox"
        Me.Virus_VersionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Virus_VersionTextBox.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.Virus_VersionTextBox, "The version of the Norton AntiVirus software installed")
        '
        'Virus_DefsTextBox
        '
        Me.Virus_DefsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Virus_Defs", True))
        Me.Virus_DefsTextBox.Location = New System.Drawing.Point(446, 410)
        Me.Virus_DefsTextBox.Name = "Virus_DefsTextBox"
        Me.Virus_DefsTextBox.Size = New System.Drawing.Size(136, 20)
        Me.Virus_DefsTextBox.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.Virus_DefsTextBox, "The date of the virus definitions")
        '
        'Virus_ScanTextBox
        '
        Me.Virus_ScanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SOSBindingSource, "Virus_Scan", True))
        Me.Virus_ScanTextBox.Location = New System.Drawing.Point(446, 441)
        Me.Virus_ScanTextBox.Name = "Virus_ScanTextBox"
        Me.Virus_ScanTextBox.Size = New System.Drawing.Size(136, 20)
        Me.Virus_ScanTextBox.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.Virus_ScanTextBox, "The last time a virus scan was completed")
        '
        'AutoUpdateCheckBox
        '
        Me.AutoUpdateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SOSBindingSource, "AutoUpdate", True))
        Me.AutoUpdateCheckBox.Location = New System.Drawing.Point(670, 474)
        Me.AutoUpdateCheckBox.Name = "AutoUpdateCheckBox"
        Me.AutoUpdateCheckBox.Size = New System.Drawing.Size(33, 24)
        Me.AutoUpdateCheckBox.TabIndex = 72
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(264, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 20)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "SOS Summary Information"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(197, 506)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Mhz"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(552, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "MBytes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(553, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "MBytes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(552, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "MBytes"
        '
        'ucSOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(AutoUpdateLabel)
        Me.Controls.Add(Me.AutoUpdateCheckBox)
        Me.Controls.Add(Virus_ScanLabel)
        Me.Controls.Add(Me.Virus_ScanTextBox)
        Me.Controls.Add(Virus_DefsLabel)
        Me.Controls.Add(Me.Virus_DefsTextBox)
        Me.Controls.Add(Virus_VersionLabel)
        Me.Controls.Add(Me.Virus_VersionTextBox)
        Me.Controls.Add(IE_VersionLabel)
        Me.Controls.Add(Me.IE_VersionTextBox)
        Me.Controls.Add(MSOffice_VersionLabel)
        Me.Controls.Add(Me.MSOffice_VersionTextBox)
        Me.Controls.Add(Install_DateLabel)
        Me.Controls.Add(Me.Install_DateTextBox)
        Me.Controls.Add(Install_RevLabel)
        Me.Controls.Add(Me.Install_RevTextBox)
        Me.Controls.Add(PrinterLabel)
        Me.Controls.Add(Me.PrinterTextBox)
        Me.Controls.Add(SmartCardLabel)
        Me.Controls.Add(Me.SmartCardCheckBox)
        Me.Controls.Add(USBLabel)
        Me.Controls.Add(Me.USBCheckBox)
        Me.Controls.Add(SCSILabel)
        Me.Controls.Add(Me.SCSICheckBox)
        Me.Controls.Add(PCMCIALabel)
        Me.Controls.Add(Me.PCMCIACheckBox)
        Me.Controls.Add(ModemLabel)
        Me.Controls.Add(Me.ModemCheckBox)
        Me.Controls.Add(SoundCardLabel)
        Me.Controls.Add(Me.SoundCardCheckBox)
        Me.Controls.Add(CDROMLabel)
        Me.Controls.Add(Me.CDROMCheckBox)
        Me.Controls.Add(Disk_CountLabel)
        Me.Controls.Add(Me.Disk_CountTextBox)
        Me.Controls.Add(Disk_FreeLabel)
        Me.Controls.Add(Me.Disk_FreeTextBox)
        Me.Controls.Add(Disk_SizeLabel)
        Me.Controls.Add(Me.Disk_SizeTextBox)
        Me.Controls.Add(MemoryLabel)
        Me.Controls.Add(Me.MemoryTextBox)
        Me.Controls.Add(CPU_CountLabel)
        Me.Controls.Add(Me.CPU_CountTextBox)
        Me.Controls.Add(CPU_SpeedLabel)
        Me.Controls.Add(Me.CPU_SpeedTextBox)
        Me.Controls.Add(CPU_TypeLabel)
        Me.Controls.Add(Me.CPU_TypeTextBox)
        Me.Controls.Add(OS_BuildLabel)
        Me.Controls.Add(Me.OS_BuildTextBox)
        Me.Controls.Add(OSLabel)
        Me.Controls.Add(Me.OSTextBox)
        Me.Controls.Add(NetCardLabel)
        Me.Controls.Add(Me.NetCardTextBox)
        Me.Controls.Add(MAC_AddressLabel)
        Me.Controls.Add(Me.MAC_AddressTextBox)
        Me.Controls.Add(IP_AddressLabel)
        Me.Controls.Add(Me.IP_AddressTextBox)
        Me.Controls.Add(CurrentDateLabel)
        Me.Controls.Add(Me.CurrentDateTextBox)
        Me.Controls.Add(PC_CommentLabel)
        Me.Controls.Add(Me.PC_CommentTextBox)
        Me.Controls.Add(RecordTypeLabel)
        Me.Controls.Add(Me.RecordTypeTextBox)
        Me.Controls.Add(IsAdminLabel)
        Me.Controls.Add(Me.IsAdminCheckBox)
        Me.Controls.Add(UserNameLabel)
        Me.Controls.Add(Me.UserNameTextBox)
        Me.Controls.Add(PC_ModelLabel)
        Me.Controls.Add(Me.PC_ModelTextBox)
        Me.Controls.Add(PC_DomainLabel)
        Me.Controls.Add(Me.PC_DomainTextBox)
        Me.Controls.Add(PC_NameLabel)
        Me.Controls.Add(Me.PC_NameTextBox)
        Me.Name = "ucSOS"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.SOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PC_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_DomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IsAdminCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RecordTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IP_AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MAC_AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetCardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OS_BuildTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_SpeedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Disk_SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Disk_FreeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Disk_CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CDROMCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SoundCardCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ModemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PCMCIACheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SCSICheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SmartCardCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrinterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Install_RevTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Install_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSOffice_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IE_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_DefsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_ScanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoUpdateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
