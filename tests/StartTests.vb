''' <summary>
''' Checks that the main window lists only the clients of the chosen filing type, and that the list
''' refreshes on reload or when the type changes.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowListsTheClientsOfTheChosenFilingType()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Db.AddClient(strRoot, "Monthly Mart", "Monthly")
                    Db.AddClient(strRoot, "Pending Place", "Pending")
                    Dim frm As MainForm = Program.Start(strRoot)
                    Assert.Equal({"Monthly Mart"}, frm.lvClients.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
                    ' A client added after start shows only once ShowListClient reloads the list.
                    ' The expected order puts it before the earlier client.
                    Db.AddClient(strRoot, "Another Monthly", "Monthly")
                    frm.oClients.ShowListClient()
                    Assert.Equal({"Another Monthly", "Monthly Mart"}, frm.lvClients.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
                    frm.cmbFilingType.SelectedIndex = Array.IndexOf(CClient.aFilingType, "Pending")
                    Assert.Equal({"Pending Place"}, frm.lvClients.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
                    ' The item's first column holds the number that indexes oClients, and the
                    ' Pending client reads IS_SINGLE as YES.
                    Assert.Equal("YES", frm.oClients(CInt(frm.lvClients.Items(0).Text)).IS_SINGLE)
                End Sub)
    End Sub
End Class
