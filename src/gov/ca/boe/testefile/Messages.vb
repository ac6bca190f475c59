Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gov.ca.boe.testefile

    ''' <summary>
    ''' The echo request: whatever Message holds comes back unchanged in the EchoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class EchoRequest

        ''' <summary>
        ''' Starts as Nothing, and while it stays Nothing the serializer leaves the Message element
        ''' out of the request altogether instead of writing an empty element.
        ''' </summary>
        Private messageField As String

        ''' <summary>
        ''' No XmlElement attribute renames this property, so it is written as a child element named
        ''' Message in the root's namespace. The setter accepts any string: an empty string still
        ''' produces an empty Message element, which differs on the wire from Nothing.
        ''' </summary>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The echo reply: the Message of the EchoRequest it answers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class EchoResponse

        ''' <summary>
        ''' After a reply is deserialized this stays Nothing if the reply carried no Message
        ''' element, so a caller comparing it with the sent text should allow for Nothing as well as
        ''' an empty string.
        ''' </summary>
        Private messageField As String

        ''' <summary>
        ''' Written and read as a child element named Message in the same namespace as the
        ''' EchoResponse root, in the same way as EchoRequest.Message.
        ''' </summary>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The request header sent with echo, getAccountEligibility, getFilingPeriod and getSubLocations.
    ''' The service copies the transmitter, transmission ID and content into the Request fields
    ''' of the BOEResponseHeader of its reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class BOERequestHeaderType
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' Held as plain text, so no date or time format is applied or checked here. Whatever
        ''' string is assigned is written verbatim into the Timestamp element, and a Nothing value
        ''' leaves the element out.
        ''' </summary>
        Private timestampField As String

        ''' <summary>
        ''' Serialized as a TransmitterID child element, and left out while it is Nothing.
        ''' </summary>
        Private transmitterIDField As TransmitterIDType

        ''' <summary>
        ''' Kept as a string, so an identifier made only of digits keeps any leading zeros and is
        ''' never reformatted.
        ''' </summary>
        Private transmissionIDField As String

        Private transmissionContentField As TransmissionContentType

        ''' <summary>
        ''' UsageType is an enum, so this field can never be empty. Until it is set it holds member
        ''' 0, which is Test.
        ''' </summary>
        Private usageField As UsageType

        ''' <summary>
        ''' Like the other properties here without an attribute, this becomes a child element named
        ''' after the property. No Order is given, so the element sequence follows the serializer's
        ''' reflection of the properties, which in practice is their declaration order. When
        ''' editing, keep that order in line with the service's schema.
        ''' </summary>
        Public Property Timestamp() As String
            Get
                Return Me.timestampField
            End Get
            Set(ByVal value As String)
                Me.timestampField = value
            End Set
        End Property

        Public Property TransmitterID() As TransmitterIDType
            Get
                Return Me.transmitterIDField
            End Get
            Set(ByVal value As TransmitterIDType)
                Me.transmitterIDField = value
            End Set
        End Property

        Public Property TransmissionID() As String
            Get
                Return Me.transmissionIDField
            End Get
            Set(ByVal value As String)
                Me.transmissionIDField = value
            End Set
        End Property

        Public Property TransmissionContent() As TransmissionContentType
            Get
                Return Me.transmissionContentField
            End Get
            Set(ByVal value As TransmissionContentType)
                Me.transmissionContentField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a usage attribute on the header element rather than as a child element.
        ''' Because the type is an enum and there is no companion Specified member, the attribute is
        ''' always emitted. A header whose usage was never set therefore goes out as usage="Test".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property usage() As UsageType
            Get
                Return Me.usageField
            End Get
            Set(ByVal value As UsageType)
                Me.usageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The root request header element; like BOEResponseHeader it adds only a version attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class BOERequestHeader
        Inherits BOERequestHeaderType

        ''' <summary>
        ''' Each derived header class has its own version field. Setting version on a
        ''' BOERequestHeader has no effect on a BOETransactionRequestHeader, and neither class
        ''' shares the value with the other.
        ''' </summary>
        Private versionField As String

        ''' <summary>
        ''' Written as a version attribute next to the inherited usage attribute, while the
        ''' inherited properties become child elements. Unlike usage, this is a string, so it is
        ''' left off entirely while it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As String)
                Me.versionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The request header of fileReturn, sent in place of BOERequestHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class BOETransactionRequestHeader
        Inherits BOERequestHeaderType

        ''' <summary>
        ''' Separate from BOERequestHeader.version, so code that fills both kinds of header must set
        ''' the version on each one.
        ''' </summary>
        Private versionField As String

        ''' <summary>
        ''' Same attribute form as in BOERequestHeader: a string attribute that is omitted while it
        ''' is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As String)
                Me.versionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The return filed through fileReturn: the account, the e-form of the period, the return itself
    ''' and the schedules, payment and people that go with it. AccountNumber, SUTEForm with its tax
    ''' period and SalesTaxReturn are required.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTEFilingRequestType

        ''' <summary>
        ''' Every field starts as Nothing. Nothing in this class checks that the required parts are
        ''' filled, so a return missing AccountNumber, SUTEForm or SalesTaxReturn still serializes,
        ''' just without those elements.
        ''' </summary>
        Private accountNumberField As String

        Private taxpayerField As TaxpayerType

        Private sUTEFormField As SUTEFormType

        ''' <summary>
        ''' Holds the main return body, which is serialized as the SalesTaxReturn element.
        ''' </summary>
        Private salesTaxReturnField As SalesTaxReturnType

        ''' <summary>
        ''' The three schedules are independent of each other. Any of them left as Nothing is simply
        ''' omitted from the request.
        ''' </summary>
        Private scheduleAField As SUTScheduleAType

        Private scheduleBField As SUTScheduleBType

        Private scheduleCField As SUTScheduleCType

        ''' <summary>
        ''' Serialized as a Prepayment element only when set, and left out of the request while it
        ''' is Nothing.
        ''' </summary>
        Private prepaymentField As SUTPrepaymentType

        Private paymentField As BOEPaymentType

        Private contactField As ContactType

        Private preparerInformationField As PreparerInformationType

        ''' <summary>
        ''' A string rather than a number, so the account number is passed through exactly as typed,
        ''' including any leading zeros or separators.
        ''' </summary>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property Taxpayer() As TaxpayerType
            Get
                Return Me.taxpayerField
            End Get
            Set(ByVal value As TaxpayerType)
                Me.taxpayerField = value
            End Set
        End Property

        ''' <summary>
        ''' The e-form element and its tax period travel together inside this object. Leaving it
        ''' Nothing drops both from the request.
        ''' </summary>
        Public Property SUTEForm() As SUTEFormType
            Get
                Return Me.sUTEFormField
            End Get
            Set(ByVal value As SUTEFormType)
                Me.sUTEFormField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as the SalesTaxReturn element, directly after SUTEForm when the declaration
        ''' order is followed.
        ''' </summary>
        Public Property SalesTaxReturn() As SalesTaxReturnType
            Get
                Return Me.salesTaxReturnField
            End Get
            Set(ByVal value As SalesTaxReturnType)
                Me.salesTaxReturnField = value
            End Set
        End Property

        ''' <summary>
        ''' Optional. The serializer writes a ScheduleA element only when a value has been assigned.
        ''' </summary>
        Public Property ScheduleA() As SUTScheduleAType
            Get
                Return Me.scheduleAField
            End Get
            Set(ByVal value As SUTScheduleAType)
                Me.scheduleAField = value
            End Set
        End Property

        Public Property ScheduleB() As SUTScheduleBType
            Get
                Return Me.scheduleBField
            End Get
            Set(ByVal value As SUTScheduleBType)
                Me.scheduleBField = value
            End Set
        End Property

        Public Property ScheduleC() As SUTScheduleCType
            Get
                Return Me.scheduleCField
            End Get
            Set(ByVal value As SUTScheduleCType)
                Me.scheduleCField = value
            End Set
        End Property

        Public Property Prepayment() As SUTPrepaymentType
            Get
                Return Me.prepaymentField
            End Get
            Set(ByVal value As SUTPrepaymentType)
                Me.prepaymentField = value
            End Set
        End Property

        ''' <summary>
        ''' Optional payment details. Leaving this Nothing sends the return without any Payment
        ''' element.
        ''' </summary>
        Public Property Payment() As BOEPaymentType
            Get
                Return Me.paymentField
            End Get
            Set(ByVal value As BOEPaymentType)
                Me.paymentField = value
            End Set
        End Property

        ''' <summary>
        ''' Optional contact details, written as a Contact element only when set.
        ''' </summary>
        Public Property Contact() As ContactType
            Get
                Return Me.contactField
            End Get
            Set(ByVal value As ContactType)
                Me.contactField = value
            End Set
        End Property

        ''' <summary>
        ''' Written last among this class's elements, in declaration order, and omitted while it is
        ''' Nothing.
        ''' </summary>
        Public Property PreparerInformation() As PreparerInformationType
            Get
                Return Me.preparerInformationField
            End Get
            Set(ByVal value As PreparerInformationType)
                Me.preparerInformationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The root element of the getAccountEligibility request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class AccountEligibilityRequest
        Inherits AccountEligibilityRequestType

    End Class

    ''' <summary>
    ''' The root element of the getAccountEligibility reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class AccountEligibilityResponse
        Inherits AccountEligibilityResponseType

    End Class

    ''' <summary>
    ''' The root element of the getFilingPeriod request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class FilingPeriodRequest
        Inherits FilingPeriodRequestType

    End Class

    ''' <summary>
    ''' The root element of the getFilingPeriod reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class FilingPeriodResponse
        Inherits FilingPeriodResponseType

    End Class

    ''' <summary>
    ''' The root element of the getSubLocations request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class SubLocationsRequest
        Inherits SubLocationsRequestType

    End Class

    ''' <summary>
    ''' The root element of the getSubLocations reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class SubLocationResponse
        Inherits SubLocationResponseType

    End Class

    ''' <summary>
    ''' The root element of the fileReturn request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class SUTEFilingRequest
        Inherits SUTEFilingRequestType

    End Class

    ''' <summary>
    ''' The root element of the fileReturn reply. ErrorGroup lists what was wrong with a return that was
    ''' refused; a filed return has a ConfirmationID instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.boe.ca.gov/ws/001", IsNullable:=False)> _
    Public Class SUTEFilingResponse
        Inherits SUTEFilingResponseType

        ''' <summary>
        ''' Nothing on a newly created response. Code reading a reply should therefore check for
        ''' Nothing before taking the length of this array.
        ''' </summary>
        Private errorGroupField() As ErrorGroupType

        ''' <summary>
        ''' XmlElement on an array flattens it. Each entry becomes its own ErrorGroup element
        ''' directly inside the response, with no wrapping element. Members inherited from
        ''' SUTEFilingResponseType are written before these entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ErrorGroup")> _
        Public Property ErrorGroup() As ErrorGroupType()
            Get
                Return Me.errorGroupField
            End Get
            Set(ByVal value As ErrorGroupType())
                Me.errorGroupField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A check box that is written only when it is checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum CheckboxType

        ''' <summary>
        ''' The only member, and so also the default value. The serializer writes it as the text X,
        ''' which means a value of this type cannot itself express unchecked.
        ''' </summary>
        X
    End Enum

    ''' <summary>
    ''' The US state and territory codes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum StateType

        ''' <summary>
        ''' Members carry no explicit numbers, so they count up from 0 in declaration order, with AL
        ''' as the default value. The serializer reads and writes them by name. A code in incoming
        ''' XML that is not listed here makes deserialization throw rather than map to some other
        ''' state.
        ''' </summary>
        [AL]

        [AK]

        [AZ]

        [AR]

        [CA]

        [CO]

        [CT]

        [DE]

        [DC]

        [FL]

        [GA]

        [HI]

        [ID]

        [IL]

        ''' <summary>
        ''' The brackets let a Visual Basic keyword serve as a member name. The serialized text is
        ''' IN, without the brackets.
        ''' </summary>
        [IN]

        [IA]

        [KS]

        [KY]

        [LA]

        [ME]

        [MD]

        [MA]

        [MI]

        [MN]

        [MS]

        [MO]

        [MT]

        [NE]

        [NV]

        [NH]

        [NJ]

        [NM]

        [NY]

        [NC]

        [ND]

        [OH]

        [OK]

        ''' <summary>
        ''' Bracketed because Or is a keyword. It is written as OR.
        ''' </summary>
        [OR]

        [PA]

        [RI]

        [SC]

        [SD]

        [TN]

        [TX]

        [UT]

        [VT]

        [VA]

        [WA]

        [WV]

        [WI]

        [WY]

        ''' <summary>
        ''' The territory codes follow the states. Inserting a member above this point shifts the
        ''' numeric value of every later member, although the serialized names stay the same. As is
        ''' also a keyword, hence the brackets.
        ''' </summary>
        [AS]

        [GU]

        [MP]

        [PR]

        ''' <summary>
        ''' The last member, so it has the highest implicit value.
        ''' </summary>
        [VI]
    End Enum

    ''' <summary>
    ''' Who prepared the return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum TypeOfPreparer

        ''' <summary>
        ''' Member 0, so a preparer field that is never set serializes as Taxpayer.
        ''' </summary>
        Taxpayer

        PaidPreparer
    End Enum

    ''' <summary>
    ''' The kind of contact person.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum TypeOfContact

        ''' <summary>
        ''' Member 0, so an unset contact type is written as Primary.
        ''' </summary>
        Primary

        Secondary
    End Enum

    ''' <summary>
    ''' The standard deductions of the return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum StandardDeductionNames

        ''' <summary>
        ''' Serialized by name. Renaming a member therefore changes the text sent to the service,
        ''' even though its numeric value stays the same.
        ''' </summary>
        SalesToOtherRetailers

        NonTaxableSalesOfFoodProducts

        NonTaxableLabor

        SalesToUSGovernment

        SalesInInterstateForeignCommerce

        SalesTaxIncludedInGrossSales

        ReturnedMerchandise

        CashDiscounts

        TaxPaidPurchasesResold

        ''' <summary>
        ''' The last standard deduction. New members added after it keep the numeric values of the
        ''' existing ones unchanged.
        ''' </summary>
        BadDebtLosses
    End Enum

    ''' <summary>
    ''' The other deductions the return names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum StandardOtherDeductionNames

        ''' <summary>
        ''' A separate enum from StandardDeductionNames, so its members restart at 0 and its values
        ''' cannot be compared numerically with that type.
        ''' </summary>
        SalesOfPrescriptionMedicines

        SalesToAirCarriers

        OccasionalSales

        LeasesOfTangiblePersonalProperty
    End Enum

    ''' <summary>
    ''' The accounting basis of the account.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum SUTBasisValues

        ''' <summary>
        ''' Member 0, so an unset basis is written as Accrual rather than being left out.
        ''' </summary>
        Accrual

        Cash
    End Enum

    ''' <summary>
    ''' The processor of a credit card payment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum ProcessorIDType

        ''' <summary>
        ''' The names are sent exactly as written. An unset processor field goes out as Processor01.
        ''' </summary>
        Processor01

        Processor02
    End Enum

    ''' <summary>
    ''' The partial exemptions a return can claim.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum ExemptionNames

        ''' <summary>
        ''' Member 0, and the default value of any field of this type.
        ''' </summary>
        ManufacturingEquipment

        FarmEquipment

        TimberHarvestingEquipment

        RacehorseBreedingStock

        TeleproductionEquipment
    End Enum

    ''' <summary>
    ''' Whether the account pays by electronic funds transfer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum EFTIndicatorType

        ''' <summary>
        ''' Member 0, so an indicator that is never assigned reads and serializes as Y rather than
        ''' N.
        ''' </summary>
        Y

        N
    End Enum

    ''' <summary>
    ''' What a transmission holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum ContentType

        ''' <summary>
        ''' Member 0, so a transmission content field that is never set defaults to Echo.
        ''' </summary>
        Echo

        AccountEligibility

        FilingPeriod

        SubLocations

        ''' <summary>
        ''' Return is a keyword, hence the brackets. The serializer writes the plain text Return.
        ''' </summary>
        [Return]
    End Enum

    ''' <summary>
    ''' Whether a transmission is a test or counts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum UsageType

        ''' <summary>
        ''' Member 0, the value behind the usage attribute when no usage is chosen.
        ''' </summary>
        Test

        ''' <summary>
        ''' Must be chosen explicitly, because a UsageType field never falls back to it on its own.
        ''' </summary>
        Production
    End Enum

    ''' <summary>
    ''' Who sends the transmission.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Enum TypeOfTransmitter

        ''' <summary>
        ''' Shares its name with TypeOfPreparer.Taxpayer, but the two belong to different enum
        ''' types. Converting between them needs an explicit mapping, and matching by name happens
        ''' to work only for this member.
        ''' </summary>
        Taxpayer

        ''' <summary>
        ''' Serialized as TaxPreparer, which is distinct from the PaidPreparer member of
        ''' TypeOfPreparer.
        ''' </summary>
        TaxPreparer

        ''' <summary>
        ''' The last member, so it has the highest implicit value.
        ''' </summary>
        SoftwareDeveloper
    End Enum
End Namespace
