' Defines the XML-serializable data shapes of a valuation web service's responses, plus the
' event-argument classes that return results from its asynchronous GetVersion and GetValuation
' calls. Each data class is a plain set of fields exposed through pass-through properties.
' XmlSerializer maps every property to an element in the namespace given on its class, and nesting
' builds the tree: ResponseType holds StatisticsType and a Success or Failure item, and both of
' those hold ETGStatus records. Optional value-type elements are paired with an XmlIgnore'd
' Specified flag, which the serializer reads before writing and sets after reading. The two
' completed-event classes keep an untyped results array and cast slots 0 and 1 back to typed
' objects, first throwing if the call failed or was cancelled.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.valuation
    
    ''' <summary>
    ''' Holds one vehicle valuation: the echoed inputs (vehicle code, dates, mileage, indicators),
    ''' intermediate amounts, item lists and totals. No member validates or computes anything. Every
    ''' value is stored exactly as set or as deserialized, so any link between amounts, such as a
    ''' total versus its parts, is whatever the sender put there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class ValuationType
        
        ''' <summary>
        ''' Reference-type fields start as Nothing. XmlSerializer leaves out an element whose
        ''' property is Nothing, so unset strings and objects simply do not appear in written XML
        ''' and stay Nothing after reading XML that lacks them.
        ''' </summary>
        Private eTGdataVersionField As String
        
        Private eTGkernelVersionField As String
        
        ''' <summary>
        ''' This Long has no Specified partner, so it is always written, as 0 if never set. It also
        ''' stays 0 after reading XML without the element, so absence and a real zero look the same
        ''' to callers.
        ''' </summary>
        Private nationalVehicleCodeField As Long
        
        Private registrationDateField As ETGdateType
        
        Private valuationDateField As ETGdateType
        
        ''' <summary>
        ''' The value is kept as text because the schema type positiveInteger is unbounded and
        ''' XmlSerializer maps it to String rather than to a fixed-size integer. Callers parse it
        ''' themselves; for example, "125000" becomes 125000 through Long.Parse.
        ''' </summary>
        Private mileageField As String
        
        ''' <summary>
        ''' This value is only written when lPGIndicatorFieldSpecified is True. Setting LPGIndicator
        ''' to True while leaving the flag False produces no element at all.
        ''' </summary>
        Private lPGIndicatorField As Boolean
        
        Private lPGIndicatorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Byte, so it can only hold 0 to 255. It is paired with its own Specified
        ''' flag, so 0 is only sent when that flag is set.
        ''' </summary>
        Private lowMileageIndicatorField As Byte
        
        Private lowMileageIndicatorFieldSpecified As Boolean
        
        ''' <summary>
        ''' The enum defaults to its first member when unset. Only the Specified flag shows whether
        ''' a calculation mode was really sent or received.
        ''' </summary>
        Private calculationModeField As ETGcalculationModeType
        
        Private calculationModeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The six ValuationAmountType fields are held independently. Nothing here derives the
        ''' age-adjusted or age-and-mileage-adjusted values from the basic value and the
        ''' adjustments.
        ''' </summary>
        Private basicResidualValueField As ValuationAmountType
        
        Private monthlyAdjustmentValueField As ValuationAmountType
        
        Private mileageAdjustmentValueField As ValuationAmountType
        
        Private adjustmentField As AdjustmentType
        
        ''' <summary>
        ''' Each list is a wrapper object rather than a bare array. A Nothing wrapper means the list
        ''' element is left out, which differs from a present but empty list.
        ''' </summary>
        Private equipmentListField As ArrayOfEquipment
        
        Private valueAddedItemListField As ArrayOfValueAddedItem
        
        Private devaluationItemListField As ArrayOfDevaluationItem
        
        Private actualNewPriceField As ETGpriceType
        
        ''' <summary>
        ''' Unsigned, so it cannot hold negative values. Like the other optional numbers, it is
        ''' written only when averageMileageFieldSpecified is True.
        ''' </summary>
        Private averageMileageField As UInteger
        
        Private averageMileageFieldSpecified As Boolean
        
        Private residualValueAgeAdjustedField As ValuationAmountType
        
        Private residualValueAgeMileageAdjustedField As ValuationAmountType
        
        Private totalRepairCostField As ValuationAmountType
        
        Private totalValuationField As ValuationAmountType
        
        Private consumerValuationField As ConsumerValuationAmountType
        
        Private remarksField As String
        
        ''' <summary>
        ''' Uses the same ETGdateType as the registration and valuation dates, so any date
        ''' formatting rules live in that type and not here.
        ''' </summary>
        Private eTGdataIssuedOnField As ETGdateType
        
        Public Property ETGdataVersion() As String
            Get
                Return Me.eTGdataVersionField
            End Get
            Set
                Me.eTGdataVersionField = value
            End Set
        End Property
        
        Public Property ETGkernelVersion() As String
            Get
                Return Me.eTGkernelVersionField
            End Get
            Set
                Me.eTGkernelVersionField = value
            End Set
        End Property
        
        Public Property NationalVehicleCode() As Long
            Get
                Return Me.nationalVehicleCodeField
            End Get
            Set
                Me.nationalVehicleCodeField = value
            End Set
        End Property
        
        Public Property RegistrationDate() As ETGdateType
            Get
                Return Me.registrationDateField
            End Get
            Set
                Me.registrationDateField = value
            End Set
        End Property
        
        Public Property ValuationDate() As ETGdateType
            Get
                Return Me.valuationDateField
            End Get
            Set
                Me.valuationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DataType setting is what makes the serializer accept a String member for an
        ''' integer-typed schema element; changing the property to a numeric type would require
        ''' dropping or changing this attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Mileage() As String
            Get
                Return Me.mileageField
            End Get
            Set
                Me.mileageField = value
            End Set
        End Property
        
        Public Property LPGIndicator() As Boolean
            Get
                Return Me.lPGIndicatorField
            End Get
            Set
                Me.lPGIndicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the
        ''' member-name-plus-Specified pattern, checks it before writing LPGIndicator and sets it to
        ''' True when it reads an LPGIndicator element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LPGIndicatorSpecified() As Boolean
            Get
                Return Me.lPGIndicatorFieldSpecified
            End Get
            Set
                Me.lPGIndicatorFieldSpecified = value
            End Set
        End Property
        
        Public Property LowMileageIndicator() As Byte
            Get
                Return Me.lowMileageIndicatorField
            End Get
            Set
                Me.lowMileageIndicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pattern: set it to True when a LowMileageIndicator, including 0, must be
        ''' sent, and read it after deserializing to learn whether the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LowMileageIndicatorSpecified() As Boolean
            Get
                Return Me.lowMileageIndicatorFieldSpecified
            End Get
            Set
                Me.lowMileageIndicatorFieldSpecified = value
            End Set
        End Property
        
        Public Property CalculationMode() As ETGcalculationModeType
            Get
                Return Me.calculationModeField
            End Get
            Set
                Me.calculationModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pattern for CalculationMode; check it before trusting the enum value
        ''' after a response is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CalculationModeSpecified() As Boolean
            Get
                Return Me.calculationModeFieldSpecified
            End Get
            Set
                Me.calculationModeFieldSpecified = value
            End Set
        End Property
        
        Public Property BasicResidualValue() As ValuationAmountType
            Get
                Return Me.basicResidualValueField
            End Get
            Set
                Me.basicResidualValueField = value
            End Set
        End Property
        
        Public Property MonthlyAdjustmentValue() As ValuationAmountType
            Get
                Return Me.monthlyAdjustmentValueField
            End Get
            Set
                Me.monthlyAdjustmentValueField = value
            End Set
        End Property
        
        Public Property MileageAdjustmentValue() As ValuationAmountType
            Get
                Return Me.mileageAdjustmentValueField
            End Get
            Set
                Me.mileageAdjustmentValueField = value
            End Set
        End Property
        
        Public Property Adjustment() As AdjustmentType
            Get
                Return Me.adjustmentField
            End Get
            Set
                Me.adjustmentField = value
            End Set
        End Property
        
        Public Property EquipmentList() As ArrayOfEquipment
            Get
                Return Me.equipmentListField
            End Get
            Set
                Me.equipmentListField = value
            End Set
        End Property
        
        Public Property ValueAddedItemList() As ArrayOfValueAddedItem
            Get
                Return Me.valueAddedItemListField
            End Get
            Set
                Me.valueAddedItemListField = value
            End Set
        End Property
        
        Public Property DevaluationItemList() As ArrayOfDevaluationItem
            Get
                Return Me.devaluationItemListField
            End Get
            Set
                Me.devaluationItemListField = value
            End Set
        End Property
        
        Public Property ActualNewPrice() As ETGpriceType
            Get
                Return Me.actualNewPriceField
            End Get
            Set
                Me.actualNewPriceField = value
            End Set
        End Property
        
        Public Property AverageMileage() As UInteger
            Get
                Return Me.averageMileageField
            End Get
            Set
                Me.averageMileageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pattern for AverageMileage, which is read back as True only when the
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageMileageSpecified() As Boolean
            Get
                Return Me.averageMileageFieldSpecified
            End Get
            Set
                Me.averageMileageFieldSpecified = value
            End Set
        End Property
        
        Public Property ResidualValueAgeAdjusted() As ValuationAmountType
            Get
                Return Me.residualValueAgeAdjustedField
            End Get
            Set
                Me.residualValueAgeAdjustedField = value
            End Set
        End Property
        
        Public Property ResidualValueAgeMileageAdjusted() As ValuationAmountType
            Get
                Return Me.residualValueAgeMileageAdjustedField
            End Get
            Set
                Me.residualValueAgeMileageAdjustedField = value
            End Set
        End Property
        
        Public Property TotalRepairCost() As ValuationAmountType
            Get
                Return Me.totalRepairCostField
            End Get
            Set
                Me.totalRepairCostField = value
            End Set
        End Property
        
        Public Property TotalValuation() As ValuationAmountType
            Get
                Return Me.totalValuationField
            End Get
            Set
                Me.totalValuationField = value
            End Set
        End Property
        
        Public Property ConsumerValuation() As ConsumerValuationAmountType
            Get
                Return Me.consumerValuationField
            End Get
            Set
                Me.consumerValuationField = value
            End Set
        End Property
        
        Public Property Remarks() As String
            Get
                Return Me.remarksField
            End Get
            Set
                Me.remarksField = value
            End Set
        End Property
        
        Public Property ETGdataIssuedOn() As ETGdateType
            Get
                Return Me.eTGdataIssuedOnField
            End Get
            Set
                Me.eTGdataIssuedOnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Version details returned by GetVersion. The two version strings are opaque text and are
    ''' never parsed here, and DataVersionDate reuses the date type of the valuation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class ETGversionInformationType
        
        Private serviceVersionField As String
        
        Private intelligenceVersionField As String
        
        Private dataVersionDateField As ETGdateType
        
        Public Property ServiceVersion() As String
            Get
                Return Me.serviceVersionField
            End Get
            Set
                Me.serviceVersionField = value
            End Set
        End Property
        
        Public Property IntelligenceVersion() As String
            Get
                Return Me.intelligenceVersionField
            End Get
            Set
                Me.intelligenceVersionField = value
            End Set
        End Property
        
        Public Property DataVersionDate() As ETGdateType
            Get
                Return Me.dataVersionDateField
            End Get
            Set
                Me.dataVersionDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Country, language and currency codes. An instance comes back in slot 0 of both
    ''' completed-event results arrays, so it describes the context in which either result was
    ''' produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class ETGsettingType
        
        Private iSOcountryCodeField As ISOcountryType
        
        Private iSOlanguageCodeField As ISOlanguageType
        
        Private iSOcurrencyCodeField As ISOcurrencyType
        
        Public Property ISOcountryCode() As ISOcountryType
            Get
                Return Me.iSOcountryCodeField
            End Get
            Set
                Me.iSOcountryCodeField = value
            End Set
        End Property
        
        Public Property ISOlanguageCode() As ISOlanguageType
            Get
                Return Me.iSOlanguageCodeField
            End Get
            Set
                Me.iSOlanguageCodeField = value
            End Set
        End Property
        
        Public Property ISOcurrencyCode() As ISOcurrencyType
            Get
                Return Me.iSOcurrencyCodeField
            End Get
            Set
                Me.iSOcurrencyCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The success branch of ResponseType.Item. A successful response can still carry a warning,
    ''' and ETGWarning is Nothing when none was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class SuccessType
        
        Private eTGWarningField As ETGStatus
        
        Public Property ETGWarning() As ETGStatus
            Get
                Return Me.eTGWarningField
            End Get
            Set
                Me.eTGWarningField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A status record shared by the success and failure branches. Code is always written, as 0
    ''' when unset, while ExtCode only appears when ExtCodeSpecified is True, so readers should
    ''' check that flag before using ExtCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class ETGStatus
        
        Private codeField As Integer
        
        Private descriptionField As String
        
        Private extCodeField As Integer
        
        Private extCodeFieldSpecified As Boolean
        
        Private extDescriptionField As String
        
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ExtCode() As Integer
            Get
                Return Me.extCodeField
            End Get
            Set
                Me.extCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pattern. It lets ExtCode of 0 be told apart from an absent extended code.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExtCodeSpecified() As Boolean
            Get
                Return Me.extCodeFieldSpecified
            End Get
            Set
                Me.extCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property ExtDescription() As String
            Get
                Return Me.extDescriptionField
            End Get
            Set
                Me.extDescriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The failure branch of ResponseType.Item. An error and a warning may arrive together, and
    ''' either one may be Nothing if its element was missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class FailureType
        
        Private eTGErrorField As ETGStatus
        
        Private eTGWarningField As ETGStatus
        
        Public Property ETGError() As ETGStatus
            Get
                Return Me.eTGErrorField
            End Get
            Set
                Me.eTGErrorField = value
            End Set
        End Property
        
        Public Property ETGWarning() As ETGStatus
            Get
                Return Me.eTGWarningField
            End Get
            Set
                Me.eTGWarningField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Start and end timestamps of a request. Neither has a Specified flag, so both are always
    ''' written, and a missing element reads back as Date.MinValue. Nothing checks their order, so
    ''' End minus Start may be negative; 10:00:00 to 10:00:02 gives two seconds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class StatisticsType
        
        Private startDateTimeField As Date
        
        Private endDateTimeField As Date
        
        Public Property StartDateTime() As Date
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        Public Property EndDateTime() As Date
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The response envelope. It holds identifiers, statistics, an optional security token with its
    ''' expiry, and exactly one Success or Failure object in Item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.eurotax.com/webservices/")>  _
    Public Class ResponseType
        
        ''' <summary>
        ''' OrderID, VersionResponse and SecurityToken are kept as opaque strings, and no member
        ''' here inspects or checks them.
        ''' </summary>
        Private orderIDField As String
        
        Private versionResponseField As String
        
        Private statisticsField As StatisticsType
        
        Private securityTokenField As String
        
        ''' <summary>
        ''' The expiry time is only written or trusted when timeToLiveFieldSpecified is True;
        ''' otherwise the field holds Date.MinValue or a stale value.
        ''' </summary>
        Private timeToLiveField As Date
        
        Private timeToLiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as Object because the schema allows a choice of two element types. Its attributes
        ''' decide which types it may hold.
        ''' </summary>
        Private itemField As Object
        
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        Public Property VersionResponse() As String
            Get
                Return Me.versionResponseField
            End Get
            Set
                Me.versionResponseField = value
            End Set
        End Property
        
        Public Property Statistics() As StatisticsType
            Get
                Return Me.statisticsField
            End Get
            Set
                Me.statisticsField = value
            End Set
        End Property
        
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        Public Property TimeToLive() As Date
            Get
                Return Me.timeToLiveField
            End Get
            Set
                Me.timeToLiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TimeToLiveSpecified() As Boolean
            Get
                Return Me.timeToLiveFieldSpecified
            End Get
            Set
                Me.timeToLiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' These two attributes make Item an XML choice. On reading, a Failure element becomes a
        ''' FailureType and a Success element becomes a SuccessType. On writing, the object's
        ''' runtime type picks the element name. Callers tell the outcomes apart with TypeOf Item Is
        ''' FailureType, and Nothing means neither element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Failure", GetType(FailureType)),  _
         System.Xml.Serialization.XmlElementAttribute("Success", GetType(SuccessType))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a finished asynchronous GetVersion call. It exposes the two results as typed
    ''' properties over one untyped array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 must hold an ETGsettingType and slot 1 an ETGversionInformationType. The
        ''' properties below depend on that layout and cast without checking.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The exception, cancelled and userState
        ''' arguments go to the base class, which backs Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                ' Inherited from AsyncCompletedEventArgs: it throws a TargetInvocationException
                ' wrapping Error when one is set, or an InvalidOperationException when the call
                ' was cancelled. A failed call therefore never reaches the array read below.
                Me.RaiseExceptionIfNecessary
                ' A wrong object in slot 0 gives an InvalidCastException here, while a Nothing
                ' slot simply returns Nothing.
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property VersionInformation() As ETGversionInformationType
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1. An array with fewer than two entries makes this getter throw
                ' IndexOutOfRangeException, even when Settings works.
                Return CType(Me.results(1),ETGversionInformationType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a finished asynchronous GetValuation call, with the same array layout and
    ''' guard as the GetVersion variant but a ValuationType in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetValuationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 must hold an ETGsettingType and slot 1 a ValuationType. The typed properties are
        ''' only views over this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create instances. The base constructor records the
        ''' failure, the cancellation flag and the caller's state object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Settings() As ETGsettingType
            Get
                ' Throws first if the call failed or was cancelled, so reading Settings after an
                ' error surfaces the error rather than a Nothing result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ETGsettingType)
            End Get
        End Property
        
        Public ReadOnly Property Valuation() As ValuationType
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts slot 1 to ValuationType. This getter applies the same exception check
                ' first, so each property guards itself no matter which is read first.
                Return CType(Me.results(1),ValuationType)
            End Get
        End Property
    End Class
End Namespace
