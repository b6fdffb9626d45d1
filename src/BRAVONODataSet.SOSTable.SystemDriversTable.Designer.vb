Option Strict Off
Option Explicit On

Partial Public Class BRAVONODataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPC_Name As Global.System.Data.DataColumn
        
        Private columnPC_Domain As Global.System.Data.DataColumn
        
        Private columnPC_Model As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnIsAdmin As Global.System.Data.DataColumn
        
        Private columnRecordType As Global.System.Data.DataColumn
        
        Private columnPC_Comment As Global.System.Data.DataColumn
        
        Private columnCurrentDate As Global.System.Data.DataColumn
        
        Private columnIP_Address As Global.System.Data.DataColumn
        
        Private columnMAC_Address As Global.System.Data.DataColumn
        
        Private columnNetCard As Global.System.Data.DataColumn
        
        Private columnDHCP As Global.System.Data.DataColumn
        
        Private columnNet_Services As Global.System.Data.DataColumn
        
        Private columnOS As Global.System.Data.DataColumn
        
        Private columnOS_Build As Global.System.Data.DataColumn
        
        Private columnCPU_Type As Global.System.Data.DataColumn
        
        Private columnCPU_Speed As Global.System.Data.DataColumn
        
        Private columnCPU_Count As Global.System.Data.DataColumn
        
        Private columnMemory As Global.System.Data.DataColumn
        
        Private columnDisk_Size As Global.System.Data.DataColumn
        
        Private columnDisk_Free As Global.System.Data.DataColumn
        
        Private columnDisk_Count As Global.System.Data.DataColumn
        
        Private columnCDROM As Global.System.Data.DataColumn
        
        Private columnSoundCard As Global.System.Data.DataColumn
        
        Private columnModem As Global.System.Data.DataColumn
        
        Private columnPCMCIA As Global.System.Data.DataColumn
        
        Private columnSCSI As Global.System.Data.DataColumn
        
        Private columnUSB As Global.System.Data.DataColumn
        
        Private columnSmartCard As Global.System.Data.DataColumn
        
        Private columnPrinter As Global.System.Data.DataColumn
        
        Private columnInstall_Rev As Global.System.Data.DataColumn
        
        Private columnInstall_Date As Global.System.Data.DataColumn
        
        Private columnMSOffice_Version As Global.System.Data.DataColumn
        
        Private columnIE_Version As Global.System.Data.DataColumn
        
        Private columnVirus_Version As Global.System.Data.DataColumn
        
        Private columnVirus_Defs As Global.System.Data.DataColumn
        
        Private columnVirus_Scan As Global.System.Data.DataColumn
        
        Private columnAutoUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PC_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PC_DomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Domain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PC_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Model
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAdmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PC_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IP_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAC_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAC_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NetCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DHCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDHCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Net_ServicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OS_BuildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_Build
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPU_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPU_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPU_SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPU_Speed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPU_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPU_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disk_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisk_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disk_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisk_Free
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disk_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisk_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CDROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoundCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoundCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCMCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCMCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmartCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Install_RevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstall_Rev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Install_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstall_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MSOffice_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSOffice_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IE_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIE_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Virus_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirus_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Virus_DefsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirus_Defs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Virus_ScanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirus_Scan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOSRow
            Get
                Return CType(Me.Rows(index),SOSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOSRowChanging As SOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOSRowChanged As SOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOSRowDeleting As SOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOSRowDeleted As SOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSOSRow(ByVal row As SOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSOSRow(ByVal ID As String, ByVal PC_Name As String, ByVal PC_Domain As String, ByVal PC_Model As String, ByVal UserName As String, ByVal IsAdmin As Boolean, ByVal RecordType As String, ByVal PC_Comment As String, ByVal CurrentDate As Date, ByVal IP_Address As String, ByVal MAC_Address As String, ByVal NetCard As String, ByVal DHCP As Boolean, ByVal Net_Services As Boolean, ByVal OS As String, ByVal OS_Build As String, ByVal CPU_Type As String, ByVal CPU_Speed As Integer, ByVal CPU_Count As Integer, ByVal Memory As Integer, ByVal Disk_Size As Integer, ByVal Disk_Free As Integer, ByVal Disk_Count As Integer, ByVal CDROM As Boolean, ByVal SoundCard As Boolean, ByVal Modem As Boolean, ByVal PCMCIA As Boolean, ByVal SCSI As Boolean, ByVal USB As Boolean, ByVal SmartCard As Boolean, ByVal Printer As String, ByVal Install_Rev As String, ByVal Install_Date As Date, ByVal MSOffice_Version As String, ByVal IE_Version As String, ByVal Virus_Version As String, ByVal Virus_Defs As Date, ByVal Virus_Scan As Date, ByVal AutoUpdate As Boolean) As SOSRow
            Dim rowSOSRow As SOSRow = CType(Me.NewRow,SOSRow)
            Dim columnValuesArray() As Object = New Object() {ID, PC_Name, PC_Domain, PC_Model, UserName, IsAdmin, RecordType, PC_Comment, CurrentDate, IP_Address, MAC_Address, NetCard, DHCP, Net_Services, OS, OS_Build, CPU_Type, CPU_Speed, CPU_Count, Memory, Disk_Size, Disk_Free, Disk_Count, CDROM, SoundCard, Modem, PCMCIA, SCSI, USB, SmartCard, Printer, Install_Rev, Install_Date, MSOffice_Version, IE_Version, Virus_Version, Virus_Defs, Virus_Scan, AutoUpdate}
            rowSOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOSRow)
            Return rowSOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As String) As SOSRow
            Return CType(Me.Rows.Find(New Object() {ID}),SOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOSDataTable = CType(MyBase.Clone,SOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPC_Name = MyBase.Columns("PC_Name")
            Me.columnPC_Domain = MyBase.Columns("PC_Domain")
            Me.columnPC_Model = MyBase.Columns("PC_Model")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnIsAdmin = MyBase.Columns("IsAdmin")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnPC_Comment = MyBase.Columns("PC_Comment")
            Me.columnCurrentDate = MyBase.Columns("CurrentDate")
            Me.columnIP_Address = MyBase.Columns("IP_Address")
            Me.columnMAC_Address = MyBase.Columns("MAC_Address")
            Me.columnNetCard = MyBase.Columns("NetCard")
            Me.columnDHCP = MyBase.Columns("DHCP")
            Me.columnNet_Services = MyBase.Columns("Net_Services")
            Me.columnOS = MyBase.Columns("OS")
            Me.columnOS_Build = MyBase.Columns("OS_Build")
            Me.columnCPU_Type = MyBase.Columns("CPU_Type")
            Me.columnCPU_Speed = MyBase.Columns("CPU_Speed")
            Me.columnCPU_Count = MyBase.Columns("CPU_Count")
            Me.columnMemory = MyBase.Columns("Memory")
            Me.columnDisk_Size = MyBase.Columns("Disk_Size")
            Me.columnDisk_Free = MyBase.Columns("Disk_Free")
            Me.columnDisk_Count = MyBase.Columns("Disk_Count")
            Me.columnCDROM = MyBase.Columns("CDROM")
            Me.columnSoundCard = MyBase.Columns("SoundCard")
            Me.columnModem = MyBase.Columns("Modem")
            Me.columnPCMCIA = MyBase.Columns("PCMCIA")
            Me.columnSCSI = MyBase.Columns("SCSI")
            Me.columnUSB = MyBase.Columns("USB")
            Me.columnSmartCard = MyBase.Columns("SmartCard")
            Me.columnPrinter = MyBase.Columns("Printer")
            Me.columnInstall_Rev = MyBase.Columns("Install_Rev")
            Me.columnInstall_Date = MyBase.Columns("Install_Date")
            Me.columnMSOffice_Version = MyBase.Columns("MSOffice_Version")
            Me.columnIE_Version = MyBase.Columns("IE_Version")
            Me.columnVirus_Version = MyBase.Columns("Virus_Version")
            Me.columnVirus_Defs = MyBase.Columns("Virus_Defs")
            Me.columnVirus_Scan = MyBase.Columns("Virus_Scan")
            Me.columnAutoUpdate = MyBase.Columns("AutoUpdate")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SystemDriversDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Driver As Global.System.Data.DataColumn
        
        Private columnDriver_Name As Global.System.Data.DataColumn
        
        Private columnDriver_Description As Global.System.Data.DataColumn
        
        Private columnDriver_Path As Global.System.Data.DataColumn
        
        Private columnDriver_Type As Global.System.Data.DataColumn
        
        Private columnDriver_StartMode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SystemDrivers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Driver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Driver_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Driver_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Driver_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Driver_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Driver_StartModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_StartMode
            End Get
        End Property
    End Class
End Class
