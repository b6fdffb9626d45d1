' Builds the schema of a typed ADO.NET DataSet. It sets the dataset's XML identity and
' serialization options, creates one typed table object per data area and registers each in
' Tables, then links the tables together. Every table except SOS, UserLogin, Permissions, Startup,
' Email, Mapped, Desktop and Internet is tied to SOS.ID by a cascading foreign key. Permissions
' hangs off Shares, and the last five hang off Profiles, through two-column keys. The same links
' are then registered as DataRelation objects for parent/child navigation. With Option Strict off,
' implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Partial Public Class BRAVONODataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Runs in three phases that must stay in this order: all tables are added first, then the
    ''' foreign key constraints, then the relations. Constraints and relations between two tables
    ''' are only accepted when both tables already belong to the same DataSet. It assumes the
    ''' Tables, Relations and constraint collections are still empty. A second call on the same
    ''' instance would add relations whose names, such as Accounts_FK00, are already present, and
    ''' Relations.Add rejects duplicate names. DebuggerNonUserCode makes the debugger step over this
    ''' method by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the data is written as XML with WriteXml
        ' or GetXml, and it is matched against the root when XML is read back.
        Me.DataSetName = "BRAVONODataSet"
        ' An empty prefix means the elements are written without a namespace prefix, qualified
        ' only by the Namespace set next.
        Me.Prefix = ""
        ' XML read with ReadXml must use this same namespace for its elements to map onto these
        ' tables. Elements in any other namespace are not matched to the columns.
        Me.Namespace = "http://tempuri.org/BRAVONODataSet.xsd"
        ' With enforcement on, each constraint added below is checked on every row insert and
        ' change. A child row whose key has no matching parent row is refused as soon as it is
        ' added. A bulk load that brings in child rows before their SOS rows has to switch this
        ' off first. Switching it back on re-checks every row and fails if any row still breaks a
        ' constraint.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization carry the full table, column and constraint schema
        ' along with the row data, so the receiving side rebuilds the same structure.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is kept in a typed field as well as in Tables, so the constraint and relation
        ' code below can reach columns such as ID_AccountColumn directly instead of looking them
        ' up by name.
        Me.tableAccounts = New AccountsDataTable()
        ' Tables that start empty get indexes in the order they are added, so Accounts is
        ' Tables(0) and later tables follow in this sequence. Moving these lines changes the index
        ' of each table.
        Me.Tables.Add(Me.tableAccounts)
        Me.tableAdmins = New AdminsDataTable()
        Me.Tables.Add(Me.tableAdmins)
        Me.tableAutoUpdate = New AutoUpdateDataTable()
        Me.Tables.Add(Me.tableAutoUpdate)
        Me.tableBIOS = New BIOSDataTable()
        Me.Tables.Add(Me.tableBIOS)
        Me.tableComponents = New ComponentsDataTable()
        Me.Tables.Add(Me.tableComponents)
        Me.tableCPU = New CPUDataTable()
        Me.Tables.Add(Me.tableCPU)
        Me.tableDevices = New DevicesDataTable()
        Me.Tables.Add(Me.tableDevices)
        Me.tableDisks = New DisksDataTable()
        Me.Tables.Add(Me.tableDisks)
        Me.tableDrives = New DrivesDataTable()
        Me.Tables.Add(Me.tableDrives)
        Me.tableEventLogs = New EventLogsDataTable()
        Me.Tables.Add(Me.tableEventLogs)
        Me.tableFileInfo = New FileInfoDataTable()
        Me.Tables.Add(Me.tableFileInfo)
        Me.tableMemory = New MemoryDataTable()
        Me.Tables.Add(Me.tableMemory)
        Me.tableModem = New ModemDataTable()
        Me.Tables.Add(Me.tableModem)
        Me.tableMonitor = New MonitorDataTable()
        Me.Tables.Add(Me.tableMonitor)
        Me.tableMotherboard = New MotherboardDataTable()
        Me.Tables.Add(Me.tableMotherboard)
        Me.tableMouse = New MouseDataTable()
        Me.Tables.Add(Me.tableMouse)
        Me.tableNetAdapter = New NetAdapterDataTable()
        Me.Tables.Add(Me.tableNetAdapter)
        Me.tableNetConfig = New NetConfigDataTable()
        Me.Tables.Add(Me.tableNetConfig)
        Me.tableOS = New OSDataTable()
        Me.Tables.Add(Me.tableOS)
        Me.tablePC = New PCDataTable()
        Me.Tables.Add(Me.tablePC)
        Me.tablePermissions = New PermissionsDataTable()
        Me.Tables.Add(Me.tablePermissions)
        Me.tablePorts = New PortsDataTable()
        Me.Tables.Add(Me.tablePorts)
        Me.tablePrinters = New PrintersDataTable()
        Me.Tables.Add(Me.tablePrinters)
        Me.tableProcesses = New ProcessesDataTable()
        Me.Tables.Add(Me.tableProcesses)
        Me.tableQFE = New QFEDataTable()
        Me.Tables.Add(Me.tableQFE)
        Me.tableRegistry = New RegistryDataTable()
        Me.Tables.Add(Me.tableRegistry)
        Me.tableServices = New ServicesDataTable()
        Me.Tables.Add(Me.tableServices)
        Me.tableShares = New SharesDataTable()
        Me.Tables.Add(Me.tableShares)
        Me.tableSoftware = New SoftwareDataTable()
        Me.Tables.Add(Me.tableSoftware)
        ' SOS is the parent table for most of the links built below. It can be added after its
        ' child tables because no link is created until every table is in the collection.
        Me.tableSOS = New SOSDataTable()
        Me.Tables.Add(Me.tableSOS)
        Me.tableSystemInfo = New SystemInfoDataTable()
        Me.Tables.Add(Me.tableSystemInfo)
        Me.tableTasks = New TasksDataTable()
        Me.Tables.Add(Me.tableTasks)
        ' UserLogin gets no constraint and no relation in this method. Its rows are not checked
        ' against SOS and are not removed when an SOS row is deleted.
        Me.tableUserLogin = New UserLoginDataTable()
        Me.Tables.Add(Me.tableUserLogin)
        Me.tableVideo = New VideoDataTable()
        Me.Tables.Add(Me.tableVideo)
        Me.tableVirus = New VirusDataTable()
        Me.Tables.Add(Me.tableVirus)
        ' SystemDrivers is linked to SOS.ID through its ID_Driver column further down, like the
        ' other single-column children.
        Me.tableSystemDrivers = New SystemDriversDataTable()
        Me.Tables.Add(Me.tableSystemDrivers)
        ' Profiles plays two roles: it is a child of SOS, and its ID_Profile and Profile pair is
        ' the parent key for Startup, Email, Mapped, Desktop and Internet.
        Me.tableProfiles = New ProfilesDataTable()
        Me.Tables.Add(Me.tableProfiles)
        Me.tableStartup = New StartupDataTable()
        Me.Tables.Add(Me.tableStartup)
        Me.tableEmail = New EmailDataTable()
        Me.Tables.Add(Me.tableEmail)
        Me.tableMapped = New MappedDataTable()
        Me.Tables.Add(Me.tableMapped)
        Me.tableDesktop = New DesktopDataTable()
        Me.Tables.Add(Me.tableDesktop)
        Me.tableInternet = New InternetDataTable()
        Me.Tables.Add(Me.tableInternet)
        ' EventLogSettings is the last table added. From here on every table referenced below is
        ' in Tables, which the constraint constructors and Tables.Add ordering above rely on.
        Me.tableEventLogSettings = New EventLogSettingsDataTable()
        Me.Tables.Add(Me.tableEventLogSettings)
        ' One variable is reused for every constraint. Each constraint is added to its child
        ' table's Constraints collection before the variable is reassigned, so the collection
        ' keeps the object. The rule settings made after each Add therefore still apply to the
        ' stored constraint.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' The parent columns come first and the child columns second. When a foreign key is added
        ' and the parent columns have no unique constraint yet, ADO.NET adds one, so SOS.ID values
        ' must be unique. Worked example: with an SOS row whose ID is 5, an Accounts row with
        ' ID_Account 5 is accepted. An Accounts row with ID_Account 9 is refused while no SOS row
        ' has ID 9.
        fkc = New Global.System.Data.ForeignKeyConstraint("Accounts_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAccounts.ID_AccountColumn})
        ' The foreign key is stored on the child table (Accounts), not on SOS. Removing it later
        ' means removing it from tableAccounts.Constraints.
        Me.tableAccounts.Constraints.Add(fkc)
        ' AcceptRejectRule None means AcceptChanges or RejectChanges on an SOS row is not carried
        ' over to its Accounts rows. Each table has to accept or reject its own changes.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Cascade delete: deleting the SOS row with ID 5 also deletes every Accounts row whose
        ' ID_Account is 5. Without this rule the delete would be refused while such child rows
        ' exist.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' UpdateRule None: if an SOS row's ID changes from 5 to 6, the matching Accounts rows keep
        ' ID_Account 5. No new value is written into the child rows.
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Same single-column pattern as Accounts: Admins.ID_Admin must match an existing SOS.ID,
        ' and Admins rows are removed along with their SOS row.
        fkc = New Global.System.Data.ForeignKeyConstraint("Admins_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAdmins.ID_AdminColumn})
        Me.tableAdmins.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("AutoUpdate_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAutoUpdate.ID_AutoUpdateColumn})
        Me.tableAutoUpdate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("BIOS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableBIOS.ID_BIOSColumn})
        Me.tableBIOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Components_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableComponents.ID_ComponentColumn})
        Me.tableComponents.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("CPU_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCPU.ID_CPUColumn})
        Me.tableCPU.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Devices_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDevices.ID_DeviceColumn})
        Me.tableDevices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Disks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDisks.ID_DiskColumn})
        Me.tableDisks.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Drives_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDrives.ID_DriveColumn})
        Me.tableDrives.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' The constraint name Events_FK00 does not match the table name: it links SOS.ID to
        ' EventLogs.ID_Event. Code that looks the constraint up by name must use this string.
        fkc = New Global.System.Data.ForeignKeyConstraint("Events_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogs.ID_EventColumn})
        Me.tableEventLogs.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' FK_FileInfo_SOS follows a different naming pattern from its neighbours but has the same
        ' shape and the same three rules: FileInfo.ID_FileInfo must match SOS.ID.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FileInfo_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFileInfo.ID_FileInfoColumn})
        Me.tableFileInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Memory_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMemory.ID_MemoryColumn})
        Me.tableMemory.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Modem_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModem.ID_ModemColumn})
        Me.tableModem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Monitor_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMonitor.ID_MonitorColumn})
        Me.tableMonitor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Motherboard_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMotherboard.ID_MotherboardColumn})
        Me.tableMotherboard.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Mouse_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMouse.ID_MouseColumn})
        Me.tableMouse.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("NetAdapter_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetAdapter.ID_NetAdapterColumn})
        Me.tableNetAdapter.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("NetConfig_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetConfig.ID_NetConfigColumn})
        Me.tableNetConfig.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("OS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOS.ID_OSColumn})
        Me.tableOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("PC_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePC.ID_PCColumn})
        Me.tablePC.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' A two-column key: Shares.ID_Share pairs with Permissions.ID_Perm, and Shares.Share_Desc
        ' pairs with Permissions.Perm_Target, by position. A Permissions row is accepted only when
        ' some Shares row holds both values at once. A unique constraint on the (ID_Share,
        ' Share_Desc) pair is added to Shares if none exists.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Permissions_Shares", New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn, Me.tableShares.Share_DescColumn}, New Global.System.Data.DataColumn() {Me.tablePermissions.ID_PermColumn, Me.tablePermissions.Perm_TargetColumn})
        Me.tablePermissions.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Shares is itself a cascading child of SOS through Shares_FK00. Deleting an SOS row
        ' therefore removes its Shares rows, and those deletions in turn remove the matching
        ' Permissions rows: a two-level cascade.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Ports_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePorts.ID_PortsColumn})
        Me.tablePorts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Printers_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePrinters.ID_PrinterColumn})
        Me.tablePrinters.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Processes_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProcesses.ID_ProcessColumn})
        Me.tableProcesses.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("QFE_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableQFE.ID_QFEColumn})
        Me.tableQFE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' FK_Registry_SOS links SOS.ID to Registry.ID_Registry with the same cascade-on-delete,
        ' no-update-propagation rules as the other single-column links.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Registry_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRegistry.ID_RegistryColumn})
        Me.tableRegistry.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Services_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableServices.ID_ServiceColumn})
        Me.tableServices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Shares_FK00 makes Shares both a child of SOS and, through FK_Permissions_Shares above,
        ' the parent of Permissions. Its ID_Share column takes part in both keys.
        fkc = New Global.System.Data.ForeignKeyConstraint("Shares_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn})
        Me.tableShares.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Software_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSoftware.ID_SoftwareColumn})
        Me.tableSoftware.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' The name System_FK00 refers to the SystemInfo table, joined through its ID_System
        ' column.
        fkc = New Global.System.Data.ForeignKeyConstraint("System_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemInfo.ID_SystemColumn})
        Me.tableSystemInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Tasks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.ID_TasksColumn})
        Me.tableTasks.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Video_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVideo.ID_VideoColumn})
        Me.tableVideo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Virus_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVirus.ID_VirusColumn})
        Me.tableVirus.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' FK_SOS_SystemDrivers links SOS.ID to SystemDrivers.ID_Driver.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOS_SystemDrivers", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemDrivers.ID_DriverColumn})
        Me.tableSystemDrivers.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' SOS_Profiles makes Profiles a cascading child of SOS, which puts the five profile-linked
        ' tables below two levels away from SOS.
        fkc = New Global.System.Data.ForeignKeyConstraint("SOS_Profiles", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn})
        Me.tableProfiles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Columns pair by position: Profiles.ID_Profile goes with Startup.ID_Startup, and
        ' Profiles.Profile goes with Startup.ID_Profile. Worked example: a Profiles row with
        ' ID_Profile 7 and Profile "X" accepts a Startup row only if ID_Startup is 7 and
        ' ID_Profile is "X". Deleting that Profiles row deletes the Startup row.
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Startup", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableStartup.ID_StartupColumn, Me.tableStartup.ID_ProfileColumn})
        Me.tableStartup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Same two-column pairing as Startup: Email.ID_Email matches Profiles.ID_Profile and
        ' Email.ID_Profile matches Profiles.Profile.
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Email", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableEmail.ID_EmailColumn, Me.tableEmail.ID_ProfileColumn})
        Me.tableEmail.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' The name carries a trailing 1 (Profiles_Mapped1) while the table is Mapped. Lookups by
        ' name must use the exact string.
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Mapped1", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableMapped.ID_MappedColumn, Me.tableMapped.ID_ProfileColumn})
        Me.tableMapped.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Desktop rows follow the same two-column rule and cascade as the other profile-linked
        ' tables.
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Desktop", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableDesktop.ID_DesktopColumn, Me.tableDesktop.ID_ProfileColumn})
        Me.tableDesktop.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Profiles_InternetExplorer is the constraint name, but the child table is Internet,
        ' joined through ID_Internet and ID_Profile.
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_InternetExplorer", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableInternet.ID_InternetColumn, Me.tableInternet.ID_ProfileColumn})
        Me.tableInternet.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' Last constraint: EventLogSettings.ID_EventSettings must match SOS.ID, and these rows are
        ' deleted along with their SOS row.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOS_EventLogSettings", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogSettings.ID_EventSettingsColumn})
        Me.tableEventLogSettings.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        ' The final False stops the relation from creating constraints of its own, because the
        ' matching foreign keys were already added above with their rules set. The relation
        ' provides parent/child navigation such as GetChildRows and GetParentRow. Each relation
        ' uses the same name and column lists as its constraint.
        Me.relationAccounts_FK00 = New Global.System.Data.DataRelation("Accounts_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAccounts.ID_AccountColumn}, False)
        ' Relations.Add accepts the relation only because both tables are already in this
        ' DataSet's Tables collection.
        Me.Relations.Add(Me.relationAccounts_FK00)
        Me.relationAdmins_FK00 = New Global.System.Data.DataRelation("Admins_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAdmins.ID_AdminColumn}, False)
        Me.Relations.Add(Me.relationAdmins_FK00)
        Me.relationAutoUpdate_FK00 = New Global.System.Data.DataRelation("AutoUpdate_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAutoUpdate.ID_AutoUpdateColumn}, False)
        Me.Relations.Add(Me.relationAutoUpdate_FK00)
        Me.relationBIOS_FK00 = New Global.System.Data.DataRelation("BIOS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableBIOS.ID_BIOSColumn}, False)
        Me.Relations.Add(Me.relationBIOS_FK00)
        Me.relationComponents_FK00 = New Global.System.Data.DataRelation("Components_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableComponents.ID_ComponentColumn}, False)
        Me.Relations.Add(Me.relationComponents_FK00)
        Me.relationCPU_FK00 = New Global.System.Data.DataRelation("CPU_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCPU.ID_CPUColumn}, False)
        Me.Relations.Add(Me.relationCPU_FK00)
        Me.relationDevices_FK00 = New Global.System.Data.DataRelation("Devices_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDevices.ID_DeviceColumn}, False)
        Me.Relations.Add(Me.relationDevices_FK00)
        Me.relationDisks_FK00 = New Global.System.Data.DataRelation("Disks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDisks.ID_DiskColumn}, False)
        Me.Relations.Add(Me.relationDisks_FK00)
        Me.relationDrives_FK00 = New Global.System.Data.DataRelation("Drives_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDrives.ID_DriveColumn}, False)
        Me.Relations.Add(Me.relationDrives_FK00)
        ' As with the constraint, the relation name Events_FK00 is the one to use to navigate from
        ' an SOS row to its EventLogs rows.
        Me.relationEvents_FK00 = New Global.System.Data.DataRelation("Events_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogs.ID_EventColumn}, False)
        Me.Relations.Add(Me.relationEvents_FK00)
        Me.relationFK_FileInfo_SOS = New Global.System.Data.DataRelation("FK_FileInfo_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFileInfo.ID_FileInfoColumn}, False)
        Me.Relations.Add(Me.relationFK_FileInfo_SOS)
        Me.relationMemory_FK00 = New Global.System.Data.DataRelation("Memory_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMemory.ID_MemoryColumn}, False)
        Me.Relations.Add(Me.relationMemory_FK00)
        Me.relationModem_FK00 = New Global.System.Data.DataRelation("Modem_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModem.ID_ModemColumn}, False)
        Me.Relations.Add(Me.relationModem_FK00)
        Me.relationMonitor_FK00 = New Global.System.Data.DataRelation("Monitor_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMonitor.ID_MonitorColumn}, False)
        Me.Relations.Add(Me.relationMonitor_FK00)
        Me.relationMotherboard_FK00 = New Global.System.Data.DataRelation("Motherboard_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMotherboard.ID_MotherboardColumn}, False)
        Me.Relations.Add(Me.relationMotherboard_FK00)
        Me.relationMouse_FK00 = New Global.System.Data.DataRelation("Mouse_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMouse.ID_MouseColumn}, False)
        Me.Relations.Add(Me.relationMouse_FK00)
        Me.relationNetAdapter_FK00 = New Global.System.Data.DataRelation("NetAdapter_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetAdapter.ID_NetAdapterColumn}, False)
        Me.Relations.Add(Me.relationNetAdapter_FK00)
        Me.relationNetConfig_FK00 = New Global.System.Data.DataRelation("NetConfig_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetConfig.ID_NetConfigColumn}, False)
        Me.Relations.Add(Me.relationNetConfig_FK00)
        Me.relationOS_FK00 = New Global.System.Data.DataRelation("OS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOS.ID_OSColumn}, False)
        Me.Relations.Add(Me.relationOS_FK00)
        Me.relationPC_FK00 = New Global.System.Data.DataRelation("PC_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePC.ID_PCColumn}, False)
        Me.Relations.Add(Me.relationPC_FK00)
        ' GetChildRows on a Shares row through this relation returns the Permissions rows that
        ' match both its ID_Share and its Share_Desc. Matching only one of the two columns is not
        ' enough.
        Me.relationFK_Permissions_Shares = New Global.System.Data.DataRelation("FK_Permissions_Shares", New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn, Me.tableShares.Share_DescColumn}, New Global.System.Data.DataColumn() {Me.tablePermissions.ID_PermColumn, Me.tablePermissions.Perm_TargetColumn}, False)
        Me.Relations.Add(Me.relationFK_Permissions_Shares)
        Me.relationPorts_FK00 = New Global.System.Data.DataRelation("Ports_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePorts.ID_PortsColumn}, False)
        Me.Relations.Add(Me.relationPorts_FK00)
        Me.relationPrinters_FK00 = New Global.System.Data.DataRelation("Printers_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePrinters.ID_PrinterColumn}, False)
        Me.Relations.Add(Me.relationPrinters_FK00)
        Me.relationProcesses_FK00 = New Global.System.Data.DataRelation("Processes_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProcesses.ID_ProcessColumn}, False)
        Me.Relations.Add(Me.relationProcesses_FK00)
        Me.relationQFE_FK00 = New Global.System.Data.DataRelation("QFE_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableQFE.ID_QFEColumn}, False)
        Me.Relations.Add(Me.relationQFE_FK00)
        Me.relationFK_Registry_SOS = New Global.System.Data.DataRelation("FK_Registry_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRegistry.ID_RegistryColumn}, False)
        Me.Relations.Add(Me.relationFK_Registry_SOS)
        Me.relationServices_FK00 = New Global.System.Data.DataRelation("Services_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableServices.ID_ServiceColumn}, False)
        Me.Relations.Add(Me.relationServices_FK00)
        ' Together with FK_Permissions_Shares, this gives a two-step navigation path: from an SOS
        ' row to its Shares rows, and from each of those to its Permissions rows.
        Me.relationShares_FK00 = New Global.System.Data.DataRelation("Shares_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn}, False)
        Me.Relations.Add(Me.relationShares_FK00)
        Me.relationSoftware_FK00 = New Global.System.Data.DataRelation("Software_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSoftware.ID_SoftwareColumn}, False)
        Me.Relations.Add(Me.relationSoftware_FK00)
        Me.relationSystem_FK00 = New Global.System.Data.DataRelation("System_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemInfo.ID_SystemColumn}, False)
        Me.Relations.Add(Me.relationSystem_FK00)
        Me.relationTasks_FK00 = New Global.System.Data.DataRelation("Tasks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.ID_TasksColumn}, False)
        Me.Relations.Add(Me.relationTasks_FK00)
        Me.relationVideo_FK00 = New Global.System.Data.DataRelation("Video_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVideo.ID_VideoColumn}, False)
        Me.Relations.Add(Me.relationVideo_FK00)
        Me.relationVirus_FK00 = New Global.System.Data.DataRelation("Virus_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVirus.ID_VirusColumn}, False)
        Me.Relations.Add(Me.relationVirus_FK00)
        Me.relationFK_SOS_SystemDrivers = New Global.System.Data.DataRelation("FK_SOS_SystemDrivers", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemDrivers.ID_DriverColumn}, False)
        Me.Relations.Add(Me.relationFK_SOS_SystemDrivers)
        ' Navigating from an SOS row through SOS_Profiles yields the Profiles rows whose
        ' ID_Profile equals its ID. The profile-linked relations below continue from there.
        Me.relationSOS_Profiles = New Global.System.Data.DataRelation("SOS_Profiles", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn}, False)
        Me.Relations.Add(Me.relationSOS_Profiles)
        ' Navigation uses the same positional pairing as the constraint: ID_Profile with
        ' ID_Startup, and Profile with Startup.ID_Profile.
        Me.relationProfiles_Startup = New Global.System.Data.DataRelation("Profiles_Startup", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableStartup.ID_StartupColumn, Me.tableStartup.ID_ProfileColumn}, False)
        Me.Relations.Add(Me.relationProfiles_Startup)
        Me.relationProfiles_Email = New Global.System.Data.DataRelation("Profiles_Email", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableEmail.ID_EmailColumn, Me.tableEmail.ID_ProfileColumn}, False)
        Me.Relations.Add(Me.relationProfiles_Email)
        ' The relation name keeps the trailing 1 used by the matching constraint.
        Me.relationProfiles_Mapped1 = New Global.System.Data.DataRelation("Profiles_Mapped1", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableMapped.ID_MappedColumn, Me.tableMapped.ID_ProfileColumn}, False)
        Me.Relations.Add(Me.relationProfiles_Mapped1)
        Me.relationProfiles_Desktop = New Global.System.Data.DataRelation("Profiles_Desktop", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableDesktop.ID_DesktopColumn, Me.tableDesktop.ID_ProfileColumn}, False)
        Me.Relations.Add(Me.relationProfiles_Desktop)
        ' The relation name refers to InternetExplorer, while the child table it reaches is
        ' Internet.
        Me.relationProfiles_InternetExplorer = New Global.System.Data.DataRelation("Profiles_InternetExplorer", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableInternet.ID_InternetColumn, Me.tableInternet.ID_ProfileColumn}, False)
        Me.Relations.Add(Me.relationProfiles_InternetExplorer)
        ' The last relation mirrors FK_SOS_EventLogSettings. Once it is added, every constraint
        ' created above has a matching relation under the same name.
        Me.relationFK_SOS_EventLogSettings = New Global.System.Data.DataRelation("FK_SOS_EventLogSettings", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogSettings.ID_EventSettingsColumn}, False)
        Me.Relations.Add(Me.relationFK_SOS_EventLogSettings)
    End Sub
    
End Class
