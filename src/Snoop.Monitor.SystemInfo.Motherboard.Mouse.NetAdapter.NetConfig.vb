' Collects hardware and network inventory through WMI and stores it as rows in the typed tables of
' ds, each stamped with ID. Every Get method points the shared wmi object's RelativePath at one
' WMI class, enumerates its instances and clips each text value to its column's MaxLength. On any
' exception, a method adds one row whose main text column holds "Error: " plus the message, and
' logs it through Misc.ErrorLog. Call order matters: GetSystemInfo sets SOS(0).PC_Model, which
' GetMotherboard may rewrite, and GetNetAdapter fills the Netcard index array that GetNetConfig
' matches against.
Imports System.Threading
Imports System.IO
Imports System.Net
Imports System.Management
Imports Microsoft.Win32
Imports System.DirectoryServices

Partial Public Class Snoop
    Implements IDisposable

#Region "Variables"

#End Region

#Region "Monitor"
    ''' <summary>
    ''' Adds one Monitor row per Win32_DesktopMonitor instance, numbering Monitor_ID from 0, then
    ''' prunes rows without a size. Monitor_Size is not assigned in this method, so only
    ''' Misc.Monitor_EDID or rows already in the table can supply it.
    ''' </summary>
    Sub GetMonitor()
        Try
            Dim itm_cnt As Integer = 0
            Dim dr As BRAVONODataSet.MonitorRow

            wmi.Path.RelativePath = "Win32_DesktopMonitor"
            For Each ob As ManagementObject In wmi.GetInstances
                dr = ds.Monitor.NewMonitorRow
                dr.ID_Monitor = ID
                dr.Monitor_ID = itm_cnt
                ' A null MonitorType makes ToString throw, which sends control to the catch block
                ' instead of adding this row.
                dr.Monitor = Left(ob("MonitorType").ToString, ds.Monitor.MonitorColumn.MaxLength)

                '---Monitor EDID
                If Not IsNothing(ob("PnPDeviceID")) Then
                    Dim dev As String = ob("PnPDeviceID").ToString
                    ' The row is passed in before it is added, so Misc.Monitor_EDID can fill
                    ' further columns from the registry for this PnP device.
                    Misc.Monitor_EDID(reg_hklm, dev, dr)
                End If

                ds.Monitor.AddMonitorRow(dr)
                itm_cnt += 1
            Next

            '---If more than 1 Monitor, delete those that are not connected
            itm_cnt = 0
            ' The count covers every row in ds.Monitor, not only those added in the loop above.
            For Each dr In ds.Monitor.Rows
                If Not dr.IsMonitor_SizeNull Then
                    itm_cnt += 1
                End If
            Next
            ' Pruning happens only when some rows, but not all of them, have a size. Example: 3
            ' rows with 1 sized gives itm_cnt 1, so 2 rows are removed; with 0 sized, all 3 are
            ' kept.
            If ds.Monitor.Rows.Count > itm_cnt And itm_cnt > 0 Then
                ' Rows to delete are collected first, because removing rows from the table while
                ' enumerating it would break the enumeration.
                Dim al As ArrayList = New ArrayList
                For Each dr In ds.Monitor
                    If dr.IsMonitor_SizeNull Then
                        al.Add(dr)
                    End If
                Next
                For Each dr In al
                    ds.Monitor.RemoveMonitorRow(dr)
                Next
            End If

        Catch ex As Exception
            ' Rows added before the exception stay in the table; this extra row is marked with
            ' Monitor_ID -1.
            Dim dr As BRAVONODataSet.MonitorRow
            dr = ds.Monitor.NewMonitorRow
            dr.ID_Monitor = ID
            dr.Monitor_ID = -1
            dr.Monitor = Left("Error: " & ex.Message, ds.Monitor.MonitorColumn.MaxLength)
            ds.Monitor.AddMonitorRow(dr)
            Misc.ErrorLog(ex, MachineName, "Monitor", Misc.ErrLogLevel.Errors)
        End Try

    End Sub
#End Region

#Region "System Info"
    ''' <summary>
    ''' Builds a single SystemInfo row from three WMI classes. When a class returns several
    ''' instances, the last instance's values win.
    ''' </summary>
    Sub GetSystemInfo()
        Try
            'Get Manufacturer, Model, Serial Number
            Dim dr As BRAVONODataSet.SystemInfoRow
            dr = ds.SystemInfo.NewSystemInfoRow
            dr.ID_System = ID

            wmi.Path.RelativePath = "Win32_ComputerSystem"
            For Each wmi_inst As ManagementObject In wmi.GetInstances()
                If Not IsNothing(wmi_inst("Manufacturer")) Then
                    dr.System_Manufacturer = Left(wmi_inst("Manufacturer").ToString, ds.SystemInfo.System_ManufacturerColumn.MaxLength)
                End If
                If Not IsNothing(wmi_inst("Model")) Then
                    dr.System_Model = Left(wmi_inst("Model").ToString, ds.SystemInfo.System_ModelColumn.MaxLength).Trim
                End If
            Next

            wmi.Path.RelativePath = "Win32_ComputerSystemProduct"
            For Each wmi_inst As ManagementObject In wmi.GetInstances()
                ' IdentifyingNumber and UUID are read without a null check, so a missing value
                ' throws and the catch block adds an error row instead of this one.
                dr.System_SerialNumber = Left(wmi_inst("IdentifyingNumber").ToString, ds.SystemInfo.System_SerialNumberColumn.MaxLength)
                dr.System_UUID = Left(wmi_inst("UUID").ToString, ds.SystemInfo.System_UUIDColumn.MaxLength)
            Next

            ' Falls back to the enclosure serial when the product serial is missing or empty. Or
            ' evaluates both sides, but the right side is guarded by AndAlso.
            If dr.IsSystem_SerialNumberNull Or (Not dr.IsSystem_SerialNumberNull AndAlso dr.System_SerialNumber = "") Then
                wmi.Path.RelativePath = "Win32_SystemEnclosure"
                For Each wmi_inst As ManagementObject In wmi.GetInstances()
                    dr.System_SerialNumber = Left(wmi_inst("SerialNumber").ToString, ds.SystemInfo.System_SerialNumberColumn.MaxLength)
                Next
            End If

            If Not dr.IsSystem_ModelNull Then
                ' SOS(0) must already exist, or this throws into the catch block. PC_Model is set
                ' even when the row is discarded below.
                ds.SOS(0).PC_Model = dr.System_Model
            End If

            '---Check Manufacturer Name for bad null records
            If Not dr.IsSystem_ManufacturerNull AndAlso Not dr.System_Manufacturer.Trim = "" Then
                ds.SystemInfo.AddSystemInfoRow(dr)
            End If

        Catch ex As Exception
            Dim dr As BRAVONODataSet.SystemInfoRow
            dr = ds.SystemInfo.NewSystemInfoRow
            dr.ID_System = ID
            dr.System_Manufacturer = Left("Error: " & ex.Message, ds.SystemInfo.System_ManufacturerColumn.MaxLength)
            ds.SystemInfo.AddSystemInfoRow(dr)
            Misc.ErrorLog(ex, MachineName, "SystemInfo", Misc.ErrLogLevel.Errors)
        End Try

    End Sub
#End Region

#Region "Motherboard"
    ''' <summary>
    ''' Adds one Motherboard row per Win32_BaseBoard instance and, on each pass, may rewrite
    ''' SOS(0).PC_Model using the board or the system manufacturer.
    ''' </summary>
    Sub GetMotherboard()
        Try

            Dim dr As BRAVONODataSet.MotherboardRow
            Dim arr1 As String()

            Dim strManufacturer As String = ""
            Dim strProduct As String = ""


            '---Motherboard
            wmi.Path.RelativePath = "Win32_BaseBoard"
            For Each wmi_inst As ManagementObject In wmi.GetInstances
                dr = ds.Motherboard.NewMotherboardRow
                dr.ID_Motherboard = ID
                dr.Motherboard = Left(wmi_inst("Manufacturer").ToString, ds.Motherboard.MotherboardColumn.MaxLength)
                dr.Motherboard_Model = Left(wmi_inst("Product").ToString, ds.Motherboard.Motherboard_ModelColumn.MaxLength)
                ' Trim("."c) removes only leading and trailing dots, so "..AB12." becomes "AB12".
                dr.Motherboard_SerialNumber = Left(wmi_inst("SerialNumber").ToString.Trim("."c), ds.Motherboard.Motherboard_SerialNumberColumn.MaxLength)
                If Not IsNothing(wmi_inst("Version")) Then
                    dr.Motherboard_Version = Left(wmi_inst("Version").ToString, ds.Motherboard.Motherboard_VersionColumn.MaxLength)
                End If

                strManufacturer = dr.Motherboard
                strProduct = dr.Motherboard_Model

                ' A placeholder model that starts with "System " or equals "To Be Filled By
                ' O.E.M." is replaced outright by the board's product name.
                If Not ds.SOS(0).IsPC_ModelNull AndAlso (ds.SOS(0).PC_Model.StartsWith("System ") Or ds.SOS(0).PC_Model = "To Be Filled By O.E.M.") Then
                    ds.SOS(0).PC_Model = strProduct

                ElseIf ds.SystemInfo.Count > 0 Then
                    ' If the system manufacturer is the placeholder "System Manufacturer", the
                    ' board manufacturer is used instead.
                    Dim manufacturer As String = ds.SystemInfo(0).System_Manufacturer
                    If manufacturer = "System Manufacturer" Then manufacturer = strManufacturer

                    ' Only the first word of the manufacturer becomes the prefix. Example: "Acme
                    ' Corp" with model "Z100" gives "Acme Z100".
                    arr1 = Split(manufacturer, " ")
                    If UBound(arr1) >= 0 Then
                        Dim model As String
                        If ds.SOS(0).IsPC_ModelNull Then model = "" Else model = ds.SOS(0).PC_Model

                        ' Drops a leading "HP " so that it is not repeated after the prefix; the
                        ' length test keeps a bare "HP " unchanged.
                        If model.StartsWith("HP ") And model.Length > 3 Then model = model.Substring(3)
                        ds.SOS(0).PC_Model = arr1(0) & " " & model
                    End If
                End If

                '------Add Motherboard---
                If Not dr.IsMotherboardNull AndAlso Not dr.Motherboard.Trim = "" Then
                    ds.Motherboard.AddMotherboardRow(dr)
                End If

            Next

        Catch ex As Exception
            Dim dr As BRAVONODataSet.MotherboardRow
            dr = ds.Motherboard.NewMotherboardRow
            dr.ID_Motherboard = ID
            dr.Motherboard = Left("Error: " & ex.Message, ds.Motherboard.MotherboardColumn.MaxLength)
            ds.Motherboard.AddMotherboardRow(dr)
            Misc.ErrorLog(ex, MachineName, "Motherboard", Misc.ErrLogLevel.Errors)
        End Try

    End Sub
#End Region

#Region "Mouse"
    ''' <summary>
    ''' Adds one Mouse row per Win32_PointingDevice instance. Mouse_ID counts only the rows kept, so
    ''' IDs stay consecutive from 0.
    ''' </summary>
    Sub GetMouse()
        Try
            Dim itm_cnt As Integer = 0
            Dim dr As BRAVONODataSet.MouseRow
            wmi.Path.RelativePath = "Win32_PointingDevice"

            For Each ob As ManagementObject In wmi.GetInstances
                dr = ds.Mouse.NewMouseRow
                dr.ID_Mouse = ID
                dr.Mouse_ID = itm_cnt
                dr.Mouse = Left(ob("Description").ToString, ds.Mouse.MouseColumn.MaxLength)
                ' Choose is 1-based, so PointingType 1 gives "Other", 3 gives "Mouse" and 9 gives
                ' "Optical Sensor". A value outside 1 to 9 makes Choose return Nothing, and the
                ' ToString call then throws into the catch block.
                dr.Mouse_Type = Choose(Convert.ToInt32(ob("PointingType")), "Other", "Unknown", "Mouse", "Track Ball", "Track Point", "Glide Point", "Touch Pad", "Touch Screen", "Optical Sensor").ToString()
                dr.Mouse_Buttons = ob("NumberOfButtons")

                If Not IsNothing(ob("DeviceInterface")) Then
                    ' Codes 1 to 8 and 160 to 162 have names; any other code becomes "Unknown".
                    ' When DeviceInterface is null, Mouse_Port is left unset.
                    Select Case Convert.ToInt32(ob("DeviceInterface"))
                        Case 1
                            dr.Mouse_Port = "Other"
                        Case 2
                            dr.Mouse_Port = "Unknown"
                        Case 3
                            dr.Mouse_Port = "Serial"
                        Case 4
                            dr.Mouse_Port = "PS/2"
                        Case 5
                            dr.Mouse_Port = "IR"
                        Case 6
                            dr.Mouse_Port = "HP-HIL"
                        Case 7
                            dr.Mouse_Port = "Bus"
                        Case 8
                            dr.Mouse_Port = "ADB"
                        Case 160
                            dr.Mouse_Port = "Bus DB9"
                        Case 161
                            dr.Mouse_Port = "Bus DIN"
                        Case 162
                            dr.Mouse_Port = "USB"
                        Case Else
                            dr.Mouse_Port = "Unknown"
                    End Select
                End If

                ' A device described as "SMS Virtual Mouse" is dropped and does not use up a
                ' Mouse_ID.
                If Not dr.Mouse = "SMS Virtual Mouse" Then
                    ds.Mouse.AddMouseRow(dr)
                    itm_cnt += 1
                End If
            Next

        Catch ex As Exception
            Dim dr As BRAVONODataSet.MouseRow
            dr = ds.Mouse.NewMouseRow
            dr.ID_Mouse = ID
            dr.Mouse_ID = -1
            dr.Mouse = Left("Error: " & ex.Message, ds.Mouse.MouseColumn.MaxLength)
            ds.Mouse.AddMouseRow(dr)
            Misc.ErrorLog(ex, MachineName, "Mouse", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

#End Region

#Region "NetAdapter"
    ''' <summary>
    ''' Fills NetAdapter rows and records each kept adapter's WMI index in Netcard, which
    ''' GetNetConfig uses as its filter.
    ''' </summary>
    Sub GetNetAdapter()
        '---Use the Description as the adapter name, and the Name only when no Description is given
        Try
            Dim NetCard_cnt As Integer = 0
            Dim Name As String
            Dim dr As BRAVONODataSet.NetAdapterRow

            ' Netcard gets 51 slots (0 to 50); a 52nd kept adapter would overflow it and throw
            ' into the catch block.
            ReDim Netcard(50)
            wmi.Path.RelativePath = "Win32_NetworkAdapter"

            For Each ob As ManagementObject In wmi.GetInstances
                If Not IsNothing(ob("Description")) Then
                    Name = ob("Description").ToString
                Else
                    Name = ob("Name").ToString
                End If
                ' Keeps only adapters with a MAC address whose name does not start with "WAN" or
                ' "RAS" and does not contain "Miniport".
                If Not IsNothing(ob("MACAddress")) AndAlso (Not Name.StartsWith("WAN") And Not Name.StartsWith("RAS") And Not Name.IndexOf("Miniport") >= 0) Then
                    dr = ds.NetAdapter.NewNetAdapterRow
                    dr.ID_NetAdapter = ID
                    dr.NetAdapter_ID = Convert.ToInt32(ob("index"))
                    ' The stored name always reads Description, so the Name fallback above affects
                    ' only the filter.
                    dr.NetAdapter = Left(ob("Description").ToString, ds.NetAdapter.NetAdapterColumn.MaxLength)
                    dr.NetAdapter_Manufacturer = Left(ob("Manufacturer").ToString, ds.NetAdapter.NetAdapter_ManufacturerColumn.MaxLength)
                    dr.NetAdapter_MAC = Left(ob("MACAddress").ToString, ds.NetAdapter.NetAdapter_MACColumn.MaxLength)
                    ds.NetAdapter.AddNetAdapterRow(dr)
                    '---Record Netcard Index
                    Netcard(NetCard_cnt) = Convert.ToInt32(ob("index"))
                    NetCard_cnt += 1
                End If
            Next
            ' Shrinks Netcard to the number of kept adapters; with none, ReDim Preserve to -1
            ' leaves an empty array. An exception before this line leaves Netcard at 51 entries.
            ReDim Preserve Netcard(NetCard_cnt - 1)
        Catch ex As Exception
            Dim dr As BRAVONODataSet.NetAdapterRow
            dr = ds.NetAdapter.NewNetAdapterRow
            dr.ID_NetAdapter = ID
            dr.NetAdapter_ID = -1
            dr.NetAdapter = Left("Error: " & ex.Message, ds.NetAdapter.NetAdapterColumn.MaxLength)
            ds.NetAdapter.AddNetAdapterRow(dr)
            Misc.ErrorLog(ex, MachineName, "NetAdapter", Misc.ErrLogLevel.Errors)
        End Try

        '---Older OS's don't have this Namespace, so if no adapters found, use the Configuration instead
        If ds.NetAdapter.Count = 0 Then
            Try
                Dim NetCard_cnt As Integer = 0
                Dim dr As BRAVONODataSet.NetAdapterRow

                ReDim Netcard(50)
                wmi.Path.RelativePath = "Win32_NetworkAdapterConfiguration"

                For Each ob As ManagementObject In wmi.GetInstances
                    ' Only configurations with at least one IP address are kept.
                    ' NetAdapter_Manufacturer is not set on this path.
                    If Not IsNothing(ob("IPAddress")) AndAlso UBound(ob("IPAddress")) >= 0 Then
                        dr = ds.NetAdapter.NewNetAdapterRow
                        dr.ID_NetAdapter = ID
                        dr.NetAdapter_ID = Convert.ToInt32(ob("index"))
                        dr.NetAdapter = Left(ob("Description").ToString, ds.NetAdapter.NetAdapterColumn.MaxLength)
                        dr.NetAdapter_MAC = Left(ob("MACAddress").ToString, ds.NetAdapter.NetAdapter_MACColumn.MaxLength)
                        ds.NetAdapter.AddNetAdapterRow(dr)
                        '---Record Netcard Index
                        Netcard(NetCard_cnt) = Convert.ToInt32(ob("index"))
                        NetCard_cnt += 1
                    End If
                Next
                ReDim Preserve Netcard(NetCard_cnt - 1)
            Catch ex As Exception
                Dim dr As BRAVONODataSet.NetAdapterRow
                dr = ds.NetAdapter.NewNetAdapterRow
                dr.ID_NetAdapter = ID
                dr.NetAdapter_ID = -1
                dr.NetAdapter = Left("Error: " & ex.Message, ds.NetAdapter.NetAdapterColumn.MaxLength)
                ds.NetAdapter.AddNetAdapterRow(dr)
                Misc.ErrorLog(ex, MachineName, "NetAdapter", Misc.ErrLogLevel.Errors)
            End Try
        End If
    End Sub
#End Region

#Region "NetConfig"
    ''' <summary>
    ''' Adds one NetConfig row per WMI configuration whose Index is in Netcard, then copies one
    ''' adapter's name, IP, DHCP flag and MAC into SOS(0).
    ''' </summary>
    Sub GetNetConfig()
        '---Get Network Configuration
        Dim i As Integer
        If Netcard.Length >= 0 Then
            Try
                Dim dr As BRAVONODataSet.NetConfigRow
                Dim m As Integer

                wmi.Path.RelativePath = "Win32_NetworkAdapterConfiguration"

                For Each ob As ManagementObject In wmi.GetInstances
                    For i = 0 To UBound(Netcard)
                        ' Every configuration is compared with every recorded index, and each
                        ' match yields a row whose NetConfig_ID is that index.
                        If Convert.ToInt32(ob("Index")) = Netcard(i) Then
                            dr = ds.NetConfig.NewNetConfigRow
                            dr.ID_NetConfig = ID
                            dr.NetConfig_ID = Netcard(i)
                            ' InStr is 1-based. Example: for "[00000007] Gigabit Adapter", "] " is
                            ' found at 10, and Mid from 12 gives "Gigabit Adapter".
                            m = InStr(ob("Caption").ToString, "] ")
                            If m > 0 Then
                                ' The start position is capped at MaxLength - 2; the copied text
                                ' itself is not clipped here.
                                m = IIf(m > ds.NetConfig.NetConfigColumn.MaxLength - 2, ds.NetConfig.NetConfigColumn.MaxLength - 2, m)
                                dr.NetConfig = Mid(ob("Caption").ToString, m + 2)
                            Else
                                dr.NetConfig = Left(ob("Description").ToString, ds.NetConfig.NetConfigColumn.MaxLength)
                            End If

                            ' Defaults to False so that the column has a value when WMI reports no
                            ' DHCPEnabled.
                            dr.NetConfig_DHCP = False
                            If Not IsNothing(ob("DHCPEnabled")) Then
                                dr.NetConfig_DHCP = ob("DHCPEnabled")
                            End If

                            If Not IsNothing(ob("IPAddress")) AndAlso UBound(ob("IPAddress")) >= 0 Then
                                ' Only the first entry of each address array is stored; UBound >=
                                ' 0 ensures that entry exists.
                                dr.NetConfig_IP = Misc.Format_IP(CType(ob("IPAddress"), String())(0))
                            End If
                            If Not IsNothing(ob("IPSubnet")) AndAlso UBound(ob("IPSubnet")) >= 0 Then
                                dr.NetConfig_Subnet = Misc.Format_IP(CType(ob("IPSubnet"), String())(0))
                            End If
                            If Not IsNothing(ob("DefaultIPGateway")) AndAlso UBound(ob("DefaultIPGateway")) >= 0 Then
                                dr.NetConfig_Router = Misc.Format_IP(CType(ob("DefaultIPGateway"), String())(0))
                            End If

                            If Not IsNothing(ob("DNSHostName")) Then
                                dr.NetConfig_DNSName = Left(ob("DNSHostName").ToString, ds.NetConfig.NetConfig_DNSNameColumn.MaxLength).ToLower
                            End If
                            If Not IsNothing(ob("DNSDomain")) Then
                                dr.NetConfig_DNSDomain = Left(ob("DNSDomain").ToString, ds.NetConfig.NetConfig_DNSDomainColumn.MaxLength)
                            End If

                            If Not IsNothing(ob("DNSServerSearchOrder")) AndAlso UBound(ob("DNSServerSearchOrder")) >= 0 Then
                                dr.NetConfig_DNS1 = Misc.Format_IP(CType(ob("DNSServerSearchOrder"), String())(0))
                            End If
                            ' The second DNS server is stored only when the search order has at
                            ' least two entries.
                            If Not IsNothing(ob("DNSServerSearchOrder")) AndAlso UBound(ob("DNSServerSearchOrder")) >= 1 Then
                                dr.NetConfig_DNS2 = Misc.Format_IP(CType(ob("DNSServerSearchOrder"), String())(1))
                            End If

                            If Not IsNothing(ob("WINSPrimaryServer")) Then
                                dr.NetConfig_WINS1 = Misc.Format_IP(ob("WINSPrimaryServer").ToString)
                            End If
                            If Not IsNothing(ob("WINSSecondaryServer")) Then
                                dr.NetConfig_WINS2 = Misc.Format_IP(ob("WINSSecondaryServer").ToString)
                            End If

                            ds.NetConfig.AddNetConfigRow(dr)
                        End If
                    Next
                Next

                '---Use first listed netconfig IP (not 000.000.000.000) for SOS.IPAddress
                For i = 0 To ds.NetConfig.Count - 1
                    If Not ds.NetConfig(i).IsNetConfig_IPNull AndAlso (Not (ds.NetConfig(i).NetConfig_IP = "000.000.000.000") And ds.NetConfig(i).NetConfig_IP.Length > 0) Then
                        m = InStr(ds.NetAdapter(i).NetAdapter, " (")
                        ' A trailing " (" suffix is cut only when it starts past half the name.
                        ' Example: "Gigabit Adapter (Copy 2)" has length 24 and m 16, so 16 > 12
                        ' gives "Gigabit Adapter"; "Net (A) Card" keeps its full name.
                        If m > ds.NetAdapter(i).NetAdapter.Length / 2 Then
                            ds.SOS(0).NetCard = Left(ds.NetAdapter(i).NetAdapter, m - 1)
                        Else
                            ds.SOS(0).NetCard = ds.NetAdapter(i).NetAdapter
                        End If
                        ds.SOS(0).IP_Address = ds.NetConfig(i).NetConfig_IP
                        ds.SOS(0).DHCP = ds.NetConfig(i).NetConfig_DHCP
                        ds.SOS(0).MAC_Address = ds.NetAdapter(i).NetAdapter_MAC
                        Exit For
                    End If
                Next
                '---If no IPs are found, use the first netcard found
                If ds.SOS(0).IsNetCardNull Then
                    If Not ds.NetAdapter(0).IsNetAdapterNull Then
                        ds.SOS(0).NetCard = ds.NetAdapter(0).NetAdapter
                    End If
                    If Not ds.NetAdapter(0).IsNetAdapter_MACNull Then
                        ds.SOS(0).MAC_Address = ds.NetAdapter(0).NetAdapter_MAC
                    End If
                End If
            Catch ex As Exception
                ' The error row sets NetConfig_DHCP to False so that the column has a value, and
                ' marks the row with NetConfig_ID -1.
                Dim dr As BRAVONODataSet.NetConfigRow
                dr = ds.NetConfig.NewNetConfigRow
                dr.ID_NetConfig = ID
                dr.NetConfig_ID = -1
                dr.NetConfig_DHCP = False
                dr.NetConfig = Left("Error: " & ex.Message, ds.NetConfig.NetConfigColumn.MaxLength)
                ds.NetConfig.AddNetConfigRow(dr)
                Misc.ErrorLog(ex, MachineName, "NetConfig", Misc.ErrLogLevel.Errors)
            End Try
        End If

    End Sub
#End Region

End Class
