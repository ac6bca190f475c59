Imports System.Data.OleDb

''' <summary>The clients of the CLIENT table, and the main window's list of those of the current filing type.</summary>
Public Class CClients
    Private ReadOnly frmMain As MainForm
    ''' <summary>The index into CClient.aFilingType of the filing type the main window shows.</summary>
    Public CurrentFilingType As Integer = 0

    Public Sub New(ByVal frmMain As MainForm)
        Me.frmMain = frmMain
    End Sub

    ''' <summary>The stored client of that CLIENT_ID, or Nothing.</summary>
    Default Public ReadOnly Property Item(ByVal CLIENT_ID As Integer) As CClient
        Get
            Dim oCommand As New OleDbCommand("select CLIENT_ID, BUSINESS_NAME, IS_SINGLE from CLIENT where CLIENT_ID=?", frmMain.oDBTools.Connection)
            oCommand.Parameters.AddWithValue("@p0", CLIENT_ID)
            Dim oReader As OleDbDataReader = oCommand.ExecuteReader()
            Dim oClient As CClient = Nothing
            If oReader.Read() Then
                oClient = New CClient
                oClient.CLIENT_ID = CStr(oReader("CLIENT_ID"))
                oClient.BUSINESS_NAME = oReader("BUSINESS_NAME").ToString()
                oClient.IS_SINGLE = oReader("IS_SINGLE").ToString()
            End If
            oReader.Close()
            Return oClient
        End Get
    End Property

    ''' <summary>Reloads the main window's list with the clients of the current filing type.</summary>
    Public Sub ShowListClient()
        Dim oCommand As New OleDbCommand("select CLIENT_ID, BUSINESS_NAME, OWNER_NAME, BA_CITY, AN_1, AN_2, AN_3, AN_4 from CLIENT where FILING_TYPE=? order by BUSINESS_NAME", frmMain.oDBTools.Connection)
        oCommand.Parameters.AddWithValue("@p0", CClient.aFilingType(CurrentFilingType))
        Dim oDataSet As New DataSet
        Call New OleDbDataAdapter(oCommand).Fill(oDataSet, "CLIENT")
        frmMain.lvClients.Items.Clear()
        For Each oRow As DataRow In oDataSet.Tables("CLIENT").Rows
            Dim oItem As ListViewItem = frmMain.lvClients.Items.Add(oRow("CLIENT_ID").ToString())
            oItem.SubItems.Add(oRow("BUSINESS_NAME").ToString())
            oItem.SubItems.Add(oRow("OWNER_NAME").ToString())
            oItem.SubItems.Add(oRow("BA_CITY").ToString())
            oItem.SubItems.Add(String.Join(" ", oRow("AN_1").ToString(), oRow("AN_2").ToString(), oRow("AN_3").ToString(), oRow("AN_4").ToString()).Trim())
        Next
    End Sub
End Class
