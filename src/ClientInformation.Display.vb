' Fills and runs a modal client details dialog. ShowClientInformationForm either loads an existing
' client's CLIENT row and master LOCATION row into the controls through oDBTools, or resets them
' to defaults for a new client. It then binds the sub-location grid and opens the form. Tax form
' state is a string of letter codes: SetTaxForm spreads it onto check boxes and GetTaxForm
' rebuilds it. chkTaxForm_Click, attached at load, keeps those boxes consistent with each other.
' Leaving certain masked fields reformats account numbers and pads codes, and leaving a zip field
' refreshes the district tax code and county label.
Imports System.Data.SqlClient
Imports GarleRex.MGeneral
Partial Public Class ClientInformation
    Inherits System.Windows.Forms.Form


#Region " Const "


#End Region

#Region " Properties "
    ''' <summary>
    ''' Returns the client last passed to ShowClientInformationForm, which is Nothing when the form
    ''' was opened for a new client.
    ''' </summary>
    Property Client()
        Get
            Return oClient
        End Get
        Set(ByVal value)

        End Set
    End Property
#End Region

#Region " Functions "
    '*************************************************************
    'Purpose: Show client information
    'Inputs: Client
    'Outputs: 
    'Algorithm: Load data of client from CLIENT table into controls and highlight them
    'Dependency: Loading client main form
    '*************************************************************
    Public Sub ShowClientInformationForm(ByVal oClient As CClient)
        ' Clears any account-number error left from an earlier use of the dialog before the new
        ' data is shown.
        ErrorProviderCLIENT_AN_4.SetError(msk_CLIENT_AN_4, "")
        Me.oClient = oClient
        ' Reset on every call, so it stays empty for a new client and for multi-district clients,
        ' where no lookup runs.
        strReturnTaxCode = ""
        If Not Me.oClient Is Nothing Then
            ' Both state lists are filled before either combo is given a value.
            oDBTools.LoadToCombo("STATE", cmbState1, "STATE_CODE", "", "", "")
            oDBTools.LoadToCombo("STATE", cmbState2, "STATE_CODE", "", "", "")
            '-----Set default value for client base California
            cmbState2.Text = "CA"

            ' Loads the client's CLIENT row and then its MASTER='YES' LOCATION row into the
            ' controls under UiGBBackground; the numeric client id is concatenated straight into
            ' each filter.
            oDBTools.SelectData(UiGBBackground, "CLIENT", "CLIENT_ID=" & oClient.CLIENT_ID)
            oDBTools.SelectData(UiGBBackground, "LOCATION", "CLIENT_ID=" & oClient.CLIENT_ID & " and MASTER='YES'")
            ' Must run before the chkMultiDistricts test below, because that box is set from the
            ' stored TAX_FORM letters here.
            SetTaxForm(oDBTools.Tables(UiGBBackground, "CLIENT")("TAX_FORM").FieldValue)
            'Check district tax code
            If Not chkMultiDistricts.Checked Then
                Dim strZipCodeTaxCode As String = ""
                ' The business-address zip is used when it is filled, otherwise the location zip;
                ' e.g. BA zip "" and location zip "90012" gives "90012".
                strZipCodeTaxCode = IIf(msk_CLIENT_BA_ZIP_CODE.Text <> "", msk_CLIENT_BA_ZIP_CODE.Text, msk_LOCATION_ZIP_CODE.Text)
                strReturnTaxCode = getTaxCode(strZipCodeTaxCode, cmb_CLIENT_FILING_TYPE.Text)
                ' strReturnTaxCode is therefore non-empty only when the looked-up code differs
                ' from the one already displayed.
                If DistrictTaxAreaCode.Text = strReturnTaxCode Then
                    strReturnTaxCode = ""
                End If
            End If


        Else
            ' New-client branch: the same state lists are loaded, then every CLIENT and LOCATION
            ' control is blanked before the defaults are written.
            oDBTools.LoadToCombo("STATE", cmbState1, "STATE_CODE", "", "", "")
            oDBTools.LoadToCombo("STATE", cmbState2, "STATE_CODE", "", "", "")
            oDBTools.Tables(UiGBBackground, "CLIENT").ResetValueOfControl("")
            oDBTools.Tables(UiGBBackground, "LOCATION").ResetValueOfControl("")
            ' Each default follows the same pattern: set the field value, then push it into its
            ' control (FieldValue2Control) or set the control text alongside, so field and control
            ' agree.
            oDBTools.Tables(UiGBBackground, "LOCATION")("LOCAL_CODE").FieldValue = "(000-1) (000-2) (000-3) (000-4)"
            oDBTools.Tables(UiGBBackground, "LOCATION")("LOCAL_CODE").FieldValue2Control()

            '-----Set default value for filing type
            cmb_CLIENT_FILING_TYPE.Text = CClient.aFilingType(MainForm.oClients.CurrentFilingType)
            ' The filing type comes from the main form's current filing type, and the combo text
            ' is copied back into the CLIENT field.
            oDBTools.Tables(UiGBBackground, "CLIENT")("FILING_TYPE").FieldValue = cmb_CLIENT_FILING_TYPE.Text

            '-----Set default value for tax form
            SetTaxForm("A")
            oDBTools.Tables(UiGBBackground, "CLIENT")("TAX_FORM").FieldValue = "A"

            '-----Set default value for LOCATION STATE
            cmbState1.Text = "CA"
            oDBTools.Tables(UiGBBackground, "LOCATION")("STATE").FieldValue = "CA"

            ' The second state combo gets "CA" on the control only; no field value is written for
            ' it here.
            cmbState2.Text = "CA"
            ' The district code is written both to the LOCATION field and directly to its masked
            ' box.
            oDBTools.Tables(UiGBBackground, "LOCATION")("DISTRICT_CODE").FieldValue = "0000"
            msk_LOCATION_DISTRICT_CODE.Text = "0000"

        End If
        ' Runs after oClient is assigned, because the grid contents depend on it; ShowDialog then
        ' blocks until the form closes.
        LoadGEXLocation()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Binds the grid to the client's non-master locations when IS_SINGLE contains "NO"; for a new
    ''' or single-location client dsTmp stays Nothing, and Nothing is what gets bound.
    ''' </summary>
    Public Sub LoadGEXLocation()
        '================================= Declare variables =================================<<
        Dim dsTmp As DataSet = Nothing
        '================================= Declare variables =================================>>
        
        If oClient IsNot Nothing AndAlso oClient.IS_SINGLE.Contains("NO") Then
            ' Sub-locations are the rows with MASTER = 'NO', sorted by SUB_OUTLET_NUMBER.
            dsTmp = oDBTools.LoadToDataset("LOCATION", "*", "CLIENT_ID=" & oClient.CLIENT_ID & "  and  MASTER = 'NO' order by SUB_OUTLET_NUMBER")

            ' COUNTY_NAME is not loaded from the table; it is added to the in-memory DataTable
            ' with an empty default and filled per row below.
            Dim dCol As New DataColumn
            With dCol
                .DataType = Type.GetType("System.String")
                .DefaultValue = ""
                .ColumnName = "COUNTY_NAME"

            End With
            'Add the custom column to the DataTable.
            dsTmp.Tables(0).Columns.Add(dCol)

            Dim dr As DataRow
            For Each dr In dsTmp.Tables(0).Rows
                ' The "County: " prefix from getCounty is stripped for the grid, so a value such
                ' as "County: Orange" shows as "Orange". The form's labels keep the full text.
                dr("COUNTY_NAME") = CStr(getCounty(dr("ZIP_CODE"))).Replace("County: ", "")
            Next
        End If


        gexLocation.SetDataBinding(dsTmp, "LOCATION")

    End Sub

    ''' <summary>
    ''' Intercepts one window message: when both the message number and WParam match the tested
    ''' values, SaveAll runs instead of the default handling.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = 274 And m.WParam.ToInt32() = 61536 Then
            SaveAll()

            ' Returning here keeps that message from reaching MyBase.WndProc, so the base form
            ' never processes it.
            Exit Sub

        End If

        ' Send other messages to base object
        MyBase.WndProc(m)


    End Sub


    '*************************************************************
    'Purpose: Check/uncheck the tax form based on character in input string
    'Inputs: strVisibleCode
    'Outputs: 
    'Algorithm: Check/uncheck the tax form, 401ez, Fuel Seller, etc based on character in input string.
    'Dependency: Loading client information form
    '*************************************************************
    Private Sub SetTaxForm(ByVal strVisibleCode As String)
        ' Every box is cleared first, so any letter absent from the code leaves its box unchecked.
        chkSchA.Checked = False
        chk401ez.Checked = False
        chkFuelSeller.Checked = False
        chkSchB.Checked = False
        chkSchT.Checked = False
        chkMultiDistricts.Checked = False
        For i As Integer = 0 To strVisibleCode.Length - 1
            ' Letters are read one at a time; "A" and any unrecognised letter match no case and
            ' are ignored.
            Select Case strVisibleCode.Substring(i, 1)
                Case "E"
                    chk401ez.Checked = True
                Case "G"
                    chkFuelSeller.Checked = True
                Case "B"
                    chkSchB.Checked = True
                Case "T"
                    chkSchT.Checked = True
                Case "M"
                    chkMultiDistricts.Checked = True
            End Select
        Next
        ' Schedule A is derived rather than read: it is checked unless E or G is present. For
        ' example, "GB" leaves A unchecked and "BT" checks it.
        chkSchA.Checked = Not (strVisibleCode.Contains("E") Or strVisibleCode.Contains("G"))

    End Sub

    '*************************************************************
    'Purpose: Get the tax form based on check/uncheck state of cacontrols
    'Inputs: NONE
    'Outputs: String of tax form
    'Algorithm: Get the tax form based on check/uncheck state of cacontrols like 401ez, Fuel Seller,...
    'Dependency: Clicking on Save button on client information form
    '*************************************************************
    Private Function GetTaxForm() As String
        ' Letters are emitted in the fixed order E, G, B, T, M, and "A" is always appended. For
        ' example, B and M checked gives "BMA". Passing that back to SetTaxForm restores the same
        ' boxes, since A is recomputed there.
        Dim strTaxForm As String = ""
        If chk401ez.Checked = True Then
            strTaxForm = "E"
        End If
        If chkFuelSeller.Checked = True Then
            strTaxForm += "G"
        End If
        If chkSchB.Checked = True Then
            strTaxForm += "B"
        End If
        If chkSchT.Checked = True Then
            strTaxForm += "T"
        End If
        If chkMultiDistricts.Checked = True Then
            strTaxForm += "M"
        End If
        
        Return strTaxForm + "A"
    End Function

    ''' <summary>
    ''' The four 501TK account fields are editable only while this box is checked.
    ''' </summary>
    Private Sub chk_acc501tk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_acc501tk.CheckedChanged
        'Enabled/Disabled account number of account 501TK
        txt_CLIENT_ACC_501_TK_1.Enabled = chk_acc501tk.Checked
        txt_CLIENT_ACC_501_TK_2.Enabled = chk_acc501tk.Checked
        txt_CLIENT_ACC_501_TK_3.Enabled = chk_acc501tk.Checked
        msk_CLIENT_ACC_501_TK_4.Enabled = chk_acc501tk.Checked
    End Sub


    ''' <summary>
    ''' chkTaxForm_Click
    ''' to system message for user know,
    ''' if user click on checkbox tax form, it will popup message
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkTaxForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting Checked inside this handler raises CheckedChanged again, and the flag makes
        ' those nested calls return at once, so only the user's change drives the rules. The flag
        ' must be cleared on every exit path, including the early return below.
        If isTaxFormInProgress Then Return
        isTaxFormInProgress = True
        ' The sender is the check box that changed, and it is matched to a rule by its control
        ' name.
        Dim cControl As Control = CType(sender, Control)
        With cControl

            Select Case .Name
                Case chkSchA.Name
                    ' Checking A clears Fuel Seller and 401ez.
                    If chkSchA.Checked Then
                        '------401ez만 선택되어있을땐 체크가능
                        If Not chkSchA.Checked Then
                            chk401ez.Checked = True
                        End If
                        '------FuelSeller선택되어있을땐 체크해제
                        If chkFuelSeller.Checked Then

                            chkFuelSeller.Checked = False

                        End If
                        '------401ez선택되어있을땐 체크해제
                        If chk401ez.Checked Then
                            chk401ez.Checked = False
                        End If
                    End If
                Case chk401ez.Name
                    ' 401ez is refused for multi-location clients with a message. This also runs
                    ' when the box is being unchecked.
                    If Not oClient Is Nothing AndAlso oClient.IS_SINGLE.Contains("NO") Then
                        MsgBox("This tax form does not apply for multi location.", MsgBoxStyle.Information)
                        chk401ez.Checked = False
                        isTaxFormInProgress = False
                        Return
                    End If

                    ' Whenever 401ez changes, checked or unchecked, B, T, Multi Districts and A
                    ' are cleared; Fuel Seller is cleared only when 401ez is checked. If nothing
                    ' is left, the final check below ticks A again.
                    If chk401ez.Checked And chkFuelSeller.Checked Then
                        '------FuelSeller선택되어있을땐 체크해제
                        chkFuelSeller.Checked = False
                    End If
                    '------B,T 선택되어있을땐 체크해제
                    If chkSchB.Checked Then
                        chkSchB.Checked = False
                    End If
                    If chkSchT.Checked Then
                        chkSchT.Checked = False
                    End If
                    '------Multi districts 선택되어있을땐 체크해제
                    If chkMultiDistricts.Checked Then
                        chkMultiDistricts.Checked = False
                    End If
                    '------선택되어 있을때 A선택해제
                    If chkSchA.Checked Then
                        chkSchA.Checked = False
                    End If
                Case chkFuelSeller.Name
                    ' Checking Fuel Seller clears every other box, including A.
                    If chkFuelSeller.Checked Then
                        '------FuelSeller선택되어있을땐 체크해제
                        If chk401ez.Checked And chkFuelSeller.Checked Then
                            chk401ez.Checked = False
                        End If
                        '------B,T 선택되어있을땐 체크해제
                        If chkSchB.Checked Then
                            chkSchB.Checked = False
                        End If
                        If chkSchT.Checked Then
                            chkSchT.Checked = False
                        End If
                        '------Multi districts 선택되어있을땐 체크해제
                        If chkMultiDistricts.Checked Then
                            chkMultiDistricts.Checked = False
                        End If
                        '------선택되어 있을때 A선택해제
                        If chkSchA.Checked Then
                            chkSchA.Checked = False
                        End If
                    End If
                ' Unlike T and Multi Districts, this rule runs on both checking and unchecking B:
                ' A is forced on, and 401ez and Fuel Seller are cleared.
                Case chkSchB.Name
                    '------번호 1,2, 3 선택시 A선택
                    If Not chkSchA.Checked Then
                        chkSchA.Checked = True
                    End If
                    '------401번호 안 선택
                    If chk401ez.Checked Then
                        chk401ez.Checked = False
                    End If
                    '------FuelSeller번호 안 선택
                    If chkFuelSeller.Checked Then
                        chkFuelSeller.Checked = False
                    End If
                Case chkSchT.Name
                    '------번호 1,2, 3 선택시 A선택 
                    If chkSchT.Checked Then
                        If Not chkSchA.Checked Then
                            chkSchA.Checked = True
                        End If
                        '------401번호가 선택되면  해제       
                        If chk401ez.Checked Then
                            chk401ez.Checked = False
                        End If
                        '------FuelSeller 선택되면 해제
                        If chkFuelSeller.Checked Then
                            chkFuelSeller.Checked = False
                        End If
                    End If
                Case chkMultiDistricts.Name
                    '------Multi districts 선택되면 tax form A도 선택
                    If chkMultiDistricts.Checked Then
                        '------번호 1,2, 3 선택시 A선택 
                        If Not chkSchA.Checked Then
                            chkSchA.Checked = True
                        End If
                        '------401번호가 선택되면  해제       
                        If chk401ez.Checked Then
                            chk401ez.Checked = False
                        End If
                        '------FuelSeller 선택되면 해제
                        If chkFuelSeller.Checked Then
                            chkFuelSeller.Checked = False
                        End If
                    End If
            End Select
            '------하나의 폼이 선택되어도 없으면 A체크
            If Not chk401ez.Checked And _
                    Not chkFuelSeller.Checked And _
                    Not chkSchB.Checked And _
                    Not chkSchT.Checked And _
                    Not chkMultiDistricts.Checked Then
                ' Fallback: if none of E, G, B, T or Multi Districts remains checked, A is checked
                ' again. For example, unchecking A while B is checked leaves A unchecked, but with
                ' nothing else checked A returns.
                chkSchA.Checked = True
            End If
        End With
        ' Cleared after the rules so the next user click is processed.
        isTaxFormInProgress = False
    End Sub

    ''' <summary>
    ''' Wires chkTaxForm_Click to each Janus check box in the tax form group, matched by type name.
    ''' Removing the handler before adding it keeps it from being attached twice if Load runs again.
    ''' </summary>
    Private Sub ClientInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each objTmp As Object In UIGBTaxForm.Controls
            If objTmp.GetType.FullName.Contains("Janus.Windows.EditControls.UICheckBox") Then
                With CType(objTmp, Janus.Windows.EditControls.UICheckBox)
                    RemoveHandler .CheckedChanged, AddressOf chkTaxForm_Click
                    AddHandler .CheckedChanged, AddressOf chkTaxForm_Click
                End With
            End If
        Next
        ' For disable and highlight some of the textbox
        oControlFunctions.SetHighlight(Me)
        ' The county labels use the zip values that ShowClientInformationForm loaded before
        ' ShowDialog raised Load.
        lblCounty.Text = getCounty(msk_LOCATION_ZIP_CODE.Text)
        lblCounty2.Text = getCounty(msk_CLIENT_BA_ZIP_CODE.Text)
    End Sub


    ''' <summary>
    ''' Normalises each listed masked field when focus leaves it.
    ''' </summary>
    Private Sub Control_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msk_LOCATION_ZIP_CODE.Leave, _
                                                 msk_CLIENT_BA_ZIP_CODE.Leave, _
                                                 msk_LOCATION_BIZ_CODE.Leave, _
                                                 msk_LOCATION_CITY_CODE.Leave, _
                                                 msk_LOCATION_DISTRICT_CODE.Leave, _
                                                 msk_CLIENT_ACC_501_TK_4.Leave, _
                                                 msk_CLIENT_AN_4.Leave

        With CType(sender, Control)
            Dim intTmp As Integer
            Dim strTmp1 As String
            Dim strTmp As String = .Text
            ' Only the first hyphen is found and removed; e.g. "12-345678" becomes "12345678".
            intTmp = strTmp.IndexOf("-")

            Select Case .Name
                Case msk_CLIENT_ACC_501_TK_4.Name, msk_CLIENT_AN_4.Name
                    If intTmp = -1 Then
                        strTmp1 = strTmp
                    Else
                        strTmp1 = strTmp.Substring(0, intTmp) + strTmp.Substring(intTmp + 1)
                    End If
                    ' Only 8 or 9 characters pass. 8 becomes "12-345678" and 9 becomes
                    ' "123-456789"; any other length keeps the text and sets the error on
                    ' whichever control was left.
                    If strTmp1.Length >= 10 Or strTmp1.Length <= 7 Then
                        ErrorProviderCLIENT_AN_4.SetError(CType(sender, Control), "You must complete the account number to save the client.")
                    Else
                        If strTmp1.Length = 8 Then .Text = strTmp1.Substring(0, 2) + "-" + strTmp1.Substring(2)
                        If strTmp1.Length = 9 Then .Text = strTmp1.Substring(0, 3) + "-" + strTmp1.Substring(3)
                        ErrorProviderCLIENT_AN_4.SetError(CType(sender, Control), "")
                    End If
                Case msk_LOCATION_BIZ_CODE.Name, msk_LOCATION_DISTRICT_CODE.Name
                    ' Left-pads with zeros to 4 characters; e.g. "7" becomes "0007". Longer text
                    ' is left as is.
                    While .Text.Length < 4
                        .Text = .Text.Insert(0, "0")
                    End While
                Case msk_LOCATION_CITY_CODE.Name
                    ' Pads to 5 characters, so "123" becomes "00123".
                    While .Text.Length < 5
                        .Text = .Text.Insert(0, "0")
                    End While
                Case msk_CLIENT_BA_ZIP_CODE.Name
                    ' The zip is formatted first, so the tax-code lookup and the county label both
                    ' use the new text.
                    .Text = FormatZipcode(strTmp)
                    'check district tax code
                    GetTaxCode2()
                    lblCounty2.Text = getCounty(msk_CLIENT_BA_ZIP_CODE.Text)
                Case msk_LOCATION_ZIP_CODE.Name
                    .Text = FormatZipcode(strTmp)
                    'check district tax code
                    GetTaxCode2()
                    lblCounty.Text = getCounty(msk_LOCATION_ZIP_CODE.Text)

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Uses the same zip preference as the loading path, but overwrites DistrictTaxAreaCode only
    ''' when the lookup returns a code, so an unknown zip keeps the previous value. It runs whether
    ''' or not Multi Districts is checked.
    ''' </summary>
    Private Sub GetTaxCode2()
        Dim strTaxCode As String
        Dim strZipCodeTaxCode As String
        strZipCodeTaxCode = IIf(msk_CLIENT_BA_ZIP_CODE.Text <> "", msk_CLIENT_BA_ZIP_CODE.Text, msk_LOCATION_ZIP_CODE.Text)
        strTaxCode = getTaxCode(strZipCodeTaxCode, cmb_CLIENT_FILING_TYPE.Text)
        If strTaxCode <> "" Then
            DistrictTaxAreaCode.Text = strTaxCode
        End If

    End Sub

#End Region


End Class
