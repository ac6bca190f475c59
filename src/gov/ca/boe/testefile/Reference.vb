' Defines a SOAP client for five filing-service operations and the XML-serializable message types
' they exchange. A caller fills a request header property and a request object, then calls an
' operation in one of two ways. The synchronous way blocks on Invoke and returns or assigns the
' first result. The asynchronous way starts InvokeAsync and later raises that operation's
' Completed event. The header objects are instance state shared by all calls: each call sends the
' request header set at that moment and fills the response header from the reply. The endpoint
' comes from application settings, and the Url and UseDefaultCredentials properties work together
' so that default credentials are kept automatically only for a localhost endpoint on a high port.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gov.ca.boe.testefile
    
    ''' <summary>
    ''' Each XmlInclude entry makes XmlSerializer aware of a type it may meet in messages, so it can
    ''' write and read that type even where only a base type is declared. The binding attribute ties
    ''' every operation below to the named binding in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubOutletTransactionType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BOERequestHeaderType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubLocationsRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubLocationResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseEFormType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FilingPeriodResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FilingPeriodRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EligibleFilingPeriodType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountEligibilityResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountEligibilityRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SUTEFilingResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BOEResponseHeaderType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SUTEFilingRequestType)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="efilingServicesBinding", [Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class SUTEfileService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Whatever this holds when a call starts is sent as a header with echo and the three get
        ''' operations. It stays in place for later calls until the caller replaces it.
        ''' </summary>
        Private bOERequestHeaderValueField As BOERequestHeader
        
        ''' <summary>
        ''' All five operations declare this as an Out header, so after a call it holds the header
        ''' read from that reply. The instance is shared across calls, so read it before starting
        ''' another call on the same object.
        ''' </summary>
        Private bOEResponseHeaderValueField As BOEResponseHeader
        
        ''' <summary>
        ''' Each OperationCompleted delegate is created on the first async call of its operation and
        ''' reused for every later call of that operation.
        ''' </summary>
        Private echoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only fileReturn sends this header, and it sends it in place of BOERequestHeaderValue.
        ''' Setting the general request header therefore has no effect on a filing call.
        ''' </summary>
        Private bOETransactionRequestHeaderValueField As BOETransactionRequestHeader
        
        Private fileReturnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountEligibilityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFilingPeriodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSubLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by the caller, or fixed by the
        ''' constructor for a non-local endpoint. While it is False, moving Url from a local
        ''' endpoint to a non-local one switches default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below. The explicit flag is still
            ' False at this point, so that setter's check depends only on the previous and new
            ' endpoints.
            Me.Url = My.MySettings.Default.GarleRex_gov_ca_boe_testefile_SUTEfileService
            ' A localhost endpoint on port 1024 or above gets default credentials, but the flag
            ' stays False so that a later move to a remote Url can undo them. Example: localhost
            ' port 8080 sets UseDefaultCredentials True. For any other endpoint the flag becomes
            ' True, and later Url changes leave credentials alone.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The three header properties are plain storage. The SoapHeader attributes on the
        ''' operations refer to them by name as strings, so renaming a property without updating
        ''' those strings breaks the header binding.
        ''' </summary>
        Public Property BOERequestHeaderValue() As BOERequestHeader
            Get
                Return Me.bOERequestHeaderValueField
            End Get
            Set
                Me.bOERequestHeaderValueField = value
            End Set
        End Property
        
        Public Property BOEResponseHeaderValue() As BOEResponseHeader
            Get
                Return Me.bOEResponseHeaderValueField
            End Get
            Set
                Me.bOEResponseHeaderValueField = value
            End Set
        End Property
        
        Public Property BOETransactionRequestHeaderValue() As BOETransactionRequestHeader
            Get
                Return Me.bOETransactionRequestHeaderValueField
            End Get
            Set
                Me.bOETransactionRequestHeaderValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property Url() As String
            Get
                ' This getter reads straight from the base class. Because the property shadows
                ' rather than overrides, an assignment made through a SoapHttpClientProtocol
                ' reference goes to the base property and skips the credential check in the
                ' setter.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three conditions hold: the current
                ' Url is local, the caller never set UseDefaultCredentials, and the new Url is not
                ' local. Example: going from localhost port 8080 to a remote host turns them off,
                ' while going from one remote host to another changes nothing.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment comes after the check because the check needs the previous
                ' endpoint, which it reads from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' This is shadowed like Url, so only assignments made through this class type mark
                ' the choice as explicit.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any explicit assignment, even of False, marks the choice as the caller's. After
                ' that, Url changes no longer switch default credentials off.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event echoCompleted As echoCompletedEventHandler
        
        '''<remarks/>
        Public Event fileReturnCompleted As fileReturnCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountEligibilityCompleted As getAccountEligibilityCompletedEventHandler
        
        '''<remarks/>
        Public Event getFilingPeriodCompleted As getFilingPeriodCompletedEventHandler
        
        '''<remarks/>
        Public Event getSubLocationsCompleted As getSubLocationsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("BOEResponseHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("BOERequestHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub echo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByVal EchoRequest As EchoRequest, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByRef EchoResponse As EchoResponse)
            ' Invoke serializes EchoRequest as the bare body element, sends BOERequestHeaderValue,
            ' blocks until the reply arrives and fills BOEResponseHeaderValue. A SOAP fault
            ' surfaces as an exception thrown from this call, not as a result.
            Dim results() As Object = Me.Invoke("echo", New Object() {EchoRequest})
            ' The reply's single body element is element 0. It is handed back through the ByRef
            ' parameter rather than as a return value.
            EchoResponse = CType(results(0),EchoResponse)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub echoAsync(ByVal EchoRequest As EchoRequest)
            ' With a Nothing userState, the UserState seen by the echoCompleted handler is
            ' Nothing, so this call cannot be told apart from other echo calls by that value.
            Me.echoAsync(EchoRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub echoAsync(ByVal EchoRequest As EchoRequest, ByVal userState As Object)
            ' The delegate is cached on first use so that repeated async echo calls share one
            ' callback instance.
            If (Me.echoOperationCompleted Is Nothing) Then
                Me.echoOperationCompleted = AddressOf Me.OnechoOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the framework calls
            ' OnechoOperationCompleted with an InvokeCompletedEventArgs that carries the results,
            ' any error, the cancelled flag and userState.
            Me.InvokeAsync("echo", New Object() {EchoRequest}, Me.echoOperationCompleted, userState)
        End Sub
        
        Private Sub OnechoOperationCompleted(ByVal arg As Object)
            ' echoCompletedEvent is the hidden delegate field that Visual Basic creates for the
            ' echoCompleted event. When no handler is attached, no event args are built, so the
            ' outcome of the call is dropped, including any error.
            If (Not (Me.echoCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to this callback, which is why
                ' the Object argument can be cast directly.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown here; they travel inside the event args. Handlers should
                ' check Error and Cancelled before using the result.
                RaiseEvent echoCompleted(Me, New echoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("BOETransactionRequestHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("BOEResponseHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function fileReturn(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByVal SUTEFilingRequest As SUTEFilingRequest) As <System.Xml.Serialization.XmlElementAttribute("SUTEFilingResponse", [Namespace]:="http://www.boe.ca.gov/ws/001")> SUTEFilingResponse
            ' Unlike echo, fileReturn sends BOETransactionRequestHeaderValue instead of the
            ' general request header. It returns the reply element as the function value rather
            ' than through a ByRef parameter.
            Dim results() As Object = Me.Invoke("fileReturn", New Object() {SUTEFilingRequest})
            Return CType(results(0),SUTEFilingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fileReturnAsync(ByVal SUTEFilingRequest As SUTEFilingRequest)
            ' Starts the call with a Nothing userState, so the fileReturnCompleted handler sees
            ' UserState as Nothing.
            Me.fileReturnAsync(SUTEFilingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fileReturnAsync(ByVal SUTEFilingRequest As SUTEFilingRequest, ByVal userState As Object)
            If (Me.fileReturnOperationCompleted Is Nothing) Then
                Me.fileReturnOperationCompleted = AddressOf Me.OnfileReturnOperationCompleted
            End If
            ' Same asynchronous path as echo: the cached delegate runs
            ' OnfileReturnOperationCompleted when the call finishes.
            Me.InvokeAsync("fileReturn", New Object() {SUTEFilingRequest}, Me.fileReturnOperationCompleted, userState)
        End Sub
        
        Private Sub OnfileReturnOperationCompleted(ByVal arg As Object)
            ' As with echo, if no handler is attached to fileReturnCompleted, the outcome of an
            ' asynchronous filing is discarded, including any error.
            If (Not (Me.fileReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fileReturnCompleted(Me, New fileReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("BOEResponseHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("BOERequestHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub getAccountEligibility(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByVal AccountEligibilityRequest As AccountEligibilityRequest, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByRef AccountEligibilityResponse As AccountEligibilityResponse)
            ' This call sends the general request header, not the transaction header. Like echo,
            ' it returns the reply through the ByRef parameter.
            Dim results() As Object = Me.Invoke("getAccountEligibility", New Object() {AccountEligibilityRequest})
            AccountEligibilityResponse = CType(results(0),AccountEligibilityResponse)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAccountEligibilityAsync(ByVal AccountEligibilityRequest As AccountEligibilityRequest)
            Me.getAccountEligibilityAsync(AccountEligibilityRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAccountEligibilityAsync(ByVal AccountEligibilityRequest As AccountEligibilityRequest, ByVal userState As Object)
            If (Me.getAccountEligibilityOperationCompleted Is Nothing) Then
                Me.getAccountEligibilityOperationCompleted = AddressOf Me.OngetAccountEligibilityOperationCompleted
            End If
            ' The callback cached just above routes completion to
            ' OngetAccountEligibilityOperationCompleted, which raises the event only when a
            ' handler exists.
            Me.InvokeAsync("getAccountEligibility", New Object() {AccountEligibilityRequest}, Me.getAccountEligibilityOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAccountEligibilityOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAccountEligibilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAccountEligibilityCompleted(Me, New getAccountEligibilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("BOEResponseHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("BOERequestHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub getFilingPeriod(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByVal FilingPeriodRequest As FilingPeriodRequest, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByRef FilingPeriodResponse As FilingPeriodResponse)
            ' Same shape as getAccountEligibility: the request header goes out, the response
            ' header comes back, and reply element 0 is assigned to the ByRef parameter.
            Dim results() As Object = Me.Invoke("getFilingPeriod", New Object() {FilingPeriodRequest})
            FilingPeriodResponse = CType(results(0),FilingPeriodResponse)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFilingPeriodAsync(ByVal FilingPeriodRequest As FilingPeriodRequest)
            Me.getFilingPeriodAsync(FilingPeriodRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFilingPeriodAsync(ByVal FilingPeriodRequest As FilingPeriodRequest, ByVal userState As Object)
            If (Me.getFilingPeriodOperationCompleted Is Nothing) Then
                Me.getFilingPeriodOperationCompleted = AddressOf Me.OngetFilingPeriodOperationCompleted
            End If
            Me.InvokeAsync("getFilingPeriod", New Object() {FilingPeriodRequest}, Me.getFilingPeriodOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFilingPeriodOperationCompleted(ByVal arg As Object)
            ' With no getFilingPeriodCompleted handler attached, the result and any error of the
            ' asynchronous call are ignored.
            If (Not (Me.getFilingPeriodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFilingPeriodCompleted(Me, New getFilingPeriodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("BOEResponseHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("BOERequestHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub getSubLocations(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByVal SubLocationsRequest As SubLocationsRequest, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> ByRef SubLocationResponse As SubLocationResponse)
            ' With bare parameters and no element name in the XmlElement attributes, the parameter
            ' names serve as the body element names. Renaming SubLocationsRequest or
            ' SubLocationResponse therefore changes the XML on the wire, and the same applies to
            ' every operation here.
            Dim results() As Object = Me.Invoke("getSubLocations", New Object() {SubLocationsRequest})
            SubLocationResponse = CType(results(0),SubLocationResponse)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSubLocationsAsync(ByVal SubLocationsRequest As SubLocationsRequest)
            Me.getSubLocationsAsync(SubLocationsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSubLocationsAsync(ByVal SubLocationsRequest As SubLocationsRequest, ByVal userState As Object)
            If (Me.getSubLocationsOperationCompleted Is Nothing) Then
                Me.getSubLocationsOperationCompleted = AddressOf Me.OngetSubLocationsOperationCompleted
            End If
            ' InvokeAsync returns immediately; OngetSubLocationsOperationCompleted later wraps the
            ' outcome in getSubLocationsCompletedEventArgs.
            Me.InvokeAsync("getSubLocations", New Object() {SubLocationsRequest}, Me.getSubLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSubLocationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSubLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSubLocationsCompleted(Me, New getSubLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which cancels the pending call that was started with
            ' this same userState object. Calls started through the overloads without userState
            ' pass Nothing.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty count as not local. This lets the Url setter test the
            ' previous endpoint before any endpoint has been assigned.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string throws UriFormatException here. A bad settings value
            ' therefore fails in the constructor or the Url setter rather than at call time.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.boe.ca.gov/ws/001"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=false)>  _
    Public Class BOEResponseHeader
        Inherits BOEResponseHeaderType
        
        ''' <summary>
        ''' This is the root-element form of the response header: it adds a version attribute to the
        ''' fields inherited from BOEResponseHeaderType, and it is the type the client fills from
        ''' each reply.
        ''' </summary>
        Private versionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class BOEResponseHeaderType
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Inheriting SoapHeader is what lets the framework bind this type to a SOAP header
        ''' element. The two timestamps are kept as raw strings; nothing here parses them or checks
        ''' their format.
        ''' </summary>
        Private requestTimestampField As String
        
        Private responseTimestampField As String
        
        ''' <summary>
        ''' This is one element whose text content and attributes are held by TransmitterIDType, not
        ''' a plain string.
        ''' </summary>
        Private requestTransmitterIDField As TransmitterIDType
        
        Private requestTransmissionIDField As String
        
        Private requestTransmissionContentField As TransmissionContentType
        
        ''' <summary>
        ''' This is serialized as repeated TransmissionResponseMessage elements with no wrapping
        ''' element. Callers should handle Nothing as well as an empty array when a reply carries no
        ''' messages.
        ''' </summary>
        Private transmissionResponseMessageField() As String
        
        ''' <summary>
        ''' Written as an XML attribute on the header element rather than as a child element.
        ''' </summary>
        Private usageField As UsageType
        
        '''<remarks/>
        Public Property RequestTimestamp() As String
            Get
                Return Me.requestTimestampField
            End Get
            Set
                Me.requestTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResponseTimestamp() As String
            Get
                Return Me.responseTimestampField
            End Get
            Set
                Me.responseTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestTransmitterID() As TransmitterIDType
            Get
                Return Me.requestTransmitterIDField
            End Get
            Set
                Me.requestTransmitterIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestTransmissionID() As String
            Get
                Return Me.requestTransmissionIDField
            End Get
            Set
                Me.requestTransmissionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestTransmissionContent() As TransmissionContentType
            Get
                Return Me.requestTransmissionContentField
            End Get
            Set
                Me.requestTransmissionContentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TransmissionResponseMessage")>  _
        Public Property TransmissionResponseMessage() As String()
            Get
                Return Me.transmissionResponseMessageField
            End Get
            Set
                Me.transmissionResponseMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property usage() As UsageType
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class TransmitterIDType
        
        ''' <summary>
        ''' The element's text content goes into Value through XmlText, while transmitterType and
        ''' transmitterVersion are attributes on the same element.
        ''' </summary>
        Private transmitterTypeField As TypeOfTransmitter
        
        Private transmitterVersionField As String
        
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transmitterType() As TypeOfTransmitter
            Get
                Return Me.transmitterTypeField
            End Get
            Set
                Me.transmitterTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transmitterVersion() As String
            Get
                Return Me.transmitterVersionField
            End Get
            Set
                Me.transmitterVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class SubLocationResponseType
        
        ''' <summary>
        ''' NumberOfSubLocations and the SubOutletInformation array are stored independently.
        ''' Nothing here keeps the count equal to the array length, so code that reads a reply
        ''' should not assume the two agree.
        ''' </summary>
        Private accountNumberField As String
        
        Private startDateField As String
        
        Private endDateField As String
        
        Private numberOfSubLocationsField As Integer
        
        ''' <summary>
        ''' Each SubOutletInformation child element becomes one entry, with no wrapping element.
        ''' Allow for Nothing when the reply carries no such elements.
        ''' </summary>
        Private subOutletInformationField() As ExistingLocationType
        
        '''<remarks/>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumberOfSubLocations() As Integer
            Get
                Return Me.numberOfSubLocationsField
            End Get
            Set
                Me.numberOfSubLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SubOutletInformation")>  _
        Public Property SubOutletInformation() As ExistingLocationType()
            Get
                Return Me.subOutletInformationField
            End Get
            Set
                Me.subOutletInformationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class ExistingLocationType
        Inherits LocationType
        
        ''' <summary>
        ''' Adds a location number and a tax area code to the name and address inherited from
        ''' LocationType. This is the entry type of SubLocationResponseType.SubOutletInformation.
        ''' </summary>
        Private locationNumberField As String
        
        Private taxAreaCodeField As TaxAreaCodeType
        
        '''<remarks/>
        Public Property LocationNumber() As String
            Get
                Return Me.locationNumberField
            End Get
            Set
                Me.locationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxAreaCode() As TaxAreaCodeType
            Get
                Return Me.taxAreaCodeField
            End Get
            Set
                Me.taxAreaCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class TaxAreaCodeType
        
        ''' <summary>
        ''' Holds four separate code strings, stored exactly as given, with no length, digit or
        ''' format checks in this type.
        ''' </summary>
        Private countyCodeField As String
        
        Private localCodeField As String
        
        Private districtCodeField As String
        
        Private inlieuCodeField As String
        
        '''<remarks/>
        Public Property CountyCode() As String
            Get
                Return Me.countyCodeField
            End Get
            Set
                Me.countyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocalCode() As String
            Get
                Return Me.localCodeField
            End Get
            Set
                Me.localCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DistrictCode() As String
            Get
                Return Me.districtCodeField
            End Get
            Set
                Me.districtCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InlieuCode() As String
            Get
                Return Me.inlieuCodeField
            End Get
            Set
                Me.inlieuCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NewLocationType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TemporaryLocationType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExistingLocationType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class LocationType
        
        ''' <summary>
        ''' This is the base for the three location kinds. The XmlInclude attributes on the class
        ''' let the serializer write and read a subtype held through a LocationType reference,
        ''' marking it with an xsi:type attribute.
        ''' </summary>
        Private locationNameField As String
        
        ''' <summary>
        ''' Every location kind carries its address as this element.
        ''' </summary>
        Private locationAddressField As RequiredAddressType
        
        '''<remarks/>
        Public Property LocationName() As String
            Get
                Return Me.locationNameField
            End Get
            Set
                Me.locationNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocationAddress() As RequiredAddressType
            Get
                Return Me.locationAddressField
            End Get
            Set
                Me.locationAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class RequiredAddressType
        
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Private inCareOfNameField As String
        
        Private cityField As String
        
        Private stateField As StateType
        
        ''' <summary>
        ''' XmlSerializer pairs this with State by its naming rule. State is written only when
        ''' StateSpecified is True, and on reading it becomes True only if a State element was
        ''' present. Example: setting State but leaving StateSpecified False leaves State out of the
        ''' message.
        ''' </summary>
        Private stateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Province and PostalCode sit beside State and ZIPCode; nothing in this type requires one
        ''' pair rather than the other, or stops both being filled.
        ''' </summary>
        Private provinceField As String
        
        Private zIPCodeField As String
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' Country is a free string with no validation or default here.
        ''' </summary>
        Private countryField As String
        
        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InCareOfName() As String
            Get
                Return Me.inCareOfNameField
            End Get
            Set
                Me.inCareOfNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As StateType
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StateSpecified() As Boolean
            Get
                Return Me.stateFieldSpecified
            End Get
            Set
                Me.stateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Province() As String
            Get
                Return Me.provinceField
            End Get
            Set
                Me.provinceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ZIPCode() As String
            Get
                Return Me.zIPCodeField
            End Get
            Set
                Me.zIPCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class TemporaryLocationType
        Inherits LocationType
        
        ''' <summary>
        ''' Has the same members as NewLocationType: a location plus a StartDate string. In XML the
        ''' two are told apart only by the type name the serializer writes for them.
        ''' </summary>
        Private startDateField As String
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class NewLocationType
        Inherits LocationType
        
        ''' <summary>
        ''' Kept as a separate type from TemporaryLocationType even though their members match,
        ''' because the type itself is what distinguishes the two kinds in a message.
        ''' </summary>
        Private startDateField As String
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")>  _
    Public Class SubLocationsRequestType
        
        ''' <summary>
        ''' Request body for getSubLocations: an account number and a date range. All three are
        ''' strings passed through unchecked, and the response type repeats the same three fields.
        ''' </summary>
        Private accountNumberField As String
        
        Private startDateField As String
        
        Private endDateField As String
        
        '''<remarks/>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
    End Class
    
End Namespace
