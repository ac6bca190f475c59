Public Class GeneralTests
    <Fact>
    Public Sub TaxCodeTakesTheCityThenTheCountyAndSkipsQuartersMarkedX()
        Gui.Run(Sub()
                    Program.Start()
                    ' City of Sacramento applies from quarter 3 only; the county fills quarters 1 and 2.
                    Assert.Equal("(340-1) (340-2) (347-3) (347-4)", getTaxCode("95814", "Monthly"))
                    ' A fiscal-year filer reads the 2008 columns for quarters 3 and 4.
                    Assert.Equal("(340-1) (340-2) (340-3) (347-4)", getTaxCode("95814", "Fiscal Year Ended June 30"))
                    ' No city code: the county's.
                    Assert.Equal("(380-1) (380-2) (380-3) (380-4)", getTaxCode("94102", "Monthly"))
                    Assert.Equal("", getTaxCode("00000", "Monthly"))
                End Sub)
    End Sub
End Class
