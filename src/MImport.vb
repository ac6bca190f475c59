Imports System.Data.OleDb
Imports System.Xml

Module MImport

    ''' <summary>
    ''' Copies the rows of an older database into the program's database, table by table as the
    ''' mapping file says. Keys are numbered anew and links follow them. lblPercent's text is the
    ''' whole percent done, "100" at the end.
    ''' </summary>
    Public Sub ImportOld2New(ByVal strMappingFile As String, ByVal strOldDB As String, ByVal strNewDB As String, ByVal lblPercent As Control)
        Dim oMapping As New XmlDocument
        oMapping.Load(strMappingFile)
        Dim oOldDB As New CDBTools
        Dim oNewDB As New CDBTools
        oOldDB.ConnectDB(strOldDB)
        oNewDB.ConnectDB(strNewDB)

        Dim oOldRows As New Dictionary(Of String, DataTable)
        Dim iTotal As Integer = 0
        ' This first pass loads every mapped table and sums the row counts. That total is the
        ' divisor for the progress, and with zero rows the division is never reached.
        For Each oTable As XmlElement In oMapping.SelectNodes("/import/table")
            oOldRows(oTable.GetAttribute("name")) = oOldDB.LoadToDataset(oTable.GetAttribute("name")).Tables(0)
            iTotal += oOldRows(oTable.GetAttribute("name")).Rows.Count
        Next

        ' The new key of each old key, by table.
        Dim oNewKeys As New Dictionary(Of String, Dictionary(Of String, String))
        Dim iDone As Integer = 0
        ' A linked table must appear earlier in the mapping file, because its key map is created
        ' only when that table is processed.
        For Each oTable As XmlElement In oMapping.SelectNodes("/import/table")
            Dim strTable As String = oTable.GetAttribute("name")
            Dim strKey As String = oTable.GetAttribute("key")
            ' The condition "1=0" returns no rows, only the new table's columns. Old columns
            ' missing from the new table are dropped.
            Dim aNewColumns As DataColumnCollection = oNewDB.LoadToDataset(strTable, "*", "1=0").Tables(0).Columns
            oNewKeys(strTable) = New Dictionary(Of String, String)
            For Each oRow As DataRow In oOldRows(strTable).Rows
                Dim aFields As New List(Of String)
                Dim oCommand As New OleDbCommand()
                For Each oColumn As DataColumn In oOldRows(strTable).Columns
                    ' The key column is left out, so the new database assigns the key.
                    If oColumn.ColumnName = strKey OrElse Not aNewColumns.Contains(oColumn.ColumnName) Then Continue For
                    Dim oValue As Object = oRow(oColumn)
                    For Each oLink As XmlElement In oTable.SelectNodes("link[@field='" & oColumn.ColumnName & "']")
                        ' A null value, or an old key that has no mapping, is copied unchanged.
                        If Not IsDBNull(oValue) AndAlso oNewKeys(oLink.GetAttribute("table")).ContainsKey(CStr(oValue)) Then
                            oValue = oNewKeys(oLink.GetAttribute("table"))(CStr(oValue))
                        End If
                    Next
                    aFields.Add("[" & oColumn.ColumnName & "]")
                    ' OleDb binds "?" placeholders by position, so the parameter order must follow
                    ' the aFields order, and the names play no part.
                    oCommand.Parameters.AddWithValue("@p" & aFields.Count, oValue)
                Next
                oCommand.CommandText = "insert into " & strTable & " (" & String.Join(",", aFields) & ") values (" & String.Join(",", aFields.Select(Function(f) "?")) & ")"
                oCommand.Connection = oNewDB.Connection
                oCommand.ExecuteNonQuery()
                ' The new key is read back as the highest key. For example, old key 7 inserted as
                ' 42 gives an entry "7" → "42", which later links use.
                If strKey <> "" Then oNewKeys(strTable)(CStr(oRow(strKey))) = CStr(oNewDB.GetMaxID(strTable, strKey))

                iDone += 1
                ' This is integer division: 3 of 8 rows gives 300 \ 8 = 37. The value "100" is
                ' held back until the end. DoEvents runs only when the percent changes, so the
                ' label can repaint.
                Dim strPercent As String = CStr(iDone * 100 \ iTotal)
                If strPercent <> lblPercent.Text And strPercent <> "100" Then
                    lblPercent.Text = strPercent
                    Application.DoEvents()
                End If
            Next
        Next
        oOldDB.Connection.Close()
        oNewDB.Connection.Close()
        lblPercent.Text = "100"
    End Sub
End Module
