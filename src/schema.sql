-- The database Database.vb reads and writes: one table per BRAVONODataSet table, with its columns in
-- the same order (column 0 holds the PC ID) and its primary key. Names are unquoted (PostgreSQL folds
-- them to lower case). Loaded by stubs/db.sh.

create table SOS (
    ID varchar(50),
    PC_Name varchar(50),
    PC_Domain varchar(100),
    PC_Model varchar(100),
    UserName varchar(50),
    IsAdmin boolean,
    RecordType varchar(50),
    PC_Comment varchar(100),
    CurrentDate timestamp,
    IP_Address varchar(50),
    MAC_Address varchar(50),
    NetCard varchar(100),
    DHCP boolean,
    Net_Services boolean,
    OS varchar(100),
    OS_Build varchar(50),
    CPU_Type varchar(100),
    CPU_Speed integer,
    CPU_Count integer,
    Memory integer,
    Disk_Size integer,
    Disk_Free integer,
    Disk_Count integer,
    CDROM boolean,
    SoundCard boolean,
    Modem boolean,
    PCMCIA boolean,
    SCSI boolean,
    USB boolean,
    SmartCard boolean,
    Printer varchar(150),
    Install_Rev varchar(100),
    Install_Date timestamp,
    MSOffice_Version varchar(50),
    IE_Version varchar(50),
    Virus_Version varchar(50),
    Virus_Defs timestamp,
    Virus_Scan timestamp,
    AutoUpdate boolean,
    primary key (ID)
);

create table Profiles (
    ID_Profile varchar(50),
    Profile varchar(50),
    Profile_Path varchar(150),
    Profile_Owner varchar(50),
    Profile_IsAdmin boolean,
    Profile_LastLoad timestamp,
    primary key (ID_Profile, Profile)
);

create table Shares (
    ID_Share varchar(50),
    Share_Desc varchar(100),
    Share_Path varchar(255),
    Share_Type varchar(50),
    primary key (ID_Share, Share_Desc)
);

create table Accounts (
    ID_Account varchar(50),
    Account varchar(50),
    Account_FullName varchar(100),
    Account_Description varchar(255),
    Account_Disabled boolean,
    Account_LockedOut boolean,
    Account_PwdRequired boolean,
    Account_PwdChangeable boolean,
    Account_PwdExpires boolean,
    primary key (ID_Account, Account)
);

create table Admins (
    ID_Admin varchar(50),
    Admin_UserID varchar(100),
    Admin_AcctType varchar(50),
    primary key (ID_Admin, Admin_UserID)
);

create table AutoUpdate (
    ID_AutoUpdate varchar(50),
    AutoUpdate_LastQFE varchar(100),
    AutoUpdate_LastQFEDate timestamp,
    AutoUpdate_Enabled boolean,
    AutoUpdate_UseSUS boolean,
    AutoUpdate_Options varchar(50),
    AutoUpdate_Server varchar(50),
    AutoUpdate_State varchar(50),
    AutoUpdate_NextRun timestamp,
    primary key (ID_AutoUpdate)
);

create table BIOS (
    ID_BIOS varchar(50),
    BIOS varchar(100),
    BIOS_Version varchar(100),
    BIOS_Date timestamp,
    primary key (ID_BIOS)
);

create table Components (
    ID_Component varchar(50),
    Component_ID integer,
    Component varchar(100),
    Component_Name varchar(100),
    Component_Version varchar(50),
    primary key (ID_Component, Component_ID)
);

create table CPU (
    ID_CPU varchar(50),
    CPU varchar(100),
    CPU_Name varchar(50),
    CPU_Socket varchar(100),
    CPU_Speed integer,
    CPU_ExtSpeed integer,
    CPU_Count integer,
    primary key (ID_CPU)
);

create table Desktop (
    ID_Desktop varchar(50),
    ID_Profile varchar(50),
    Desktop_Wallpaper varchar(150),
    Desktop_ScreenSaver varchar(150),
    Desktop_SS_Active boolean,
    Desktop_SS_Timeout integer,
    Desktop_SS_IsSecure boolean,
    primary key (ID_Desktop, ID_Profile)
);

create table Devices (
    ID_Device varchar(50),
    Device_ID integer,
    Device_Category varchar(100),
    Device varchar(100),
    Device_Driver varchar(150),
    Device_Status varchar(50),
    Device_PnPDeviceID varchar(150),
    primary key (ID_Device, Device_ID)
);

create table Disks (
    ID_Disk varchar(50),
    Disk_ID integer,
    Disk_Desc varchar(150),
    Disk_Interface varchar(50),
    Disk_Partitions integer,
    Disk_SerialNumber varchar(100),
    primary key (ID_Disk, Disk_ID)
);

