' Defines plain data holders that XmlSerializer writes to XML elements and reads back, all bound
' to one XML namespace through XmlType. Every property only reads or writes its own private
' backing field and does no checking, so dates, amounts and account numbers travel exactly as the
' caller stored them. The objects nest: TaxpayerType holds CAAddressType; the response shapes hold
' arrays of ErrorGroupType and a BOEUseType that holds TransmissionContentType; BOEPaymentType
' holds ACH and card details. Some optional members have a Specified flag, and the caller must set
' the value and then that flag, or the element is left out. Option Strict Off permits implicit
' narrowing conversions and late binding throughout.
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
    ''' XmlInclude registers SUTEFormType with the serializer. A SUTEFormType placed where
    ''' BaseEFormType is declared is then written with an xsi:type marker and read back as the
    ''' derived class; without it the serializer throws InvalidOperationException on the unknown
    ''' subtype. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") makes the IDE open the class in code view. Serializable lets
    ''' formatter-based serialization copy the private fields, which is separate from the XML
    ''' mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SUTEFormType))> _
    Public Class BaseEFormType

        ''' <summary>
        ''' Each backing field is touched only by its property. The XML element name comes from the
        ''' property name, so renaming a field leaves the XML unchanged but alters member names seen
        ''' by formatter-based serialization, while renaming a property renames the element.
        ''' </summary>
        Private formIDField As String

        Private formVersionField As String

        ''' <summary>
        ''' The period dates are strings, so this class does no date parsing and never checks that
        ''' the begin date comes before the end date. A Nothing value leaves the element out, and an
        ''' empty string is sent as an empty element.
        ''' </summary>
        Private taxPeriodBeginDateField As String

        Private taxPeriodEndDateField As String

        Private taxPeriodDueDateField As String

        Private filingPeriodDueDateField As String

        Private paperFormField() As FormType

        Private batchCodeField As String

        Private bOEPaymentZipPlusFourField As String

        Public Property FormID() As String
            Get
                Return Me.formIDField
            End Get
            Set(ByVal value As String)
                Me.formIDField = value
            End Set
        End Property

        Public Property FormVersion() As String
            Get
                Return Me.formVersionField
            End Get
            Set(ByVal value As String)
                Me.formVersionField = value
            End Set
        End Property

        Public Property TaxPeriodBeginDate() As String
            Get
                Return Me.taxPeriodBeginDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodBeginDateField = value
            End Set
        End Property

        Public Property TaxPeriodEndDate() As String
            Get
                Return Me.taxPeriodEndDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodEndDateField = value
            End Set
        End Property

        Public Property TaxPeriodDueDate() As String
            Get
                Return Me.taxPeriodDueDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodDueDateField = value
            End Set
        End Property

        ''' <summary>
        ''' This due date sits alongside TaxPeriodDueDate as an independent string, and nothing here
        ''' relates the two or orders them.
        ''' </summary>
        Public Property FilingPeriodDueDate() As String
            Get
                Return Me.filingPeriodDueDateField
            End Get
            Set(ByVal value As String)
                Me.filingPeriodDueDateField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement("PaperForm") on an array flattens it: each FormType becomes its own PaperForm
        ''' element directly inside this one, with no wrapping list element. Two items give two
        ''' sibling PaperForm elements, each holding FormID and FormVersion; a Nothing array writes
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PaperForm")> _
        Public Property PaperForm() As FormType()
            Get
                Return Me.paperFormField
            End Get
            Set(ByVal value As FormType())
                ' The setter keeps the caller's array reference, so editing that array afterwards
                ' changes what this object serializes.
                Me.paperFormField = value
            End Set
        End Property

        Public Property BatchCode() As String
            Get
                Return Me.batchCodeField
            End Get
            Set(ByVal value As String)
                Me.batchCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text, so leading zeros and any separator characters survive the round trip,
        ''' which a numeric type would drop.
        ''' </summary>
        Public Property BOEPaymentZipPlusFour() As String
            Get
                Return Me.bOEPaymentZipPlusFourField
            End Get
            Set(ByVal value As String)
                Me.bOEPaymentZipPlusFourField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' FormType repeats the FormID and FormVersion pair of BaseEFormType but does not inherit from
    ''' it, so neither can stand in for the other. In this file it serves only as the item type of
    ''' the two PaperForm arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class FormType

        Private formIDField As String

        Private formVersionField As String

        Public Property FormID() As String
            Get
                Return Me.formIDField
            End Get
            Set(ByVal value As String)
                Me.formIDField = value
            End Set
        End Property

        Public Property FormVersion() As String
            Get
                Return Me.formVersionField
            End Get
            Set(ByVal value As String)
                Me.formVersionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SUTEFormType extends BaseEFormType. On output the inherited elements come first and these
    ''' four follow, because the serializer emits base-class members before derived ones. Because
    ''' BaseEFormType lists this class in XmlInclude, it can also appear where the base type is
    ''' declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTEFormType
        Inherits BaseEFormType

        ''' <summary>
        ''' A count held as a string, so nothing here checks that it is numeric or that it matches
        ''' any list length.
        ''' </summary>
        Private numberOfPrepayRequirementsField As String

        Private prepayRequirementNumberField As String

        Private taxAreaCodeField As TaxAreaCodeType

        Private filingYearQuarterField As String

        Public Property NumberOfPrepayRequirements() As String
            Get
                Return Me.numberOfPrepayRequirementsField
            End Get
            Set(ByVal value As String)
                Me.numberOfPrepayRequirementsField = value
            End Set
        End Property

        Public Property PrepayRequirementNumber() As String
            Get
                Return Me.prepayRequirementNumberField
            End Get
            Set(ByVal value As String)
                Me.prepayRequirementNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' TaxAreaCode has no Specified companion, unlike Basis or State elsewhere, so no flag here
        ''' controls whether it is written.
        ''' </summary>
        Public Property TaxAreaCode() As TaxAreaCodeType
            Get
                Return Me.taxAreaCodeField
            End Get
            Set(ByVal value As TaxAreaCodeType)
                Me.taxAreaCodeField = value
            End Set
        End Property

        Public Property FilingYearQuarter() As String
            Get
                Return Me.filingYearQuarterField
            End Get
            Set(ByVal value As String)
                Me.filingYearQuarterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' FilingPeriodResponseType gathers the taxpayer, account and tax-type strings, the requested
    ''' period as a SUTEFormType, and several outcome channels: Message lines, structured Error
    ''' entries, one SystemErrorMessage and BOEUse detail. Nothing here ties these together, so one
    ''' object can carry errors and period data at the same time, and a reader must inspect each
    ''' channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class FilingPeriodResponseType

        Private taxpayerField As TaxpayerType

        Private accountNumberField As String

        Private taxProgramField As String

        Private taxTypeField As String

        Private taxTypeIndicatorField As String

        Private districtOfficeCodeField As String

        Private basisField As SUTBasisValues

        ''' <summary>
        ''' This flag is paired with basisField; BasisSpecified explains how the pair works.
        ''' </summary>
        Private basisFieldSpecified As Boolean

        Private eFTIndicatorField As EFTIndicatorType

        Private eFTIndicatorFieldSpecified As Boolean

        Private typeOfEFTField As String

        Private requestedPeriodField As SUTEFormType

        Private bOEPhoneNumberField As String

        Private messageField() As String

        Private errorField() As ErrorGroupType

        Private systemErrorMessageField As String

        ''' <summary>
        ''' BOEUse is a nested object, and when it is Nothing the whole BOEUse element is omitted.
        ''' </summary>
        Private bOEUseField As BOEUseType

        Public Property Taxpayer() As TaxpayerType
            Get
                Return Me.taxpayerField
            End Get
            Set(ByVal value As TaxpayerType)
                Me.taxpayerField = value
            End Set
        End Property

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property TaxProgram() As String
            Get
                Return Me.taxProgramField
            End Get
            Set(ByVal value As String)
                Me.taxProgramField = value
            End Set
        End Property

        Public Property TaxType() As String
            Get
                Return Me.taxTypeField
            End Get
            Set(ByVal value As String)
                Me.taxTypeField = value
            End Set
        End Property

        Public Property TaxTypeIndicator() As String
            Get
                Return Me.taxTypeIndicatorField
            End Get
            Set(ByVal value As String)
                Me.taxTypeIndicatorField = value
            End Set
        End Property

        Public Property DistrictOfficeCode() As String
            Get
                Return Me.districtOfficeCodeField
            End Get
            Set(ByVal value As String)
                Me.districtOfficeCodeField = value
            End Set
        End Property

        Public Property Basis() As SUTBasisValues
            Get
                Return Me.basisField
            End Get
            Set(ByVal value As SUTBasisValues)
                Me.basisField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer treats a public Boolean named after a member plus "Specified" as that
        ''' member's presence flag. On writing, Basis is emitted only when this flag is True; on
        ''' reading, the flag is set True only when a Basis element arrived. For example, assigning
        ''' Basis without setting this flag leaves Basis out of the XML. A response without Basis
        ''' comes back with False here, so check the flag before trusting Basis. XmlIgnore stops the
        ''' flag itself from becoming an element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BasisSpecified() As Boolean
            Get
                Return Me.basisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.basisFieldSpecified = value
            End Set
        End Property

        Public Property EFTIndicator() As EFTIndicatorType
            Get
                Return Me.eFTIndicatorField
            End Get
            Set(ByVal value As EFTIndicatorType)
                Me.eFTIndicatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same presence rule as BasisSpecified: EFTIndicator is written only when this
        ''' is True, and after reading it tells whether the element was actually sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property EFTIndicatorSpecified() As Boolean
            Get
                Return Me.eFTIndicatorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.eFTIndicatorFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' TypeOfEFT is a plain string independent of EFTIndicator, and nothing keeps the two
        ''' consistent.
        ''' </summary>
        Public Property TypeOfEFT() As String
            Get
                Return Me.typeOfEFTField
            End Get
            Set(ByVal value As String)
                Me.typeOfEFTField = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as SUTEFormType rather than the base class, so this element holds the inherited
        ''' form and period fields followed by the four extra SUTEFormType fields.
        ''' </summary>
        Public Property RequestedPeriod() As SUTEFormType
            Get
                Return Me.requestedPeriodField
            End Get
            Set(ByVal value As SUTEFormType)
                Me.requestedPeriodField = value
            End Set
        End Property

        Public Property BOEPhoneNumber() As String
            Get
                Return Me.bOEPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.bOEPhoneNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' A flattened array: each string becomes its own Message element, so two lines give two
        ''' sibling Message elements. Readers should allow both Nothing and an empty array when no
        ''' Message element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Message")> _
        Public Property Message() As String()
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String())
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets escape the VB keyword Error so it can be used as a property name.
        ''' XmlElement supplies the element name Error and flattens the array, giving one Error
        ''' element per ErrorGroupType with its code and message inside.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Error")> _
        Public Property [Error]() As ErrorGroupType()
            Get
                Return Me.errorField
            End Get
            Set(ByVal value As ErrorGroupType())
                Me.errorField = value
            End Set
        End Property

        ''' <summary>
        ''' A single string kept apart from the Error array. A response may fill either, both or
        ''' neither, so callers should check all of them.
        ''' </summary>
        Public Property SystemErrorMessage() As String
            Get
                Return Me.systemErrorMessageField
            End Get
            Set(ByVal value As String)
                Me.systemErrorMessageField = value
            End Set
        End Property

        Public Property BOEUse() As BOEUseType
            Get
                Return Me.bOEUseField
            End Get
            Set(ByVal value As BOEUseType)
                Me.bOEUseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TaxpayerType holds a name, a DBAName and a nested CAAddressType. Both response types in this
    ''' file that describe a taxpayer use it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class TaxpayerType

        Private nameField As String

        Private dBANameField As String

        Private addressField As CAAddressType

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property DBAName() As String
            Get
                Return Me.dBANameField
            End Get
            Set(ByVal value As String)
                Me.dBANameField = value
            End Set
        End Property

        Public Property Address() As CAAddressType
            Get
                Return Me.addressField
            End Get
            Set(ByVal value As CAAddressType)
                ' The setter stores the reference. One CAAddressType assigned to two taxpayers is
                ' therefore written under both, and a change to it shows in both.
                Me.addressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CAAddressType carries a State value and a free-text Province, and both ZIPCode and
    ''' PostalCode. Nothing here enforces which of each pair is filled, so every combination is
    ''' written as given, and Nothing strings are omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class CAAddressType

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private inCareOfNameField As String

        Private cityField As String

        Private stateField As StateType

        Private stateFieldSpecified As Boolean

        Private provinceField As String

        Private zIPCodeField As String

        Private postalCodeField As String

        Private countryField As String

        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set(ByVal value As String)
                Me.addressLine1Field = value
            End Set
        End Property

        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set(ByVal value As String)
                Me.addressLine2Field = value
            End Set
        End Property

        Public Property InCareOfName() As String
            Get
                Return Me.inCareOfNameField
            End Get
            Set(ByVal value As String)
                Me.inCareOfNameField = value
            End Set
        End Property

        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property

        Public Property State() As StateType
            Get
                Return Me.stateField
            End Get
            Set(ByVal value As StateType)
                Me.stateField = value
            End Set
        End Property

        ''' <summary>
        ''' State is written only when this flag is True. After reading, the flag tells whether a
        ''' State element was present at all, which State alone cannot show.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StateSpecified() As Boolean
            Get
                Return Me.stateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.stateFieldSpecified = value
            End Set
        End Property

        Public Property Province() As String
            Get
                Return Me.provinceField
            End Get
            Set(ByVal value As String)
                Me.provinceField = value
            End Set
        End Property

        Public Property ZIPCode() As String
            Get
                Return Me.zIPCodeField
            End Get
            Set(ByVal value As String)
                Me.zIPCodeField = value
            End Set
        End Property

        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set(ByVal value As String)
                Me.postalCodeField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ErrorGroupType pairs a code with its message text. The three response classes each hold an
    ''' array of it under the element name Error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class ErrorGroupType

        Private errorCodeField As String

        Private errorMessageField As String

        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As String)
                Me.errorCodeField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BOEUseType groups transmission detail: confirmation and transmission identifiers, request
    ''' and response timestamps, transmitter fields, a nested TransmissionContentType, free-form
    ''' response messages, and taxpayer and DBA names. Each of the three response classes carries
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class BOEUseType

        Private confirmationIDField As String

        ''' <summary>
        ''' The timestamps are strings, so their format is whatever the sender used, and this class
        ''' does no parsing or time-zone handling.
        ''' </summary>
        Private requestTimestampField As String

        Private responseTimestampField As String

        Private transmitterIPField As String

        Private transmitterIDField As TransmitterIDType

        Private transmitterNameField As String

        Private transmissionIDField As String

        Private transmissionContentField As TransmissionContentType

        Private transmissionResponseMessageField() As String

        Private clientIDField As String

        Private taxpayerNameField As String

        Private dBANameField As String

        Public Property ConfirmationID() As String
            Get
                Return Me.confirmationIDField
            End Get
            Set(ByVal value As String)
                Me.confirmationIDField = value
            End Set
        End Property

        Public Property RequestTimestamp() As String
            Get
                Return Me.requestTimestampField
            End Get
            Set(ByVal value As String)
                Me.requestTimestampField = value
            End Set
        End Property

        Public Property ResponseTimestamp() As String
            Get
                Return Me.responseTimestampField
            End Get
            Set(ByVal value As String)
                Me.responseTimestampField = value
            End Set
        End Property

        Public Property TransmitterIP() As String
            Get
                Return Me.transmitterIPField
            End Get
            Set(ByVal value As String)
                Me.transmitterIPField = value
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

        Public Property TransmitterName() As String
            Get
                Return Me.transmitterNameField
            End Get
            Set(ByVal value As String)
                Me.transmitterNameField = value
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
        ''' Flattened like Message elsewhere, with one TransmissionResponseMessage element per
        ''' string and no wrapping element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TransmissionResponseMessage")> _
        Public Property TransmissionResponseMessage() As String()
            Get
                Return Me.transmissionResponseMessageField
            End Get
            Set(ByVal value As String())
                Me.transmissionResponseMessageField = value
            End Set
        End Property

        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set(ByVal value As String)
                Me.clientIDField = value
            End Set
        End Property

        Public Property TaxpayerName() As String
            Get
                Return Me.taxpayerNameField
            End Get
            Set(ByVal value As String)
                Me.taxpayerNameField = value
            End Set
        End Property

        Public Property DBAName() As String
            Get
                Return Me.dBANameField
            End Get
            Set(ByVal value As String)
                Me.dBANameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TransmissionContentType sits inside BOEUseType and carries a transaction identifier, an
    ''' account number and a ContentType value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class TransmissionContentType

        Private transactionIDField As String

        Private accountNumberField As String

        Private contentField As ContentType

        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set(ByVal value As String)
                Me.transactionIDField = value
            End Set
        End Property

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property Content() As ContentType
            Get
                Return Me.contentField
            End Get
            Set(ByVal value As ContentType)
                Me.contentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' FilingPeriodRequestType holds only strings: an account number, three period dates and a
    ''' prepay requirement number. Any member left as Nothing is omitted from the XML rather than
    ''' sent empty, while an empty string is sent as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class FilingPeriodRequestType

        Private accountNumberField As String

        Private taxPeriodBeginDateField As String

        Private taxPeriodEndDateField As String

        Private taxPeriodDueDateField As String

        Private prepayRequirementNumberField As String

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property TaxPeriodBeginDate() As String
            Get
                Return Me.taxPeriodBeginDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodBeginDateField = value
            End Set
        End Property

        Public Property TaxPeriodEndDate() As String
            Get
                Return Me.taxPeriodEndDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodEndDateField = value
            End Set
        End Property

        Public Property TaxPeriodDueDate() As String
            Get
                Return Me.taxPeriodDueDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodDueDateField = value
            End Set
        End Property

        Public Property PrepayRequirementNumber() As String
            Get
                Return Me.prepayRequirementNumberField
            End Get
            Set(ByVal value As String)
                Me.prepayRequirementNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Uses the same XmlInclude arrangement as BaseEFormType, so SUTEligibleFilingPeriodType can be
    ''' written and read where this type is declared. Its four members repeat the period dates and
    ''' PaperForm of BaseEFormType without sharing a base, so moving data between the two shapes
    ''' means copying it field by field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SUTEligibleFilingPeriodType))> _
    Public Class EligibleFilingPeriodType

        Private taxPeriodBeginDateField As String

        Private taxPeriodEndDateField As String

        Private taxPeriodDueDateField As String

        Private paperFormField() As FormType

        Public Property TaxPeriodBeginDate() As String
            Get
                Return Me.taxPeriodBeginDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodBeginDateField = value
            End Set
        End Property

        Public Property TaxPeriodEndDate() As String
            Get
                Return Me.taxPeriodEndDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodEndDateField = value
            End Set
        End Property

        Public Property TaxPeriodDueDate() As String
            Get
                Return Me.taxPeriodDueDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodDueDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened in the same way as BaseEFormType.PaperForm, with one PaperForm element per
        ''' FormType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PaperForm")> _
        Public Property PaperForm() As FormType()
            Get
                Return Me.paperFormField
            End Get
            Set(ByVal value As FormType())
                Me.paperFormField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds a filing-period due date and a prepay requirement number, written after the inherited
    ''' period dates and PaperForm elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTEligibleFilingPeriodType
        Inherits EligibleFilingPeriodType

        Private filingPeriodDueDateField As String

        Private prepayRequirementNumberField As String

        Public Property FilingPeriodDueDate() As String
            Get
                Return Me.filingPeriodDueDateField
            End Get
            Set(ByVal value As String)
                Me.filingPeriodDueDateField = value
            End Set
        End Property

        Public Property PrepayRequirementNumber() As String
            Get
                Return Me.prepayRequirementNumberField
            End Get
            Set(ByVal value As String)
                Me.prepayRequirementNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' AccountEligibilityResponseType returns the taxpayer, the account number and a list of
    ''' eligible periods, along with the same Message, Error and BOEUse channels as the other
    ''' responses. It has no SystemErrorMessage member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class AccountEligibilityResponseType

        ''' <summary>
        ''' This is the same TaxpayerType used by FilingPeriodResponseType, so names and the nested
        ''' address are written and read the same way.
        ''' </summary>
        Private taxpayerField As TaxpayerType

        Private accountNumberField As String

        Private eligibleFilingPeriodField() As SUTEligibleFilingPeriodType

        Private bOEPhoneNumberField As String

        Private messageField() As String

        Private errorField() As ErrorGroupType

        Private bOEUseField As BOEUseType

        Public Property Taxpayer() As TaxpayerType
            Get
                Return Me.taxpayerField
            End Get
            Set(ByVal value As TaxpayerType)
                Me.taxpayerField = value
            End Set
        End Property

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared with the derived SUTEligibleFilingPeriodType. Each flattened
        ''' EligibleFilingPeriod element is therefore read straight into that subclass, including
        ''' its two extra fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EligibleFilingPeriod")> _
        Public Property EligibleFilingPeriod() As SUTEligibleFilingPeriodType()
            Get
                Return Me.eligibleFilingPeriodField
            End Get
            Set(ByVal value As SUTEligibleFilingPeriodType())
                Me.eligibleFilingPeriodField = value
            End Set
        End Property

        Public Property BOEPhoneNumber() As String
            Get
                Return Me.bOEPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.bOEPhoneNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Message")> _
        Public Property Message() As String()
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String())
                Me.messageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Error")> _
        Public Property [Error]() As ErrorGroupType()
            Get
                Return Me.errorField
            End Get
            Set(ByVal value As ErrorGroupType())
                Me.errorField = value
            End Set
        End Property

        Public Property BOEUse() As BOEUseType
            Get
                Return Me.bOEUseField
            End Get
            Set(ByVal value As BOEUseType)
                Me.bOEUseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' AccountEligibilityRequestType carries a single account number. Leaving it Nothing produces a
    ''' request element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class AccountEligibilityRequestType

        Private accountNumberField As String

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SUTEFilingResponseType holds the identifying data of a filing: transaction and confirmation
    ''' IDs, account, tax program and type, form ID and period dates. It also has the same Message,
    ''' Error, SystemErrorMessage and BOEUse channels as FilingPeriodResponseType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTEFilingResponseType

        Private filingTransactionIDField As String

        ''' <summary>
        ''' BOEUseType also has a ConfirmationID. The two are separate fields, and nothing here
        ''' keeps them equal.
        ''' </summary>
        Private confirmationIDField As String

        Private accountNumberField As String

        Private taxProgramField As String

        Private taxTypeField As String

        Private formIDField As String

        Private taxPeriodBeginDateField As String

        Private taxPeriodEndDateField As String

        Private bOEPhoneNumberField As String

        Private messageField() As String

        Private errorField() As ErrorGroupType

        Private systemErrorMessageField As String

        Private bOEUseField As BOEUseType

        Public Property FilingTransactionID() As String
            Get
                Return Me.filingTransactionIDField
            End Get
            Set(ByVal value As String)
                Me.filingTransactionIDField = value
            End Set
        End Property

        Public Property ConfirmationID() As String
            Get
                Return Me.confirmationIDField
            End Get
            Set(ByVal value As String)
                Me.confirmationIDField = value
            End Set
        End Property

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property TaxProgram() As String
            Get
                Return Me.taxProgramField
            End Get
            Set(ByVal value As String)
                Me.taxProgramField = value
            End Set
        End Property

        Public Property TaxType() As String
            Get
                Return Me.taxTypeField
            End Get
            Set(ByVal value As String)
                Me.taxTypeField = value
            End Set
        End Property

        Public Property FormID() As String
            Get
                Return Me.formIDField
            End Get
            Set(ByVal value As String)
                Me.formIDField = value
            End Set
        End Property

        Public Property TaxPeriodBeginDate() As String
            Get
                Return Me.taxPeriodBeginDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodBeginDateField = value
            End Set
        End Property

        Public Property TaxPeriodEndDate() As String
            Get
                Return Me.taxPeriodEndDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodEndDateField = value
            End Set
        End Property

        Public Property BOEPhoneNumber() As String
            Get
                Return Me.bOEPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.bOEPhoneNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Message")> _
        Public Property Message() As String()
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String())
                Me.messageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Error")> _
        Public Property [Error]() As ErrorGroupType()
            Get
                Return Me.errorField
            End Get
            Set(ByVal value As ErrorGroupType())
                Me.errorField = value
            End Set
        End Property

        Public Property SystemErrorMessage() As String
            Get
                Return Me.systemErrorMessageField
            End Get
            Set(ByVal value As String)
                Me.systemErrorMessageField = value
            End Set
        End Property

        Public Property BOEUse() As BOEUseType
            Get
                Return Me.bOEUseField
            End Get
            Set(ByVal value As BOEUseType)
                Me.bOEUseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CreditCardPaymentType records a card payment: a ProcessorID, an optional decimal amount, and
    ''' the card type and authorization details as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class CreditCardPaymentType

        ''' <summary>
        ''' ProcessorID has no Specified flag, so no switch in this class controls whether it
        ''' appears.
        ''' </summary>
        Private processorIDField As ProcessorIDType

        Private paymentAmountField As Decimal

        Private paymentAmountFieldSpecified As Boolean

        Private cardTypeField As String

        Private authorizationField As String

        Private authorizationDateField As String

        Private authorizationTimeField As String

        Public Property ProcessorID() As ProcessorIDType
            Get
                Return Me.processorIDField
            End Get
            Set(ByVal value As ProcessorIDType)
                Me.processorIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the exact amount: 125.50 is written as 125.50 with no binary rounding.
        ''' Whether it is written at all depends on PaymentAmountSpecified.
        ''' </summary>
        Public Property PaymentAmount() As Decimal
            Get
                Return Me.paymentAmountField
            End Get
            Set(ByVal value As Decimal)
                Me.paymentAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' PaymentAmount is emitted only when this flag is True. A caller that sets PaymentAmount
        ''' to 125.50 but leaves this False sends no amount. On reading, the flag is True only if
        ''' the element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PaymentAmountSpecified() As Boolean
            Get
                Return Me.paymentAmountFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.paymentAmountFieldSpecified = value
            End Set
        End Property

        Public Property CardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set(ByVal value As String)
                Me.cardTypeField = value
            End Set
        End Property

        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set(ByVal value As String)
                Me.authorizationField = value
            End Set
        End Property

        ''' <summary>
        ''' The authorization date and time are separate, unparsed strings, so the caller must
        ''' combine or validate them.
        ''' </summary>
        Public Property AuthorizationDate() As String
            Get
                Return Me.authorizationDateField
            End Get
            Set(ByVal value As String)
                Me.authorizationDateField = value
            End Set
        End Property

        Public Property AuthorizationTime() As String
            Get
                Return Me.authorizationTimeField
            End Get
            Set(ByVal value As String)
                Me.authorizationTimeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ACHEntityDetailType holds bank-account payment details: optional Checking and Savings
    ''' checkbox values, routing and account numbers, an amount, identification and holder details,
    ''' and a requested date. Nothing here forces exactly one of Checking or Savings to be present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class ACHEntityDetailType

        Private checkingField As CheckboxType

        Private checkingFieldSpecified As Boolean

        Private savingsField As CheckboxType

        Private savingsFieldSpecified As Boolean

        ''' <summary>
        ''' Routing and account numbers are strings, so leading zeros are kept exactly as set.
        ''' </summary>
        Private routingTransitNumberField As String

        Private bankAccountNumberField As String

        ''' <summary>
        ''' Unlike the card amount, this decimal has no Specified flag, so the serializer always
        ''' writes it. An object whose amount was never set sends 0.
        ''' </summary>
        Private paymentAmountField As Decimal

        Private identificationNumberField As String

        Private accountHolderNameField As String

        Private accountHolderTypeField As String

        Private requestedPaymentDateField As String

        Public Property Checking() As CheckboxType
            Get
                Return Me.checkingField
            End Get
            Set(ByVal value As CheckboxType)
                Me.checkingField = value
            End Set
        End Property

        ''' <summary>
        ''' Checking is written only when this flag is True. Savings below follows the same rule
        ''' independently, so both, one or neither may appear.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CheckingSpecified() As Boolean
            Get
                Return Me.checkingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.checkingFieldSpecified = value
            End Set
        End Property

        Public Property Savings() As CheckboxType
            Get
                Return Me.savingsField
            End Get
            Set(ByVal value As CheckboxType)
                Me.savingsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SavingsSpecified() As Boolean
            Get
                Return Me.savingsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.savingsFieldSpecified = value
            End Set
        End Property

        Public Property RoutingTransitNumber() As String
            Get
                Return Me.routingTransitNumberField
            End Get
            Set(ByVal value As String)
                Me.routingTransitNumberField = value
            End Set
        End Property

        Public Property BankAccountNumber() As String
            Get
                Return Me.bankAccountNumberField
            End Get
            Set(ByVal value As String)
                Me.bankAccountNumberField = value
            End Set
        End Property

        Public Property PaymentAmount() As Decimal
            Get
                Return Me.paymentAmountField
            End Get
            Set(ByVal value As Decimal)
                Me.paymentAmountField = value
            End Set
        End Property

        Public Property IdentificationNumber() As String
            Get
                Return Me.identificationNumberField
            End Get
            Set(ByVal value As String)
                Me.identificationNumberField = value
            End Set
        End Property

        Public Property AccountHolderName() As String
            Get
                Return Me.accountHolderNameField
            End Get
            Set(ByVal value As String)
                Me.accountHolderNameField = value
            End Set
        End Property

        Public Property AccountHolderType() As String
            Get
                Return Me.accountHolderTypeField
            End Get
            Set(ByVal value As String)
                Me.accountHolderTypeField = value
            End Set
        End Property

        Public Property RequestedPaymentDate() As String
            Get
                Return Me.requestedPaymentDateField
            End Get
            Set(ByVal value As String)
                Me.requestedPaymentDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BOEPaymentType holds an ACH payment and a card payment side by side. Either may be Nothing,
    ''' in which case its element is left out, and nothing here prevents setting both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class BOEPaymentType

        Private aCHPaymentField As ACHEntityDetailType

        Private creditCardPaymentField As CreditCardPaymentType

        Public Property ACHPayment() As ACHEntityDetailType
            Get
                Return Me.aCHPaymentField
            End Get
            Set(ByVal value As ACHEntityDetailType)
                Me.aCHPaymentField = value
            End Set
        End Property

        Public Property CreditCardPayment() As CreditCardPaymentType
            Get
                Return Me.creditCardPaymentField
            End Get
            Set(ByVal value As CreditCardPaymentType)
                Me.creditCardPaymentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SUTPrepaymentType holds a prepay requirement number, an amount, a list of prior-period
    ''' credits and an optional penalty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTPrepaymentType

        Private prepayRequirementNumberField As String

        Private amountField As String

        Private priorPeriodCreditField() As PriorPeriodCreditType

        Private penaltyField As Decimal

        Private penaltyFieldSpecified As Boolean

        Public Property PrepayRequirementNumber() As String
            Get
                Return Me.prepayRequirementNumberField
            End Get
            Set(ByVal value As String)
                Me.prepayRequirementNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "integer" maps this string to the XML Schema integer type while it stays a
        ''' String in code, so no CLR numeric range limits it. Under that schema type a value with a
        ''' fraction, such as 12.50, does not conform.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As String)
                Me.amountField = value
            End Set
        End Property

        ''' <summary>
        ''' A flattened array: one PriorPeriodCredit element per item, each carrying its own year
        ''' and quarter attributes with the credit as its text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PriorPeriodCredit")> _
        Public Property PriorPeriodCredit() As PriorPeriodCreditType()
            Get
                Return Me.priorPeriodCreditField
            End Get
            Set(ByVal value As PriorPeriodCreditType())
                Me.priorPeriodCreditField = value
            End Set
        End Property

        ''' <summary>
        ''' Penalty is a decimal written only when PenaltySpecified is True. A penalty that was set
        ''' but not flagged is silently dropped.
        ''' </summary>
        Public Property Penalty() As Decimal
            Get
                Return Me.penaltyField
            End Get
            Set(ByVal value As Decimal)
                Me.penaltyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PenaltySpecified() As Boolean
            Get
                Return Me.penaltyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.penaltyFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' PriorPeriodCreditType maps to one element: year and quarter are XML attributes and Value is
    ''' the element's text. For example, quarter "2" and Value "300" give a PriorPeriodCredit
    ''' element with quarter="2", the year attribute, and 300 as its content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class PriorPeriodCreditType

        ''' <summary>
        ''' Year and quarter stay strings, so padded or unusual values are sent exactly as set, with
        ''' no range check.
        ''' </summary>
        Private yearField As String

        Private quarterField As String

        Private valueField As String

        ''' <summary>
        ''' XmlAttribute takes the property name as the attribute name, so the lower-case spelling
        ''' of year and quarter is what appears in the XML. Renaming either property changes the XML
        ''' it produces.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property year() As String
            Get
                Return Me.yearField
            End Get
            Set(ByVal value As String)
                Me.yearField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property quarter() As String
            Get
                Return Me.quarterField
            End Get
            Set(ByVal value As String)
                Me.quarterField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText puts this string in the element's own content rather than in a child element,
        ''' and DataType "integer" types that content as a schema integer. Inside the setter, the
        ''' parameter named value hides this property because VB names ignore case, so the
        ''' assignment stores the incoming text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="integer")> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
