''' <summary>
''' The tests drive MainForm through Gui answers queued before the click that opens the first
''' dialog; each answer runs when its form shows, in order. Adding a location with zip 91101 stores
''' a computed local code and sets the client's IS_SINGLE to NO. 401-EZ then refuses to stay
''' checked, and deleting the location after "Yes" sets IS_SINGLE back to YES. A client whose tax
''' form is EA gets a message and no new location. The LocalCode dialog offers codes per quarter for
''' a fiscal-year filer: OK writes them back as "(380-1) (000-2) (000-3) (347-4)", and Cancel keeps
''' that text.
''' </summary>
Public Class LocationTests
    <Fact>
    Public Sub AddingAndDeletingALocationFlipsIsSingleAndTheGridShowsItWithItsCounty()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Dim id As Integer = Db.AddClient(strRoot, "Delta Dyes", "Monthly")
                    Dim frm As MainForm = Program.Start(strRoot)
                    Gui.Answer(Of ClientInformation)(Sub(f) f.cmdAdd.PerformClick())
                    Gui.Answer(Of AddLocation)(Sub(l)
                                                   l.txt_LOCATION_SUB_OUTLET_NUMBER.Text = "0001"
                                                   l.txt_LOCATION_ADDRESS.Text = "9 Side St"
                                                   l.msk_LOCATION_ZIP_CODE.Text = "91101"
                                                   Ui.Leave(l.msk_LOCATION_ZIP_CODE)
                                                   l.cmdSave.PerformClick()
                                               End Sub)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal("NO", Db.Value(strRoot, "select IS_SINGLE from CLIENT"))
                                                          Dim row As DataRow = Db.Rows(strRoot, "select * from LOCATION where MASTER='NO'").Rows(0)
                                                          Assert.Equal(id.ToString(), row("CLIENT_ID").ToString())
                                                          Assert.Equal("(197-1) (197-2) (197-3) (197-4)", row("LOCAL_CODE"))
                                                          Assert.Equal(1, f.gexLocation.RowCount)
                                                          Assert.Equal("9 Side St", f.gexLocation.GetValue("ADDRESS"))
                                                          Assert.Equal("LOS ANGELES", f.gexLocation.GetValue("COUNTY_NAME"))
                                                          ' 401-EZ is not for a client with several locations.
                                                          f.chk401ez.Checked = True
                                                          Assert.False(f.chk401ez.Checked)
                                                          f.cmdUpdate.PerformClick()
                                                      End Sub)
                    Gui.AnswerMessage("OK")
                    Gui.Answer(Of AddLocation)(Sub(l)
                                                   Assert.Equal("9 Side St", l.txt_LOCATION_ADDRESS.Text)
                                                   l.txt_LOCATION_ADDRESS.Text = "10 Side St"
                                                   l.cmdSave.PerformClick()
                                               End Sub)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal("10 Side St", Db.Value(strRoot, "select ADDRESS from LOCATION where MASTER='NO'"))
                                                          f.cmdDelete.PerformClick()
                                                      End Sub)
                    Gui.AnswerMessage("Yes")
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal("YES", Db.Value(strRoot, "select IS_SINGLE from CLIENT"))
                                                          Assert.Equal(0, f.gexLocation.RowCount)
                                                          f.cmdClose.PerformClick()
                                                      End Sub)
                    frm.lvClients.Items(0).Selected = True
                    frm.cmdEditClient.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub A401EZClientGetsNoExtraLocation()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Db.AddClient(strRoot, "Echo Eats", "Monthly", "95814", "EA")
                    Dim frm As MainForm = Program.Start(strRoot)
                    Dim shown As New List(Of String)
                    Gui.Answer(Of ClientInformation)(Sub(f) f.cmdAdd.PerformClick())
                    Gui.AnswerMessage("OK", shown)
                    Gui.Answer(Of ClientInformation)(Sub(f) f.cmdClose.PerformClick())
                    frm.lvClients.Items(0).Selected = True
                    frm.cmdEditClient.PerformClick()
                    Assert.Contains("recreate a new client for multi location", shown(0))
                    Assert.Equal("1", Db.Value(strRoot, "select count(*) from LOCATION"))
                End Sub)
    End Sub

    <Fact>
    Public Sub LocalCodeOffersTheQuarterCodesAndOnlyOKWritesThemBack()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          f.cmb_CLIENT_FILING_TYPE.Text = "Fiscal Year Ended June 30"
                                                          Ui.Raise(f.DistrictTaxAreaCode.cbDistrictTaxAreaCode, "OnDropDown")
                                                      End Sub)
                    Gui.Answer(Of LocalCode)(Sub(l)
                                                 Dim codes = Function(c As Janus.Windows.EditControls.UIComboBox) Enumerable.Range(0, c.Items.Count).Select(Function(i) CStr(c.Items(i).Value)).ToList()
                                                 ' City of Sacramento (347) applies from quarter 3, and for a fiscal year from quarter 4.
                                                 Assert.DoesNotContain("347", codes(l.cmbQuarter1))
                                                 Assert.DoesNotContain("347", codes(l.cmbQuarter3))
                                                 Assert.Contains("347", codes(l.cmbQuarter4))
                                                 Assert.Contains("371", codes(l.cmbQuarter3))
                                                 l.cmbQuarter1.SelectedIndex = codes(l.cmbQuarter1).IndexOf("380")
                                                 l.cmbQuarter4.SelectedIndex = codes(l.cmbQuarter4).IndexOf("347")
                                                 l.cmdOK.PerformClick()
                                             End Sub)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal("(380-1) (000-2) (000-3) (347-4)", f.DistrictTaxAreaCode.Text)
                                                          Ui.Raise(f.DistrictTaxAreaCode.cbDistrictTaxAreaCode, "OnDropDown")
                                                      End Sub)
                    Gui.Answer(Of LocalCode)(Sub(l)
                                                 Assert.Equal("380", CStr(l.cmbQuarter1.Items(l.cmbQuarter1.SelectedIndex).Value))
                                                 l.cmbQuarter2.SelectedIndex = 1
                                                 l.cmdCancel.PerformClick()
                                             End Sub)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal("(380-1) (000-2) (000-3) (347-4)", f.DistrictTaxAreaCode.Text)
                                                          f.Hide()
                                                      End Sub)
                    frm.cmdNewClient.PerformClick()
                End Sub)
    End Sub
End Class