create table Drives (
    ID_Drive varchar(50),
    Drive varchar(100),
    Drive_Size integer,
    Drive_FreeSpace integer,
    Drive_Type varchar(50),
    Drive_FileSystem varchar(50),
    Drive_MediaType varchar(50),
    Drive_VolumeName varchar(50),
    primary key (ID_Drive, Drive)
);

create table Email (
    ID_Email varchar(50),
    ID_Profile varchar(50),
    Email_ID integer,
    Email_ProfileName varchar(100),
    Email_PST_Path varchar(255),
    Email_PST_Size double precision,
    Email_CachedMode boolean,
    Email_ExchangeServer varchar(100),
    primary key (ID_Email, ID_Profile, Email_ID)
);

create table EventLogs (
    ID_Event varchar(50),
    Event_Logfile varchar(100),
    Event_ID integer,
    Event_Type varchar(50),
    Event_Date timestamp,
    Event_Source varchar(100),
    Event_Code integer,
    Event_User varchar(50),
    Event_Message varchar(255),
    primary key (ID_Event, Event_ID, Event_Logfile)
);

create table EventLogSettings (
    ID_EventSettings varchar(50),
    EventSettings_Logfile varchar(100),
    EventSettings_CurrentSize integer,
    EventSettings_MaxSize integer,
    EventSettings_Retension integer,
    EventSettings_NumEntries integer,
    EventSettings_OldestEntry timestamp,
    primary key (ID_EventSettings, EventSettings_Logfile)
);

create table FileInfo (
    ID_FileInfo varchar(50),
    FileInfo_Path varchar(255),
    FileInfo_Version varchar(50),
    FileInfo_Size integer,
    FileInfo_ModDate timestamp,
    primary key (ID_FileInfo, FileInfo_Path)
);

create table Internet (
    ID_Internet varchar(50),
    ID_Profile varchar(50),
    Internet_CacheSize integer,
    Internet_ProxyEnabled boolean,
    Internet_ProxyServers varchar(255),
    Internet_ProxyExceptions varchar(255),
    Internet_ProxyBypassLocal boolean,
    primary key (ID_Internet, ID_Profile)
);

create table Mapped (
    ID_Mapped varchar(50),
    ID_Profile varchar(50),
    Mapped varchar(100),
    Mapped_Path varchar(150),
    Mapped_Type varchar(50),
    Mapped_Provider varchar(100),
    primary key (ID_Mapped, ID_Profile, Mapped)
);

create table Memory (
    ID_Memory varchar(50),
    Memory integer,
    Memory_Type varchar(100),
    Memory_Form varchar(50),
    Memory_Count integer,
    Memory_Width integer,
    Memory_Speed integer,
    primary key (ID_Memory)
);

create table Modem (
    ID_Modem varchar(50),
    Modem_ID integer,
    Modem varchar(100),
    Modem_Port varchar(50),
    Modem_Type varchar(50),
    primary key (ID_Modem, Modem_ID)
);

create table Monitor (
    ID_Monitor varchar(50),
    Monitor_ID integer,
    Monitor varchar(100),
    Monitor_Size double precision,
    primary key (ID_Monitor, Monitor_ID)
);

create table Motherboard (
    ID_Motherboard varchar(50),
    Motherboard varchar(100),
    Motherboard_Model varchar(100),
    Motherboard_SerialNumber varchar(50),
    Motherboard_Version varchar(100),
    primary key (ID_Motherboard)
);

create table Mouse (
    ID_Mouse varchar(50),
    Mouse_ID integer,
    Mouse varchar(100),
    Mouse_Type varchar(50),
    Mouse_Buttons integer,
    Mouse_Port varchar(50),
    primary key (ID_Mouse, Mouse_ID)
);

create table NetAdapter (
    ID_NetAdapter varchar(50),
    NetAdapter_ID integer,
    NetAdapter varchar(100),
    NetAdapter_Manufacturer varchar(100),
    NetAdapter_MAC varchar(50),
    primary key (ID_NetAdapter, NetAdapter_ID)
);

create table NetConfig (
    ID_NetConfig varchar(50),
    NetConfig_ID integer,
    NetConfig varchar(100),
    NetConfig_DHCP boolean,
    NetConfig_IP varchar(100),
    NetConfig_Subnet varchar(100),
    NetConfig_Router varchar(100),
    NetConfig_DNSName varchar(50),
    NetConfig_DNSDomain varchar(100),
    NetConfig_DNS1 varchar(50),
    NetConfig_DNS2 varchar(50),
    NetConfig_WINS1 varchar(50),
    NetConfig_WINS2 varchar(50),
    primary key (ID_NetConfig, NetConfig_ID)
);

create table OS (
    ID_OS varchar(50),
    OS varchar(100),
    OS_Version varchar(50),
    OS_InstallDate timestamp,
    OS_RegUser varchar(50),
    OS_Organization varchar(50),
    OS_SerialNumber varchar(50),
    primary key (ID_OS)
);

