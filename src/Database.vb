' Wraps one provider-neutral ADO.NET connection, command, data adapter and command builder, chosen
' at construction from application settings, and uses them to read and write one PC's rows across
' the fixed tables in TableList. QueryData fills a BRAVONODataSet for a PC found by name or ID.
' RecordData replaces a PC's stored rows by deleting them table by table and then writing the
' dataset back through the adapter, while UpdateLoginOnly writes only UserLogin. GetPCList and
' Fill run whatever select text they are given. All methods share the single command object and
' reset its text and connection before each use, so calls on one instance must not overlap.
Option Explicit On 
Option Strict On

#Region " Imports "

Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections.Specialized

#End Region

''' <summary>
''' Instances own the four ADO.NET objects below and release them in Dispose. When the provider
''' setting is None, all four stay Nothing and every public method returns without touching a
''' database.
''' </summary>
Public Class Database
    Implements IDisposable

#Region " Variables "

    ''' <summary>
    ''' Order matters. RecordData deletes in reverse order and inserts in this order, so SOS is
    ''' deleted last and written first. Each name must exist in BRAVONODataSet and in the database.
    ''' Except for UserLogin, the first column of each table holds the PC ID.
    ''' </summary>
    Dim TableList() As String = _
        {"SOS", "Profiles", "Shares", "Accounts", _
        "Admins", "AutoUpdate", _
        "BIOS", "Components", "CPU", "Desktop", _
        "Devices", "Disks", "Drives", "Email", _
        "EventLogs", "EventLogSettings", _
        "FileInfo", "Internet", _
        "Mapped", "Memory", "Modem", "Monitor", _
        "Motherboard", "Mouse", "NetAdapter", _
        "NetConfig", "OS", "PC", "Permissions", _
        "Ports", "Printers", "Processes", "QFE", _
        "Registry", "Services", "Software", _
        "Startup", "SystemDrivers", "SystemInfo", _
        "Tasks", "Video", "Virus", "UserLogin"}

    ''' <summary>
    ''' Seconds a command may run before the provider abandons it. It is set once in the constructor
    ''' on the shared command, so it applies to every query, delete and adapter select made here.
    ''' </summary>
    Private Const COMMAND_TIMEOUT As Integer = 180

    ''' <summary>
    ''' cmd is reused as the adapter's select command, and cb is bound to da. As a result, da.Update
    ''' uses insert, update and delete commands derived from whatever select text cmd holds at that
    ''' moment.
    ''' </summary>
    Private da As Common.DbDataAdapter
    Private con As Common.DbConnection
    Private cmd As Common.DbCommand
    Private cb As Common.DbCommandBuilder

#End Region

#Region " Constructor "

    Sub New()

        Dim cp As New Crypt
        Dim connectString As String
        Dim DBProvider As String

        ' The setting names an ADO.NET namespace, which is matched exactly in the Select Case
        ' below; the value None turns database access off.
        DBProvider = My.Settings.DatabaseProvider

        ' decrypt ConnectionString
        If My.Settings.EncryptConnectString Then
            connectString = cp.Decrypt(My.Settings.ConnectionString)
        Else
            connectString = My.Settings.ConnectionString
        End If

        ' Was the Database provider setup?
        If DBProvider <> "None" And connectString = "" Then
            ' The empty-string check runs before the provider switch. With an unrecognised
            ' provider and an empty string, this message is raised rather than the
            ' unsupported-provider one.
            Throw New ApplicationException _
            ("Invalid Connection string.  The Connection string" & _
            vbCr & "was empty or decryption failed")
        End If

        con = Nothing
        cmd = Nothing
        da = Nothing
        cb = Nothing

        Select Case DBProvider
            Case "None"
                ' Returns with all four fields still Nothing, and the command timeout below is
                ' never set.
                Exit Sub
            Case "System.Data.Odbc"
                con = New Data.Odbc.OdbcConnection(connectString)
                cmd = New Data.Odbc.OdbcCommand
                da = New Data.Odbc.OdbcDataAdapter
                ' Tying the builder to this adapter is what lets da.Update write tables later
                ' without hand-written commands; the same holds for each provider branch.
                cb = New Data.Odbc.OdbcCommandBuilder(CType(da, Data.Odbc.OdbcDataAdapter))
            Case "System.Data.OleDb"
                con = New Data.OleDb.OleDbConnection(connectString)
                cmd = New Data.OleDb.OleDbCommand
                da = New Data.OleDb.OleDbDataAdapter
                cb = New Data.OleDb.OleDbCommandBuilder(CType(da, Data.OleDb.OleDbDataAdapter))
            Case "System.Data.OracleClient"
                con = New Data.OracleClient.OracleConnection(connectString)
                cmd = New Data.OracleClient.OracleCommand
                da = New Data.OracleClient.OracleDataAdapter
                cb = New Data.OracleClient.OracleCommandBuilder(CType(da, Data.OracleClient.OracleDataAdapter))
            Case "System.Data.SqlClient"
                con = New Data.SqlClient.SqlConnection(connectString)
                cmd = New Data.SqlClient.SqlCommand
                da = New Data.SqlClient.SqlDataAdapter
                cb = New Data.SqlClient.SqlCommandBuilder(CType(da, Data.SqlClient.SqlDataAdapter))
            Case Else
                Throw New ApplicationException(DBProvider & _
                      " Database provider is not supported")
        End Select

        cmd.CommandTimeout = COMMAND_TIMEOUT

    End Sub

#End Region

#Region " Public Methods "

    Sub QueryData(ByVal dsTemp As BRAVONODataSet, ByVal PC_Name As String, ByVal PCorID As String, ByVal isID As Boolean)
        ' Records whether this call opened the connection, so the Finally block closes it only
        ' then and a caller that opened it beforehand keeps it open.
        Dim OpenedHere As Boolean = False
        Dim TableName As String

        If IsNothing(con) Then Exit Sub
        If IsNothing(dsTemp) Then Exit Sub

        ' Serves as the error-log label until the loop assigns a table name, so a failure during
        ' the ID lookup is logged under QueryData.
        TableName = "QueryData"

        Try
            If con.State <> ConnectionState.Open Then
                con.Open()
                OpenedHere = True
            End If

            cmd.Connection = con
            da.SelectCommand = cmd

            ' The dataset is emptied only when SOS already holds rows; otherwise existing rows in
            ' other tables stay, and Fill adds to them.
            If dsTemp.SOS.Count > 0 Then
                dsTemp.Clear()
            End If

            Dim PCID As String = ""

            If Not isID Then
                cmd.CommandText = _
                "Select ID from SOS where PC_Name='" & Replace(PCorID, "'", "''") & "'"

                ' ExecuteScalar yields Nothing when no SOS row has that name, so the method
                ' returns with the dataset already cleared and nothing filled; the Finally block
                ' still closes the connection.
                PCID = CType(cmd.ExecuteScalar(), String)

                If IsNothing(PCID) Then Exit Sub
            Else
                PCID = PCorID
            End If

            Dim dt As System.Data.DataTable

            ' Each table is filtered on its first column and ordered by its second, while
            ' UserLogin uses its ID column instead. Quotes are doubled, so a PCID of AB'C becomes
            ' the literal 'AB''C'.
            For Each TableName In TableList

                dt = dsTemp.Tables(TableName)
                If TableName = "UserLogin" Then
                    cmd.CommandText = _
                      "Select * from UserLogin Where ID=" & "'" & Replace(PCID, "'", "''") & "'" & " order by 2"
                Else
                    cmd.CommandText = _
                      "Select * from " & dt.TableName & " where " & dt.Columns(0).ColumnName & "=" & "'" & Replace(PCID, "'", "''") & "'" & " order by 2"
                End If
                Try
                    da.Fill(dsTemp, dt.TableName)
                Catch ex As Exception
                    ' A failure on EventLogs is ignored and the loop continues. A failure on any
                    ' other table ends the loop and is logged under that table's name and
                    ' rethrown.
                    If TableName <> "EventLogs" Then Throw
                End Try

            Next

        Catch ex As Exception
            ErrorLog(ex, PC_Name, TableName, ErrLogLevel.Errors)
            Throw
        Finally

            If con.State <> ConnectionState.Closed Then
                If OpenedHere Then
                    con.Close()
                End If
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Collects the first column of each row as a string. Returns Nothing rather than an empty
    ''' array when there is no connection or no row.
    ''' </summary>
    Function GetPCList(ByVal sql As String) As String()
        If IsNothing(con) Then Return Nothing
        Dim dr As Common.DbDataReader
        Dim sc As New StringCollection

        ' Opens the connection unconditionally and closes it in the Finally, so the connection
        ' must be closed on entry.
        con.Open()
        Try
            cmd.Connection = con
            cmd.CommandText = sql
            dr = cmd.ExecuteReader()

            Try
                Do While dr.Read()
                    sc.Add(dr.GetString(0))
                Loop
            Finally
                dr.Close()
            End Try
        Finally
            con.Close()
        End Try

        If sc.Count > 0 Then
            Dim s(sc.Count - 1) As String
            sc.CopyTo(s, 0)
            Return s
        Else
            Return Nothing
        End If

    End Function

    Function Fill(ByVal sql As String, ByVal dt As System.Data.DataTable) As Integer
        ' With no provider this returns 0, because Nothing converts to the Integer default.
        If IsNothing(con) Then Return Nothing

        cmd.Connection = con
        cmd.CommandText = sql
        da.SelectCommand = cmd

        ' The connection is not opened here: the adapter opens and closes it itself when it finds
        ' it closed. The result is the number of rows added to dt.
        Return da.Fill(dt)
    End Function

    Sub RecordData(ByVal ds As BRAVONODataSet, ByVal PC_Name As String)
        ' make sure everything is setup to record
        If IsNothing(con) Then Exit Sub
        If IsNothing(ds) Then Exit Sub
        ' Nothing is written when SOS is empty, because the PC ID comes from the first SOS row.
        If ds.SOS.Count = 0 Then Exit Sub

        Dim TableName As String = "RecordData"

        Try
            Dim dt As System.Data.DataTable
            Dim PC_ID As String = ds.SOS(0).ID

            con.Open()
            cmd.Connection = con
            da.SelectCommand = cmd

            'Make a copy of the array
            Dim tarray(TableList.Length - 1) As String
            Array.Copy(TableList, tarray, TableList.Length)
            ' Reversing gives UserLogin, Virus and so on down to Profiles and then SOS, so SOS
            ' rows are deleted last.
            Array.Reverse(tarray)

            Dim TableName2 As String
            'Delete all the rows of data with this PC_ID
            For Each TableName2 In tarray
                TableName = TableName2
                ' UserLogin is skipped in the delete pass, so its stored rows for the PC are kept.
                If TableName <> "UserLogin" Then
                    dt = ds.Tables(TableName)
                    cmd.CommandText = _
                      "Delete from " & TableName & " where " & dt.Columns(0).ColumnName & "=" & "'" & Replace(PC_ID, "'", "''") & "'"

                    ' A failing delete reaches the outer Catch, which ends the method before any
                    ' table is written.
                    cmd.ExecuteNonQuery()

                End If

            Next

            'Update the data
            For Each TableName2 In TableList
                TableName = TableName2
                dt = ds.Tables(TableName)
                ' Empty tables are skipped, which leaves that table with no rows for the PC after
                ' the delete pass.
                If dt.Rows.Count > 0 Then

                    If TableName = "UserLogin" Then
                        ' This select is not run to read rows. The command builder takes the table
                        ' and its columns from it to build the write commands.
                        cmd.CommandText = "Select * from UserLogin Where UserID='0'"
                    Else
                        cmd.CommandText = _
                              "Select * from " & TableName & " where " & dt.Columns(0).ColumnName & "=" & "'0'"
                    End If

                    ' After the select text changes, RefreshSchema makes the builder rebuild its
                    ' commands for this table instead of reusing those built for the previous one.
                    cb.RefreshSchema()
                    ' A failure here is logged and the loop moves on, so one bad table does not
                    ' stop the remaining tables from being written.
                    Try
                        da.Update(dt)
                    Catch ex As Exception
                        ErrorLog(ex, PC_Name, TableName, ErrLogLevel.Errors)
                    End Try
                End If
            Next

        Catch ex As Exception
            ErrorLog(ex, PC_Name, TableName, ErrLogLevel.Errors)
            Throw
        Finally

            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Writes only the UserLogin table through the adapter and deletes nothing first. Errors are
    ''' logged at the Full level and not rethrown.
    ''' </summary>
    Sub UpdateLoginOnly(ByVal ds As BRAVONODataSet, _
                        ByVal PC_Name As String)

        If IsNothing(con) Then Exit Sub
        If IsNothing(ds) Then Exit Sub
        If ds.UserLogin.Rows.Count = 0 Then Exit Sub

        Dim TableName As String = "UserLogin"

        Try

            con.Open()
            cmd.Connection = con
            da.SelectCommand = cmd

            cmd.CommandText = "Select * from UserLogin Where ID='0'"

            cb.RefreshSchema()
            da.Update(ds.Tables(TableName))

        Catch ex As Exception
            ErrorLog(ex, PC_Name, TableName, ErrLogLevel.Full)
        Finally

            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If

        End Try

    End Sub

#End Region

#Region " IDisposable Support "
    ''' <summary>
    ''' Makes Dispose idempotent: once set, later calls skip the disposal block.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not disposedValue Then
            If disposing Then

                If Not IsNothing(con) Then
                    con.Dispose()
                End If

                If Not IsNothing(cmd) Then
                    cmd.Dispose()
                End If

                If Not IsNothing(da) Then
                    da.Dispose()
                End If

                If Not IsNothing(cb) Then
                    cb.Dispose()
                End If


            End If

        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
