' Stand-in for the e-file server of the sales and use tax e-file web service, which cannot be had:
' a small SOAP 1.1 server on this machine (localhost) for its five operations. It answers from what
' it is sent and from the returns filed with it before; nothing is kept once it stops.
' Start: mono EfileServer.exe [port]   (port 8732 unless given)
Imports System.Net
Imports System.Globalization

Public Module EfileServer
    Private ReadOnly B As XNamespace = "http://www.boe.ca.gov/ws/001"
    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ''' <summary>The returns filed so far, each the SUTEFilingRequest element as sent.</summary>
    Private ReadOnly oReturns As New List(Of XElement)
    Private iConfirmation As Integer

    Public Sub Main(ByVal args() As String)
        Dim iPort As Integer = If(args.Length > 0, CInt(args(0)), 8732)
        Start(iPort)
        Console.WriteLine("e-file stand-in serving http://localhost:" & iPort & "/efile/SUTEfileService")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts serving on the loopback address; gives the listener, which Stop ends.</summary>
    Public Function Start(ByVal iPort As Integer) As HttpListener
        Dim oListener As New HttpListener
        oListener.Prefixes.Add("http://localhost:" & iPort & "/")
        oListener.Prefixes.Add("http://127.0.0.1:" & iPort & "/")
        oListener.Start()
        Dim oThread As New Threading.Thread(Sub() Serve(oListener)) With {.IsBackground = True}
        oThread.Start()
        Return oListener
    End Function

    Private Sub Serve(ByVal oListener As HttpListener)
        While oListener.IsListening
            Dim oContext As HttpListenerContext
            Try
                oContext = oListener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim strReply As String
            Try
                Dim oRequest As XDocument = XDocument.Load(oContext.Request.InputStream)
                SyncLock oReturns
                    strReply = Answer(oRequest).ToString(SaveOptions.DisableFormatting)
                End SyncLock
                oContext.Response.StatusCode = 200
            Catch ex As Exception
                strReply = New XElement(Soap + "Envelope", New XElement(Soap + "Body", New XElement(Soap + "Fault",
                    New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message)))).ToString()
                oContext.Response.StatusCode = 500
            End Try
            Dim aBytes() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & strReply)
            oContext.Response.ContentType = "text/xml; charset=utf-8"
            oContext.Response.ContentLength64 = aBytes.Length
            oContext.Response.OutputStream.Write(aBytes, 0, aBytes.Length)
            oContext.Response.Close()
        End While
    End Sub

    ''' <summary>The reply envelope to a request envelope.</summary>
    Public Function Answer(ByVal oRequest As XDocument) As XElement
        Dim oHeader As XElement = Nothing
        If oRequest.Root.Element(Soap + "Header") IsNot Nothing Then oHeader = oRequest.Root.Element(Soap + "Header").Elements().FirstOrDefault()
        Dim oBody As XElement = oRequest.Root.Element(Soap + "Body").Elements().First()
        Dim aMessages As New List(Of String)
        Dim oReply As XElement
        Select Case oBody.Name.LocalName
            Case "EchoRequest"
                oReply = New XElement(B + "EchoResponse", New XElement(B + "Message", Value(oBody, "Message")))
            Case "AccountEligibilityRequest"
                oReply = Eligibility(Value(oBody, "AccountNumber"))
            Case "FilingPeriodRequest"
                oReply = FilingPeriod(oBody)
            Case "SUTEFilingRequest"
                oReply = FileReturn(oBody, oHeader, aMessages)
            Case "SubLocationsRequest"
                oReply = SubLocations(oBody)
            Case Else
                Throw New InvalidOperationException("Unknown operation " & oBody.Name.LocalName)
        End Select
        If aMessages.Count = 0 Then aMessages.Add("Accepted")
        Return New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap),
                            New XElement(Soap + "Header", ResponseHeader(oHeader, aMessages)),
                            New XElement(Soap + "Body", oReply))
    End Function

    Private Function Value(ByVal oElement As XElement, ByVal ParamArray aPath() As String) As String
        For Each strName As String In aPath
            If oElement Is Nothing Then Return ""
            oElement = oElement.Element(B + strName)
        Next
        Return If(oElement Is Nothing, "", oElement.Value)
    End Function

    ''' <summary>BOEResponseHeader: the request's transmitter, transmission and time, and the reply's messages.</summary>
    Private Function ResponseHeader(ByVal oHeader As XElement, ByVal aMessages As List(Of String)) As XElement
        Dim oReply As New XElement(B + "BOEResponseHeader",
            New XAttribute("usage", If(oHeader?.Attribute("usage")?.Value, "Test")), New XAttribute("version", "1.0"),
            New XElement(B + "RequestTimestamp", Value(oHeader, "Timestamp")),
            New XElement(B + "ResponseTimestamp", DateTime.Now.ToString("s", CultureInfo.InvariantCulture)))
        If oHeader?.Element(B + "TransmitterID") IsNot Nothing Then
            oReply.Add(New XElement(B + "RequestTransmitterID", oHeader.Element(B + "TransmitterID").Attributes(), oHeader.Element(B + "TransmitterID").Value))
        End If
        oReply.Add(New XElement(B + "RequestTransmissionID", Value(oHeader, "TransmissionID")))
        If oHeader?.Element(B + "TransmissionContent") IsNot Nothing Then
            oReply.Add(New XElement(B + "RequestTransmissionContent", oHeader.Element(B + "TransmissionContent").Elements()))
        End If
        oReply.Add(aMessages.Select(Function(m) New XElement(B + "TransmissionResponseMessage", m)))
        Return oReply
    End Function

    Private Function ParseDate(ByVal strDate As String) As DateTime
        Return DateTime.ParseExact(strDate, "yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A period's return is due on the last day of the month after it ends.</summary>
    Private Function DueDate(ByVal dEnd As DateTime) As String
        Return New DateTime(dEnd.Year, dEnd.Month, 1).AddMonths(2).AddDays(-1).ToString("yyyy-MM-dd")
    End Function

    Private Function IsFiled(ByVal strAccount As String, ByVal strBegin As String) As Boolean
        Return oReturns.Any(Function(r) Value(r, "AccountNumber") = strAccount AndAlso Value(r, "SUTEForm", "TaxPeriodBeginDate") = strBegin)
    End Function

    Private Function Taxpayer(ByVal strAccount As String) As XElement
        Dim oReturn As XElement = oReturns.LastOrDefault(Function(r) Value(r, "AccountNumber") = strAccount AndAlso r.Element(B + "Taxpayer") IsNot Nothing)
        Return If(oReturn Is Nothing, Nothing, New XElement(B + "Taxpayer", oReturn.Element(B + "Taxpayer").Elements()))
    End Function

    ''' <summary>The quarters of this year up to the current one that the account has not filed.</summary>
    Private Function Eligibility(ByVal strAccount As String) As XElement
        Dim oReply As New XElement(B + "AccountEligibilityResponse", Taxpayer(strAccount), New XElement(B + "AccountNumber", strAccount))
        If strAccount = "" Then Return oReply.AddAnd(New XElement(B + "Message", "An account number is required."))
        Dim iQuarters As Integer = (DateTime.Today.Month + 2) \ 3
        For q As Integer = 1 To iQuarters
            Dim dBegin As New DateTime(DateTime.Today.Year, q * 3 - 2, 1)
            Dim dEnd As DateTime = dBegin.AddMonths(3).AddDays(-1)
            If IsFiled(strAccount, dBegin.ToString("yyyy-MM-dd")) Then Continue For
            oReply.Add(New XElement(B + "EligibleFilingPeriod",
                New XElement(B + "TaxPeriodBeginDate", dBegin.ToString("yyyy-MM-dd")),
                New XElement(B + "TaxPeriodEndDate", dEnd.ToString("yyyy-MM-dd")),
                New XElement(B + "TaxPeriodDueDate", DueDate(dEnd)),
                New XElement(B + "FilingPeriodDueDate", DueDate(dEnd))))
        Next
        Return oReply
    End Function

    ''' <summary>The period asked for: its dates, due date and quarter, and whether it is filed.</summary>
    Private Function FilingPeriod(ByVal oBody As XElement) As XElement
        Dim strAccount As String = Value(oBody, "AccountNumber")
        Dim strBegin As String = Value(oBody, "TaxPeriodBeginDate")
        Dim oReply As New XElement(B + "FilingPeriodResponse", Taxpayer(strAccount), New XElement(B + "AccountNumber", strAccount))
        Dim dBegin, dEnd As DateTime
        If Not DateTime.TryParseExact(strBegin, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, dBegin) _
            OrElse Not DateTime.TryParseExact(Value(oBody, "TaxPeriodEndDate"), "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, dEnd) Then
            Return oReply.AddAnd(New XElement(B + "SystemErrorMessage", "The tax period must be given as yyyy-MM-dd dates."))
        End If
        oReply.Add(New XElement(B + "RequestedPeriod",
            New XElement(B + "TaxPeriodBeginDate", strBegin),
            New XElement(B + "TaxPeriodEndDate", dEnd.ToString("yyyy-MM-dd")),
            New XElement(B + "TaxPeriodDueDate", DueDate(dEnd)),
            New XElement(B + "FilingPeriodDueDate", DueDate(dEnd)),
            New XElement(B + "FilingYearQuarter", dEnd.Year & "Q" & ((dEnd.Month + 2) \ 3))))
        oReply.Add(New XElement(B + "Message", If(IsFiled(strAccount, strBegin), "A return is filed for this period.", "No return is filed for this period.")))
        Return oReply
    End Function

    ''' <summary>Files a return that has its required parts, else answers with an ErrorGroup for each missing one.</summary>
    Private Function FileReturn(ByVal oBody As XElement, ByVal oHeader As XElement, ByVal aMessages As List(Of String)) As XElement
        Dim aMissing As New List(Of String)
        If Value(oBody, "AccountNumber") = "" Then aMissing.Add("AccountNumber")
        If Value(oBody, "SUTEForm", "TaxPeriodBeginDate") = "" Then aMissing.Add("SUTEForm/TaxPeriodBeginDate")
        If Value(oBody, "SUTEForm", "TaxPeriodEndDate") = "" Then aMissing.Add("SUTEForm/TaxPeriodEndDate")
        If oBody.Element(B + "SalesTaxReturn") Is Nothing Then aMissing.Add("SalesTaxReturn")
        Dim oReply As New XElement(B + "SUTEFilingResponse",
            New XElement(B + "FilingTransactionID", If(Value(oHeader, "TransmissionContent", "TransactionID") <> "", Value(oHeader, "TransmissionContent", "TransactionID"), Guid.NewGuid().ToString("N"))))
        If aMissing.Count = 0 Then
            iConfirmation += 1
            oReturns.Add(oBody)
            oReply.Add(New XElement(B + "ConfirmationID", iConfirmation.ToString("D10")))
        Else
            aMessages.Add("Rejected")
        End If
        oReply.Add(New XElement(B + "AccountNumber", Value(oBody, "AccountNumber")),
                   New XElement(B + "FormID", Value(oBody, "SUTEForm", "FormID")),
                   New XElement(B + "TaxPeriodBeginDate", Value(oBody, "SUTEForm", "TaxPeriodBeginDate")),
                   New XElement(B + "TaxPeriodEndDate", Value(oBody, "SUTEForm", "TaxPeriodEndDate")),
                   New XElement(B + "Message", If(aMissing.Count = 0, "The return is filed.", "The return is refused.")))
        For Each strPart As String In aMissing
            oReply.Add(New XElement(B + "ErrorGroup", New XElement(B + "ErrorCode", "MISSING"), New XElement(B + "ErrorMessage", strPart & " is required.")))
        Next
        Return oReply
    End Function

    ''' <summary>The sub-locations listed in Schedule C of the returns the account filed within the dates asked.</summary>
    Private Function SubLocations(ByVal oBody As XElement) As XElement
        Dim strAccount As String = Value(oBody, "AccountNumber")
        Dim strStart As String = Value(oBody, "StartDate")
        Dim strEnd As String = Value(oBody, "EndDate")
        Dim oLocations As New Dictionary(Of String, XElement)
        For Each oReturn As XElement In oReturns.Where(Function(r) Value(r, "AccountNumber") = strAccount)
            Dim strBegin As String = Value(oReturn, "SUTEForm", "TaxPeriodBeginDate")
            If (strStart <> "" AndAlso String.CompareOrdinal(strBegin, strStart) < 0) OrElse (strEnd <> "" AndAlso String.CompareOrdinal(strBegin, strEnd) > 0) Then Continue For
            For Each oOutlet As XElement In oReturn.Elements(B + "ScheduleC").Elements(B + "SubOutletInformation")
                For Each oLocation As XElement In oOutlet.Elements().Where(Function(e) e.Name = B + "ExistingLocation" OrElse e.Name = B + "NewLocation")
                    Dim oCopy As New XElement(B + "SubOutletInformation",
                        oLocation.Elements().Where(Function(e) {"LocationName", "LocationAddress", "LocationNumber", "TaxAreaCode"}.Contains(e.Name.LocalName)))
                    oLocations(Value(oLocation, "LocationNumber") & "|" & Value(oLocation, "LocationName")) = oCopy
                Next
            Next
        Next
        Return New XElement(B + "SubLocationResponse",
            New XElement(B + "AccountNumber", strAccount), New XElement(B + "StartDate", strStart), New XElement(B + "EndDate", strEnd),
            New XElement(B + "NumberOfSubLocations", oLocations.Count), oLocations.Values)
    End Function

    <Runtime.CompilerServices.Extension()>
    Private Function AddAnd(ByVal oElement As XElement, ByVal oChild As XElement) As XElement
        oElement.Add(oChild)
        Return oElement
    End Function
End Module
