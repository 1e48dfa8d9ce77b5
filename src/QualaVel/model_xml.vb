' Holds XmlSerializer-bound classes for an inventory exchange format. All four classes share one
' XML namespace. motorhomeFeatures is a flat set of Boolean features. Each feature is paired with
' a Specified flag that the serializer consults: it writes the element only when the flag is True,
' and it sets the flag when it reads the element. incremental is a document root that nests a
' wrapped list of ad items under updateOrInsert and a wrapped list of internalNumber strings under
' delete. The updateOrInsert and delete classes are separate roots whose direct children match
' those wrapped lists.
Imports System.Xml
Imports System.Xml.Serialization
<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")> _
Partial Public Class motorhomeFeatures

    ''' <summary>
    ''' Backing value for airConditioning. Boolean starts as False, so a feature that was never set
    ''' or never read reports False whether or not the input carried the element.
    ''' </summary>
    Private airConditioningField As Boolean

    ''' <summary>
    ''' Presence flag for airConditioningField. It starts False, so a freshly constructed object
    ''' serializes with no airConditioning element at all.
    ''' </summary>
    Private airConditioningFieldSpecified As Boolean

    ''' <summary>
    ''' Each later pair of fields keeps this value/flag layout. For every feature, the flag rather
    ''' than the value decides whether the element exists in the XML.
    ''' </summary>
    Private alarmField As Boolean

    Private alarmFieldSpecified As Boolean

    Private awningField As Boolean

    Private awningFieldSpecified As Boolean

    Private blindsField As Boolean

    Private blindsFieldSpecified As Boolean

    Private cdPlayerField As Boolean

    Private cdPlayerFieldSpecified As Boolean

    Private centralHeatingField As Boolean

    Private centralHeatingFieldSpecified As Boolean

    Private centralSeatingGroupField As Boolean

    Private centralSeatingGroupFieldSpecified As Boolean

    Private cookerField As Boolean

    Private cookerFieldSpecified As Boolean

    Private dishWasherField As Boolean

    Private dishWasherFieldSpecified As Boolean

    Private doubleGlazingField As Boolean

    Private doubleGlazingFieldSpecified As Boolean

    Private endKitchenField As Boolean

    Private endKitchenFieldSpecified As Boolean

    Private externalSideLockersField As Boolean

    Private externalSideLockersFieldSpecified As Boolean

    Private fixedDoubleBedField As Boolean

    Private fixedDoubleBedFieldSpecified As Boolean

    Private grillField As Boolean

    Private grillFieldSpecified As Boolean

    Private handicappedAccessibleField As Boolean

    Private handicappedAccessibleFieldSpecified As Boolean

    Private handWashbasinField As Boolean

    Private handWashbasinFieldSpecified As Boolean

    Private lighting12VField As Boolean

    Private lighting12VFieldSpecified As Boolean

    Private lighting240VField As Boolean

    Private lighting240VFieldSpecified As Boolean

    Private mainsHookupField As Boolean

    Private mainsHookupFieldSpecified As Boolean

    Private microwaveField As Boolean

    Private microwaveFieldSpecified As Boolean

    Private ovenField As Boolean

    Private ovenFieldSpecified As Boolean

    Private radioField As Boolean

    Private radioFieldSpecified As Boolean

    Private roundSeatingGroupField As Boolean

    Private roundSeatingGroupFieldSpecified As Boolean

    Private satelliteDishField As Boolean

    Private satelliteDishFieldSpecified As Boolean

    Private separateShowerField As Boolean

    Private separateShowerFieldSpecified As Boolean

    Private sinkField As Boolean

    Private sinkFieldSpecified As Boolean

    Private solarSystemField As Boolean

    Private solarSystemFieldSpecified As Boolean

    Private sunroofField As Boolean

    Private sunroofFieldSpecified As Boolean

    Private tumbleDryerField As Boolean

    Private tumbleDryerFieldSpecified As Boolean

    Private tvField As Boolean

    Private tvFieldSpecified As Boolean

    Private tvAerialField As Boolean

    Private tvAerialFieldSpecified As Boolean

    Private washingMachineField As Boolean

    Private washingMachineFieldSpecified As Boolean

    ''' <summary>
    ''' fourWheelDrive and the fields after it sit in the same flat list as the fittings above. The
    ''' serializer gives them no grouping, wrapper or different handling.
    ''' </summary>
    Private fourWheelDriveField As Boolean

    Private fourWheelDriveFieldSpecified As Boolean

    Private absField As Boolean

    Private absFieldSpecified As Boolean

    Private backSeatSafetyBeltsField As Boolean

    Private backSeatSafetyBeltsFieldSpecified As Boolean

    Private airbagDriverField As Boolean

    Private airbagDriverFieldSpecified As Boolean

    Private espField As Boolean

    Private espFieldSpecified As Boolean

    Private immobilizerField As Boolean

    Private immobilizerFieldSpecified As Boolean

    Private airbagPassengerField As Boolean

    Private airbagPassengerFieldSpecified As Boolean

    Private safetyBeltPretensionersField As Boolean

    Private safetyBeltPretensionersFieldSpecified As Boolean

    Private airbagSideField As Boolean

    Private airbagSideFieldSpecified As Boolean

    Private xenonHeadlightsField As Boolean

    Private xenonHeadlightsFieldSpecified As Boolean

    Private independentVehicleField As Boolean

    Private independentVehicleFieldSpecified As Boolean

    Private v5RegistrationDocumentField As Boolean

    Private v5RegistrationDocumentFieldSpecified As Boolean

    Private fullServiceHistoryField As Boolean

    Private fullServiceHistoryFieldSpecified As Boolean

    '''<remarks/>
    Public Property airConditioning() As Boolean
        Get
            ' Returns the stored value even when airConditioningSpecified is False. Code reading
            ' an object built from XML must check the flag first to tell an absent element from an
            ' explicit false.
            Return Me.airConditioningField
        End Get
        Set
            ' Assigning here leaves airConditioningFieldSpecified untouched. Setting
            ' airConditioning = True alone keeps the flag False, so the serializer drops the
            ' element and the True never reaches the output.
            Me.airConditioningField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property airConditioningSpecified() As Boolean
        Get
            ' XmlSerializer finds this member by name, the property name plus the Specified
            ' suffix, and asks it before writing airConditioning. If either name changes, the link
            ' breaks and the element is written on every serialization.
            Return Me.airConditioningFieldSpecified
        End Get
        Set
            ' The serializer calls this setter with True when it reads an airConditioning element.
            ' An input without the element leaves the flag as it was, which is False on a new
            ' object.
            Me.airConditioningFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property alarm() As Boolean
        Get
            Return Me.alarmField
        End Get
        Set
            ' Example: alarm = True with alarmSpecified = True writes an alarm element containing
            ' true. The same value with the flag False writes nothing for alarm.
            Me.alarmField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property alarmSpecified() As Boolean
        Get
            Return Me.alarmFieldSpecified
        End Get
        Set
            ' Input text of 1 or true sets alarm to True and this flag to True. On output the
            ' serializer writes true or false, so a 1 in the input does not come back as 1.
            Me.alarmFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property awning() As Boolean
        Get
            Return Me.awningField
        End Get
        Set
            ' An explicit negative is written by setting the value to False and the flag to True.
            ' The output then holds an awning element containing false instead of omitting it.
            Me.awningField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property awningSpecified() As Boolean
        Get
            Return Me.awningFieldSpecified
        End Get
        Set
            Me.awningFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property blinds() As Boolean
        Get
            Return Me.blindsField
        End Get
        Set
            Me.blindsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property blindsSpecified() As Boolean
        Get
            ' The value and flag are public and independent. Code that copies features between
            ' objects must copy each flag along with its value, or the copy serializes differently
            ' from the source.
            Return Me.blindsFieldSpecified
        End Get
        Set
            Me.blindsFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property cdPlayer() As Boolean
        Get
            Return Me.cdPlayerField
        End Get
        Set
            Me.cdPlayerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property cdPlayerSpecified() As Boolean
        Get
            Return Me.cdPlayerFieldSpecified
        End Get
        Set
            ' Worked case: after reading XML without cdPlayer, cdPlayer is False and this flag is
            ' False. After reading cdPlayer containing false, the value is the same but the flag
            ' is True.
            Me.cdPlayerFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property centralHeating() As Boolean
        Get
            Return Me.centralHeatingField
        End Get
        Set
            Me.centralHeatingField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property centralHeatingSpecified() As Boolean
        Get
            Return Me.centralHeatingFieldSpecified
        End Get
        Set
            ' Clearing this flag after a read removes centralHeating from later output but keeps
            ' the value in memory. Setting the flag again restores the element with that retained
            ' value.
            Me.centralHeatingFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property centralSeatingGroup() As Boolean
        Get
            Return Me.centralSeatingGroupField
        End Get
        Set
            Me.centralSeatingGroupField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property centralSeatingGroupSpecified() As Boolean
        Get
            Return Me.centralSeatingGroupFieldSpecified
        End Get
        Set
            Me.centralSeatingGroupFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property cooker() As Boolean
        Get
            ' Neither accessor validates or transforms anything. Any Boolean is stored and
            ' returned unchanged, and the class has no rule linking one feature to another.
            Return Me.cookerField
        End Get
        Set
            Me.cookerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property cookerSpecified() As Boolean
        Get
            Return Me.cookerFieldSpecified
        End Get
        Set
            Me.cookerFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property dishWasher() As Boolean
        Get
            Return Me.dishWasherField
        End Get
        Set
            Me.dishWasherField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dishWasherSpecified() As Boolean
        Get
            Return Me.dishWasherFieldSpecified
        End Get
        Set
            ' Because presence is tracked per feature, a document can mention dishWasher while
            ' omitting every other feature. Only this flag and the flags actually read become
            ' True.
            Me.dishWasherFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property doubleGlazing() As Boolean
        Get
            Return Me.doubleGlazingField
        End Get
        Set
            Me.doubleGlazingField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property doubleGlazingSpecified() As Boolean
        Get
            Return Me.doubleGlazingFieldSpecified
        End Get
        Set
            Me.doubleGlazingFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property endKitchen() As Boolean
        Get
            ' Round trip: reading endKitchen containing true sets the value and flag to True.
            ' Serializing the same object again reproduces one endKitchen element with true.
            Return Me.endKitchenField
        End Get
        Set
            Me.endKitchenField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property endKitchenSpecified() As Boolean
        Get
            Return Me.endKitchenFieldSpecified
        End Get
        Set
            Me.endKitchenFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property externalSideLockers() As Boolean
        Get
            Return Me.externalSideLockersField
        End Get
        Set
            Me.externalSideLockersField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property externalSideLockersSpecified() As Boolean
        Get
            Return Me.externalSideLockersFieldSpecified
        End Get
        Set
            Me.externalSideLockersFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property fixedDoubleBed() As Boolean
        Get
            Return Me.fixedDoubleBedField
        End Get
        Set
            ' With no XmlElement attribute, the element name comes directly from the property
            ' name. Renaming fixedDoubleBed therefore renames the element the serializer reads and
            ' writes.
            Me.fixedDoubleBedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fixedDoubleBedSpecified() As Boolean
        Get
            Return Me.fixedDoubleBedFieldSpecified
        End Get
        Set
            Me.fixedDoubleBedFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property grill() As Boolean
        Get
            Return Me.grillField
        End Get
        Set
            Me.grillField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property grillSpecified() As Boolean
        Get
            Return Me.grillFieldSpecified
        End Get
        Set
            ' Setting grillSpecified without touching grill writes grill as false, because the
            ' backing field still holds its default. Set the value before or after the flag; order
            ' does not matter.
            Me.grillFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property handicappedAccessible() As Boolean
        Get
            Return Me.handicappedAccessibleField
        End Get
        Set
            Me.handicappedAccessibleField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property handicappedAccessibleSpecified() As Boolean
        Get
            Return Me.handicappedAccessibleFieldSpecified
        End Get
        Set
            ' For handicappedAccessible, a flag left False after a read means the element was
            ' absent from the input. It does not mean the feature was declared missing.
            Me.handicappedAccessibleFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property handWashbasin() As Boolean
        Get
            Return Me.handWashbasinField
        End Get
        Set
            Me.handWashbasinField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property handWashbasinSpecified() As Boolean
        Get
            Return Me.handWashbasinFieldSpecified
        End Get
        Set
            Me.handWashbasinFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property lighting12V() As Boolean
        Get
            ' The digits are part of the element name, lighting12V, which is case-sensitive in
            ' XML. Input spelled lighting12v is not matched to this property, so the value and
            ' flag both stay False.
            Return Me.lighting12VField
        End Get
        Set
            Me.lighting12VField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property lighting12VSpecified() As Boolean
        Get
            Return Me.lighting12VFieldSpecified
        End Get
        Set
            Me.lighting12VFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property lighting240V() As Boolean
        Get
            Return Me.lighting240VField
        End Get
        Set
            Me.lighting240VField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property lighting240VSpecified() As Boolean
        Get
            Return Me.lighting240VFieldSpecified
        End Get
        Set
            ' lighting240V is tracked separately from lighting12V. Marking one present has no
            ' effect on the other, and each needs its own flag set to appear.
            Me.lighting240VFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property mainsHookup() As Boolean
        Get
            Return Me.mainsHookupField
        End Get
        Set
            Me.mainsHookupField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property mainsHookupSpecified() As Boolean
        Get
            Return Me.mainsHookupFieldSpecified
        End Get
        Set
            ' Resetting an object for reuse means clearing the flags as well as the values.
            ' Otherwise stale mainsHookup data from a previous read would be written out again.
            Me.mainsHookupFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property microwave() As Boolean
        Get
            Return Me.microwaveField
        End Get
        Set
            Me.microwaveField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property microwaveSpecified() As Boolean
        Get
            Return Me.microwaveFieldSpecified
        End Get
        Set
            Me.microwaveFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property oven() As Boolean
        Get
            Return Me.ovenField
        End Get
        Set
            ' Reading an oven element whose text is not a valid XML boolean makes deserialization
            ' fail with an exception, rather than leaving the value False.
            Me.ovenField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ovenSpecified() As Boolean
        Get
            Return Me.ovenFieldSpecified
        End Get
        Set
            Me.ovenFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property radio() As Boolean
        Get
            Return Me.radioField
        End Get
        Set
            Me.radioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property radioSpecified() As Boolean
        Get
            Return Me.radioFieldSpecified
        End Get
        Set
            ' The serializer reads this flag only while writing. Changing it after serialization
            ' has no effect on XML already produced.
            Me.radioFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property roundSeatingGroup() As Boolean
        Get
            Return Me.roundSeatingGroupField
        End Get
        Set
            Me.roundSeatingGroupField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property roundSeatingGroupSpecified() As Boolean
        Get
            Return Me.roundSeatingGroupFieldSpecified
        End Get
        Set
            Me.roundSeatingGroupFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property satelliteDish() As Boolean
        Get
            Return Me.satelliteDishField
        End Get
        Set
            ' satelliteDish follows the same rule as every feature here: the value alone never
            ' causes output, only the value combined with a True flag.
            Me.satelliteDishField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property satelliteDishSpecified() As Boolean
        Get
            Return Me.satelliteDishFieldSpecified
        End Get
        Set
            Me.satelliteDishFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property separateShower() As Boolean
        Get
            Return Me.separateShowerField
        End Get
        Set
            Me.separateShowerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property separateShowerSpecified() As Boolean
        Get
            Return Me.separateShowerFieldSpecified
        End Get
        Set
            Me.separateShowerFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property sink() As Boolean
        Get
            Return Me.sinkField
        End Get
        Set
            ' Example: sink = False and sinkSpecified = False produce no sink element. sink =
            ' False and sinkSpecified = True produce sink containing false.
            Me.sinkField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property sinkSpecified() As Boolean
        Get
            Return Me.sinkFieldSpecified
        End Get
        Set
            Me.sinkFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property solarSystem() As Boolean
        Get
            Return Me.solarSystemField
        End Get
        Set
            Me.solarSystemField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property solarSystemSpecified() As Boolean
        Get
            Return Me.solarSystemFieldSpecified
        End Get
        Set
            Me.solarSystemFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property sunroof() As Boolean
        Get
            Return Me.sunroofField
        End Get
        Set
            ' When the input repeats sunroof, each occurrence is read in turn, so the later text
            ' determines the stored value.
            Me.sunroofField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property sunroofSpecified() As Boolean
        Get
            Return Me.sunroofFieldSpecified
        End Get
        Set
            Me.sunroofFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property tumbleDryer() As Boolean
        Get
            Return Me.tumbleDryerField
        End Get
        Set
            Me.tumbleDryerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tumbleDryerSpecified() As Boolean
        Get
            Return Me.tumbleDryerFieldSpecified
        End Get
        Set
            Me.tumbleDryerFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property tv() As Boolean
        Get
            Return Me.tvField
        End Get
        Set
            ' The property name tv is also the element name. Each short name here must match the
            ' element in the input exactly, or that element is not mapped to this property.
            Me.tvField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tvSpecified() As Boolean
        Get
            Return Me.tvFieldSpecified
        End Get
        Set
            Me.tvFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property tvAerial() As Boolean
        Get
            Return Me.tvAerialField
        End Get
        Set
            Me.tvAerialField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tvAerialSpecified() As Boolean
        Get
            Return Me.tvAerialFieldSpecified
        End Get
        Set
            Me.tvAerialFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property washingMachine() As Boolean
        Get
            Return Me.washingMachineField
        End Get
        Set
            Me.washingMachineField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property washingMachineSpecified() As Boolean
        Get
            Return Me.washingMachineFieldSpecified
        End Get
        Set
            Me.washingMachineFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property fourWheelDrive() As Boolean
        Get
            ' fourWheelDrive is read and written the same way as the fittings above. Its flag
            ' decides presence exactly as it does for them.
            Return Me.fourWheelDriveField
        End Get
        Set
            Me.fourWheelDriveField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fourWheelDriveSpecified() As Boolean
        Get
            Return Me.fourWheelDriveFieldSpecified
        End Get
        Set
            Me.fourWheelDriveFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property abs() As Boolean
        Get
            ' The value for abs is returned straight from the backing field. Nothing is derived
            ' from other features or computed on access.
            Return Me.absField
        End Get
        Set
            Me.absField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property absSpecified() As Boolean
        Get
            Return Me.absFieldSpecified
        End Get
        Set
            Me.absFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property backSeatSafetyBelts() As Boolean
        Get
            Return Me.backSeatSafetyBeltsField
        End Get
        Set
            Me.backSeatSafetyBeltsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property backSeatSafetyBeltsSpecified() As Boolean
        Get
            Return Me.backSeatSafetyBeltsFieldSpecified
        End Get
        Set
            Me.backSeatSafetyBeltsFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property airbagDriver() As Boolean
        Get
            Return Me.airbagDriverField
        End Get
        Set
            Me.airbagDriverField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property airbagDriverSpecified() As Boolean
        Get
            Return Me.airbagDriverFieldSpecified
        End Get
        Set
            ' airbagDriver, airbagPassenger and airbagSide are three separate entries with
            ' separate flags. Marking one present says nothing to the serializer about the other
            ' two.
            Me.airbagDriverFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property esp() As Boolean
        Get
            Return Me.espField
        End Get
        Set
            Me.espField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property espSpecified() As Boolean
        Get
            Return Me.espFieldSpecified
        End Get
        Set
            Me.espFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property immobilizer() As Boolean
        Get
            Return Me.immobilizerField
        End Get
        Set
            Me.immobilizerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property immobilizerSpecified() As Boolean
        Get
            Return Me.immobilizerFieldSpecified
        End Get
        Set
            Me.immobilizerFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property airbagPassenger() As Boolean
        Get
            Return Me.airbagPassengerField
        End Get
        Set
            Me.airbagPassengerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property airbagPassengerSpecified() As Boolean
        Get
            Return Me.airbagPassengerFieldSpecified
        End Get
        Set
            Me.airbagPassengerFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property safetyBeltPretensioners() As Boolean
        Get
            Return Me.safetyBeltPretensionersField
        End Get
        Set
            Me.safetyBeltPretensionersField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property safetyBeltPretensionersSpecified() As Boolean
        Get
            Return Me.safetyBeltPretensionersFieldSpecified
        End Get
        Set
            ' Setting safetyBeltPretensionersSpecified to True is what makes this entry appear.
            ' The value then decides whether its text is true or false.
            Me.safetyBeltPretensionersFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property airbagSide() As Boolean
        Get
            Return Me.airbagSideField
        End Get
        Set
            Me.airbagSideField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property airbagSideSpecified() As Boolean
        Get
            Return Me.airbagSideFieldSpecified
        End Get
        Set
            Me.airbagSideFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property xenonHeadlights() As Boolean
        Get
            Return Me.xenonHeadlightsField
        End Get
        Set
            Me.xenonHeadlightsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property xenonHeadlightsSpecified() As Boolean
        Get
            Return Me.xenonHeadlightsFieldSpecified
        End Get
        Set
            Me.xenonHeadlightsFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property independentVehicle() As Boolean
        Get
            Return Me.independentVehicleField
        End Get
        Set
            Me.independentVehicleField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property independentVehicleSpecified() As Boolean
        Get
            Return Me.independentVehicleFieldSpecified
        End Get
        Set
            Me.independentVehicleFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property v5RegistrationDocument() As Boolean
        Get
            Return Me.v5RegistrationDocumentField
        End Get
        Set
            ' The element name starts with v5 in lowercase, taken from the property name. XML
            ' matching is case-sensitive, so V5RegistrationDocument in the input would not be
            ' mapped here.
            Me.v5RegistrationDocumentField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property v5RegistrationDocumentSpecified() As Boolean
        Get
            Return Me.v5RegistrationDocumentFieldSpecified
        End Get
        Set
            Me.v5RegistrationDocumentFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property fullServiceHistory() As Boolean
        Get
            Return Me.fullServiceHistoryField
        End Get
        Set
            Me.fullServiceHistoryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fullServiceHistorySpecified() As Boolean
        Get
            Return Me.fullServiceHistoryFieldSpecified
        End Get
        Set
            ' This is the last feature pair. New features added to the class need the same
            ' XmlIgnore-marked Specified companion, or they will be written on every
            ' serialization.
            Me.fullServiceHistoryFieldSpecified = value
        End Set
    End Property
End Class

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=False)> _
Partial Public Class incremental

    ''' <summary>
    ''' Backing array for updateOrInsert. Nothing makes the serializer omit the updateOrInsert
    ''' wrapper, while an empty array writes an empty updateOrInsert element.
    ''' </summary>
    Private updateOrInsertField() As ad

    ''' <summary>
    ''' Holds identifiers as plain strings. The serializer writes each one as an internalNumber
    ''' element inside a delete wrapper, without checking format or duplicates.
    ''' </summary>
    Private deleteField() As String

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ad", IsNullable:=False)> _
    Public Property updateOrInsert() As ad()
        Get
            ' Returns the array itself rather than a copy. Changes made to its items after this
            ' call are what the serializer later writes.
            Return Me.updateOrInsertField
        End Get
        Set
            ' While reading, the serializer builds the array and assigns it here. Any earlier
            ' contents are replaced, not appended to.
            Me.updateOrInsertField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("internalNumber", IsNullable:=False)> _
    Public Property delete() As String()
        Get
            ' Example: an array of two strings serializes as one delete element containing two
            ' internalNumber elements, in array order.
            Return Me.deleteField
        End Get
        Set
            ' Assigning Nothing removes the delete wrapper from the output entirely. Callers that
            ' need an empty but present element must assign a zero-length array.
            Me.deleteField = value
        End Set
    End Property
End Class

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=False)> _
Partial Public Class updateOrInsert

    ''' <summary>
    ''' XmlElement on this array flattens it. Each ad item becomes a direct child of the
    ''' updateOrInsert root, matching the children of the wrapped list in incremental.
    ''' </summary>
    Private adField() As ad

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ad")> _
    Public Property ad() As ad()
        Get
            ' Returns the stored array reference directly. Callers share it with this object, so
            ' edits through either path show up in the next serialization.
            Return Me.adField
        End Get
        Set
            ' Assigning Nothing or an empty array both yield an updateOrInsert root with no ad
            ' children, because a flattened list has no wrapper to omit.
            Me.adField = value
        End Set
    End Property
End Class

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=False)> _
Partial Public Class delete

    ''' <summary>
    ''' Flattened like the ad array above. Each string is written as its own internalNumber child
    ''' directly under the delete root.
    ''' </summary>
    Private internalNumberField() As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("internalNumber")> _
    Public Property internalNumber() As String()
        Get
            ' Items keep array order on output. Reading a document yields them in document order.
            Return Me.internalNumberField
        End Get
        Set
            ' No trimming, deduplication or format check happens here. The array is stored exactly
            ' as given, including duplicate or empty strings.
            Me.internalNumberField = value
        End Set
    End Property
End Class
