Imports System.Threading
Imports GarleRex.gov.ca.boe.testefile

Public Class EfileTests
    ''' <summary>
    ''' The e-file server is started once for the whole class on port 8732. Service checks that it
    ''' is still listening before building a client.
    ''' </summary>
    Private Shared ReadOnly oServer As Net.HttpListener = Global.EfileServer.EfileServer.Start(8732)

    ''' <summary>The client as the program makes it, its endpoint from the settings.</summary>
    Private Shared Function Service(ByVal strTransmission As String) As SUTEfileService
        Assert.True(oServer.IsListening)
        Dim oService As New SUTEfileService
        Dim oHeader As New BOERequestHeader With {.TransmissionID = strTransmission, .Timestamp = "2026-12-15T10:00:00",
            .TransmitterID = New TransmitterIDType With {.transmitterType = TypeOfTransmitter.TaxPreparer, .Value = "TP-1"}}
        oService.BOERequestHeaderValue = oHeader
        oService.BOETransactionRequestHeaderValue = New BOETransactionRequestHeader With {.TransmissionID = strTransmission,
            .TransmissionContent = New TransmissionContentType With {.TransactionID = "T-" & strTransmission, .Content = ContentType.Return}}
        Return oService
    End Function

    ''' <summary>
    ''' The period ends three months after the begin date, less one day, so "2026-01-01" ends on
    ''' "2026-03-31". Each outlet number becomes an existing location named "Outlet " plus the
    ''' number, with district code 347.
    ''' </summary>
    Private Shared Function NewReturn(ByVal strAccount As String, ByVal strBegin As String, ParamArray aOutlets() As String) As SUTEFilingRequest
        Return New SUTEFilingRequest With {.AccountNumber = strAccount,
            .SUTEForm = New SUTEFormType With {.FormID = "401-A", .TaxPeriodBeginDate = strBegin, .TaxPeriodEndDate = Date.Parse(strBegin).AddMonths(3).AddDays(-1).ToString("yyyy-MM-dd")},
            .SalesTaxReturn = New SalesTaxReturnType With {.GrossSales = "1000"},
            .ScheduleC = New SUTScheduleCType With {.SubOutletInformation = aOutlets.Select(Function(o) New SubOutletInformationType With {
                .ExistingLocation = New SubOutletTransactionTypeExistingLocation With {.LocationNumber = o, .LocationName = "Outlet " & o,
                    .TaxAreaCode = New TaxAreaCodeType With {.DistrictCode = "347"}}}).ToArray()}}
    End Function

    <Fact>
    Public Sub EchoComesBackWithTheResponseHeader()
        Dim oService As SUTEfileService = Service("E1")
        Dim oReply As EchoResponse = Nothing
        ' echo hands its reply back through the ByRef second argument rather than as a return
        ' value.
        oService.echo(New EchoRequest With {.Message = "hello e-file"}, oReply)
        Assert.Equal("hello e-file", oReply.Message)
        Assert.Equal("E1", oService.BOEResponseHeaderValue.RequestTransmissionID)
        Assert.Equal("TP-1", oService.BOEResponseHeaderValue.RequestTransmitterID.Value)
        Assert.Equal(TypeOfTransmitter.TaxPreparer, oService.BOEResponseHeaderValue.RequestTransmitterID.transmitterType)
        Assert.Equal("2026-12-15T10:00:00", oService.BOEResponseHeaderValue.RequestTimestamp)
    End Sub

    <Fact>
    Public Sub FiledReturnsGiveConfirmationsSubLocationsAndPeriods()
        Dim oService As SUTEfileService = Service("F1")
        Dim oFiled As SUTEFilingResponse = oService.fileReturn(NewReturn("SR-E-AAA-11-111111", "2026-01-01", "0001", "0002"))
        Assert.Matches("^\d{10}$", oFiled.ConfirmationID)
        Assert.Equal("T-F1", oFiled.FilingTransactionID)
        Assert.Null(oFiled.ErrorGroup)
        ' The second quarter repeats outlet 0002 and adds 0003. The filing on another account adds
        ' 0009, which must not show up for the first account.
        oService.fileReturn(NewReturn("SR-E-AAA-11-111111", "2026-04-01", "0002", "0003"))
        oService.fileReturn(NewReturn("SR-E-AAA-22-222222", "2026-01-01", "0009"))
        Dim oLocations As SubLocationResponse = Nothing
        oService.getSubLocations(New SubLocationsRequest With {.AccountNumber = "SR-E-AAA-11-111111"}, oLocations)
        ' Sub-locations are counted once each across both filings, 0001, 0002 and 0003, in the
        ' order they were first filed.
        Assert.Equal(3, oLocations.NumberOfSubLocations)
        Assert.Equal({"0001", "0002", "0003"}, oLocations.SubOutletInformation.Select(Function(l) l.LocationNumber))
        Assert.Equal("347", oLocations.SubOutletInformation(0).TaxAreaCode.DistrictCode)
        ' With a StartDate of April, only the filing that begins on "2026-04-01" counts, which
        ' gives 0002 and 0003.
        oService.getSubLocations(New SubLocationsRequest With {.AccountNumber = "SR-E-AAA-11-111111", .StartDate = "2026-04-01"}, oLocations)
        Assert.Equal({"0002", "0003"}, oLocations.SubOutletInformation.Select(Function(l) l.LocationNumber))
        Dim oPeriod As FilingPeriodResponse = Nothing
        oService.getFilingPeriod(New FilingPeriodRequest With {.AccountNumber = "SR-E-AAA-11-111111", .TaxPeriodBeginDate = "2026-04-01", .TaxPeriodEndDate = "2026-06-30"}, oPeriod)
        ' The due date is the last day of the month after the period ends: "2026-06-30" gives
        ' "2026-07-31".
        Assert.Equal("2026-07-31", oPeriod.RequestedPeriod.TaxPeriodDueDate)
        Assert.Equal("2026Q2", oPeriod.RequestedPeriod.FilingYearQuarter)
        Assert.Contains("is filed", oPeriod.Message(0))
        Dim oEligible As AccountEligibilityResponse = Nothing
        oService.getAccountEligibility(New AccountEligibilityRequest With {.AccountNumber = "SR-E-AAA-11-111111"}, oEligible)
        Dim aOpen As String() = oEligible.EligibleFilingPeriod.Select(Function(p) p.TaxPeriodBeginDate).ToArray()
        ' The quarters of this year so far, less those filed.
        Dim aQuarters As String() = Enumerable.Range(0, (Date.Today.Month + 2) \ 3).Select(Function(q) New Date(Date.Today.Year, q * 3 + 1, 1).ToString("yyyy-MM-dd")).ToArray()
        Assert.Equal(aQuarters.Except({"2026-01-01", "2026-04-01"}), aOpen)
    End Sub

    <Fact>
    Public Sub AReturnMissingARequiredPartIsRefusedWithItsError()
        ' With no outlets the schedule is empty. Once SalesTaxReturn is removed, the reply carries
        ' exactly that one error, no confirmation, and "Rejected" in the header message.
        Dim oRequest As SUTEFilingRequest = NewReturn("SR-E-AAA-33-333333", "2026-01-01")
        oRequest.SalesTaxReturn = Nothing
        Dim oService As SUTEfileService = Service("M1")
        Dim oReply As SUTEFilingResponse = oService.fileReturn(oRequest)
        Assert.Null(oReply.ConfirmationID)
        Assert.Equal({"SalesTaxReturn is required."}, oReply.ErrorGroup.Select(Function(g) g.ErrorMessage))
        Assert.Contains("Rejected", oService.BOEResponseHeaderValue.TransmissionResponseMessage)
    End Sub

    <Fact>
    Public Sub AnAsyncCallRaisesItsCompletedEvent()
        Dim oService As SUTEfileService = Service("A1")
        Dim oDone As New ManualResetEventSlim
        Dim oReply As EchoResponse = Nothing
        ' The handler is added before echoAsync starts. The completed event may be raised on
        ' another thread, so the test waits on the event for up to 20 seconds rather than reading
        ' the reply at once.
        AddHandler oService.echoCompleted, Sub(s, e)
                                               oReply = e.EchoResponse
                                               oDone.Set()
                                           End Sub
        oService.echoAsync(New EchoRequest With {.Message = "later"}, "state")
        Assert.True(oDone.Wait(TimeSpan.FromSeconds(20)))
        Assert.Equal("later", oReply.Message)
    End Sub
End Class
