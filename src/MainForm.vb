''' <summary>
''' The main window: the clients of the chosen filing type, and an entry to each screen.
''' </summary>
Public Class MainForm
    Public oDBTools As New CDBTools
    Public oClients As CClients

    Public Sub New()
        InitializeComponent()
        oClients = New CClients(Me)
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A root chosen before the window loads is kept; otherwise it is the program's folder.
        If strRootPath = "" Then strRootPath = Application.StartupPath & "\"
        oDBTools.ConnectDB(GetDBPath())
        cmbFilingType.Items.AddRange(CClient.aFilingType)
        cmbFilingType.SelectedIndex = oClients.CurrentFilingType
        oClients.ShowListClient()
    End Sub

    Private Sub cmbFilingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFilingType.SelectedIndexChanged
        oClients.CurrentFilingType = cmbFilingType.SelectedIndex
        oClients.ShowListClient()
    End Sub

    Private Sub cmdNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewClient.Click
        ShowClient(Nothing)
    End Sub

    Private Sub cmdEditClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditClient.Click, lvClients.DoubleClick
        If lvClients.SelectedItems.Count = 0 Then
            MsgBox("Please select a client.", MsgBoxStyle.Exclamation, MessageCaption)
            Return
        End If
        ShowClient(oClients(CInt(lvClients.SelectedItems(0).Text)))
    End Sub

    Private Sub ShowClient(ByVal oClient As CClient)
        Using frm As New ClientInformation
            frm.ShowClientInformationForm(oClient)
        End Using
        ' The client screen ends its dialog by hiding itself, after which Mono leaves this window disabled.
        Me.Enabled = True
    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        Dim frm As New FrmImport
        frm.ShowDialog()
    End Sub

    Private Sub cmdWorkSheet1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWorkSheet1.Click
        ShowWorkSheet(New WorkSheetSalesTax1, cmdWorkSheet1.Text.Replace("&", ""))
    End Sub

    Private Sub cmdWorkSheet2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWorkSheet2.Click
        ShowWorkSheet(New WorkSheetSalesTax2, cmdWorkSheet2.Text.Replace("&", ""))
    End Sub

    Private Sub ShowWorkSheet(ByVal oWorkSheet As UserControl, ByVal strTitle As String)
        Using frm As New Form
            frm.Text = strTitle
            frm.AutoScroll = True
            frm.ClientSize = New Size(Math.Min(oWorkSheet.Width, 1000), Math.Min(oWorkSheet.Height, 700))
            frm.Controls.Add(oWorkSheet)
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cmdViewPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewPdf.Click
        Using dlg As New OpenFileDialog
            dlg.InitialDirectory = GetSavedFormPath()
            dlg.Filter = "PDF file (*.pdf)|*.pdf"
            ' ViewPdf reads the title after the last backslash, as in the program's own paths.
            If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then ViewPdf(dlg.FileName.Replace("/", "\"))
        End Using
    End Sub
End Class
