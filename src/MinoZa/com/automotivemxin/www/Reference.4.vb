' Defines the XML contracts and asynchronous completion arguments for a vehicle-data web service
' client. The request types form one inheritance chain: MXINAuthentication, then MXINBase, then
' ApprovedProgramCheckInput. Because of that chain, the credentials and vehicle identifiers are
' part of every request object. VehicleDataOutput gathers optional result sections, and several of
' them pair an item array with a separate count. XmlSerializer maps each public read/write
' property to an element of the same name in the service namespace, so these names are part of the
' wire format. The three CompletedEventArgs classes hold an asynchronous call's results array and
' expose only its first element through Result, after first rethrowing any recorded error or
' cancellation.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.automotivemxin.www

    ''' <summary>
    ''' One entry of the high-risk list held in HighRisk.HighRiskItems. Every contract class here
    ''' carries the same attribute block. XmlType puts the type in the service namespace, so
    ''' XmlSerializer reads and writes its elements there. Serializable allows field-based runtime
    ''' serialization. DebuggerStepThrough makes the debugger step over the plain accessors.
    ''' DesignerCategory("code") makes the designer open the class as code rather than as a
    ''' component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class HighRiskDataItem

        ''' <summary>
        ''' Date is a value type. If the response leaves out this element, the field stays at
        ''' Date.MinValue instead of Nothing. XmlSerializer also always writes it back out, so an
        ''' absent date and the minimum date look the same to callers.
        ''' </summary>
        Private dateOfTransactionField As Date

        Private dateOfInterestField As Date

        ''' <summary>
        ''' An omitted element leaves 0 here. Nothing in this class gives the unit or the allowed
        ''' range, so any value the service sends is kept as it is.
        ''' </summary>
        Private registrationPeriodField As Integer

        ''' <summary>
        ''' String fields stay Nothing when their element is absent. XmlSerializer leaves out a
        ''' Nothing string when writing, but it writes an empty element for an empty string.
        ''' </summary>
        Private highRiskTypeField As String

        Private extraInfoField As String

        Private companyNameField As String

        Private contactNumberField As String

        Private contactReferenceField As String

        ''' <summary>
        ''' Each property name is also the XML element name. Renaming DateOfTransaction would make
        ''' XmlSerializer look for a different element, and the value would silently stay at its
        ''' default unless an XmlElement attribute restores the old name.
        ''' </summary>
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property

        Public Property DateOfInterest() As Date
            Get
                Return Me.dateOfInterestField
            End Get
            Set
                Me.dateOfInterestField = value
            End Set
        End Property

        Public Property RegistrationPeriod() As Integer
            Get
                Return Me.registrationPeriodField
            End Get
            Set
                Me.registrationPeriodField = value
            End Set
        End Property

        Public Property HighRiskType() As String
            Get
                Return Me.highRiskTypeField
            End Get
            Set
                Me.highRiskTypeField = value
            End Set
        End Property

        Public Property ExtraInfo() As String
            Get
                Return Me.extraInfoField
            End Get
            Set
                Me.extraInfoField = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property

        Public Property ContactNumber() As String
            Get
                Return Me.contactNumberField
            End Get
            Set
                Me.contactNumberField = value
            End Set
        End Property

        Public Property ContactReference() As String
            Get
                Return Me.contactReferenceField
            End Get
            Set
                Me.contactReferenceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps the high-risk entries with a count. The array property has no XmlArrayItem attribute,
    ''' so it is serialized as a HighRiskItems element holding one HighRiskDataItem child per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class HighRisk

        ''' <summary>
        ''' A missing HighRiskItems element leaves this array as Nothing, while an empty one gives a
        ''' zero-length array, so callers must check for both. Nothing here keeps the array length
        ''' and HighRiskCount in step. A response with HighRiskCount = 2 but only one child element
        ''' keeps exactly those two values.
        ''' </summary>
        Private highRiskItemsField() As HighRiskDataItem

        ''' <summary>
        ''' This count is read from its own element and is not computed from the array. If the
        ''' element is missing, it stays 0 even when items are present.
        ''' </summary>
        Private highRiskCountField As Integer

        Public Property HighRiskItems() As HighRiskDataItem()
            Get
                Return Me.highRiskItemsField
            End Get
            Set
                Me.highRiskItemsField = value
            End Set
        End Property

        Public Property HighRiskCount() As Integer
            Get
                Return Me.highRiskCountField
            End Get
            Set
                Me.highRiskCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A single stolen-vehicle record, not an array. VehicleDataOutput.StolenVehicleDetails can
    ''' therefore hold at most one such record, or Nothing when the section is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class StolenVehicle

        Private contactNumberField As String

        Private forceField As String

        Private statusField As String

        ''' <summary>
        ''' The element name follows the property spelling Creationdate exactly, lower-case d
        ''' included. Changing the case changes which element is matched.
        ''' </summary>
        Private creationdateField As Date

        Private dateOfTransactionField As Date

        Public Property ContactNumber() As String
            Get
                Return Me.contactNumberField
            End Get
            Set
                Me.contactNumberField = value
            End Set
        End Property

        Public Property Force() As String
            Get
                Return Me.forceField
            End Get
            Set
                Me.forceField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property Creationdate() As Date
            Get
                Return Me.creationdateField
            End Get
            Set
                Me.creationdateField = value
            End Set
        End Property

        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One condition entry inside ConditionDetails.ConditionDetailsItems. It mixes numeric codes
    ''' held as UShort with free-text strings and several dates, and each date defaults to
    ''' Date.MinValue when its element is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class ConditionDetailsItem

        Private dateRemovedField As Date

        ''' <summary>
        ''' UShort maps to xs:unsignedShort, so only values from 0 to 65535 fit. A negative or
        ''' larger value in the response makes deserialization fail rather than wrap around.
        ''' </summary>
        Private theftIndicatorField As UShort

        Private insurerBranchField As String

        Private insurerCodeField As String

        Private modelField As String

        Private makeField As String

        ''' <summary>
        ''' Held as UShort like TheftIndicator, with the same 0 to 65535 range and the same failure
        ''' on out-of-range input. No mapping from the number to a meaning exists in this code.
        ''' </summary>
        Private lossTypeField As UShort

        Private claimNumberField As String

        Private contactNumberField As String

        Private insurerNameField As String

        ''' <summary>
        ''' The upper-case name MIAFTRENTRYDATE is also the element name. Keep it as it stands,
        ''' because XmlSerializer matches element names case-sensitively.
        ''' </summary>
        Private mIAFTRENTRYDATEField As Date

        ''' <summary>
        ''' This string sits beside the numeric TheftIndicator, and nothing here derives one from
        ''' the other. Both are filled independently from the response and can disagree.
        ''' </summary>
        Private theftIndicatorLiteralField As String

        Private statusField As String

        Private lossDateField As Date

        Private dateOfTransactionField As Date

        Public Property DateRemoved() As Date
            Get
                Return Me.dateRemovedField
            End Get
            Set
                Me.dateRemovedField = value
            End Set
        End Property

        Public Property TheftIndicator() As UShort
            Get
                Return Me.theftIndicatorField
            End Get
            Set
                Me.theftIndicatorField = value
            End Set
        End Property

        Public Property InsurerBranch() As String
            Get
                Return Me.insurerBranchField
            End Get
            Set
                Me.insurerBranchField = value
            End Set
        End Property

        Public Property InsurerCode() As String
            Get
                Return Me.insurerCodeField
            End Get
            Set
                Me.insurerCodeField = value
            End Set
        End Property

        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property

        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property

        Public Property LossType() As UShort
            Get
                Return Me.lossTypeField
            End Get
            Set
                Me.lossTypeField = value
            End Set
        End Property

        Public Property ClaimNumber() As String
            Get
                Return Me.claimNumberField
            End Get
            Set
                Me.claimNumberField = value
            End Set
        End Property

        Public Property ContactNumber() As String
            Get
                Return Me.contactNumberField
            End Get
            Set
                Me.contactNumberField = value
            End Set
        End Property

        Public Property InsurerName() As String
            Get
                Return Me.insurerNameField
            End Get
            Set
                Me.insurerNameField = value
            End Set
        End Property

        Public Property MIAFTRENTRYDATE() As Date
            Get
                Return Me.mIAFTRENTRYDATEField
            End Get
            Set
                Me.mIAFTRENTRYDATEField = value
            End Set
        End Property

        Public Property TheftIndicatorLiteral() As String
            Get
                Return Me.theftIndicatorLiteralField
            End Get
            Set
                Me.theftIndicatorLiteralField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property LossDate() As Date
            Get
                Return Me.lossDateField
            End Get
            Set
                Me.lossDateField = value
            End Set
        End Property

        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps the condition entries with a count. The array is written as a ConditionDetailsItems
    ''' element with ConditionDetailsItem children. As with HighRisk, the count is read
    ''' independently of the array length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class ConditionDetails

        Private conditionDetailsItemsField() As ConditionDetailsItem

        ''' <summary>
        ''' Defaults to 0 when omitted. Callers that loop over the items should use the array's own
        ''' length and check it for Nothing first.
        ''' </summary>
        Private conditionDetailsItemsCountField As Integer

        Public Property ConditionDetailsItems() As ConditionDetailsItem()
            Get
                Return Me.conditionDetailsItemsField
            End Get
            Set
                Me.conditionDetailsItemsField = value
            End Set
        End Property

        Public Property ConditionDetailsItemsCount() As Integer
            Get
                Return Me.conditionDetailsItemsCountField
            End Get
            Set
                Me.conditionDetailsItemsCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds plate-change entries with a count, in the same array-and-count shape as the other list
    ''' wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class PlateChanges

        Private plateChanges1Field() As PlateChangeItem

        Private plateChangeCountField As Integer

        ''' <summary>
        ''' The XmlArray attribute fixes the wrapper element name as PlateChanges, while the
        ''' property keeps the suffix 1. Without the attribute, the element would be named
        ''' PlateChanges1. XmlSerializer ignores unknown elements, so the incoming entries would be
        ''' dropped without an error.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("PlateChanges")>  _
        Public Property PlateChanges1() As PlateChangeItem()
            Get
                Return Me.plateChanges1Field
            End Get
            Set
                Me.plateChanges1Field = value
            End Set
        End Property

        Public Property PlateChangeCount() As Integer
            Get
                Return Me.plateChangeCountField
            End Get
            Set
                Me.plateChangeCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps finance entries with a count. FinanceDataRecords is written as a wrapper element of
    ''' that name holding FinanceDataItem children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class FinanceRecord

        Private financeDataRecordsField() As FinanceDataItem

        ''' <summary>
        ''' Independent of the array length, and 0 when the element is missing.
        ''' </summary>
        Private financeDataRecordCountField As Integer

        Public Property FinanceDataRecords() As FinanceDataItem()
            Get
                Return Me.financeDataRecordsField
            End Get
            Set
                Me.financeDataRecordsField = value
            End Set
        End Property

        Public Property FinanceDataRecordCount() As Integer
            Get
                Return Me.financeDataRecordCountField
            End Get
            Set
                Me.financeDataRecordCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The top-level response for vehicle data. Every property except VehicleStatus holds a section
    ''' object. Any section the response leaves out stays Nothing, so each one needs a null check
    ''' before use. Setting a section to Nothing makes XmlSerializer leave its element out when
    ''' writing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class VehicleDataOutput

        ''' <summary>
        ''' Each section's element name comes from the property name, not the type name. For
        ''' example, this field's element is VehicleRegistration, and the Finance property produces
        ''' a Finance element even though its type is FinanceRecord.
        ''' </summary>
        Private vehicleRegistrationField As VehicleRegistration

        Private financeField As FinanceRecord

        Private plateChangeDetailsField As PlateChanges

        Private conditionDataField As ConditionDetails

        Private mileageDetailsField As Mileage

        Private stolenVehicleDetailsField As StolenVehicle

        Private highRiskRecordDetailsField As HighRisk

        Private keeperChangesDetailsField As KeeperChanges

        Private colourChangesDetailsField As ColourChanges

        Private glassTradeValuationDetailsField As GlassTradeValuation

        Private previousSearchesDetailsField As PreviousSearches

        Private dVLASMMTDetailsField As DVLASMMT

        Private capTradeValuationDetailsField As CapTradeValuation

        Private vehicleRegCertDataField As VehicleRegCerts

        Private vehicleIDCheckDataField As VehicleIDCheck

        Private mCIAMotorcycleDataField As MCIAMotorcycle

        Private vehicleExiseDutyDataField As VehicleExiseDuty

        Private additionalSmmtDataField As AdditionalSmmt

        Private performanceAndConsumptionDataField As PerformanceAndConsumption

        Private engineAndTechnicalDataField As EngineAndTechnical

        Private weightAndDimensionDataField As WeightAndDimension

        Private messageDetailsField As MessageList

        Private outputDocumentsField As DocumentList

        ''' <summary>
        ''' VehicleStatus is a plain string on the output. ApprovedProgramCheckInput has a Boolean
        ''' property with the same name, so the two are not interchangeable. The structured details
        ''' come separately in VehicleStatusDetail.
        ''' </summary>
        Private vehicleStatusField As String

        Private vehicleStatusDetailField As VehicleStatusDetail

        Private tVIField As TVI

        ''' <summary>
        ''' The property is named CapCodeMultiMatch, so that is the element read from the response,
        ''' even though its type is Cap.
        ''' </summary>
        Private capCodeMultiMatchField As Cap

        Private kCodesField As KCodes

        Private boschCodesField As BoschCodes

        Private engineCodesField As EngineCodes

        ''' <summary>
        ''' The same PersistedData type is a property of ApprovedProgramCheckInput. A value read
        ''' here can therefore be assigned to that request directly, without conversion.
        ''' </summary>
        Private persistedDataField As PersistedData

        Private blackBookPlusField As BlackBookPlusRecord

        Private motVedStatusField As MotVedStatus

        Public Property VehicleRegistration() As VehicleRegistration
            Get
                Return Me.vehicleRegistrationField
            End Get
            Set
                Me.vehicleRegistrationField = value
            End Set
        End Property

        Public Property Finance() As FinanceRecord
            Get
                Return Me.financeField
            End Get
            Set
                Me.financeField = value
            End Set
        End Property

        Public Property PlateChangeDetails() As PlateChanges
            Get
                Return Me.plateChangeDetailsField
            End Get
            Set
                Me.plateChangeDetailsField = value
            End Set
        End Property

        Public Property ConditionData() As ConditionDetails
            Get
                Return Me.conditionDataField
            End Get
            Set
                Me.conditionDataField = value
            End Set
        End Property

        Public Property MileageDetails() As Mileage
            Get
                Return Me.mileageDetailsField
            End Get
            Set
                Me.mileageDetailsField = value
            End Set
        End Property

        Public Property StolenVehicleDetails() As StolenVehicle
            Get
                Return Me.stolenVehicleDetailsField
            End Get
            Set
                Me.stolenVehicleDetailsField = value
            End Set
        End Property

        Public Property HighRiskRecordDetails() As HighRisk
            Get
                Return Me.highRiskRecordDetailsField
            End Get
            Set
                Me.highRiskRecordDetailsField = value
            End Set
        End Property

        Public Property KeeperChangesDetails() As KeeperChanges
            Get
                Return Me.keeperChangesDetailsField
            End Get
            Set
                Me.keeperChangesDetailsField = value
            End Set
        End Property

        Public Property ColourChangesDetails() As ColourChanges
            Get
                Return Me.colourChangesDetailsField
            End Get
            Set
                Me.colourChangesDetailsField = value
            End Set
        End Property

        Public Property GlassTradeValuationDetails() As GlassTradeValuation
            Get
                Return Me.glassTradeValuationDetailsField
            End Get
            Set
                Me.glassTradeValuationDetailsField = value
            End Set
        End Property

        Public Property PreviousSearchesDetails() As PreviousSearches
            Get
                Return Me.previousSearchesDetailsField
            End Get
            Set
                Me.previousSearchesDetailsField = value
            End Set
        End Property

        Public Property DVLASMMTDetails() As DVLASMMT
            Get
                Return Me.dVLASMMTDetailsField
            End Get
            Set
                Me.dVLASMMTDetailsField = value
            End Set
        End Property

        Public Property CapTradeValuationDetails() As CapTradeValuation
            Get
                Return Me.capTradeValuationDetailsField
            End Get
            Set
                Me.capTradeValuationDetailsField = value
            End Set
        End Property

        Public Property VehicleRegCertData() As VehicleRegCerts
            Get
                Return Me.vehicleRegCertDataField
            End Get
            Set
                Me.vehicleRegCertDataField = value
            End Set
        End Property

        Public Property VehicleIDCheckData() As VehicleIDCheck
            Get
                Return Me.vehicleIDCheckDataField
            End Get
            Set
                Me.vehicleIDCheckDataField = value
            End Set
        End Property

        Public Property MCIAMotorcycleData() As MCIAMotorcycle
            Get
                Return Me.mCIAMotorcycleDataField
            End Get
            Set
                Me.mCIAMotorcycleDataField = value
            End Set
        End Property

        Public Property VehicleExiseDutyData() As VehicleExiseDuty
            Get
                Return Me.vehicleExiseDutyDataField
            End Get
            Set
                Me.vehicleExiseDutyDataField = value
            End Set
        End Property

        Public Property AdditionalSmmtData() As AdditionalSmmt
            Get
                Return Me.additionalSmmtDataField
            End Get
            Set
                Me.additionalSmmtDataField = value
            End Set
        End Property

        Public Property PerformanceAndConsumptionData() As PerformanceAndConsumption
            Get
                Return Me.performanceAndConsumptionDataField
            End Get
            Set
                Me.performanceAndConsumptionDataField = value
            End Set
        End Property

        Public Property EngineAndTechnicalData() As EngineAndTechnical
            Get
                Return Me.engineAndTechnicalDataField
            End Get
            Set
                Me.engineAndTechnicalDataField = value
            End Set
        End Property

        Public Property WeightAndDimensionData() As WeightAndDimension
            Get
                Return Me.weightAndDimensionDataField
            End Get
            Set
                Me.weightAndDimensionDataField = value
            End Set
        End Property

        Public Property MessageDetails() As MessageList
            Get
                Return Me.messageDetailsField
            End Get
            Set
                Me.messageDetailsField = value
            End Set
        End Property

        Public Property OutputDocuments() As DocumentList
            Get
                Return Me.outputDocumentsField
            End Get
            Set
                Me.outputDocumentsField = value
            End Set
        End Property

        Public Property VehicleStatus() As String
            Get
                Return Me.vehicleStatusField
            End Get
            Set
                Me.vehicleStatusField = value
            End Set
        End Property

        Public Property VehicleStatusDetail() As VehicleStatusDetail
            Get
                Return Me.vehicleStatusDetailField
            End Get
            Set
                Me.vehicleStatusDetailField = value
            End Set
        End Property

        Public Property TVI() As TVI
            Get
                Return Me.tVIField
            End Get
            Set
                Me.tVIField = value
            End Set
        End Property

        Public Property CapCodeMultiMatch() As Cap
            Get
                Return Me.capCodeMultiMatchField
            End Get
            Set
                Me.capCodeMultiMatchField = value
            End Set
        End Property

        Public Property KCodes() As KCodes
            Get
                Return Me.kCodesField
            End Get
            Set
                Me.kCodesField = value
            End Set
        End Property

        Public Property BoschCodes() As BoschCodes
            Get
                Return Me.boschCodesField
            End Get
            Set
                Me.boschCodesField = value
            End Set
        End Property

        Public Property EngineCodes() As EngineCodes
            Get
                Return Me.engineCodesField
            End Get
            Set
                Me.engineCodesField = value
            End Set
        End Property

        Public Property PersistedData() As PersistedData
            Get
                Return Me.persistedDataField
            End Get
            Set
                Me.persistedDataField = value
            End Set
        End Property

        Public Property BlackBookPlus() As BlackBookPlusRecord
            Get
                Return Me.blackBookPlusField
            End Get
            Set
                Me.blackBookPlusField = value
            End Set
        End Property

        Public Property MotVedStatus() As MotVedStatus
            Get
                Return Me.motVedStatusField
            End Get
            Set
                Me.motVedStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of the request chain, holding the account fields shared by every request type. The
    ''' XmlInclude attributes name its subclasses. When a member is declared as MXINAuthentication
    ''' but holds a derived instance, XmlSerializer can then write it with an xsi:type marker.
    ''' Without them, serializing such an instance through the base-typed member throws
    ''' InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MXINBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApprovedProgramCheckInput)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VehicleDataInput))>  _
    Public Class MXINAuthentication

        ''' <summary>
        ''' A Boolean with no Specified companion is always serialized, so leaving it unset sends
        ''' false rather than leaving the element out.
        ''' </summary>
        Private isLiveField As Boolean

        ''' <summary>
        ''' Username and Password are plain strings. Each is written only when it is not Nothing, so
        ''' an unset value leaves its element out of the request.
        ''' </summary>
        Private usernameField As String

        Private passwordField As String

        Public Property IsLive() As Boolean
            Get
                Return Me.isLiveField
            End Get
            Set
                Me.isLiveField = value
            End Set
        End Property

        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extends the credentials with the vehicle identifiers and a set of Boolean option flags. Its
    ''' own XmlInclude list covers its subclasses for the same reason as the base class, for members
    ''' declared as MXINBase. When XmlSerializer writes a derived instance, the base-class elements
    ''' come before the derived ones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApprovedProgramCheckInput)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VehicleDataInput))>  _
    Public Class MXINBase
        Inherits MXINAuthentication

        ''' <summary>
        ''' VRM and VIN are both optional strings at this level, and nothing here requires either
        ''' one. A Nothing value leaves the element out, while an empty string sends an empty
        ''' element.
        ''' </summary>
        Private vRMField As String

        Private vINField As String

        ''' <summary>
        ''' An Integer, so it is always sent, and 0 goes out when no mileage has been set.
        ''' </summary>
        Private currentMileageField As Integer

        ''' <summary>
        ''' None of these Boolean flags has a Specified companion. Every one of them is therefore
        ''' always written, and a flag never set goes out as false rather than being omitted.
        ''' </summary>
        Private capVehicleValuesField As Boolean

        Private capLiveVehicleValuesField As Boolean

        Private glassVehicleValuesField As Boolean

        Private capCodeField As Boolean

        Private glassModelIDField As Boolean

        Private glassQualifierField As Boolean

        Private capIDField As Boolean

        Private mCIDataField As Boolean

        Private dVLASMMTDescriptionField As Boolean

        Private vEDField As Boolean

        Private mileageCheckRequiredField As Boolean

        Private blackBookPlusValuesField As Boolean

        Public Property VRM() As String
            Get
                Return Me.vRMField
            End Get
            Set
                Me.vRMField = value
            End Set
        End Property

        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                Me.vINField = value
            End Set
        End Property

        Public Property CurrentMileage() As Integer
            Get
                Return Me.currentMileageField
            End Get
            Set
                Me.currentMileageField = value
            End Set
        End Property

        Public Property CapVehicleValues() As Boolean
            Get
                Return Me.capVehicleValuesField
            End Get
            Set
                Me.capVehicleValuesField = value
            End Set
        End Property

        Public Property CapLiveVehicleValues() As Boolean
            Get
                Return Me.capLiveVehicleValuesField
            End Get
            Set
                Me.capLiveVehicleValuesField = value
            End Set
        End Property

        Public Property GlassVehicleValues() As Boolean
            Get
                Return Me.glassVehicleValuesField
            End Get
            Set
                Me.glassVehicleValuesField = value
            End Set
        End Property

        Public Property CapCode() As Boolean
            Get
                Return Me.capCodeField
            End Get
            Set
                Me.capCodeField = value
            End Set
        End Property

        Public Property GlassModelID() As Boolean
            Get
                Return Me.glassModelIDField
            End Get
            Set
                Me.glassModelIDField = value
            End Set
        End Property

        Public Property GlassQualifier() As Boolean
            Get
                Return Me.glassQualifierField
            End Get
            Set
                Me.glassQualifierField = value
            End Set
        End Property

        Public Property CapID() As Boolean
            Get
                Return Me.capIDField
            End Get
            Set
                Me.capIDField = value
            End Set
        End Property

        Public Property MCIData() As Boolean
            Get
                Return Me.mCIDataField
            End Get
            Set
                Me.mCIDataField = value
            End Set
        End Property

        Public Property DVLASMMTDescription() As Boolean
            Get
                Return Me.dVLASMMTDescriptionField
            End Get
            Set
                Me.dVLASMMTDescriptionField = value
            End Set
        End Property

        Public Property VED() As Boolean
            Get
                Return Me.vEDField
            End Get
            Set
                Me.vEDField = value
            End Set
        End Property

        Public Property MileageCheckRequired() As Boolean
            Get
                Return Me.mileageCheckRequiredField
            End Get
            Set
                Me.mileageCheckRequiredField = value
            End Set
        End Property

        Public Property BlackBookPlusValues() As Boolean
            Get
                Return Me.blackBookPlusValuesField
            End Get
            Set
                Me.blackBookPlusValuesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The most specific request type. It inherits the credentials, identifiers and flags, and adds
    ''' program, contact and document settings. The base-class elements are written before the ones
    ''' declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class ApprovedProgramCheckInput
        Inherits MXINBase

        Private approvedProgramCodeField As String

        Private tradeCertCodeField As String

        Private emailAddressField As String

        Private indemnityLevelField As String

        Private indemnityTermField As String

        ''' <summary>
        ''' Documents is a string and InlineDocuments is a separate Boolean. Nothing here ties the
        ''' two together, so each is sent as set.
        ''' </summary>
        Private documentsField As String

        Private inlineDocumentsField As Boolean

        ''' <summary>
        ''' Boolean here but String on VehicleDataOutput. The same name means a different type on
        ''' the request and response sides.
        ''' </summary>
        Private vehicleStatusField As Boolean

        Private vehicleStatusDetailField As Boolean

        ''' <summary>
        ''' Uses the same PersistedData type as VehicleDataOutput.PersistedData. When it is Nothing,
        ''' the element is left out.
        ''' </summary>
        Private persistedDataField As PersistedData

        ''' <summary>
        ''' The only flag in the request chain that can be omitted entirely, because its sending is
        ''' governed by MotVedStatusSpecified.
        ''' </summary>
        Private motVedStatusField As Boolean

        Private motVedStatusFieldSpecified As Boolean

        Public Property ApprovedProgramCode() As String
            Get
                Return Me.approvedProgramCodeField
            End Get
            Set
                Me.approvedProgramCodeField = value
            End Set
        End Property

        Public Property TradeCertCode() As String
            Get
                Return Me.tradeCertCodeField
            End Get
            Set
                Me.tradeCertCodeField = value
            End Set
        End Property

        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property

        Public Property IndemnityLevel() As String
            Get
                Return Me.indemnityLevelField
            End Get
            Set
                Me.indemnityLevelField = value
            End Set
        End Property

        Public Property IndemnityTerm() As String
            Get
                Return Me.indemnityTermField
            End Get
            Set
                Me.indemnityTermField = value
            End Set
        End Property

        Public Property Documents() As String
            Get
                Return Me.documentsField
            End Get
            Set
                Me.documentsField = value
            End Set
        End Property

        Public Property InlineDocuments() As Boolean
            Get
                Return Me.inlineDocumentsField
            End Get
            Set
                Me.inlineDocumentsField = value
            End Set
        End Property

        Public Property VehicleStatus() As Boolean
            Get
                Return Me.vehicleStatusField
            End Get
            Set
                Me.vehicleStatusField = value
            End Set
        End Property

        Public Property VehicleStatusDetail() As Boolean
            Get
                Return Me.vehicleStatusDetailField
            End Get
            Set
                Me.vehicleStatusDetailField = value
            End Set
        End Property

        Public Property PersistedData() As PersistedData
            Get
                Return Me.persistedDataField
            End Get
            Set
                Me.persistedDataField = value
            End Set
        End Property

        Public Property MotVedStatus() As Boolean
            Get
                Return Me.motVedStatusField
            End Get
            Set
                Me.motVedStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer's Specified pattern: when this is False, MotVedStatus is not written at
        ''' all. For example, MotVedStatus = True with MotVedStatusSpecified = False sends nothing,
        ''' so both must be True to send true. XmlIgnore keeps the flag itself off the wire. On
        ''' deserialization, XmlSerializer sets it to True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MotVedStatusSpecified() As Boolean
            Get
                Return Me.motVedStatusFieldSpecified
            End Get
            Set
                Me.motVedStatusFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an asynchronous GetVehicleData call. The constructor is Friend, so
    ''' only code in the same assembly creates these objects and fills their results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVehicleDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The raw results array from the call. Result reads only index 0, and any further entries
        ''' are ignored.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores Error, Cancelled and UserState.
            ' RaiseExceptionIfNecessary checks exactly those, so they must be passed before Result
            ' is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As VehicleDataOutput
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. Result therefore never returns
                ' a value from a failed or cancelled call. Handlers that want no exception should
                ' check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' CType from Object returns Nothing when the first element is Nothing. It throws
                ' InvalidCastException for any other type, and an empty results array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),VehicleDataOutput)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an asynchronous GetClientParameters call. Its Result is typed
    ''' ApprovedProgramCheckOutput.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetClientParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ApprovedProgramCheckOutput
            Get
                ' Same guard as the other completion types: a recorded error or cancellation is
                ' rethrown before the results array is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the first element is Nothing, and throws InvalidCastException
                ' if that element is some other type.
                Return CType(Me.results(0),ApprovedProgramCheckOutput)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an asynchronous ApprovedProgramCheck call. Its Result is typed
    ''' VehicleDataOutput, the same as GetVehicleDataCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ApprovedProgramCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As VehicleDataOutput
            Get
                ' Rethrows a stored error or cancellation before any result is read, exactly as
                ' the two classes above do.
                Me.RaiseExceptionIfNecessary
                ' The first element must be a VehicleDataOutput or Nothing, otherwise the cast
                ' throws InvalidCastException.
                Return CType(Me.results(0),VehicleDataOutput)
            End Get
        End Property
    End Class

End Namespace
