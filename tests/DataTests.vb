Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX.EditControls

Public Class DataTests
    ''' <summary>
    ''' Opens a CDBTools connection on the database file under the given root. The root may use
    ''' forward slashes, so they are turned into backslashes before "Database\MitaLia.mdb" is
    ''' appended. Each test gets its own root from Program.NewRoot, so connections here never share
    ''' a file between tests.
    ''' </summary>
    Private Shared Function Connect(ByVal strRoot As String) As CDBTools
        Dim oDB As New CDBTools
        oDB.ConnectDB(strRoot.Replace("/", "\") & "Database\MitaLia.mdb")
        Return oDB
    End Function

    <Fact>
    Public Sub TaggedControlsSelectInsertUpdateAndDelete()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Dim id As Integer = Db.AddClient(strRoot, "Foxtrot Fans", "Monthly", "95814", "BTA")
                    Dim oDB As CDBTools = Connect(strRoot)
                    Dim pnl As New Panel
                    ' Each Tag names a table and field as "TABLE-FIELD". Because txtOwner sits
                    ' inside the panel tagged "Exclude", SelectData leaves it empty (next asserts)
                    ' and UpdateData leaves OWNER_NAME at the "Owner" that AddClient inserted.
                    Dim txtName As New EditBox With {.Tag = "CLIENT-BUSINESS_NAME"}
                    Dim cmbFiling As New UIComboBox With {.Tag = "CLIENT-FILING_TYPE"}
                    Dim pnlExcluded As New Panel With {.Tag = "Exclude"}
                    Dim txtOwner As New EditBox With {.Tag = "CLIENT-OWNER_NAME"}
                    pnlExcluded.Controls.Add(txtOwner)
                    pnl.Controls.AddRange({txtName, cmbFiling, pnlExcluded})
                    oDB.SelectData(pnl, "CLIENT", "CLIENT_ID=" & id)
                    Assert.Equal("Foxtrot Fans", txtName.Text)
                    Assert.Equal("Monthly", cmbFiling.Text)
                    Assert.Equal("", txtOwner.Text)
                    ' Fields of the row that have no control are still held in Tables: TAX_FORM
                    ' keeps "BTA" from AddClient. The key CLIENT_ID is not held, so looking it up
                    ' gives Nothing.
                    Assert.Equal("BTA", oDB.Tables(pnl, "CLIENT")("TAX_FORM").FieldValue)
                    Assert.Null(oDB.Tables(pnl, "CLIENT")("CLIENT_ID"))
                    ' HasChange is false straight after SelectData and turns true once a tagged
                    ' control's text differs from the loaded value.
                    Assert.False(oDB.HasChange(pnl, "CLIENT"))
                    txtName.Text = "Golf Gear"
                    Assert.True(oDB.HasChange(pnl, "CLIENT"))
                    ' Only the tagged business name changes in the row. Owner and tax form come
                    ' back unchanged as "Golf Gear|Owner|BTA".
                    oDB.UpdateData(pnl, "CLIENT", "CLIENT_ID=" & id)
                    Assert.Equal("Golf Gear|Owner|BTA", Db.Value(strRoot, "select BUSINESS_NAME || '|' || OWNER_NAME || '|' || TAX_FORM from CLIENT where CLIENT_ID=?", id))
                    ' InsertData adds a second row built from the panel. It gets the next ID, id +
                    ' 1, and it also carries the held TAX_FORM "BTA", not just the text in the
                    ' boxes.
                    oDB.InsertData(pnl, "CLIENT")
                    Assert.Equal(id + 1, oDB.GetMaxID("CLIENT", "CLIENT_ID"))
                    Assert.Equal("Golf Gear|BTA", Db.Value(strRoot, "select BUSINESS_NAME || '|' || TAX_FORM from CLIENT where CLIENT_ID=?", id + 1))
                    ' InsertSQL runs the statement as written. LoadToDataReader takes the table,
                    ' the field list and a where clause, and gives a reader that the test closes
                    ' before the delete.
                    oDB.InsertSQL("insert into STATE (STATE_CODE) values ('ZZ')")
                    Dim oReader = oDB.LoadToDataReader("STATE", "STATE_CODE", "STATE_CODE='ZZ'")
                    Assert.True(oReader.Read())
                    Assert.Equal("ZZ", oReader("STATE_CODE"))
                    oReader.Close()
                    ' Removing the first client leaves only the copy made by InsertData, so the
                    ' count is 1.
                    oDB.DeleteData("CLIENT", "CLIENT_ID=" & id)
                    Assert.Equal("1", Db.Value(strRoot, "select count(*) from CLIENT"))
                    ' No row: the boxes are cleared.
                    oDB.SelectData(pnl, "CLIENT", "CLIENT_ID=" & id)
                    Assert.Equal("", txtName.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub CombosAndGridValueListsAreFilledFromTables()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Db.AddClient(strRoot, "Hotel Hats", "Monthly")
                    Dim oDB As CDBTools = Connect(strRoot)
                    Dim cmb As New UIComboBox
                    ' The arguments are the table, the combo, the field, two empty strings and the
                    ' where clause. Three STATE codes match "C%", and afterwards the combo's text
                    ' is "CA".
                    oDB.LoadToCombo("STATE", cmb, "STATE_CODE", "", "", "STATE_CODE like 'C%'")
                    Assert.Equal(3, cmb.Items.Count)
                    Assert.Equal("CA", cmb.Text)
                    ' A failed query shows its message and leaves the combo as it was.
                    Gui.AnswerMessage("OK")
                    oDB.LoadToCombo("NO_SUCH_TABLE", cmb, "STATE_CODE")
                    Assert.Equal(3, cmb.Items.Count)
                    ' The multi-column combo is put on a form before loading. The arguments name
                    ' the columns to load, "DISTRICT_TAX_NAME" as the one shown, "LOCAL_CODE_ID"
                    ' as the one hidden, and a filter that gives five rows.
                    Dim mcc As New MultiColumnCombo
                    Dim frm As New Form
                    frm.Controls.Add(mcc)
                    oDB.LoadToCombo("LOCALCODE", mcc, "LOCAL_CODE_ID,DISTRICT_TAX_NAME", "DISTRICT_TAX_NAME", "LOCAL_CODE_ID", "LOCAL_CODE_ID like '3%'")
                    Assert.Equal(5, mcc.DropDownList.RecordCount)
                    Assert.False(mcc.DropDownList.Columns("LOCAL_CODE_ID").Visible)
                    Assert.Equal("SACRAMENTO COUNTY", mcc.Text)
                    Gui.AnswerMessage("OK")
                    oDB.LoadToCombo("NO_SUCH_TABLE", mcc, "LOCAL_CODE_ID", "LOCAL_CODE_ID")
                    Assert.Equal(5, mcc.DropDownList.RecordCount)
                    Dim grd As New Janus.Windows.GridEX.GridEX
                    frm.Controls.Add(grd)
                    ' The grid is bound to the LOCATION table of the dataset. The column index for
                    ' "STATE" is then looked up so DoLoadComboGrid can fill that column.
                    grd.SetDataBinding(oDB.LoadToDataset("LOCATION"), "LOCATION")
                    Dim iState As Integer = grd.RootTable.Columns.IndexOf(grd.RootTable.Columns("STATE"))
                    ' DoLoadComboGrid turns the column into a combo edit and fills its value list
                    ' from every STATE_CODE, which is 51 entries.
                    oDB.DoLoadComboGrid("STATE", "STATE_CODE", grd, iState)
                    Assert.True(grd.RootTable.Columns(iState).HasValueList)
                    Assert.Equal(Janus.Windows.GridEX.EditType.Combo, grd.RootTable.Columns(iState).EditType)
                    Assert.Equal(51, grd.RootTable.Columns(iState).ValueList.Count)
                    frm.Dispose()
                End Sub)
    End Sub

    <Fact>
    Public Sub DatabaseFilesAreRecognisedByTheirVersionTable()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Program.Start(strRoot)
                    ' The schema table is read with no restrictions, so every table is listed.
                    ' Names starting with "sqlite" belong to the SQLite file itself and are
                    ' filtered out before the table names are compared.
                    Dim tables As DataTable = Connect(strRoot).Connection.GetOleDbSchemaTable(New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d"), New Object() {Nothing, Nothing, Nothing, Nothing})
                    Assert.Equal({"CLIENT", "LOCALCODE", "LOCATION", "STATE", "VERSION", "ZIPCODE"}, tables.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TABLE_NAME"))).Where(Function(n) Not n.StartsWith("sqlite")))
                    ' isMitaLiaDatabase and GetMitaLiaVersion take a file path. A file that does
                    ' not exist gives False and "" rather than an error.
                    Assert.True(isMitaLiaDatabase(GetDBPath()))
                    Assert.Equal("7.0", GetMitaLiaVersion(GetDBPath()))
                    Assert.False(isMitaLiaDatabase(strRoot & "Backup\none.mdb"))
                    Assert.Equal("", GetMitaLiaVersion(strRoot & "Backup\none.mdb"))
                    ' The file is let go once its version is read.
                    File.Copy(GetDBPath(), strRoot & "Backup/old.mdb")
                    Assert.Equal("7.0", GetMitaLiaVersion(strRoot & "Backup\old.mdb"))
                    Assert.Equal(0, Db.OpenHandles(strRoot & "Backup/old.mdb"))
                    ' Once the VERSION table is dropped, the live file is no longer recognised, so
                    ' recognition rests on that table.
                    Db.Rows(strRoot, "drop table VERSION")
                    Assert.False(isMitaLiaDatabase(GetDBPath()))
                End Sub)
    End Sub

    <Fact>
    Public Sub ZipCodesAreFormattedAndCountiesLookedUp()
        ' A 9-digit zip gets a dash after the fifth digit. A dashed one is kept as is. With 8
        ' digits the dash still comes after five, giving "95814-123". Four digits stay unchanged.
        ' A tenth digit is dropped: "9581412345" becomes "95814-1234".
        Assert.Equal("95814-1234", FormatZipcode("958141234"))
        Assert.Equal("95814-1234", FormatZipcode("95814-1234"))
        Assert.Equal("95814-123", FormatZipcode("95814123"))
        Assert.Equal("9581", FormatZipcode("9581"))
        Assert.Equal("95814-1234", FormatZipcode("9581412345"))
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    ' A second ZIPCODE row for 95630 is added before start-up. getCounty then
                    ' joins both counties with " or ", and an unknown zip gives "".
                    Db.Rows(strRoot, "insert into ZIPCODE values ('95630', 'FOLSOM', 'PLACER')")
                    Program.Start(strRoot)
                    Assert.Equal("County: PLACER or SACRAMENTO", getCounty("95630"))
                    Assert.Equal("", getCounty("00000"))
                End Sub)
    End Sub

    <Fact>
    Public Sub TextFilesAndControlsAreFoundAndKept()
        Dim strFile As String = Path.GetTempFileName()
        ' SaveTextToFile reports success with True, and GetFileContents gives the text back with
        ' its CRLF intact.
        Assert.True(SaveTextToFile("line 1" & vbCrLf & "line 2", strFile))
        Assert.Equal("line 1" & vbCrLf & "line 2", GetFileContents(strFile))
        Dim strError As String = ""
        ' For a missing file GetFileContents gives Nothing and fills the error text through its
        ' second argument.
        Assert.Null(GetFileContents(strFile & ".missing", strError))
        Assert.NotEqual("", strError)
        Dim pnl As New Panel
        pnl.Controls.Add(New TextBox With {.Name = "txtName"})
        ' The name is matched after trimming and regardless of case, so " TXTNAME " finds
        ' "txtName", and no match gives Nothing.
        Assert.Same(pnl.Controls(0), getControlFromName(pnl, " TXTNAME "))
        Assert.Null(getControlFromName(pnl, "other"))
    End Sub
End Class
