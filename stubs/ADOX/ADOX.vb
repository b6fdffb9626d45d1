' Stand-in for the ADOX library (Microsoft ADO Ext. for DDL and Security) that dt2mdb.vb uses to make
' an Access (Jet) file. There is no COM and no Jet engine here: the "Access file" is an SQLite file
' written through Mono.Data.Sqlite. Catalog.Create makes the file, Tables.Append makes a table with
' one column per ADOX.Column (its type, size, Nullable and Default) and the primary key from Keys.
' Only the members the program calls are here.
Imports System.Collections
Imports System.Collections.Generic

Namespace ADOX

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

    Public Enum KeyTypeEnum
        adKeyPrimary = 1
    End Enum

    Public Class Catalog
        Private conn As ADODB.Connection

        ''' <summary>Creates the file named by "Data Source=" and leaves the catalog connected to it.</summary>
        Public Function Create(ByVal ConnectString As String) As Object
            conn = New ADODB.Connection
            conn.OpenFile(ConnectString, True)
            Return conn
        End Function

        Public Property ActiveConnection() As Object
            Get
                Return conn
            End Get
            Set(ByVal value As Object)
                conn = DirectCast(value, ADODB.Connection)
            End Set
        End Property

        Public ReadOnly Property Tables() As Tables
            Get
                Return New Tables(conn)
            End Get
        End Property
    End Class

    Public Class Tables
        Implements IEnumerable

        Private conn As ADODB.Connection

        Friend Sub New(ByVal c As ADODB.Connection)
            conn = c
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim list As New List(Of Table)
            Using cmd = conn.Db.CreateCommand()
                ' Tables read back carry only Name, with empty Columns and Keys, unlike ADOX,
                ' where each Table exposes its columns, keys and Type.
                cmd.CommandText = "select name from sqlite_master where type='table' order by name"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim t As New Table
                        t.Name = r.GetString(0)
                        list.Add(t)
                    End While
                End Using
            End Using
            Return list.GetEnumerator()
        End Function

        ''' <summary>CREATE TABLE from the table's columns and keys.</summary>
        Public Sub Append(ByVal Item As Object)
            Dim tbl As Table = DirectCast(Item, Table)
            Dim parts As New List(Of String)
            For Each c As Column In tbl.Columns
                Dim s As String = Quote(c.Name) & " " & SqlType(c)
                If c.Properties.Has("Nullable") AndAlso Not CBool(c.Properties("Nullable").Value) Then s &= " NOT NULL"
                If c.Properties.Has("Default") Then s &= " DEFAULT " & CStr(c.Properties("Default").Value)
                parts.Add(s)
            Next
            For Each k As Key In tbl.Keys
                Dim names As New List(Of String)
                For Each c As Column In k.Columns
                    names.Add(Quote(c.Name))
                Next
                ' Each key becomes a PRIMARY KEY whatever its Type, while ADOX also makes unique
                ' and foreign keys.
                parts.Add("CONSTRAINT " & Quote(k.Name) & " PRIMARY KEY (" & String.Join(", ", names) & ")")
            Next
            conn.Execute("CREATE TABLE " & Quote(tbl.Name) & " (" & String.Join(", ", parts) & ")")
        End Sub

        Friend Shared Function Quote(ByVal name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        ' The declared SQL type of each ADO type; ADODB.Recordset reads the type back from it.
        Private Shared Function SqlType(ByVal c As Column) As String
            Select Case c.Type
                Case DataTypeEnum.adVarWChar
                    Return "VARCHAR(" & If(c.DefinedSize > 0, c.DefinedSize, 255) & ")"
                Case DataTypeEnum.adNumeric
                    Return "NUMERIC(" & c.Precision & "," & c.NumericScale & ")"
                Case Else
                    Return ADODB.Recordset.TypeNames(CInt(c.Type))
            End Select
        End Function
    End Class

    Public Class Table
        Public Name As String
        Public ParentCatalog As Catalog
        Public ReadOnly Columns As New Columns
        Public ReadOnly Keys As New Keys
    End Class

    Public Class Columns
        Implements IEnumerable

        Private list As New List(Of Column)

        ''' <summary>Adds a Column, or a new column of that name, type and size.</summary>
        Public Sub Append(ByVal Item As Object, Optional ByVal Type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional ByVal DefinedSize As Integer = 0)
            Dim c As Column = TryCast(Item, Column)
            If c Is Nothing Then
                c = New Column
                c.Name = CStr(Item)
                c.Type = Type
                c.DefinedSize = DefinedSize
            End If
            list.Add(c)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Column
            Get
                If TypeOf Index Is String Then
                    ' A name that matches no column gives Nothing here, where ADOX raises an
                    ' error.
                    Return list.Find(Function(c) String.Equals(c.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                End If
                Return list(CInt(Index))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Column
        Public Name As String
        Public Type As DataTypeEnum = DataTypeEnum.adVarWChar
        Public DefinedSize As Integer
        Public Precision As Integer
        Public NumericScale As Integer
        Public ReadOnly Properties As New Properties
    End Class

    Public Class Properties
        Private items As New Dictionary(Of String, [Property])(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal Name As String) As [Property]
            Get
                ' Any name yields a Property, made on first use, whereas ADOX raises an error for
                ' a property the provider does not define.
                If Not items.ContainsKey(Name) Then items(Name) = New [Property]
                Return items(Name)
            End Get
        End Property

        Friend Function Has(ByVal Name As String) As Boolean
            Return items.ContainsKey(Name) AndAlso items(Name).Value IsNot Nothing
        End Function
    End Class

    Public Class [Property]
        Public Value As Object
    End Class

    Public Class Keys
        Implements IEnumerable

        Private list As New List(Of Key)

        Public Sub Append(ByVal Item As Object, Optional ByVal Type As KeyTypeEnum = KeyTypeEnum.adKeyPrimary)
            ' Only a Key object is accepted; ADOX also takes a key name with its type and column.
            Dim k As Key = DirectCast(Item, Key)
            k.Type = Type
            list.Add(k)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Key
        Public Name As String
        Public Type As KeyTypeEnum
        Public ReadOnly Columns As New Columns
    End Class

End Namespace
