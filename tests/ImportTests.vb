''' <summary>
''' OldDatabase builds a separate root whose VERSION row holds the given version, with two clients
''' and three locations, and returns that file's path. The import test copies it into a root that
''' already holds a client, following imp_0108.xml. The percent label must change more than twice
''' and end at "100", and each location must be joined to its own client. The refusal test queues,
''' for each of three FrmImport dialogs, an answer that sets the path and clicks Import, followed by
''' the messages that path raises in that order. A missing file, version 6.5 and a text file are all
''' refused, and no client is copied.
''' </summary>
Public Class ImportTests
    ''' <summary>An older database of this program: the shipped schema with clients and their locations.</summary>
    Private Shared Function OldDatabase(ByVal strVersion As String) As String
        Dim strOld As String = Program.NewRoot()
        Db.Rows(strOld, "update VERSION set VERSION=?", strVersion)
        Db.Rows(strOld, "insert into CLIENT (CLIENT_ID, BUSINESS_NAME, FILING_TYPE, TAX_FORM, IS_SINGLE) values (7, 'Old One', 'Monthly', 'A', 'NO'), (9, 'Old Two', 'Pending', 'BA', 'YES')")
        Db.Rows(strOld, "insert into LOCATION (CLIENT_ID, SUB_OUTLET_NUMBER, ADDRESS, MASTER) values (7, '0000', 'One master', 'YES'), (7, '0001', 'One branch', 'NO'), (9, '0000', 'Two master', 'YES')")
        Return strOld & "Database/MitaLia.mdb"
    End Function

    <Fact>
    Public Sub ImportCopiesClientsWithTheirLocationsAndEndsAt100()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Db.AddClient(strRoot, "Already Here", "Monthly")
                    Program.Start(strRoot)
                    Dim lblPercent As New Label With {.Text = "0"}
                    Dim aPercents As New List(Of String)
                    AddHandler lblPercent.TextChanged, Sub() aPercents.Add(lblPercent.Text)
                    ImportOld2New(strRootPath & "imp_0108.xml", OldDatabase("7.0"), GetDBPath(), lblPercent)
                    Assert.Equal("100", aPercents.Last())
                    Assert.True(aPercents.Count > 2)
                    Dim rows As DataTable = Db.Rows(strRoot, "select c.BUSINESS_NAME, c.TAX_FORM, l.ADDRESS from LOCATION l join CLIENT c on c.CLIENT_ID = l.CLIENT_ID order by l.ADDRESS")
                    Assert.Equal({"Already Here|A|1 Main St", "Old One|A|One branch", "Old One|A|One master", "Old Two|BA|Two master"},
                                 rows.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & "|" & r(1) & "|" & r(2)))
                End Sub)
    End Sub

    <Fact>
    Public Sub ImportRefusesAMissingPathAnOlderVersionAndAFileOfAnotherKind()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Program.Start(strRoot)
                    Dim strText As String = strRoot & "Backup/notes.mdb"
                    File.WriteAllText(strText, "not a database, just text that is long enough to be read as a header by anything")
                    Dim shown As New List(Of String)
                    Dim paths As New Queue(Of String)({strRoot & "Backup/missing.mdb", OldDatabase("6.5"), strText})
                    For i As Integer = 1 To 3
                        Gui.Answer(Of FrmImport)(Sub(f)
                                                     Assert.Equal(GetBackupPath() & "GarleRex.mdb", f.txtPath.Text)
                                                     f.txtPath.Text = paths.Dequeue()
                                                     f.cmdImport.PerformClick()
                                                 End Sub)
                        If i = 3 Then Gui.AnswerMessage("OK", shown) : Gui.AnswerMessage("OK", shown)
                        Gui.AnswerMessage("OK", shown)
                        Gui.Answer(Of FrmImport)(Sub(f) f.cmdClose.PerformClick())
                    Next
                    For i As Integer = 1 To 3
                        Using frm As New FrmImport
                            frm.ShowDialog()
                        End Using
                    Next
                    Assert.Equal("MitaLia 2009: Invalid Database Path!", shown(0))
                    Assert.Equal("GarleRex: Database is not GarleRex database", shown(1))
                    ' A file of another kind does not open as a database at all.
                    Assert.StartsWith("Database Connection: ", shown(2))
                    Assert.Equal({"GarleRex: File Error !", "GarleRex: Database is not GarleRex database"}, shown.Skip(3))
                    Assert.Equal("0", Db.Value(strRoot, "select count(*) from CLIENT"))
                End Sub)
    End Sub
End Class
