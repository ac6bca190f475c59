Namespace gov.ca.boe.testefile

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class StateTaxPeriodType

        Private grossSalesField As String

        Private salesFixuresEquipmentField As String

        Private purchasesSubjectUseTaxField As String

        Private deductionsExemptionsField As DeductionsExemptionsType

        Private taxPeriodBeginDateField As String

        Private taxPeriodEndDateField As String

        Private rateField As Decimal

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property GrossSales() As String
            Get
                Return Me.grossSalesField
            End Get
            Set(ByVal value As String)
                Me.grossSalesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property SalesFixuresEquipment() As String
            Get
                Return Me.salesFixuresEquipmentField
            End Get
            Set(ByVal value As String)
                Me.salesFixuresEquipmentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property PurchasesSubjectUseTax() As String
            Get
                Return Me.purchasesSubjectUseTaxField
            End Get
            Set(ByVal value As String)
                Me.purchasesSubjectUseTaxField = value
            End Set
        End Property

        Public Property DeductionsExemptions() As DeductionsExemptionsType
            Get
                Return Me.deductionsExemptionsField
            End Get
            Set(ByVal value As DeductionsExemptionsType)
                Me.deductionsExemptionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TaxPeriodBeginDate() As String
            Get
                Return Me.taxPeriodBeginDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodBeginDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TaxPeriodEndDate() As String
            Get
                Return Me.taxPeriodEndDateField
            End Get
            Set(ByVal value As String)
                Me.taxPeriodEndDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As Decimal)
                Me.rateField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class DeductionsExemptionsType

        Private standardDeductionField() As DeductionsExemptionsTypeStandardDeduction

        Private standardOtherDeductionField() As DeductionsExemptionsTypeStandardOtherDeduction

        Private miscOtherDeductionField() As DeductionsExemptionsTypeMiscOtherDeduction

        Private partialExemptionsField As DeductionsExemptionsTypePartialExemptions

        <System.Xml.Serialization.XmlElementAttribute("StandardDeduction")> _
        Public Property StandardDeduction() As DeductionsExemptionsTypeStandardDeduction()
            Get
                Return Me.standardDeductionField
            End Get
            Set(ByVal value() As DeductionsExemptionsTypeStandardDeduction)
                Me.standardDeductionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("StandardOtherDeduction")> _
        Public Property StandardOtherDeduction() As DeductionsExemptionsTypeStandardOtherDeduction()
            Get
                Return Me.standardOtherDeductionField
            End Get
            Set(ByVal value() As DeductionsExemptionsTypeStandardOtherDeduction)
                Me.standardOtherDeductionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MiscOtherDeduction")> _
        Public Property MiscOtherDeduction() As DeductionsExemptionsTypeMiscOtherDeduction()
            Get
                Return Me.miscOtherDeductionField
            End Get
            Set(ByVal value() As DeductionsExemptionsTypeMiscOtherDeduction)
                Me.miscOtherDeductionField = value
            End Set
        End Property

        Public Property PartialExemptions() As DeductionsExemptionsTypePartialExemptions
            Get
                Return Me.partialExemptionsField
            End Get
            Set(ByVal value As DeductionsExemptionsTypePartialExemptions)
                Me.partialExemptionsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class DeductionsExemptionsTypeStandardDeduction

        Private nameField As StandardDeductionNames

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property name() As StandardDeductionNames
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As StandardDeductionNames)
                Me.nameField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class DeductionsExemptionsTypeStandardOtherDeduction

        Private nameField As StandardOtherDeductionNames

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property name() As StandardOtherDeductionNames
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As StandardOtherDeductionNames)
                Me.nameField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class DeductionsExemptionsTypeMiscOtherDeduction

        Private explanationField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property explanation() As String
            Get
                Return Me.explanationField
            End Get
            Set(ByVal value As String)
                Me.explanationField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class DeductionsExemptionsTypePartialExemptions

        Private exemptionMeasureField() As ExemptionType

        Private totalExemptionMeasureField As String

        Private computedExemptionAmountField As String

        <System.Xml.Serialization.XmlElementAttribute("ExemptionMeasure")> _
        Public Property ExemptionMeasure() As ExemptionType()
            Get
                Return Me.exemptionMeasureField
            End Get
            Set(ByVal value() As ExemptionType)
                Me.exemptionMeasureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property TotalExemptionMeasure() As String
            Get
                Return Me.totalExemptionMeasureField
            End Get
            Set(ByVal value As String)
                Me.totalExemptionMeasureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property ComputedExemptionAmount() As String
            Get
                Return Me.computedExemptionAmountField
            End Get
            Set(ByVal value As String)
                Me.computedExemptionAmountField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class ExemptionType

        Private exemptionNameField As ExemptionNames

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property exemptionName() As ExemptionNames
            Get
                Return Me.exemptionNameField
            End Get
            Set(ByVal value As ExemptionNames)
                Me.exemptionNameField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubOutletInformationType))> _
    Public Class SubOutletTransactionType

        Private newLocationField As NewLocationType

        Private temporaryLocationField As TemporaryLocationType

        Private existingLocationField As SubOutletTransactionTypeExistingLocation

        Public Property NewLocation() As NewLocationType
            Get
                Return Me.newLocationField
            End Get
            Set(ByVal value As NewLocationType)
                Me.newLocationField = value
            End Set
        End Property

        Public Property TemporaryLocation() As TemporaryLocationType
            Get
                Return Me.temporaryLocationField
            End Get
            Set(ByVal value As TemporaryLocationType)
                Me.temporaryLocationField = value
            End Set
        End Property

        Public Property ExistingLocation() As SubOutletTransactionTypeExistingLocation
            Get
                Return Me.existingLocationField
            End Get
            Set(ByVal value As SubOutletTransactionTypeExistingLocation)
                Me.existingLocationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SubOutletTransactionTypeExistingLocation
        Inherits ExistingLocationType

        Private locationMoveField As NewLocationType

        Private locationCloseOutField As SubOutletTransactionTypeExistingLocationLocationCloseOut

        Private locationAddressCorrectionField As CAAddressType

        Public Property LocationMove() As NewLocationType
            Get
                Return Me.locationMoveField
            End Get
            Set(ByVal value As NewLocationType)
                Me.locationMoveField = value
            End Set
        End Property

        Public Property LocationCloseOut() As SubOutletTransactionTypeExistingLocationLocationCloseOut
            Get
                Return Me.locationCloseOutField
            End Get
            Set(ByVal value As SubOutletTransactionTypeExistingLocationLocationCloseOut)
                Me.locationCloseOutField = value
            End Set
        End Property

        Public Property LocationAddressCorrection() As CAAddressType
            Get
                Return Me.locationAddressCorrectionField
            End Get
            Set(ByVal value As CAAddressType)
                Me.locationAddressCorrectionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SubOutletTransactionTypeExistingLocationLocationCloseOut

        Private closeOutDateField As String

        Private businessSoldField As Boolean

        Public Property CloseOutDate() As String
            Get
                Return Me.closeOutDateField
            End Get
            Set(ByVal value As String)
                Me.closeOutDateField = value
            End Set
        End Property

        Public Property BusinessSold() As Boolean
            Get
                Return Me.businessSoldField
            End Get
            Set(ByVal value As Boolean)
                Me.businessSoldField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SubOutletInformationType
        Inherits SubOutletTransactionType

        Private allocatedTaxAmountField As String

        Private nothingToAllocateField As CheckboxType

        Private nothingToAllocateFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property AllocatedTaxAmount() As String
            Get
                Return Me.allocatedTaxAmountField
            End Get
            Set(ByVal value As String)
                Me.allocatedTaxAmountField = value
            End Set
        End Property

        Public Property NothingToAllocate() As CheckboxType
            Get
                Return Me.nothingToAllocateField
            End Get
            Set(ByVal value As CheckboxType)
                Me.nothingToAllocateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NothingToAllocateSpecified() As Boolean
            Get
                Return Me.nothingToAllocateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nothingToAllocateFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTScheduleCType

        Private subOutletInformationField() As SubOutletInformationType

        Private nothingToReportField As CheckboxType

        Private nothingToReportFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute("SubOutletInformation")> _
        Public Property SubOutletInformation() As SubOutletInformationType()
            Get
                Return Me.subOutletInformationField
            End Get
            Set(ByVal value() As SubOutletInformationType)
                Me.subOutletInformationField = value
            End Set
        End Property

        Public Property NothingToReport() As CheckboxType
            Get
                Return Me.nothingToReportField
            End Get
            Set(ByVal value As CheckboxType)
                Me.nothingToReportField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NothingToReportSpecified() As Boolean
            Get
                Return Me.nothingToReportFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nothingToReportFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class CountyAllocationType

        Private countyField As String

        Private amountField As String

        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(ByVal value As String)
                Me.countyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As String)
                Me.amountField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTScheduleBType

        Private countyAllocationField() As CountyAllocationType

        Private permanentBusinessLocationField As SUTScheduleBTypePermanentBusinessLocation

        Private nothingToReportField As CheckboxType

        Private nothingToReportFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute("CountyAllocation")> _
        Public Property CountyAllocation() As CountyAllocationType()
            Get
                Return Me.countyAllocationField
            End Get
            Set(ByVal value() As CountyAllocationType)
                Me.countyAllocationField = value
            End Set
        End Property

        Public Property PermanentBusinessLocation() As SUTScheduleBTypePermanentBusinessLocation
            Get
                Return Me.permanentBusinessLocationField
            End Get
            Set(ByVal value As SUTScheduleBTypePermanentBusinessLocation)
                Me.permanentBusinessLocationField = value
            End Set
        End Property

        Public Property NothingToReport() As CheckboxType
            Get
                Return Me.nothingToReportField
            End Get
            Set(ByVal value As CheckboxType)
                Me.nothingToReportField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NothingToReportSpecified() As Boolean
            Get
                Return Me.nothingToReportFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nothingToReportFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTScheduleBTypePermanentBusinessLocation

        Private amountField As String

        Private taxAreaCodeField As TaxAreaCodeType

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As String)
                Me.amountField = value
            End Set
        End Property

        Public Property TaxAreaCode() As TaxAreaCodeType
            Get
                Return Me.taxAreaCodeField
            End Get
            Set(ByVal value As TaxAreaCodeType)
                Me.taxAreaCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class STJTaxType

        Private sTJCodeField As String

        Private allocationAmountField As String

        Private adjustmentAmountField As String

        Private sTJTaxDueField As String

        Public Property STJCode() As String
            Get
                Return Me.sTJCodeField
            End Get
            Set(ByVal value As String)
                Me.sTJCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property AllocationAmount() As String
            Get
                Return Me.allocationAmountField
            End Get
            Set(ByVal value As String)
                Me.allocationAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property AdjustmentAmount() As String
            Get
                Return Me.adjustmentAmountField
            End Get
            Set(ByVal value As String)
                Me.adjustmentAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property STJTaxDue() As String
            Get
                Return Me.sTJTaxDueField
            End Get
            Set(ByVal value As String)
                Me.sTJTaxDueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SUTScheduleAType

        Private salesDeliveredOutsideDistrictField As String

        Private sTJTaxField() As STJTaxType

        Private totalSTJTaxDueField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property SalesDeliveredOutsideDistrict() As String
            Get
                Return Me.salesDeliveredOutsideDistrictField
            End Get
            Set(ByVal value As String)
                Me.salesDeliveredOutsideDistrictField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("STJTax")> _
        Public Property STJTax() As STJTaxType()
            Get
                Return Me.sTJTaxField
            End Get
            Set(ByVal value() As STJTaxType)
                Me.sTJTaxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property TotalSTJTaxDue() As String
            Get
                Return Me.totalSTJTaxDueField
            End Get
            Set(ByVal value As String)
                Me.totalSTJTaxDueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class PrepayType

        Private prepayRequirementNumberField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property prepayRequirementNumber() As String
            Get
                Return Me.prepayRequirementNumberField
            End Get
            Set(ByVal value As String)
                Me.prepayRequirementNumberField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class CreditsType

        Private salesTaxPaidOtherStatesField As String

        Private priorPeriodCreditField() As PriorPeriodCreditType

        Private salesTaxPrepaymentField() As PrepayType

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property SalesTaxPaidOtherStates() As String
            Get
                Return Me.salesTaxPaidOtherStatesField
            End Get
            Set(ByVal value As String)
                Me.salesTaxPaidOtherStatesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PriorPeriodCredit")> _
        Public Property PriorPeriodCredit() As PriorPeriodCreditType()
            Get
                Return Me.priorPeriodCreditField
            End Get
            Set(ByVal value() As PriorPeriodCreditType)
                Me.priorPeriodCreditField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SalesTaxPrepayment")> _
        Public Property SalesTaxPrepayment() As PrepayType()
            Get
                Return Me.salesTaxPrepaymentField
            End Get
            Set(ByVal value() As PrepayType)
                Me.salesTaxPrepaymentField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SalesTaxReturnType

        Private grossSalesField As String

        Private salesFixuresEquipmentField As String

        Private purchasesSubjectUseTaxField As String

        Private deductionsExemptionsField As DeductionsExemptionsType

        Private taxBreakDownField As SalesTaxReturnTypeTaxBreakDown

        Private excessTaxReimbursementField As String

        Private reportedTotalTaxDueField As String

        Private creditsField As CreditsType

        Private penaltyField As Decimal

        Private penaltyFieldSpecified As Boolean

        Private interestField As Decimal

        Private interestFieldSpecified As Boolean

        Private returnTypeField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property GrossSales() As String
            Get
                Return Me.grossSalesField
            End Get
            Set(ByVal value As String)
                Me.grossSalesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property SalesFixuresEquipment() As String
            Get
                Return Me.salesFixuresEquipmentField
            End Get
            Set(ByVal value As String)
                Me.salesFixuresEquipmentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property PurchasesSubjectUseTax() As String
            Get
                Return Me.purchasesSubjectUseTaxField
            End Get
            Set(ByVal value As String)
                Me.purchasesSubjectUseTaxField = value
            End Set
        End Property

        Public Property DeductionsExemptions() As DeductionsExemptionsType
            Get
                Return Me.deductionsExemptionsField
            End Get
            Set(ByVal value As DeductionsExemptionsType)
                Me.deductionsExemptionsField = value
            End Set
        End Property

        Public Property TaxBreakDown() As SalesTaxReturnTypeTaxBreakDown
            Get
                Return Me.taxBreakDownField
            End Get
            Set(ByVal value As SalesTaxReturnTypeTaxBreakDown)
                Me.taxBreakDownField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property ExcessTaxReimbursement() As String
            Get
                Return Me.excessTaxReimbursementField
            End Get
            Set(ByVal value As String)
                Me.excessTaxReimbursementField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property ReportedTotalTaxDue() As String
            Get
                Return Me.reportedTotalTaxDueField
            End Get
            Set(ByVal value As String)
                Me.reportedTotalTaxDueField = value
            End Set
        End Property

        Public Property Credits() As CreditsType
            Get
                Return Me.creditsField
            End Get
            Set(ByVal value As CreditsType)
                Me.creditsField = value
            End Set
        End Property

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

        Public Property Interest() As Decimal
            Get
                Return Me.interestField
            End Get
            Set(ByVal value As Decimal)
                Me.interestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property InterestSpecified() As Boolean
            Get
                Return Me.interestFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.interestFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property returnType() As String
            Get
                Return Me.returnTypeField
            End Get
            Set(ByVal value As String)
                Me.returnTypeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class SalesTaxReturnTypeTaxBreakDown

        Private stateTaxField As String

        Private countyTaxField As String

        Private localTaxField As String

        Private adjustmentToLocalTaxMeasureField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property StateTax() As String
            Get
                Return Me.stateTaxField
            End Get
            Set(ByVal value As String)
                Me.stateTaxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property CountyTax() As String
            Get
                Return Me.countyTaxField
            End Get
            Set(ByVal value As String)
                Me.countyTaxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property LocalTax() As String
            Get
                Return Me.localTaxField
            End Get
            Set(ByVal value As String)
                Me.localTaxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property AdjustmentToLocalTaxMeasure() As String
            Get
                Return Me.adjustmentToLocalTaxMeasureField
            End Get
            Set(ByVal value As String)
                Me.adjustmentToLocalTaxMeasureField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class ContactType

        Private nameField As String

        Private titleField As String

        Private departmentField As String

        Private phoneField As String

        Private faxField As String

        Private emailField As String

        Private typeOfContactField As TypeOfContact

        Private typeOfContactFieldSpecified As Boolean

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property

        Public Property Department() As String
            Get
                Return Me.departmentField
            End Get
            Set(ByVal value As String)
                Me.departmentField = value
            End Set
        End Property

        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(ByVal value As String)
                Me.phoneField = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(ByVal value As String)
                Me.faxField = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(ByVal value As String)
                Me.emailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property typeOfContact() As TypeOfContact
            Get
                Return Me.typeOfContactField
            End Get
            Set(ByVal value As TypeOfContact)
                Me.typeOfContactField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property typeOfContactSpecified() As Boolean
            Get
                Return Me.typeOfContactFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeOfContactFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class PreparerFirmType

        Private businessNameField As String

        Private addressField As CAAddressType

        Public Property BusinessName() As String
            Get
                Return Me.businessNameField
            End Get
            Set(ByVal value As String)
                Me.businessNameField = value
            End Set
        End Property

        Public Property Address() As CAAddressType
            Get
                Return Me.addressField
            End Get
            Set(ByVal value As CAAddressType)
                Me.addressField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4918"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.boe.ca.gov/ws/001")> _
    Public Class PreparerInformationType

        Private nameField As String

        Private titleField As String

        Private preparerIDField As String

        Private phoneField As String

        Private faxField As String

        Private emailAddressField As String

        Private datePreparedField As String

        Private preparerFirmField As PreparerFirmType

        Private typeOfPreparerField As TypeOfPreparer

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property

        Public Property PreparerID() As String
            Get
                Return Me.preparerIDField
            End Get
            Set(ByVal value As String)
                Me.preparerIDField = value
            End Set
        End Property

        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(ByVal value As String)
                Me.phoneField = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(ByVal value As String)
                Me.faxField = value
            End Set
        End Property

        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set(ByVal value As String)
                Me.emailAddressField = value
            End Set
        End Property

        Public Property DatePrepared() As String
            Get
                Return Me.datePreparedField
            End Get
            Set(ByVal value As String)
                Me.datePreparedField = value
            End Set
        End Property

        Public Property PreparerFirm() As PreparerFirmType
            Get
                Return Me.preparerFirmField
            End Get
            Set(ByVal value As PreparerFirmType)
                Me.preparerFirmField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property typeOfPreparer() As TypeOfPreparer
            Get
                Return Me.typeOfPreparerField
            End Get
            Set(ByVal value As TypeOfPreparer)
                Me.typeOfPreparerField = value
            End Set
        End Property
    End Class
End Namespace
