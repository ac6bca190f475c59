''' <summary>
''' Wraps the cbDistrictTaxAreaCode box and opens a LocalCode picker as a modal dialog whenever the
''' box is entered or its button clicked. The picker is placed just below the box, or above it when
''' it would overflow the primary screen, and receives the current code and FILING_TYPE. Only an OK
''' result writes the chosen code back to the box.
''' </summary>
Public Class DistrictTaxAreaCode
    Private frmLocalCode As LocalCode

    ''' <summary>
    ''' Set by the client form when its filing type changes and handed to each new picker.
    ''' </summary>
    Public FILING_TYPE As String = ""

#Region " Common functions "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

#Region " additional functions "
    Public Property Text() As String
        Get
            Return cbDistrictTaxAreaCode.Text
        End Get
        Set(ByVal value As String)
            cbDistrictTaxAreaCode.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Screen point of the box's top-left plus its height gives the spot below it. Example: box at
    ''' (900, 700), height 20, picker 300x200, working area 1024x768: 720+200 exceeds 768, so Y
    ''' becomes 720-20-200=500, and 900+300 exceeds 1024, so X becomes 724.
    ''' </summary>
    Private Function CalculateLocation(ByVal sSizeOfForm As Size) As Point
        Dim sLocation As Point
        sLocation = Me.PointToScreen(Me.Location)
        sLocation = New Point(sLocation.X - Me.Location.X, sLocation.Y + cbDistrictTaxAreaCode.Height - Me.Location.Y)
        If sLocation.Y + sSizeOfForm.Height > (Screen.PrimaryScreen.WorkingArea.Height) Then
            sLocation = New Point(sLocation.X, sLocation.Y - cbDistrictTaxAreaCode.Height - sSizeOfForm.Height)
        End If
        If sLocation.X < 0 Then
            sLocation = New Point(0, sLocation.Y)
        Else
            If sLocation.X + sSizeOfForm.Width > Screen.PrimaryScreen.WorkingArea.Width Then
                sLocation = New Point(Screen.PrimaryScreen.WorkingArea.Width - sSizeOfForm.Width, sLocation.Y)
            End If
        End If
        Return sLocation
    End Function

    Private Sub cbDistrictTaxAreaCode_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDistrictTaxAreaCode.ButtonClick
        showLocalcodeForm()
    End Sub

    Private Sub cbDistrictTaxAreaCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDistrictTaxAreaCode.Enter
        showLocalcodeForm()
    End Sub

    Private Sub showLocalcodeForm()
        ' A new picker is built on every open and disposed after it closes.
        frmLocalCode = New LocalCode()
        frmLocalCode.Location = Me.CalculateLocation(frmLocalCode.Size)
        frmLocalCode.LocationLocalTax = Me.Text
        frmLocalCode.FILING_TYPE = FILING_TYPE
        If (frmLocalCode.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            cbDistrictTaxAreaCode.Text = frmLocalCode.LocationLocalTax
        End If
        frmLocalCode.Dispose()
    End Sub

    Private Sub cbDistrictTaxAreaCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbDistrictTaxAreaCode.KeyDown
        ' Enter and Down move focus onward with a Tab instead of acting in the box.
        If ((e.KeyCode = System.Windows.Forms.Keys.Enter) Or (e.KeyCode = System.Windows.Forms.Keys.Down)) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

#End Region

End Class
