''' <summary>
''' Drives the client dialog through the real forms: each test starts the program inside Gui.Run,
''' queues answers for the ClientInformation form and for message boxes with Gui.Answer and
''' Gui.AnswerMessage, and only then clicks the main form's New or Edit button that opens the
''' dialog. Answers are queued in the order the windows are expected to appear; a form answer fills
''' boxes and presses Save or Close, and a message answer, given a list, records each message for
''' later checks. Results are read from the main form's list view and from the database through
''' Db.Value and Db.Rows, at strRootPath or at a root from Program.NewRoot that Db.AddClient seeds
''' before start.
''' </summary>
Public Class ClientTests
    ''' <summary>Fills the boxes a saved client needs, as a user types them.</summary>
    Private Shared Sub FillRequired(ByVal f As ClientInformation)
        f.txt_CLIENT_BUSINESS_NAME.Text = "Acme Tools"
        ' The account number spans four boxes, here SR, E, AAA and 12-345678; the last is masked,
        ' and the formatting test shows how it is checked on leaving.
        f.txt_CLIENT_AN_1.Text = "SR"
        f.txt_CLIENT_AN_2.Text = "E"
        f.txt_CLIENT_AN_3.Text = "AAA"
        f.msk_CLIENT_AN_4.Text = "12-345678"
        ' City code is five digits and business code four, the widths short entries are padded to
        ' in the formatting test (7 becomes 00007, 12 becomes 0012).
        f.msk_LOCATION_CITY_CODE.Text = "00001"
        f.msk_LOCATION_BIZ_CODE.Text = "0001"
        ' Blanking this started date is how the refusal test blocks an otherwise complete save.
        f.msk_CLIENT_STARTED_DATE.Text = "01/09"
    End Sub

    ''' <summary>
    ''' Counts CLIENT rows at the shared strRootPath, so a test can show a refused save wrote no
    ''' row.
    ''' </summary>
    Private Shared Function ClientCount() As Integer
        Return CInt(Db.Value(strRootPath, "select count(*) from CLIENT"))
    End Function

    <Fact>
    Public Sub NewClientSavesClientAndMasterLocation()
        ' The form answer is queued before the New Client click that opens the dialog; it fills
        ' the required boxes, types a location ZIP and saves.
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          FillRequired(f)
                                                          f.msk_LOCATION_ZIP_CODE.Text = "95814"
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    frm.cmdNewClient.PerformClick()
                    ' The saved client is the only list row; its item text is the new CLIENT_ID,
                    ' which the queries below use, and sub-item 1 holds the business name.
                    Assert.Equal(1, frm.lvClients.Items.Count)
                    Assert.Equal("Acme Tools", frm.lvClients.Items(0).SubItems(1).Text)
                    Dim id As String = frm.lvClients.Items(0).Text
                    Dim client As DataRow = Db.Rows(strRootPath, "select * from CLIENT where CLIENT_ID=?", id).Rows(0)
                    ' No tax form or filing box was touched, so these are the values a new client
                    ' gets: form A, single, filing Monthly.
                    Assert.Equal("A", client("TAX_FORM"))
                    Assert.Equal("YES", client("IS_SINGLE"))
                    Assert.Equal("Monthly", client("FILING_TYPE"))
                    Dim location As DataRow = Db.Rows(strRootPath, "select * from LOCATION where CLIENT_ID=?", id).Rows(0)
                    ' Saving also writes a master location: outlet 0000, state CA, district 0000,
                    ' and LOCAL_CODE in the (000-n) pattern even though a location ZIP was typed;
                    ' in the formatting test the codes are looked up on leaving the business
                    ' address ZIP box.
                    Assert.Equal("0000", location("SUB_OUTLET_NUMBER"))
                    Assert.Equal("YES", location("MASTER"))
                    Assert.Equal("CA", location("STATE"))
                    Assert.Equal("0000", location("DISTRICT_CODE"))
                    Assert.Equal("(000-1) (000-2) (000-3) (000-4)", location("LOCAL_CODE"))
                End Sub)
    End Sub

    <Fact>
    Public Sub SaveIsRefusedUntilTheRequiredBoxesAreFilled()
        ' Form answers alternate with message answers: each refused save shows a message and
        ' leaves the dialog up, so the next form answer gets it again.
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Dim shown As New List(Of String)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          FillRequired(f)
                                                          f.msk_CLIENT_STARTED_DATE.Text = ""
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    Gui.AnswerMessage("OK", shown)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          ' Still visible with zero rows proves the first save
                                                          ' was refused without closing the dialog or writing
                                                          ' anything.
                                                          Assert.True(f.Visible)
                                                          Assert.Equal(0, ClientCount())
                                                          ' A pending client needs its business name only.
                                                          f.cmb_CLIENT_FILING_TYPE.Text = "Pending"
                                                          f.txt_CLIENT_BUSINESS_NAME.Text = ""
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    Gui.AnswerMessage("OK", shown)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          ' The pending save with no name wrote nothing; once
                                                          ' a name is typed it goes through though Started
                                                          ' Date is still blank.
                                                          Assert.Equal(0, ClientCount())
                                                          f.txt_CLIENT_BUSINESS_NAME.Text = "Pending Co"
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    ' This one click runs the whole queued exchange; the recorded messages are
                    ' checked only after it returns.
                    frm.cmdNewClient.PerformClick()
                    Assert.Contains(shown, Function(m) m.Contains("Please input Started Date"))
                    Assert.Contains(shown, Function(m) m.Contains("Please input Company Name"))
                    ' The stored FILING_TYPE is the combo's text, here Pending.
                    Assert.Equal("Pending", Db.Value(strRootPath, "select FILING_TYPE from CLIENT where BUSINESS_NAME='Pending Co'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub AnnualFilersAreRefusedFuelSellerAndDifferingQuarterCodesWithoutMultiDistricts()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Dim shown As New List(Of String)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          FillRequired(f)
                                                          ' Entry 4 of CClient.aFilingType is the annual
                                                          ' filing the test name refers to; with the fuel
                                                          ' seller form checked the save is refused.
                                                          f.cmb_CLIENT_FILING_TYPE.Text = CClient.aFilingType(4)
                                                          f.chkFuelSeller.Checked = True
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    Gui.AnswerMessage("OK", shown)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          f.chkSchA.Checked = True
                                                          ' Quarter codes 340, 340, 347, 347 differ, and with
                                                          ' Schedule A but no multi-district form the save is
                                                          ' refused again.
                                                          f.DistrictTaxAreaCode.Text = "(340-1) (340-2) (347-3) (347-4)"
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    Gui.AnswerMessage("OK", shown)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal(0, ClientCount())
                                                          ' Checking multi-districts lets the same differing
                                                          ' codes through, and this third save writes the
                                                          ' client.
                                                          f.chkMultiDistricts.Checked = True
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    frm.cmdNewClient.PerformClick()
                    ' Messages are recorded in the order of the refusals, so index 0 is the fuel
                    ' seller refusal and index 1 the quarter codes.
                    Assert.Contains("401-GS is not available", shown(0))
                    Assert.Contains("quarterly district tax area codes of four quarters are different", shown(1))
                    ' Schedule A with multi-districts is stored as the letters MA in TAX_FORM.
                    Assert.Equal("MA", Db.Value(strRootPath, "select TAX_FORM from CLIENT"))
                End Sub)
    End Sub

    <Fact>
    Public Sub EditedClientIsLoadedSavedAndItsSavedFormsDeleted()
        Gui.Run(Sub()
                    ' A fresh root is seeded before start: a Monthly client at ZIP 95814 with tax
                    ' form BTA, whose location is then set to the (000-n) codes.
                    Dim strRoot As String = Program.NewRoot()
                    Dim id As Integer = Db.AddClient(strRoot, "Beta Books", "Monthly", "95814", "BTA")
                    Db.Rows(strRoot, "update LOCATION set LOCAL_CODE='(000-1) (000-2) (000-3) (000-4)'")
                    ' Three saved forms: only the name made of exactly the id and _401A.pdf is
                    ' this client's; with id 1 the other two would be 91_401A.pdf and 10_401A.pdf,
                    ' which merely contain the id.
                    File.WriteAllText(strRoot & "SavedForm/" & id & "_401A.pdf", "%PDF-1.4")
                    File.WriteAllText(strRoot & "SavedForm/9" & id & "_401A.pdf", "%PDF-1.4")
                    File.WriteAllText(strRoot & "SavedForm/" & id & "0_401A.pdf", "%PDF-1.4")
                    Dim frm As MainForm = Program.Start(strRoot)
                    Dim shown As New List(Of String)
                    ' The stored code differs from the ZIP's: the screen offers the looked-up one.
                    Gui.AnswerMessage("Yes", shown)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.Equal("Beta Books", f.txt_CLIENT_BUSINESS_NAME.Text)
                                                          ' The stored letters BTA load as Schedules B, T and
                                                          ' A checked, with neither 401-EZ nor
                                                          ' multi-districts.
                                                          Assert.True(f.chkSchB.Checked And f.chkSchT.Checked And f.chkSchA.Checked)
                                                          Assert.False(f.chk401ez.Checked Or f.chkMultiDistricts.Checked)
                                                          Assert.Equal("County: SACRAMENTO", f.lblCounty2.Text)
                                                          ' Answering Yes put the looked-up codes in the box
                                                          ' in place of the stored zeros.
                                                          Assert.Equal("(340-1) (340-2) (347-3) (347-4)", f.DistrictTaxAreaCode.Text)
                                                          f.txt_CLIENT_OWNER_NAME.Text = "New Owner"
                                                          ' Unchecking Schedule T turns the stored form from
                                                          ' BTA into BA once saved.
                                                          f.chkSchT.Checked = False
                                                          f.cmdSave.PerformClick()
                                                      End Sub)
                    ' Edit acts on the selected list item, so the row is selected before the
                    ' click.
                    frm.lvClients.Items(0).Selected = True
                    frm.cmdEditClient.PerformClick()
                    Assert.Contains("Do you want to change it to (340-1) (340-2) (347-3) (347-4)", shown(0))
                    Dim client As DataRow = Db.Rows(strRoot, "select * from CLIENT where CLIENT_ID=?", id).Rows(0)
                    Assert.Equal("New Owner", client("OWNER_NAME"))
                    Assert.Equal("BA", client("TAX_FORM"))
                    ' The Yes answer carries through to the save: the master location now holds
                    ' the looked-up codes.
                    Assert.Equal("(340-1) (340-2) (347-3) (347-4)", Db.Value(strRoot, "select LOCAL_CODE from LOCATION where MASTER='YES'"))
                    ' Only the file named exactly for the id was deleted; the two whose names
                    ' merely contain the id stay.
                    Assert.False(File.Exists(strRoot & "SavedForm/" & id & "_401A.pdf"))
                    Assert.True(File.Exists(strRoot & "SavedForm/9" & id & "_401A.pdf"))
                    Assert.True(File.Exists(strRoot & "SavedForm/" & id & "0_401A.pdf"))
                    ' An empty stored tax form shows Schedule A alone.
                    Db.Rows(strRoot, "update CLIENT set TAX_FORM=''")
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          Assert.True(f.chkSchA.Checked)
                                                          Assert.False(f.chkSchB.Checked Or f.chk401ez.Checked)
                                                          f.cmdClose.PerformClick()
                                                      End Sub)
                    ' No closes without saving; the message still goes into shown for the check
                    ' below.
                    Gui.AnswerMessage("No", shown)
                    frm.lvClients.Items(0).Selected = True
                    frm.cmdEditClient.PerformClick()
                    ' The boxes now read "A", so closing asks to save.
                    Assert.Contains("Do you want to save changes?", shown(1))
                End Sub)
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveAChangedClient()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    ' Seeds one Monthly client; the check further down shows its stored owner is
                    ' Owner.
                    Dim id As Integer = Db.AddClient(strRoot, "Gamma Goods", "Monthly")
                    Dim frm As MainForm = Program.Start(strRoot)
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          f.txt_CLIENT_OWNER_NAME.Text = "Changed"
                                                          f.cmdClose.PerformClick()
                                                      End Sub)
                    ' Cancel keeps the dialog open, so the next form answer gets it again and
                    ' closes once more.
                    Gui.AnswerMessage("Cancel")
                    Gui.Answer(Of ClientInformation)(Sub(f) f.cmdClose.PerformClick())
                    ' No closes without saving; no list is passed, so these prompts are not
                    ' recorded.
                    Gui.AnswerMessage("No")
                    frm.lvClients.Items(0).Selected = True
                    frm.cmdEditClient.PerformClick()
                    ' After Cancel then No the owner is still the seeded value.
                    Assert.Equal("Owner", Db.Value(strRoot, "select OWNER_NAME from CLIENT"))
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          f.txt_CLIENT_OWNER_NAME.Text = "Changed"
                                                          f.cmdClose.PerformClick()
                                                      End Sub)
                    ' Second round: the owner is changed again and Yes is answered; the row
                    ' selected above is still selected, so Edit opens the same client.
                    Dim shown As New List(Of String)
                    Gui.AnswerMessage("Yes", shown)
                    frm.cmdEditClient.PerformClick()
                    ' Exactly one prompt was recorded, and a recorded entry holds the caption, a
                    ' colon and then the text.
                    Assert.Equal({"California Sales and Use Tax System 2009: Do you want to save changes?"}, shown)
                    Assert.Equal("Changed", Db.Value(strRoot, "select OWNER_NAME from CLIENT"))
                End Sub)
    End Sub

    <Fact>
    Public Sub LeavingBoxesFormatsZipAccountNumberAndCodes()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          ' Leaving the business address ZIP looks up county
                                                          ' and quarter codes: 95814 gives SACRAMENTO and 340,
                                                          ' 340, 347, 347.
                                                          f.msk_CLIENT_BA_ZIP_CODE.Text = "95814"
                                                          Ui.Leave(f.msk_CLIENT_BA_ZIP_CODE)
                                                          Assert.Equal("County: SACRAMENTO", f.lblCounty2.Text)
                                                          Assert.Equal("(340-1) (340-2) (347-3) (347-4)", f.DistrictTaxAreaCode.Text)
                                                          ' A filing type change looks the code up again.
                                                          f.cmb_CLIENT_FILING_TYPE.Text = "Fiscal Year Ended June 30"
                                                          ' For the June fiscal year the third quarter becomes
                                                          ' (340-3) where Monthly gave (347-3).
                                                          Assert.Equal("(340-1) (340-2) (340-3) (347-4)", f.DistrictTaxAreaCode.Text)
                                                          f.msk_LOCATION_ZIP_CODE.Text = "941021234"
                                                          Ui.Leave(f.msk_LOCATION_ZIP_CODE)
                                                          ' A nine-digit ZIP is split five and four around a
                                                          ' dash on leaving.
                                                          Assert.Equal("94102-1234", f.msk_LOCATION_ZIP_CODE.Text)
                                                          f.msk_CLIENT_AN_4.Text = "123456789"
                                                          Ui.Leave(f.msk_CLIENT_AN_4)
                                                          ' Nine digits are split three and six and leave no
                                                          ' error text.
                                                          Assert.Equal("123-456789", f.msk_CLIENT_AN_4.Text)
                                                          Assert.Equal("", f.ErrorProviderCLIENT_AN_4.GetError(f.msk_CLIENT_AN_4))
                                                          f.msk_CLIENT_AN_4.Text = "12-3456"
                                                          Ui.Leave(f.msk_CLIENT_AN_4)
                                                          Assert.Equal("12-3456", f.msk_CLIENT_AN_4.Text)
                                                          ' Too few digits stay as typed and set the error
                                                          ' text instead.
                                                          Assert.Contains("complete the account number", f.ErrorProviderCLIENT_AN_4.GetError(f.msk_CLIENT_AN_4))
                                                          f.msk_LOCATION_BIZ_CODE.Text = "12"
                                                          Ui.Leave(f.msk_LOCATION_BIZ_CODE)
                                                          f.msk_LOCATION_CITY_CODE.Text = "7"
                                                          Ui.Leave(f.msk_LOCATION_CITY_CODE)
                                                          ' Short codes are left-padded with zeros: business
                                                          ' code to four digits, city code to five.
                                                          Assert.Equal("0012", f.msk_LOCATION_BIZ_CODE.Text)
                                                          Assert.Equal("00007", f.msk_LOCATION_CITY_CODE.Text)
                                                          f.msk_CLIENT_TELEPHONE.Text = "(916) 555-0100"
                                                          Ui.Leave(f.msk_CLIENT_TELEPHONE)
                                                          ' Leaving the telephone copied it to the signer
                                                          ' phone; the second change below leaves the signer
                                                          ' phone as it was.
                                                          Assert.Equal("(916) 555-0100", f.msk_CLIENT_SIGNER_PHONE.Text)
                                                          f.msk_CLIENT_TELEPHONE.Text = "(916) 555-0199"
                                                          Ui.Leave(f.msk_CLIENT_TELEPHONE)
                                                          Assert.Equal("(916) 555-0100", f.msk_CLIENT_SIGNER_PHONE.Text)
                                                          ' The 501-TK account boxes stay disabled until
                                                          ' chk_acc501tk is checked.
                                                          Assert.False(f.txt_CLIENT_ACC_501_TK_1.Enabled)
                                                          f.chk_acc501tk.Checked = True
                                                          Assert.True(f.txt_CLIENT_ACC_501_TK_1.Enabled And f.msk_CLIENT_ACC_501_TK_4.Enabled)
                                                          ' Hiding ends the dialog without Save or Close, so
                                                          ' no message answer has to be queued.
                                                          f.Hide()
                                                      End Sub)
                    frm.cmdNewClient.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub TaxFormBoxesFollowTheirRules()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          f.chkSchB.Checked = True
                                                          f.chkMultiDistricts.Checked = True
                                                          ' After Schedule B and multi-districts, Schedule A
                                                          ' is checked as well.
                                                          Assert.True(f.chkSchA.Checked)
                                                          ' 401-EZ clears every other form.
                                                          f.chk401ez.Checked = True
                                                          Assert.False(f.chkSchA.Checked Or f.chkSchB.Checked Or f.chkMultiDistricts.Checked)
                                                          ' The fuel seller form clears 401-EZ.
                                                          f.chkFuelSeller.Checked = True
                                                          Assert.False(f.chk401ez.Checked)
                                                          ' With no form left, 401-A comes back.
                                                          f.chkFuelSeller.Checked = False
                                                          Assert.True(f.chkSchA.Checked)
                                                          ' Schedule T sits beside Schedule A without clearing
                                                          ' it.
                                                          f.chkSchT.Checked = True
                                                          Assert.True(f.chkSchA.Checked And f.chkSchT.Checked)
                                                          f.Hide()
                                                      End Sub)
                    frm.cmdNewClient.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub HelpLabelsShowTheirTexts()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of ClientInformation)(Sub(f)
                                                          ' Each help label is paired with its tip class; the
                                                          ' checks read back with GetToolTip the text
                                                          ' ShowToolTip put on each label.
                                                          Dim tips As New Dictionary(Of Label, ExtraToolTip) From {
                                                              {f.lbHelpBatchType, New ExtraToolTipBatchType}, {f.lbHelpTaxCode, New ExtraToolTipTaxCode}, {f.lbHelpTaxForm, New ExtraToolTipTaxForm}}
                                                          For Each tip As KeyValuePair(Of Label, ExtraToolTip) In tips
                                                              tip.Value.ShowToolTip(tip.Key)
                                                          Next
                                                          Assert.Contains("Batch Type", tips(f.lbHelpBatchType).ToolTip.GetToolTip(f.lbHelpBatchType))
                                                          Assert.Contains("(nnn-1) (nnn-2) (nnn-3) (nnn-4)", tips(f.lbHelpTaxCode).ToolTip.GetToolTip(f.lbHelpTaxCode))
                                                          Assert.Contains("401-EZ", tips(f.lbHelpTaxForm).ToolTip.GetToolTip(f.lbHelpTaxForm))
                                                          f.Hide()
                                                      End Sub)
                    frm.cmdNewClient.PerformClick()
                End Sub)
    End Sub
End Class
