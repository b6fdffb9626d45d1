' Copies the rows of a DataTable into a table of a Jet database file through the ADOX catalog and
' ADO, creating the file and the table when they do not exist. The three CopyToMDB overloads all
' lead to the last one, which by default appends rows to a table named after the DataTable. A new
' table's schema is derived from the DataTable's column types, lengths, nullability,
' auto-increment settings and primary key. Rows are then added one at a time through a recordset,
' with fields matched by position. Rows that fail to convert or insert are skipped, and the caller
' sees no error for them.
Imports ADOX

''' <summary>
''' Holds no state; each call opens and then releases its own catalog, connection and recordset.
''' </summary>
Friend Class dt2mdb

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub CopyToMDB(ByVal dt As System.Data.DataTable, ByVal dbName As String)
        ' Appends rows without clearing the table first, to a table named after the DataTable.
        CopyToMDB(dt, dbName, False, "")
    End Sub

    Public Sub CopyToMDB(ByVal dt As System.Data.DataTable, ByVal dbName As String, ByVal EmptyRowsFirst As Boolean)
        CopyToMDB(dt, dbName, EmptyRowsFirst, "")
    End Sub

    Public Sub CopyToMDB(ByVal dt As System.Data.DataTable, ByVal dbName As String, ByVal EmptyRowsFirst As Boolean, ByVal tblName As String)

        Dim cat As New ADOX.Catalog
        Dim conn As New ADODB.Connection

        Dim dci As System.Data.DataColumn
        Dim dri As System.Data.DataRow
        Dim blnTableExists As Boolean
        Dim intColumnSize As Integer
        Dim i As Integer

        '=================
        ' create the mdb
        '=================
        If Not (System.IO.File.Exists(dbName)) Then
            ' Creating the file also opens a connection to it. Taking that connection leaves conn
            ' open, so the State check below skips a second open.
            cat.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbName)
            conn = DirectCast(cat.ActiveConnection, ADODB.Connection)
        End If

        '=================
        ' Open conn
        '=================
        If conn.State = 0 Then
            ' Reached for an existing file. Attaching the opened connection to the catalog makes
            ' the table lookup and creation below work on this file.
            conn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbName, , , -1)
            cat.ActiveConnection = conn
        End If

        Dim rs As New ADODB.Recordset
        Try

            '=================
            ' if tblName = "", set to datatable value (if any)
            '=================
            If tblName = "" Then
                ' For example, an empty tblName with dt.TableName Disks writes to Disks, while a
                ' DataTable with no name writes to Table1.
                If IsNothing(dt.TableName) Then
                    tblName = "Table1"
                ElseIf dt.TableName = "" Then
                    tblName = "Table1"
                Else
                    tblName = dt.TableName
                End If
            End If

            '=================
            ' does the table already exist?
            '=================
            blnTableExists = False ' assume it does not
            ' The comparison ignores case, so an existing DISKS table is reused for a Disks
            ' DataTable, and its columns are not checked against dt.
            For Each t As ADOX.Table In cat.Tables
                If t.Name.ToLower = tblName.ToLower Then
                    blnTableExists = True ' aha! it does
                    Exit For
                End If
            Next
            '=================
            ' if no table, create one
            '=================
            If Not (blnTableExists) Then

                Dim tbl As New ADOX.Table
                tbl.Name = tblName
                ' Setting ParentCatalog before the columns are appended gives them the provider's
                ' extra properties that are set below, such as Default, Nullable and
                ' Autoincrement.
                tbl.ParentCatalog = cat

                ' create the columns based on the datacolumns
                For Each dci In dt.Columns

                    ' DataColumn.MaxLength is -1 when unset, so unsized columns get 255. Text
                    ' columns of 255 or less become sized variable text, and longer ones become
                    ' long text. For example, MaxLength 100 gives a 100-character column, and
                    ' MaxLength 1000 gives a long text column.
                    If dci.MaxLength <= 0 Then
                        intColumnSize = 255
                    Else
                        intColumnSize = dci.MaxLength
                    End If

                    ' Matched on the full .NET type name. A type not listed here, such as Guid,
                    ' becomes a long binary column.
                    Select Case dci.DataType.ToString()

                        Case "System.Boolean"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adBoolean
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                        Case "System.Byte"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adUnsignedTinyInt
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            ' Numeric columns get a default of 0. This is what a row with a null
                            ' in such a column ends up storing, because null values are never
                            ' assigned in the row loop.
                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.Byte[]"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adLongVarBinary
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                        Case "System.Char"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            If intColumnSize > 255 Then
                                c.Type = ADOX.DataTypeEnum.adLongVarWChar
                            Else
                                c.Type = ADOX.DataTypeEnum.adVarWChar
                                c.DefinedSize = intColumnSize
                            End If
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Jet OLEDB:Compressed UniCode Strings").Value = True

                        Case "System.DateTime"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adDate
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                        Case "System.Decimal"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adNumeric
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            ' Precision 18 with scale 4 allows up to 14 digits before the decimal
                            ' point and 4 after it.
                            tbl.Columns(c.Name).Precision = 18
                            tbl.Columns(c.Name).NumericScale = 4
                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.Double"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adDouble
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.Int16"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adSmallInt
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.Int32"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adInteger
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.Int64"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adInteger
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.SByte"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adSmallInt
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.Single"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adSingle
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.String"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            If intColumnSize > 255 Then
                                c.Type = ADOX.DataTypeEnum.adLongVarWChar
                            Else
                                c.Type = ADOX.DataTypeEnum.adVarWChar
                                c.DefinedSize = intColumnSize
                            End If
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Jet OLEDB:Compressed UniCode Strings").Value = True

                        Case "System.TimeSpan"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            ' There is no Jet column type for TimeSpan, so it is stored as a date;
                            ' the row loop converts each value before writing it.
                            c.Type = ADOX.DataTypeEnum.adDate
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                        Case "System.UInt16"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adInteger
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case "System.UInt32"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adDouble
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0
                        Case "System.UInt64"
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adInteger
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                            tbl.Columns(c.Name).Properties("Default").Value = 0

                        Case Else
                            Dim c As New ADOX.Column
                            c.Name = dci.ColumnName
                            c.Type = ADOX.DataTypeEnum.adLongVarBinary
                            tbl.Columns.Append(c, ADOX.DataTypeEnum.adVarWChar)

                    End Select

                    ' Is this column BOOL?
                    If dci.DataType Is GetType(Boolean) = False Then

                        ' do we allow nulls?
                        If dci.AllowDBNull = True Then
                            ' Only non-Boolean columns get Nullable set from AllowDBNull. Boolean
                            ' columns keep the nullability they were created with.
                            tbl.Columns(dci.ColumnName).Properties("Nullable").Value = True
                        Else
                            tbl.Columns(dci.ColumnName).Properties("Nullable").Value = False
                        End If

                    End If

                    ' Is is an autoincrement field?
                    If dci.AutoIncrement = True Then
                        tbl.Columns(dci.ColumnName).Properties("Autoincrement").Value = True
                        ' CInt converts the DataColumn's Int64 seed and step, so values outside
                        ' the Int32 range raise an overflow that escapes the method. For example,
                        ' seed 1 and step 1 number new rows 1, 2, 3.
                        tbl.Columns(dci.ColumnName).Properties("Seed").Value = CInt(dci.AutoIncrementSeed)
                        tbl.Columns(dci.ColumnName).Properties("Increment").Value = CInt(dci.AutoIncrementStep)
                    End If

                Next

                '=================
                ' Is a Primary Key needed?
                '=================
                If UBound(dt.PrimaryKey) >= 0 Then
                    ' UBound of an empty key array is -1, so a key is built only when dt has at
                    ' least one key column. A table Disks gets a key named PK_Disks, and each key
                    ' column is forced non-nullable, overriding the AllowDBNull setting applied
                    ' above.
                    Dim k As New ADOX.Key
                    k.Name = "PK_" & tblName
                    k.Type = ADOX.KeyTypeEnum.adKeyPrimary
                    For Each dci In dt.PrimaryKey
                        k.Columns.Append(dci.ColumnName, ADOX.DataTypeEnum.adVarWChar)
                        tbl.Columns(dci.ColumnName).Properties("Nullable").Value = False
                    Next
                    tbl.Keys.Append(k, ADOX.KeyTypeEnum.adKeyPrimary)
                End If

                '=================
                ' Now, add the table to the database
                '=================
                cat.Tables.Append(tbl)

                '=================
                ' wait for the new table to finish ADOX codinng... Takes too long otherwise
                '=================
                System.Threading.Thread.Sleep(500)

            End If

            '=================
            ' Open the table in the recordset
            '=================
            rs.Open(tblName, conn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic, -1)

            '=================
            ' Should we empty the table?
            '=================
            If EmptyRowsFirst = True Then
                ' The delete runs only on request, and on the connection after the recordset has
                ' opened the table. Without it, rows are appended to whatever the table already
                ' holds.
                conn.Execute("delete from " & tblName, , 129)
            End If

            '=================
            ' populate the table
            '=================
            For Each dri In dt.Rows
                ' Each row has its own Try, so a row that fails is dropped and the loop continues
                ' with the next one.
                Try
                    'In ADO, you call AddNew before updating any of the fields
                    rs.AddNew()
                    ' Fields are matched by position, not by name: column i of dt goes to field i
                    ' of the table. For a table created above the two orders agree, but for an
                    ' existing table they agree only if its columns were laid out in the same
                    ' order.
                    For i = 0 To dt.Columns.Count - 1
                        ' DBNull values are not assigned, so the field keeps its column default or
                        ' stays null.
                        If Not (IsDBNull(dri(i))) Then
                            ' Matched on the enum name. Only these three field types are converted,
                            ' and all others take the value as it is, save a TimeSpan, which becomes a date.
                            Select Case (rs.Fields(i).Type).ToString
                                Case "adSmallInt"
                                    Try
                                        ' A value CShort cannot convert, such as 40000, is stored
                                        ' as 0 instead of failing the row.
                                        rs.Fields(i).Value = CShort(dri(i))
                                    Catch
                                        rs.Fields(i).Value = 0
                                    End Try
                                Case "adInteger"
                                    Try
                                        ' Likewise for CInt: an Int64 value of 5000000000 in an
                                        ' integer field is stored as 0.
                                        rs.Fields(i).Value = CInt(dri(i))
                                    Catch
                                        rs.Fields(i).Value = 0
                                    End Try
                                Case "adVarWChar"
                                    ' Text is cut to the field's defined size, so a 300-character
                                    ' string in a 255-character field keeps its first 255
                                    ' characters.
                                    rs.Fields(i).Value = Left(dri(i).ToString, rs.Fields(i).DefinedSize)
                                Case Else
                                    If TypeOf dri(i) Is TimeSpan Then
                                        ' The TimeSpan's total days become an OLE Automation date,
                                        ' so 12 hours is stored as the value 0.5, which is noon on
                                        ' the OLE base day.
                                        rs.Fields(i).Value = DateTime.FromOADate(DirectCast(dri(i), TimeSpan).TotalDays)
                                    Else
                                        rs.Fields(i).Value = dri(i)
                                    End If
                            End Select
                        End If
                    Next
                    'When you call update for the recordset (RS),
                    'that control posts the new record you just created
                    'into the database/database
                    rs.Update()
                Catch ex As Exception
                    ' If the failure came while a new row was pending, the add is cancelled so
                    ' that the next AddNew starts clean. If the recordset has closed, it is
                    ' reopened so later rows can still be written.
                    If rs.State <> 0 AndAlso rs.EditMode = ADODB.EditModeEnum.adEditAdd Then
                        rs.CancelUpdate()
                    End If
                    If rs.State = 0 Then
                        rs.Open(tblName, conn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic, -1)
                    End If
                End Try

            Next

            '=================
            ' Let's kill the table connection
            '=================
        Finally
            ' State 0 is ADO's closed state, so only open objects are closed here; the references
            ' are then dropped.
            If rs.State <> 0 Then rs.Close()
            If conn.State <> 0 Then conn.Close()
            rs = Nothing
            conn = Nothing
            cat = Nothing
        End Try

    End Sub

End Class
