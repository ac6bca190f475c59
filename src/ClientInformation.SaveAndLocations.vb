' Edits and saves a client record and its locations in the CLIENT and LOCATION tables, using the
' shared oDBTools bound to the UiGBBackground controls. The Save, Close and Add buttons all lead
' through SaveAll, which decides whether to save silently, prompt or just hide, and then into
' SaveToDatabase. SaveToDatabase checks tax-form rules and then inserts a new client or updates
' the existing one. The isSaveButton and isAddLocation flags are set only for the length of one
' button handler and steer both the prompt and what happens after an insert.
Imports System.Text.RegularExpressions

Partial Public Class ClientInformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its isTextNull check gates every non-Pending insert and update.
    ''' </summary>
    Private oControlFunctions As New CControlFunctions

    ''' <summary>
    ''' True only while cmdSave_Click runs, so SaveAll saves without asking.
    ''' </summary>
    Private isSaveButton As Boolean = False
    ''' <summary>
    ''' True only while cmdAdd_Click runs, so a save triggered from Add skips the prompt and goes on
    ''' to the location dialog instead of hiding the form.
    ''' </summary>
    Private isAddLocation As Boolean = False
    Private isTaxFormInProgress As Boolean = False

#Region " Common functions "
    ''' <summary>
    ''' Changes are detected by comparing the stored TAX_FORM with the one built from the check
    ''' boxes, plus oDBTools change tracking on both tables. With no change the form simply hides.
    ''' </summary>
    Private Sub SaveAll()
        If (oDBTools.Tables(UiGBBackground, "CLIENT")("TAX_FORM").FieldValue <> GetTaxForm() _
            Or MainForm.oDBTools.HasChange(Me.UiGBBackground, "CLIENT") _
            Or MainForm.oDBTools.HasChange(Me.UiGBBackground, "LOCATION")) Then
            If isSaveButton Or isAddLocation Then
                Call Me.SaveToDatabase()
            Else
                ' Yes saves, No discards and hides, and Cancel leaves the form open; the other
                ' results cannot come from a YesNoCancel box and also do nothing.
                Select Case MessageBox.Show("Do you want to save changes?", MessageCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    Case Windows.Forms.DialogResult.Yes
                        Call Me.SaveToDatabase()
                    Case Windows.Forms.DialogResult.No
                        Me.Hide()
                        Return
                    Case Windows.Forms.DialogResult.Cancel
                    Case Windows.Forms.DialogResult.Abort
                    Case Windows.Forms.DialogResult.Retry
                    Case Windows.Forms.DialogResult.Ignore
                End Select
            End If
        Else
            Me.Hide()
        End If
    End Sub

    Private Sub SaveToDatabase()
        ' Filing types at indexes 3 and 4 of CClient.aFilingType are the ones the message calls
        ' annual and fiscal-year; form 401-GS (fuel seller) is refused for them and nothing is
        ' saved.
        If (cmb_CLIENT_FILING_TYPE.Text = CClient.aFilingType(3) Or cmb_CLIENT_FILING_TYPE.Text = CClient.aFilingType(4)) And chkFuelSeller.Checked Then
            MsgBox("Tax Form 401-GS is not available for Annually or Fical Year Filing. Please change its filing type.", MsgBoxStyle.Exclamation, MessageCaption)
            Return
        End If

        If (cmb_CLIENT_FILING_TYPE.Text = CClient.aFilingType(3) Or cmb_CLIENT_FILING_TYPE.Text = CClient.aFilingType(4)) Then
            Dim IsDistrictTaxAreaCodeException As Boolean = False
            Dim arrTemp(3) As String
            Dim iIndex As Byte = 0
            Try
                Dim rtemp As Regex
                Dim myMatch As System.Text.RegularExpressions.Match
                ' Captures the three digits inside each "(ddd-d)" group, so "(101-1) (101-2)
                ' (205-3) (101-4)" fills arrTemp with 101, 101, 205, 101.
                rtemp = New Regex("(?<=\()[\d]{3}(?=-\d\))")
                myMatch = rtemp.Match(DistrictTaxAreaCode.Text)
                Do While myMatch.Success
                    arrTemp(iIndex) = myMatch.Value
                    iIndex += 1
                    myMatch = myMatch.NextMatch()
                Loop
            Catch ex As ArgumentException
            End Try
            ' Neighbouring quarters are compared; in the example the third differs from the
            ' second, so the save stops unless both Sch.A and multi-district are checked. Slots
            ' left Nothing compare unequal to a found code, so fewer than four codes also trips
            ' the rule, while no codes at all leaves every slot equal.
            For iIndex = 1 To 3
                IsDistrictTaxAreaCodeException = arrTemp(iIndex) <> arrTemp(iIndex - 1)
                If IsDistrictTaxAreaCodeException AndAlso Not (chkSchA.Checked And chkMultiDistricts.Checked) Then
                    MsgBox("This client has Annually Filing and its quarterly district tax area codes of four quarters are different. You have to choose Tax Form Sch.A - Multi District Sales tax form.", MsgBoxStyle.Exclamation, MessageCaption)
                    Return
                End If
            Next iIndex
        End If


        ' No loaded client means a new record, so the client and its master location are inserted;
        ' otherwise both are updated.
        If oClient Is Nothing Then
            ' A Pending client only needs a business name; any other filing type must pass
            ' isTextNull before saving.
            If cmb_CLIENT_FILING_TYPE.Text = "Pending" Then 'if client has Pending filing type
                If (Me.txt_CLIENT_BUSINESS_NAME.Text <> "") Then 'client has BUSINESS NAME
                    InsertClientLocation()
                Else
                    MsgBox("Please input " + txt_CLIENT_BUSINESS_NAME.AccessibleDescription, MsgBoxStyle.Exclamation, MessageCaption)
                    txt_CLIENT_BUSINESS_NAME.Focus()
                    Exit Sub
                End If
            Else
                If oControlFunctions.isTextNull() Then
                    InsertClientLocation()
                Else
                    Exit Sub
                End If
            End If
            ' After the insert oClient is set, so ProcessAddLocation now opens the location
            ' dialog; the form stays visible because of the early exit.
            If isAddLocation Then
                ProcessAddLocation()
                Exit Sub
            End If

        Else
            If cmb_CLIENT_FILING_TYPE.Text = "Pending" Then 'if client has Pending filing type
                If (Me.txt_CLIENT_BUSINESS_NAME.Text <> "") Then 'client has BUSINESS NAME
                    UpdateClientLocation()
                Else
                    MsgBox("Please input " + txt_CLIENT_BUSINESS_NAME.AccessibleDescription, MsgBoxStyle.Exclamation, MessageCaption)
                    txt_CLIENT_BUSINESS_NAME.Focus()
                    Exit Sub
                End If
            Else
                If oControlFunctions.isTextNull() Then
                    UpdateClientLocation()
                Else
                    Exit Sub
                End If
            End If
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The new CLIENT_ID is taken as the highest CLIENT_ID after the insert and reused for the
    ''' master location (outlet "0000") and for reloading oClient from the refreshed client list.
    ''' </summary>
    Private Sub InsertClientLocation()
        oDBTools.Tables(Me.UiGBBackground, "CLIENT")("TAX_FORM").FieldValue = GetTaxForm()
        oDBTools.Tables(Me.UiGBBackground, "CLIENT")("IS_SINGLE").FieldValue = "YES"
        oDBTools.InsertData(Me.UiGBBackground, "CLIENT")

        oDBTools.Tables(Me.UiGBBackground, "LOCATION")("CLIENT_ID").FieldValue = CStr(oDBTools.GetMaxID("CLIENT", "CLIENT_ID"))
        oDBTools.Tables(Me.UiGBBackground, "LOCATION")("SUB_OUTLET_NUMBER").FieldValue = "0000"
        oDBTools.Tables(Me.UiGBBackground, "LOCATION")("MASTER").FieldValue = "YES"
        oDBTools.InsertData(Me.UiGBBackground, "LOCATION")

        MainForm.oClients.ShowListClient()
        oClient = MainForm.oClients(CInt(oDBTools.GetMaxID("CLIENT", "CLIENT_ID")))

    End Sub

    Private Sub UpdateClientLocation()
        oDBTools.Tables(Me.UiGBBackground, "CLIENT")("TAX_FORM").FieldValue = GetTaxForm()
        ' IS_SINGLE is written back from oClient, which UpdateIS_SINGLE keeps in step with the
        ' non-master locations.
        oDBTools.Tables(Me.UiGBBackground, "CLIENT")("IS_SINGLE").FieldValue = oClient.IS_SINGLE
        oDBTools.UpdateData(Me.UiGBBackground, "CLIENT", "CLIENT_ID=" & oClient.CLIENT_ID)

        oDBTools.Tables(Me.UiGBBackground, "LOCATION")("MASTER").FieldValue = "YES"
        ' Only the master location row of this client is updated from the form; other locations
        ' are edited through AddLocation.
        oDBTools.UpdateData(Me.UiGBBackground, "LOCATION", "CLIENT_ID=" & oClient.CLIENT_ID & " and MASTER='YES'")
        ' The ID is kept before refreshing the list, because oClient is then replaced by the
        ' reloaded entry.
        Dim strTempCLIENT_ID As String = oClient.CLIENT_ID
        MainForm.oClients.ShowListClient()

        oClient = MainForm.oClients(CInt(strTempCLIENT_ID))

        ' Saved PDFs whose names start with the client ID and no further digit are deleted, top
        ' level only, so they get regenerated from the changed data.
        For Each FileName As String In My.Computer.FileSystem.GetFiles( _
        GetSavedFormPath, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, strTempCLIENT_ID & "*.pdf")
            ' With client ID "12", "12.pdf" and "12_Q1.pdf" are deleted while "123.pdf", which
            ' belongs to client 123, is kept; the ".pdf" suffix guarantees a character exists at
            ' that index.
            If Not Char.IsDigit(IO.Path.GetFileName(FileName), strTempCLIENT_ID.Length) Then My.Computer.FileSystem.DeleteFile(FileName)
        Next

    End Sub

    Private Function IsPending() As Boolean
        Return ((Me.txt_CLIENT_BUSINESS_NAME.Text <> "") _
        And cmb_CLIENT_FILING_TYPE.Text = "Pending")
    End Function

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        isSaveButton = True
        Call Me.SaveAll()
        isSaveButton = False
    End Sub

    ''' <summary>
    ''' The form shares MainForm's oDBTools instance, so the table bindings and change tracking are
    ''' the application-wide ones.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        oDBTools = MainForm.oDBTools

    End Sub

    ''' <summary>
    ''' The flags are false here, so unsaved changes bring up the Yes/No/Cancel prompt.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Call Me.SaveAll()

    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        isAddLocation = True
        ProcessAddLocation()
        isAddLocation = False
    End Sub

    ''' <summary>
    ''' A client must exist before locations can be added; if it does not, saving runs with
    ''' isAddLocation still set and re-enters this method after the insert.
    ''' </summary>
    Private Sub ProcessAddLocation()
        'Add location
        If Not (oClient Is Nothing) Then
            Dim strTaxForm As String = GetTaxForm()

            ' Tax forms containing "E" block adding locations to this client.
            If (strTaxForm.Contains("E")) Then
                MsgBox("You should recreate a new client for multi location.", MsgBoxStyle.Exclamation, MessageCaption)
            Else
                NewLocation()
            End If
        Else
            If MessageBox.Show("Client must be saved before add new location" & Chr(13) & "Do you want to save now?", _
            MessageCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                SaveAll()
            End If
        End If
    End Sub

    Private Sub NewLocation()
        Dim frmAddLocation As New AddLocation
        frmAddLocation.frmClientInformation = Me
        frmAddLocation.sCLIENT_ID = oClient.CLIENT_ID
        frmAddLocation.ShowDialog()
    End Sub

    Private Sub EditLocation(ByVal strLOCATION_ID As String)
        Dim frmAddLocation As New AddLocation
        frmAddLocation.frmClientInformation = Me
        frmAddLocation.sCLIENT_ID = oClient.CLIENT_ID
        frmAddLocation.sLOCATION_ID = strLOCATION_ID
        frmAddLocation.ShowDialog()
    End Sub

    ''' <summary>
    ''' Also handles cmdUpdate.Click; Row is negative when no grid row is selected.
    ''' </summary>
    Private Sub gexLocation_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexLocation.DoubleClick, cmdUpdate.Click
        If gexLocation.Row >= 0 Then
            EditLocation(CStr(gexLocation.GetValue("LOCATION_ID")))
        End If
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If gexLocation.Row >= 0 Then
            If MsgBox("Are you sure you want to remove the Location and delete all its contents?", _
            MsgBoxStyle.Question + MsgBoxStyle.YesNo, MessageCaption) = MsgBoxResult.Yes Then
                ' After the delete, IS_SINGLE is recomputed from the remaining locations and the
                ' grid is reloaded.
                oDBTools.UpdateSQL("delete from LOCATION where LOCATION_ID=" & gexLocation.GetValue("LOCATION_ID"))
                UpdateIS_SINGLE(oClient.CLIENT_ID)
                LoadGEXLocation()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A client with no non-master locations is single ("YES"), otherwise "NO"; the database and
    ''' the in-memory oClient are both set so they agree.
    ''' </summary>
    Public Sub UpdateIS_SINGLE(ByVal strCLIENT_ID As String)
        Dim oDS As DataSet = oDBTools.LoadToDataset("LOCATION", "LOCATION_ID", "CLIENT_ID=" & strCLIENT_ID & " and MASTER='NO'")
        If oDS.Tables(0).Rows.Count = 0 Then
            oDBTools.UpdateSQL("update CLIENT set IS_SINGLE = '" & "YES" & "' where CLIENT_ID = " & strCLIENT_ID)
            oClient.IS_SINGLE = "YES"
        Else
            oDBTools.UpdateSQL("update CLIENT set IS_SINGLE = '" & "NO" & "' where CLIENT_ID = " & strCLIENT_ID)
            oClient.IS_SINGLE = "NO"
        End If
    End Sub

    Private Sub gexLocation_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexLocation.SelectionChanged
        If gexLocation.Row < 0 Then
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
        Else
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
        End If
    End Sub

    Private Sub lbHelpBatchType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbHelpBatchType.Click, lbHelpTaxCode.Click, lbHelpTaxForm.Click
        Dim thisControl As Control = DirectCast(sender, Control)
        ' Batch type is the default tooltip, replaced when the sender is the tax code or tax form
        ' label.
        Dim ExtraToolTip As ExtraToolTip = New ExtraToolTipBatchType()
        Select Case thisControl.Name
            Case lbHelpTaxCode.Name
                ExtraToolTip = New ExtraToolTipTaxCode()
            Case lbHelpTaxForm.Name
                ExtraToolTip = New ExtraToolTipTaxForm()
        End Select
        ExtraToolTip.ShowToolTip(thisControl)
    End Sub

    Private Sub msk_CLIENT_TELEPHONE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles msk_CLIENT_TELEPHONE.Leave
        ' The signer phone is filled from the client phone only while it is still empty, so a
        ' typed signer number is never overwritten.
        If (msk_CLIENT_SIGNER_PHONE.Text = "") Then
            msk_CLIENT_SIGNER_PHONE.Text = msk_CLIENT_TELEPHONE.Text
        End If
    End Sub

    Private Sub cmb_CLIENT_FILING_TYPE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_CLIENT_FILING_TYPE.TextChanged
        ' The picker opened by DistrictTaxAreaCode receives this filing type, and the tax code is
        ' then recalculated for it.
        Me.DistrictTaxAreaCode.FILING_TYPE = cmb_CLIENT_FILING_TYPE.Text
        Me.GetTaxCode2()
    End Sub

    Private Sub ClientInformation_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' A non-empty strReturnTaxCode holds a replacement code for the current tax period, which
        ' is applied only on Yes.
        If strReturnTaxCode <> "" Then
            Select Case MsgBox("The selected district tax area code is invalid for this tax period. Do you want to change it to " & strReturnTaxCode & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, MessageCaption)
                Case vbYes
                    Me.DistrictTaxAreaCode.Text = strReturnTaxCode
            End Select
        End If
    End Sub
#End Region

End Class
