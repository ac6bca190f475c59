''' <summary>
''' Adds a location to a client (sLOCATION_ID empty) or edits the one given; the location is a
''' LOCATION row with MASTER "NO" and the client's CLIENT_ID.
''' </summary>
Public Class AddLocation
    Public frmClientInformation As ClientInformation
    Public sCLIENT_ID As String = ""
    Public sLOCATION_ID As String = ""
    Private oDBTools As CDBTools

    Public Sub New()
        InitializeComponent()
        ' oDBTools is the main window's shared CDBTools, and the LOCATION table is registered per
        ' form through Tables(Me, "LOCATION").
        oDBTools = MainForm.oDBTools
    End Sub

    Private Sub AddLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oDBTools.LoadToCombo("STATE", cmbState, "STATE_CODE")
        ' FILING_TYPE comes from the client form, so frmClientInformation must be set before Load.
        ' The zip code lookup on Leave uses it too.
        DistrictTaxAreaCode.FILING_TYPE = frmClientInformation.cmb_CLIENT_FILING_TYPE.Text
        If sLOCATION_ID = "" Then
            ' For a new location, every LOCATION field is cleared. State then defaults to CA, and
            ' the district code gets the placeholder text.
            oDBTools.Tables(Me, "LOCATION").ResetValueOfControl("")
            cmbState.Text = "CA"
            DistrictTaxAreaCode.Text = "(000-1) (000-2) (000-3) (000-4)"
        Else
            ' CInt throws unless sLOCATION_ID is numeric, so only a number reaches the condition.
            oDBTools.SelectData(Me, "LOCATION", "LOCATION_ID=" & CInt(sLOCATION_ID))
        End If
        lblCounty.Text = getCounty(msk_LOCATION_ZIP_CODE.Text)
    End Sub

    Private Sub msk_LOCATION_ZIP_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles msk_LOCATION_ZIP_CODE.Leave
        msk_LOCATION_ZIP_CODE.Text = FormatZipcode(msk_LOCATION_ZIP_CODE.Text)
        Dim strTaxCode As String = getTaxCode(msk_LOCATION_ZIP_CODE.Text, DistrictTaxAreaCode.FILING_TYPE)
        ' When the lookup returns empty, the current district tax area code stays unchanged.
        If strTaxCode <> "" Then DistrictTaxAreaCode.Text = strTaxCode
        lblCounty.Text = getCounty(msk_LOCATION_ZIP_CODE.Text)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Both fields are set on every save, so the row always carries this client's ID and MASTER
        ' "NO".
        oDBTools.Tables(Me, "LOCATION")("CLIENT_ID").FieldValue = sCLIENT_ID
        oDBTools.Tables(Me, "LOCATION")("MASTER").FieldValue = "NO"
        If sLOCATION_ID = "" Then
            oDBTools.InsertData(Me, "LOCATION")
        Else
            oDBTools.UpdateData(Me, "LOCATION", "LOCATION_ID=" & CInt(sLOCATION_ID))
        End If
        ' This runs before LoadGEXLocation, which fills the grid only when oClient.IS_SINGLE
        ' contains "NO".
        frmClientInformation.UpdateIS_SINGLE(sCLIENT_ID)
        frmClientInformation.LoadGEXLocation()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
