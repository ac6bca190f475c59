' Defines the completion callbacks and event-argument types that a web-service client built on
' System.Web.Services uses to report its asynchronous calls. Code in the same assembly builds each
' arguments object through its Friend constructor and raises the matching event through the
' delegate of the same name. It hands over the raw reply array, any exception, the cancel flag and
' the caller's user state. A handler reads the typed reply property, which first rethrows a stored
' failure and then casts the array's first element. No state is shared between the classes, and
' each object holds only its own reply array.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gov.ca.boe.testefile
    
    ''' <summary>
    ''' Handler type for a finished getFilingPeriod call; a handler should check e.Error and
    ''' e.Cancelled before reading e.FilingPeriodResponse, because that property throws in either
    ''' case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub getFilingPeriodCompletedEventHandler(ByVal sender As Object, ByVal e As getFilingPeriodCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for a finished getSubLocations call, raised with the sender that completed it
    ''' and a getSubLocationsCompletedEventArgs carrying either the reply or the failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub getSubLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As getSubLocationsCompletedEventArgs)
    
    ''' <summary>
    ''' Callback signature for when the echo call started with echoAsync finishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub echoCompletedEventHandler(ByVal sender As Object, ByVal e As echoCompletedEventArgs)
    
    ''' <summary>
    ''' Callback signature for when the return filing call started with fileReturnAsync finishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub fileReturnCompletedEventHandler(ByVal sender As Object, ByVal e As fileReturnCompletedEventArgs)
    
    ''' <summary>
    ''' Callback signature for when the account eligibility lookup call started with getAccountEligibilityAsync finishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918")>  _
    Public Delegate Sub getAccountEligibilityCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountEligibilityCompletedEventArgs)
    
    ''' <summary>
    ''' The outcome of echoAsync: EchoResponse holds the reply, and reading it rethrows the call's error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class echoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values as received; only element 0 is ever read, and holding them as Object
        ''' leaves the cast to the property getter.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates it; the exception, cancel flag and user
        ''' state go to the base class, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property EchoResponse() As EchoResponse
            Get
                ' The base class throws here, with a TargetInvocationException wrapping Error when
                ' the call failed or an InvalidOperationException when it was cancelled, so a
                ' failed call never yields a result.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the reply; an empty array throws IndexOutOfRangeException, while a
                ' Nothing entry comes back as Nothing because CType passes it through.
                Return CType(Me.results(0),EchoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The outcome of fileReturnAsync: Result holds the reply, and reading it rethrows the call's error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fileReturnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Named Result rather than after its type, unlike the other four classes, but it works the
        ''' same way and yields the SUTEFilingResponse.
        ''' </summary>
        Public ReadOnly Property Result() As SUTEFilingResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds an object of another type, CType throws InvalidCastException
                ' instead of returning it.
                Return CType(Me.results(0),SUTEFilingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The outcome of getAccountEligibilityAsync: AccountEligibilityResponse holds the reply, and reading it rethrows the call's error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAccountEligibilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not copied, so any later change its creator makes to
            ' the array shows through the getter.
            Me.results = results
        End Sub
        
        Public ReadOnly Property AccountEligibilityResponse() As AccountEligibilityResponse
            Get
                ' A cancelled call makes this property throw even when no exception was recorded,
                ' since cancellation alone triggers the base-class check.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AccountEligibilityResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The outcome of getFilingPeriodAsync: FilingPeriodResponse holds the reply, and reading it rethrows the call's error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getFilingPeriodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property FilingPeriodResponse() As FilingPeriodResponse
            Get
                ' The check runs before results is touched, so a failed call whose array is
                ' Nothing throws the wrapped error rather than a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FilingPeriodResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The outcome of getSubLocationsAsync: SubLocationResponse holds the reply, and reading it rethrows the call's error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4918"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSubLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property SubLocationResponse() As SubLocationResponse
            Get
                ' For a successful call this returns the SubLocationResponse at element 0, and
                ' each read returns that same object, because nothing here rebuilds it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SubLocationResponse)
            End Get
        End Property
    End Class
    
End Namespace