create table PC (
    ID_PC varchar(50),
    PC varchar(100),
    PC_Comment varchar(100),
    PC_ChassisType varchar(50),
    PC_DomainName varchar(100),
    PC_DomainNameNB varchar(50),
    PC_ADPath varchar(150),
    PC_SID varchar(100),
    PC_DomainRole varchar(50),
    PC_NumUsers integer,
    PC_Timezone integer,
    PC_DSTEnabled boolean,
    PC_LastBoot timestamp,
    PC_LastLogin timestamp,
    PC_NetServices boolean,
    PC_HAL varchar(50),
    PC_JoinedDomain timestamp,
    PC_SystemType varchar(50),
    primary key (ID_PC)
);

create table Permissions (
    ID_Perm varchar(50),
    Perm_ID integer,
    Perm_Target varchar(100),
    Perm_Type varchar(50),
    Perm_Name varchar(100),
    Perm_Permission varchar(100),
    primary key (ID_Perm, Perm_ID)
);

create table Ports (
    ID_Ports varchar(50),
    Ports_Serial integer,
    Ports_Parallel integer,
    Ports_IR integer,
    Ports_PCMCIA integer,
    Ports_USB integer,
    Ports_Firewire integer,
    Ports_Message varchar(100),
    primary key (ID_Ports)
);

create table Printers (
    ID_Printer varchar(50),
    Printer_ID integer,
    Printer varchar(150),
    Printer_Port varchar(50),
    Printer_SharedAs varchar(50),
    primary key (ID_Printer, Printer_ID)
);

create table Processes (
    ID_Process varchar(50),
    ProcessID integer,
    Process varchar(100),
    Process_Path varchar(150),
    Process_Owner varchar(50),
    Process_Memory integer,
    primary key (ID_Process, ProcessID)
);

create table QFE (
    ID_QFE varchar(50),
    QFE varchar(100),
    QFE_Category varchar(100),
    QFE_Description varchar(100),
    QFE_InstallDate timestamp,
    primary key (ID_QFE, QFE)
);

create table Registry (
    ID_Registry varchar(50),
    Registry_Key varchar(150),
    Registry_Value varchar(100),
    primary key (ID_Registry, Registry_Key)
);

create table Services (
    ID_Service varchar(50),
    Service varchar(100),
    Service_Status varchar(50),
    Service_StartType varchar(50),
    Service_Path varchar(255),
    Service_AcctName varchar(100),
    primary key (ID_Service, Service)
);

create table Software (
    ID_Software varchar(50),
    Software varchar(100),
    Software_Vendor varchar(50),
    Software_Version varchar(50),
    Software_InstallDate timestamp,
    Software_InstallSrc varchar(150),
    primary key (ID_Software, Software)
);

create table Startup (
    ID_Startup varchar(50),
    ID_Profile varchar(50),
    Startup_ID integer,
    Startup_Location varchar(100),
    Startup_Name varchar(50),
    Startup_Path varchar(150),
    primary key (ID_Startup, ID_Profile, Startup_ID)
);

create table SystemDrivers (
    ID_Driver varchar(50),
    Driver_Name varchar(100),
    Driver_Description varchar(150),
    Driver_Path varchar(255),
    Driver_Type varchar(50),
    Driver_StartMode varchar(50),
    primary key (ID_Driver, Driver_Name)
);

create table SystemInfo (
    ID_System varchar(50),
    System_Manufacturer varchar(100),
    System_Model varchar(100),
    System_SerialNumber varchar(50),
    System_UUID varchar(50),
    primary key (ID_System)
);

create table Tasks (
    ID_Tasks varchar(50),
    Task_ID integer,
    Task_JobName varchar(100),
    Task_State varchar(50),
    Task_Comment varchar(100),
    Task_Command varchar(255),
    Task_Schedule varchar(255),
    Task_LastRun timestamp,
    Task_Status varchar(100),
    Task_LastResult integer,
    Task_Account varchar(50),
    primary key (ID_Tasks, Task_ID)
);

create table Video (
    ID_Video varchar(50),
    Video_ID integer,
    Video varchar(100),
    Video_Frequency integer,
    Video_ScanMode varchar(50),
    Video_Driver varchar(50),
    Video_AdapterRAM integer,
    Video_Resolution varchar(50),
    Video_ColorDepth integer,
    primary key (ID_Video, Video_ID)
);

create table Virus (
    ID_Virus varchar(50),
    Virus_ID integer,
    Virus_Name varchar(100),
    Virus_Date timestamp,
    Virus_User varchar(50),
    Virus_Location varchar(255),
    Virus_Action varchar(50),
    primary key (ID_Virus, Virus_ID)
);

create table UserLogin (
    UserID varchar(50),
    LoginTime timestamp,
    AcctDomain varchar(100),
    AcctName varchar(50),
    ResourceDomain varchar(100),
    PCName varchar(50),
    ID varchar(50),
    primary key (UserID, LoginTime)
);
