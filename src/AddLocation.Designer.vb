<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddLocation
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSubOutlet = New System.Windows.Forms.Label
        Me.txt_LOCATION_SUB_OUTLET_NUMBER = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.txt_LOCATION_ADDRESS = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.txt_LOCATION_CITY = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lblState = New System.Windows.Forms.Label
        Me.cmbState = New Janus.Windows.EditControls.UIComboBox
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.msk_LOCATION_ZIP_CODE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.lblCounty = New System.Windows.Forms.Label
        Me.lblTaxCode = New System.Windows.Forms.Label
        Me.DistrictTaxAreaCode = New GarleRex.DistrictTaxAreaCode
        Me.cmdSave = New Janus.Windows.EditControls.UIButton
        Me.cmdCancel = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'lblSubOutlet
        '
        Me.lblSubOutlet.Location = New System.Drawing.Point(12, 15)
        Me.lblSubOutlet.Size = New System.Drawing.Size(120, 17)
        Me.lblSubOutlet.Text = "Sub-outlet Number:"
        '
        'txt_LOCATION_SUB_OUTLET_NUMBER
        '
        Me.txt_LOCATION_SUB_OUTLET_NUMBER.Location = New System.Drawing.Point(140, 12)
        Me.txt_LOCATION_SUB_OUTLET_NUMBER.MaxLength = 4
        Me.txt_LOCATION_SUB_OUTLET_NUMBER.Name = "txt_LOCATION_SUB_OUTLET_NUMBER"
        Me.txt_LOCATION_SUB_OUTLET_NUMBER.Size = New System.Drawing.Size(60, 20)
        Me.txt_LOCATION_SUB_OUTLET_NUMBER.TabIndex = 0
        Me.txt_LOCATION_SUB_OUTLET_NUMBER.Tag = "LOCATION-SUB_OUTLET_NUMBER"
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(12, 41)
        Me.lblAddress.Size = New System.Drawing.Size(120, 17)
        Me.lblAddress.Text = "Address:"
        '
        'txt_LOCATION_ADDRESS
        '
        Me.txt_LOCATION_ADDRESS.Location = New System.Drawing.Point(140, 38)
        Me.txt_LOCATION_ADDRESS.Name = "txt_LOCATION_ADDRESS"
        Me.txt_LOCATION_ADDRESS.Size = New System.Drawing.Size(300, 20)
        Me.txt_LOCATION_ADDRESS.TabIndex = 1
        Me.txt_LOCATION_ADDRESS.Tag = "LOCATION-ADDRESS"
        '
        'lblCity
        '
        Me.lblCity.Location = New System.Drawing.Point(12, 67)
        Me.lblCity.Size = New System.Drawing.Size(120, 17)
        Me.lblCity.Text = "City:"
        '
        'txt_LOCATION_CITY
        '
        Me.txt_LOCATION_CITY.Location = New System.Drawing.Point(140, 64)
        Me.txt_LOCATION_CITY.Name = "txt_LOCATION_CITY"
        Me.txt_LOCATION_CITY.Size = New System.Drawing.Size(160, 20)
        Me.txt_LOCATION_CITY.TabIndex = 2
        Me.txt_LOCATION_CITY.Tag = "LOCATION-CITY"
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(310, 67)
        Me.lblState.Size = New System.Drawing.Size(40, 17)
        Me.lblState.Text = "State:"
        '
        'cmbState
        '
        Me.cmbState.Location = New System.Drawing.Point(355, 64)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(85, 21)
        Me.cmbState.TabIndex = 3
        Me.cmbState.Tag = "LOCATION-STATE"
        '
        'lblZipCode
        '
        Me.lblZipCode.Location = New System.Drawing.Point(12, 93)
        Me.lblZipCode.Size = New System.Drawing.Size(120, 17)
        Me.lblZipCode.Text = "Zip code:"
        '
        'msk_LOCATION_ZIP_CODE
        '
        Me.msk_LOCATION_ZIP_CODE.Location = New System.Drawing.Point(140, 90)
        Me.msk_LOCATION_ZIP_CODE.MaxLength = 10
        Me.msk_LOCATION_ZIP_CODE.Name = "msk_LOCATION_ZIP_CODE"
        Me.msk_LOCATION_ZIP_CODE.Size = New System.Drawing.Size(80, 20)
        Me.msk_LOCATION_ZIP_CODE.TabIndex = 4
        Me.msk_LOCATION_ZIP_CODE.Tag = "LOCATION-ZIP_CODE"
        '
        'lblCounty
        '
        Me.lblCounty.Location = New System.Drawing.Point(230, 93)
        Me.lblCounty.Size = New System.Drawing.Size(210, 17)
        '
        'lblTaxCode
        '
        Me.lblTaxCode.Location = New System.Drawing.Point(12, 119)
        Me.lblTaxCode.Size = New System.Drawing.Size(125, 17)
        Me.lblTaxCode.Text = "District Tax Code:"
        '
        'DistrictTaxAreaCode
        '
        Me.DistrictTaxAreaCode.Location = New System.Drawing.Point(140, 116)
        Me.DistrictTaxAreaCode.Name = "DistrictTaxAreaCode"
        Me.DistrictTaxAreaCode.Size = New System.Drawing.Size(200, 21)
        Me.DistrictTaxAreaCode.TabIndex = 5
        Me.DistrictTaxAreaCode.TabStop = False
        Me.DistrictTaxAreaCode.Tag = "LOCATION-LOCAL_CODE"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(284, 150)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "&Save"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(365, 150)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "&Cancel"
        '
        'AddLocation
        '
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(455, 185)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSubOutlet, Me.txt_LOCATION_SUB_OUTLET_NUMBER, Me.lblAddress, Me.txt_LOCATION_ADDRESS, Me.lblCity, Me.txt_LOCATION_CITY, Me.lblState, Me.cmbState, Me.lblZipCode, Me.msk_LOCATION_ZIP_CODE, Me.lblCounty, Me.lblTaxCode, Me.DistrictTaxAreaCode, Me.cmdSave, Me.cmdCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddLocation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Location"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblSubOutlet As System.Windows.Forms.Label
    Friend WithEvents txt_LOCATION_SUB_OUTLET_NUMBER As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txt_LOCATION_ADDRESS As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txt_LOCATION_CITY As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents cmbState As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents msk_LOCATION_ZIP_CODE As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents lblCounty As System.Windows.Forms.Label
    Friend WithEvents lblTaxCode As System.Windows.Forms.Label
    Friend WithEvents DistrictTaxAreaCode As GarleRex.DistrictTaxAreaCode
    Friend WithEvents cmdSave As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdCancel As Janus.Windows.EditControls.UIButton
End Class
