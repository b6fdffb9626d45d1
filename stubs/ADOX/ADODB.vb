' Stand-in for the ADODB library (Microsoft ActiveX Data Objects) that dt2mdb.vb uses to fill an
' Access (Jet) file. There is no COM and no Jet engine here: the file is an SQLite file reached through
' Mono.Data.Sqlite (see ADOX.vb). Connection opens the file named by "Data Source=", Recordset opens a
' table, reads each field's ADO type from the column's declared type, and AddNew/Update insert a row.
' Only the members the program calls are here.
Imports System.Collections
Imports System.Collections.Generic
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum DataTypeEnum
        adSmallInt = 2
        adInteger = 3
        adSingle = 4
        adDouble = 5
        adDate = 7
        adBoolean = 11
        adUnsignedTinyInt = 17
        adNumeric = 131
        adVarWChar = 202
        adLongVarWChar = 203
        adLongVarBinary = 205
    End Enum

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
    End Enum

    Public Enum LockTypeEnum
        adLockOptimistic = 3
    End Enum

    Public Enum EditModeEnum
        adEditNone = 0
        adEditAdd = 2
    End Enum

    Public Class Connection
        Friend Db As SqliteConnection

        ''' <summary>1 when open, 0 when closed.</summary>
        Public ReadOnly Property State() As Integer
            Get
                Return If(Db IsNot Nothing AndAlso Db.State = System.Data.ConnectionState.Open, 1, 0)
            End Get
        End Property

        ''' <summary>Opens an existing file named by "Data Source=".</summary>
        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            ' UserID, Password and Options are ignored and only the Data Source key is used, while
            ' ADO hands them to the provider.
            OpenFile(ConnectionString, False)
        End Sub

        Friend Sub OpenFile(ByVal ConnectionString As String, ByVal create As Boolean)
            Dim b As New System.Data.Common.DbConnectionStringBuilder
            b.ConnectionString = ConnectionString
            Dim file As String = CStr(b("Data Source"))
            If create = System.IO.File.Exists(file) Then
                Throw New System.Runtime.InteropServices.COMException(If(create, "Database already exists: ", "Could not find file: ") & file)
            End If
            Db = New SqliteConnection("Data Source=" & file)
            Db.Open()
        End Sub

        ''' <summary>
        ''' Options is ignored and nothing is returned, unlike ADO, whose Execute gives back a
        ''' Recordset.
        ''' </summary>
        Public Sub Execute(ByVal CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Options As Integer = -1)
            Using cmd = Db.CreateCommand()
                cmd.CommandText = CommandText
                RecordsAffected = cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            Db.Close()
        End Sub
    End Class

    Public Class Recordset
        Private conn As Connection
        Private table As String
        Private _fields As Fields
        Private _state As Integer
        Private _editMode As EditModeEnum

        ' Declared SQL type of each ADO type (VARCHAR and NUMERIC take a size, see ADOX.Tables).
        Friend Shared ReadOnly TypeNames As New Dictionary(Of Integer, String) From {
            {DataTypeEnum.adSmallInt, "SMALLINT"}, {DataTypeEnum.adInteger, "INT"}, {DataTypeEnum.adSingle, "SINGLE"},
            {DataTypeEnum.adDouble, "DOUBLE"}, {DataTypeEnum.adDate, "DATETIME"}, {DataTypeEnum.adBoolean, "BIT"},
            {DataTypeEnum.adUnsignedTinyInt, "TINYINT"}, {DataTypeEnum.adNumeric, "NUMERIC"},
            {DataTypeEnum.adVarWChar, "VARCHAR"}, {DataTypeEnum.adLongVarWChar, "TEXT"}, {DataTypeEnum.adLongVarBinary, "BLOB"}}

        Public ReadOnly Property State() As Integer
            Get
                Return _state
            End Get
        End Property

        ''' <summary>adEditAdd from AddNew until the row is inserted or the insert cancelled.</summary>
        Public ReadOnly Property EditMode() As EditModeEnum
            Get
                Return _editMode
            End Get
        End Property

        Public ReadOnly Property Fields() As Fields
            Get
                Return _fields
            End Get
        End Property

        ''' <summary>Opens table Source: one Field per column, typed from the column's declared type.</summary>
        Public Sub Open(ByVal Source As Object, ByVal ActiveConnection As Object, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockOptimistic, Optional ByVal Options As Integer = -1)
            ' Source is taken only as a table name and no rows are read, so every Field.Value
            ' starts as Nothing; ADO also takes SQL text and positions on the first record.
            ' CursorType, LockType and Options are ignored.
            conn = DirectCast(ActiveConnection, Connection)
            table = CStr(Source)
            _fields = New Fields
            Using cmd = conn.Db.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(" & ADOX.Tables.Quote(table) & ")"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim f As New Field
                        f.Name = r.GetString(1)
                        Dim decl As String = r.GetString(2).ToUpperInvariant()
                        Dim p As Integer = decl.IndexOf("("c)
                        If p > 0 Then
                            f.DefinedSize = CInt(Val(decl.Substring(p + 1)))
                            decl = decl.Substring(0, p)
                        End If
                        For Each kv In TypeNames
                            If kv.Value = decl Then f.Type = CType(kv.Key, DataTypeEnum)
                        Next
                        _fields.Add(f)
                    End While
                End Using
            End Using
            If _fields.Count = 0 Then Throw New System.Runtime.InteropServices.COMException("Table not found: " & table)
            _state = 1
        End Sub

        Public Sub AddNew()
            For Each f As Field In _fields
                f.Value = Nothing
            Next
            _editMode = EditModeEnum.adEditAdd
        End Sub

        Public Sub CancelUpdate()
            AddNew()
            _editMode = EditModeEnum.adEditNone
        End Sub

        Public Sub Close()
            _state = 0
        End Sub

        ''' <summary>Inserts the new row: every field given a value.</summary>
        Public Sub Update()
            ' Update always inserts, with no check that AddNew came first, whereas ADO writes
            ' changes to the current record when no add is pending.
            Using cmd = conn.Db.CreateCommand()
                Dim names As New List(Of String), marks As New List(Of String)
                For Each f As Field In _fields
                    If f.Value IsNot Nothing Then
                        names.Add(ADOX.Tables.Quote(f.Name))
                        marks.Add("@p" & marks.Count)
                        cmd.Parameters.Add(New SqliteParameter(marks(marks.Count - 1), f.Value))
                    End If
                Next
                cmd.CommandText = "INSERT INTO " & ADOX.Tables.Quote(table) & If(names.Count = 0, " DEFAULT VALUES", " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", marks) & ")")
                cmd.ExecuteNonQuery()
            End Using
            _editMode = EditModeEnum.adEditNone
        End Sub
    End Class

    Public Class Fields
        Implements IEnumerable

        Private list As New List(Of Field)

        Friend Sub Add(ByVal f As Field)
            list.Add(f)
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    ' A name that matches no field gives Nothing in this stub, unlike ADO, which
                    ' raises an error.
                    Return list.Find(Function(f) String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                End If
                Return list(CInt(Index))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Field
        Public Name As String
        Public Type As DataTypeEnum = DataTypeEnum.adVarWChar
        Public DefinedSize As Integer
        Public Value As Object
    End Class

End Namespace
