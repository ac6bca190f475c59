Public Class StartTests
    <Fact>
    Public Sub MainWindowListsClientsOfTheCurrentFilingType()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Assert.Equal(0, frm.lvClients.Items.Count)
                End Sub)
    End Sub
End Class
