' Maps one XML inventory feed document onto plain objects that
' System.Xml.Serialization.XmlSerializer can read and write. empro is the root, and its Item holds
' either a complete or an incremental payload. complete carries a flat list of ad elements, and
' each ad carries listing text, image references and one vehicle object such as a bus, which may
' in turn hold a bestOffer. The classes only store values in backing fields; the serializer reads
' the attributes to choose element names, XML Schema data types and whether each element is
' emitted. A value-type member paired with a ...Specified flag is written only while that flag is
' True, so callers must set both the value and the flag before serializing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' Root element of the document. XmlRoot lets a serializer built for this type read or write it as
''' the top element in the namespace given above, and IsNullable False means a Nothing root is not
''' written as an xsi:nil element. AnonymousType True keeps the class from being published as a
''' named schema type. DebuggerStepThrough makes the debugger step over every accessor below.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class empro
    
    ''' <summary>
    ''' String members like this one are left out of the output while they are Nothing, but an empty
    ''' string still produces an empty element.
    ''' </summary>
    Private affiliateIdField As String
    
    Private ccEmailAddressField As String
    
    ''' <summary>
    ''' Holds the payload object; the element name written for it is chosen from its runtime type by
    ''' the attributes on Item.
    ''' </summary>
    Private itemField As Object
    
    Public Property affiliateId() As String
        Get
            Return Me.affiliateIdField
        End Get
        Set
            Me.affiliateIdField = value
        End Set
    End Property
    
    Public Property ccEmailAddress() As String
        Get
            Return Me.ccEmailAddressField
        End Get
        Set
            Me.ccEmailAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer maps element name to type when reading and runtime type to element name when
    ''' writing, so a complete object is written as a complete element. Assigning any other type
    ''' makes serialization throw an InvalidOperationException, and Nothing writes neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("complete", GetType(complete)),  _
     System.Xml.Serialization.XmlElementAttribute("incremental", GetType(incremental))>  _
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
''' Payload that carries the ad list. Because it is also marked as a root, it can be serialized on
''' its own without an empro wrapper. SerializableAttribute also allows runtime binary serialization
''' of its fields.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class complete
    
    ''' <summary>
    ''' Nothing and an empty array both produce no ad elements in the output.
    ''' </summary>
    Private adField() As ad
    
    ''' <summary>
    ''' XmlElement on an array property writes each ad as a repeated sibling element directly inside
    ''' complete, with no wrapping list element. Reading collects those siblings back in document
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ad")>  _
    Public Property ad() As ad()
        Get
            Return Me.adField
        End Get
        Set
            Me.adField = value
        End Set
    End Property
End Class

''' <summary>
''' One listing, made of free-text fields, display switches, image references, promotion settings
''' and at most one vehicle object in Item. Every Boolean switch here has a ...Specified partner, so
''' any of them can be absent from the document rather than False.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class ad
    
    Private locationField As String
    
    Private titleField As String
    
    Private subtitleField As String
    
    Private vehicleDescriptionField As String
    
    Private customTemplateField As String
    
    Private internalNumberField As String
    
    Private reservedField As Boolean
    
    ''' <summary>
    ''' Pairs with reservedField. A Boolean cannot be Nothing, so this flag alone tells the
    ''' serializer whether reserved is present. The serializer sets it True when the element is
    ''' read, and callers must set it True for any value, even False, to be written. For example,
    ''' reserved = True with reservedSpecified left False writes no reserved element at all.
    ''' </summary>
    Private reservedFieldSpecified As Boolean
    
    Private exportToGumtreeField As Boolean
    
    Private exportToGumtreeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The same presence rule as reserved applies to every ...FieldSpecified field below.
    ''' </summary>
    Private emproOnlyField As Boolean
    
    Private emproOnlyFieldSpecified As Boolean
    
    Private showAboutUsField As Boolean
    
    Private showAboutUsFieldSpecified As Boolean
    
    Private showTermsAndConditionsField As Boolean
    
    Private showTermsAndConditionsFieldSpecified As Boolean
    
    Private showWarrantyField As Boolean
    
    Private showWarrantyFieldSpecified As Boolean
    
    Private showReasonsToBuyFromUsField As Boolean
    
    Private showReasonsToBuyFromUsFieldSpecified As Boolean
    
    Private filledInByCatalogField As Boolean
    
    Private filledInByCatalogFieldSpecified As Boolean
    
    Private videoUrlField As String
    
    Private websiteLinkField As String
    
    ''' <summary>
    ''' Strings written as imageId or selfHostedPicture elements. Each entry's element name is given
    ''' by the entry at the same index in itemsElementNameField.
    ''' </summary>
    Private itemsField() As String
    
    ''' <summary>
    ''' Parallel to itemsField: entry i chooses the element name for string i, so it must be at
    ''' least as long as itemsField.
    ''' </summary>
    Private itemsElementNameField() As ItemsChoiceType
    
    Private imageUrlField() As String
    
    Private shopCategoryField As String
    
    ''' <summary>
    ''' Holds the vehicle. Its runtime type picks which of the six element names listed on Item is
    ''' used.
    ''' </summary>
    Private itemField As Object
    
    Private promoteField As Boolean
    
    Private promoteFieldSpecified As Boolean
    
    Private promotionTextField As String
    
    Private specialPromoteField As Boolean
    
    Private specialPromoteFieldSpecified As Boolean
    
    Private specialPromotionTextField As String
    
    Public Property location() As String
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
        End Set
    End Property
    
    Public Property title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    Public Property subtitle() As String
        Get
            Return Me.subtitleField
        End Get
        Set
            Me.subtitleField = value
        End Set
    End Property
    
    Public Property vehicleDescription() As String
        Get
            Return Me.vehicleDescriptionField
        End Get
        Set
            Me.vehicleDescriptionField = value
        End Set
    End Property
    
    Public Property customTemplate() As String
        Get
            Return Me.customTemplateField
        End Get
        Set
            Me.customTemplateField = value
        End Set
    End Property
    
    Public Property internalNumber() As String
        Get
            Return Me.internalNumberField
        End Get
        Set
            Me.internalNumberField = value
        End Set
    End Property
    
    Public Property reserved() As Boolean
        Get
            Return Me.reservedField
        End Get
        Set
            Me.reservedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the name
    ''' pattern of the member name plus Specified, so renaming either property breaks the link
    ''' without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property reservedSpecified() As Boolean
        Get
            Return Me.reservedFieldSpecified
        End Get
        Set
            Me.reservedFieldSpecified = value
        End Set
    End Property
    
    Public Property exportToGumtree() As Boolean
        Get
            Return Me.exportToGumtreeField
        End Get
        Set
            Me.exportToGumtreeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property exportToGumtreeSpecified() As Boolean
        Get
            Return Me.exportToGumtreeFieldSpecified
        End Get
        Set
            Me.exportToGumtreeFieldSpecified = value
        End Set
    End Property
    
    Public Property emproOnly() As Boolean
        Get
            Return Me.emproOnlyField
        End Get
        Set
            Me.emproOnlyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emproOnlySpecified() As Boolean
        Get
            Return Me.emproOnlyFieldSpecified
        End Get
        Set
            Me.emproOnlyFieldSpecified = value
        End Set
    End Property
    
    Public Property showAboutUs() As Boolean
        Get
            Return Me.showAboutUsField
        End Get
        Set
            Me.showAboutUsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property showAboutUsSpecified() As Boolean
        Get
            Return Me.showAboutUsFieldSpecified
        End Get
        Set
            Me.showAboutUsFieldSpecified = value
        End Set
    End Property
    
    Public Property showTermsAndConditions() As Boolean
        Get
            Return Me.showTermsAndConditionsField
        End Get
        Set
            Me.showTermsAndConditionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property showTermsAndConditionsSpecified() As Boolean
        Get
            Return Me.showTermsAndConditionsFieldSpecified
        End Get
        Set
            Me.showTermsAndConditionsFieldSpecified = value
        End Set
    End Property
    
    Public Property showWarranty() As Boolean
        Get
            Return Me.showWarrantyField
        End Get
        Set
            Me.showWarrantyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property showWarrantySpecified() As Boolean
        Get
            Return Me.showWarrantyFieldSpecified
        End Get
        Set
            Me.showWarrantyFieldSpecified = value
        End Set
    End Property
    
    Public Property showReasonsToBuyFromUs() As Boolean
        Get
            Return Me.showReasonsToBuyFromUsField
        End Get
        Set
            Me.showReasonsToBuyFromUsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property showReasonsToBuyFromUsSpecified() As Boolean
        Get
            Return Me.showReasonsToBuyFromUsFieldSpecified
        End Get
        Set
            Me.showReasonsToBuyFromUsFieldSpecified = value
        End Set
    End Property
    
    Public Property filledInByCatalog() As Boolean
        Get
            Return Me.filledInByCatalogField
        End Get
        Set
            Me.filledInByCatalogField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property filledInByCatalogSpecified() As Boolean
        Get
            Return Me.filledInByCatalogFieldSpecified
        End Get
        Set
            Me.filledInByCatalogFieldSpecified = value
        End Set
    End Property
    
    Public Property videoUrl() As String
        Get
            Return Me.videoUrlField
        End Get
        Set
            Me.videoUrlField = value
        End Set
    End Property
    
    Public Property websiteLink() As String
        Get
            Return Me.websiteLinkField
        End Get
        Set
            Me.websiteLinkField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlChoiceIdentifier points at ItemsElementName, so the two alternatives can be told apart
    ''' even though both are String. Writing Items = {"a", "b"} with ItemsElementName = {imageId,
    ''' selfHostedPicture} gives an imageId element holding a, followed by a selfHostedPicture
    ''' element holding b. Reading fills both arrays the same way. If ItemsElementName is Nothing or
    ''' shorter than Items, serialization throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("imageId", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("selfHostedPicture", GetType(String)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")>  _
    Public Property Items() As String()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Used only through the choice identifier on Items. XmlIgnore keeps this array out of the
    ''' document, so the element name attribute beside it has no effect on the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),  _
     System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsElementName() As ItemsChoiceType()
        Get
            Return Me.itemsElementNameField
        End Get
        Set
            Me.itemsElementNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from Items: each string becomes one imageUrl sibling element, in array order, with
    ''' no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("imageUrl")>  _
    Public Property imageUrl() As String()
        Get
            Return Me.imageUrlField
        End Get
        Set
            Me.imageUrlField = value
        End Set
    End Property
    
    Public Property shopCategory() As String
        Get
            Return Me.shopCategoryField
        End Get
        Set
            Me.shopCategoryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only bus, car, classicCar, commercialTruck, motorcycle and motorhome instances may be
    ''' assigned. When reading, the element name found picks the class to create; when writing, the
    ''' instance's type picks the name, so a bus object is written as a bus element. Code that reads
    ''' this property must test the type with TypeOf before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("bus", GetType(bus)),  _
     System.Xml.Serialization.XmlElementAttribute("car", GetType(car)),  _
     System.Xml.Serialization.XmlElementAttribute("classicCar", GetType(classicCar)),  _
     System.Xml.Serialization.XmlElementAttribute("commercialTruck", GetType(commercialTruck)),  _
     System.Xml.Serialization.XmlElementAttribute("motorcycle", GetType(motorcycle)),  _
     System.Xml.Serialization.XmlElementAttribute("motorhome", GetType(motorhome))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' promote follows the Specified rule. promotionText below is a separate string, written
    ''' whenever it is not Nothing, regardless of promote.
    ''' </summary>
    Public Property promote() As Boolean
        Get
            Return Me.promoteField
        End Get
        Set
            Me.promoteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property promoteSpecified() As Boolean
        Get
            Return Me.promoteFieldSpecified
        End Get
        Set
            Me.promoteFieldSpecified = value
        End Set
    End Property
    
    Public Property promotionText() As String
        Get
            Return Me.promotionTextField
        End Get
        Set
            Me.promotionTextField = value
        End Set
    End Property
    
    ''' <summary>
    ''' specialPromote and specialPromotionText relate in the same way as promote and promotionText:
    ''' the text is written independently of the flag.
    ''' </summary>
    Public Property specialPromote() As Boolean
        Get
            Return Me.specialPromoteField
        End Get
        Set
            Me.specialPromoteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property specialPromoteSpecified() As Boolean
        Get
            Return Me.specialPromoteFieldSpecified
        End Get
        Set
            Me.specialPromoteFieldSpecified = value
        End Set
    End Property
    
    Public Property specialPromotionText() As String
        Get
            Return Me.specialPromotionTextField
        End Get
        Set
            Me.specialPromotionTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Vehicle record for the bus alternative of ad.Item. Enum-typed members are written as their XML
''' text names, not as numbers. Any member without a ...Specified partner is written on every
''' serialization, using its default value if it was never set.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class bus
    
    Private makeField As String
    
    Private modelNameField As String
    
    Private customMakeNameField As String
    
    ''' <summary>
    ''' Has no Specified partner, so type is always written. An instance that was never assigned
    ''' keeps the enum's zero value and emits that.
    ''' </summary>
    Private typeField As busType
    
    Private colorField As busColor
    
    Private colorFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Date that is never set stays at its default, the minimum Date, which is why the Specified
    ''' flag is needed to leave the element out.
    ''' </summary>
    Private firstRegistrationDateField As Date
    
    Private firstRegistrationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Always written, as 0 if never set, because there is no mileageSpecified.
    ''' </summary>
    Private mileageField As Integer
    
    ''' <summary>
    ''' engineSize and power are plain Integers for which 0 is a legal value, so only their
    ''' Specified flags separate an absent element from zero.
    ''' </summary>
    Private engineSizeField As Integer
    
    Private engineSizeFieldSpecified As Boolean
    
    Private powerField As Integer
    
    Private powerFieldSpecified As Boolean
    
    Private transmissionField As transmission
    
    Private transmissionFieldSpecified As Boolean
    
    Private fuelField As busFuel
    
    Private fuelFieldSpecified As Boolean
    
    Private conditionField As condition
    
    Private conditionFieldSpecified As Boolean
    
    Private numPreviousOwnersField As numPreviousOwners
    
    Private numPreviousOwnersFieldSpecified As Boolean
    
    Private roadTaxDateField As String
    
    Private wheelField As wheel
    
    Private wheelFieldSpecified As Boolean
    
    ''' <summary>
    ''' Always written, because there is no Specified flag. Decimal keeps decimal digits exactly, so
    ''' a price of 12995.50 reads back with the same digits.
    ''' </summary>
    Private consumerPriceField As Decimal
    
    Private vatInformationField As vatInformation
    
    Private vatInformationFieldSpecified As Boolean
    
    Private vatPercentField As Decimal
    
    Private vatPercentFieldSpecified As Boolean
    
    ''' <summary>
    ''' bestOffer and features are reference types without flags: each element is emitted only while
    ''' its field is not Nothing.
    ''' </summary>
    Private bestOfferField As bestOffer
    
    Private featuresField As busFeatures
    
    Private modelYearField As String
    
    Private motDateField As String
    
    Private numSeatsField As Integer
    
    Private numSeatsFieldSpecified As Boolean
    
    Private numOfStandingPassengersField As Integer
    
    Private numOfStandingPassengersFieldSpecified As Boolean
    
    Private warrantyField As String
    
    Private sellersWarrantyField As String
    
    Private sellersWarrantyFieldSpecified As Boolean
    
    Private vrmField As String
    
    Private emissionsCO2Field As Integer
    
    Private emissionsCO2FieldSpecified As Boolean
    
    Private emissionClassField As emissionClass
    
    Private emissionClassFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each of the three consumption figures has its own flag, so any subset of them may appear in
    ''' a document.
    ''' </summary>
    Private consumptionMpgCombinedField As Decimal
    
    Private consumptionMpgCombinedFieldSpecified As Boolean
    
    Private consumptionMpgUrbanField As Decimal
    
    Private consumptionMpgUrbanFieldSpecified As Boolean
    
    Private consumptionMpgExtraUrbanField As Decimal
    
    Private consumptionMpgExtraUrbanFieldSpecified As Boolean
    
    Public Property make() As String
        Get
            Return Me.makeField
        End Get
        Set
            Me.makeField = value
        End Set
    End Property
    
    Public Property modelName() As String
        Get
            Return Me.modelNameField
        End Get
        Set
            Me.modelNameField = value
        End Set
    End Property
    
    Public Property customMakeName() As String
        Get
            Return Me.customMakeNameField
        End Get
        Set
            Me.customMakeNameField = value
        End Set
    End Property
    
    Public Property type() As busType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    Public Property color() As busColor
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property colorSpecified() As Boolean
        Get
            Return Me.colorFieldSpecified
        End Get
        Set
            Me.colorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar part, in yyyy-MM-dd form. Any time of day is dropped
    ''' and reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property firstRegistrationDate() As Date
        Get
            Return Me.firstRegistrationDateField
        End Get
        Set
            Me.firstRegistrationDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property firstRegistrationDateSpecified() As Boolean
        Get
            Return Me.firstRegistrationDateFieldSpecified
        End Get
        Set
            Me.firstRegistrationDateFieldSpecified = value
        End Set
    End Property
    
    Public Property mileage() As Integer
        Get
            Return Me.mileageField
        End Get
        Set
            Me.mileageField = value
        End Set
    End Property
    
    Public Property engineSize() As Integer
        Get
            Return Me.engineSizeField
        End Get
        Set
            Me.engineSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property engineSizeSpecified() As Boolean
        Get
            Return Me.engineSizeFieldSpecified
        End Get
        Set
            Me.engineSizeFieldSpecified = value
        End Set
    End Property
    
    Public Property power() As Integer
        Get
            Return Me.powerField
        End Get
        Set
            Me.powerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property powerSpecified() As Boolean
        Get
            Return Me.powerFieldSpecified
        End Get
        Set
            Me.powerFieldSpecified = value
        End Set
    End Property
    
    Public Property transmission() As transmission
        Get
            Return Me.transmissionField
        End Get
        Set
            Me.transmissionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property transmissionSpecified() As Boolean
        Get
            Return Me.transmissionFieldSpecified
        End Get
        Set
            Me.transmissionFieldSpecified = value
        End Set
    End Property
    
    Public Property fuel() As busFuel
        Get
            Return Me.fuelField
        End Get
        Set
            Me.fuelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fuelSpecified() As Boolean
        Get
            Return Me.fuelFieldSpecified
        End Get
        Set
            Me.fuelFieldSpecified = value
        End Set
    End Property
    
    Public Property condition() As condition
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property conditionSpecified() As Boolean
        Get
            Return Me.conditionFieldSpecified
        End Get
        Set
            Me.conditionFieldSpecified = value
        End Set
    End Property
    
    Public Property numPreviousOwners() As numPreviousOwners
        Get
            Return Me.numPreviousOwnersField
        End Get
        Set
            Me.numPreviousOwnersField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numPreviousOwnersSpecified() As Boolean
        Get
            Return Me.numPreviousOwnersFieldSpecified
        End Get
        Set
            Me.numPreviousOwnersFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a String, so no date conversion happens. Callers must supply text already in
    ''' gYearMonth form: a four-digit year, a hyphen, and a two-digit month.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property roadTaxDate() As String
        Get
            Return Me.roadTaxDateField
        End Get
        Set
            Me.roadTaxDateField = value
        End Set
    End Property
    
    Public Property wheel() As wheel
        Get
            Return Me.wheelField
        End Get
        Set
            Me.wheelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property wheelSpecified() As Boolean
        Get
            Return Me.wheelFieldSpecified
        End Get
        Set
            Me.wheelFieldSpecified = value
        End Set
    End Property
    
    Public Property consumerPrice() As Decimal
        Get
            Return Me.consumerPriceField
        End Get
        Set
            Me.consumerPriceField = value
        End Set
    End Property
    
    Public Property vatInformation() As vatInformation
        Get
            Return Me.vatInformationField
        End Get
        Set
            Me.vatInformationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vatInformationSpecified() As Boolean
        Get
            Return Me.vatInformationFieldSpecified
        End Get
        Set
            Me.vatInformationFieldSpecified = value
        End Set
    End Property
    
    Public Property vatPercent() As Decimal
        Get
            Return Me.vatPercentField
        End Get
        Set
            Me.vatPercentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vatPercentSpecified() As Boolean
        Get
            Return Me.vatPercentFieldSpecified
        End Get
        Set
            Me.vatPercentFieldSpecified = value
        End Set
    End Property
    
    Public Property bestOffer() As bestOffer
        Get
            Return Me.bestOfferField
        End Get
        Set
            Me.bestOfferField = value
        End Set
    End Property
    
    Public Property features() As busFeatures
        Get
            Return Me.featuresField
        End Get
        Set
            Me.featuresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' gYear on a String likewise passes the text through unchanged, so it should be a four-digit
    ''' year.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
    Public Property modelYear() As String
        Get
            Return Me.modelYearField
        End Get
        Set
            Me.modelYearField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same text-only gYearMonth handling as roadTaxDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYearMonth")>  _
    Public Property motDate() As String
        Get
            Return Me.motDateField
        End Get
        Set
            Me.motDateField = value
        End Set
    End Property
    
    Public Property numSeats() As Integer
        Get
            Return Me.numSeatsField
        End Get
        Set
            Me.numSeatsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numSeatsSpecified() As Boolean
        Get
            Return Me.numSeatsFieldSpecified
        End Get
        Set
            Me.numSeatsFieldSpecified = value
        End Set
    End Property
    
    Public Property numOfStandingPassengers() As Integer
        Get
            Return Me.numOfStandingPassengersField
        End Get
        Set
            Me.numOfStandingPassengersField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numOfStandingPassengersSpecified() As Boolean
        Get
            Return Me.numOfStandingPassengersFieldSpecified
        End Get
        Set
            Me.numOfStandingPassengersFieldSpecified = value
        End Set
    End Property
    
    Public Property warranty() As String
        Get
            Return Me.warrantyField
        End Get
        Set
            Me.warrantyField = value
        End Set
    End Property
    
    Public Property sellersWarranty() As String
        Get
            Return Me.sellersWarrantyField
        End Get
        Set
            Me.sellersWarrantyField = value
        End Set
    End Property
    
    Public Property vrm() As String
        Get
            Return Me.vrmField
        End Get
        Set
            Me.vrmField = value
        End Set
    End Property
    
    Public Property emissionsCO2() As Integer
        Get
            Return Me.emissionsCO2Field
        End Get
        Set
            Me.emissionsCO2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emissionsCO2Specified() As Boolean
        Get
            Return Me.emissionsCO2FieldSpecified
        End Get
        Set
            Me.emissionsCO2FieldSpecified = value
        End Set
    End Property
    
    Public Property emissionClass() As emissionClass
        Get
            Return Me.emissionClassField
        End Get
        Set
            Me.emissionClassField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property emissionClassSpecified() As Boolean
        Get
            Return Me.emissionClassFieldSpecified
        End Get
        Set
            Me.emissionClassFieldSpecified = value
        End Set
    End Property
    
    Public Property consumptionMpgCombined() As Decimal
        Get
            Return Me.consumptionMpgCombinedField
        End Get
        Set
            Me.consumptionMpgCombinedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgCombinedSpecified() As Boolean
        Get
            Return Me.consumptionMpgCombinedFieldSpecified
        End Get
        Set
            Me.consumptionMpgCombinedFieldSpecified = value
        End Set
    End Property
    
    Public Property consumptionMpgUrban() As Decimal
        Get
            Return Me.consumptionMpgUrbanField
        End Get
        Set
            Me.consumptionMpgUrbanField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgUrbanFieldSpecified
        End Get
        Set
            Me.consumptionMpgUrbanFieldSpecified = value
        End Set
    End Property
    
    Public Property consumptionMpgExtraUrban() As Decimal
        Get
            Return Me.consumptionMpgExtraUrbanField
        End Get
        Set
            Me.consumptionMpgExtraUrbanField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consumptionMpgExtraUrbanSpecified() As Boolean
        Get
            Return Me.consumptionMpgExtraUrbanFieldSpecified
        End Get
        Set
            Me.consumptionMpgExtraUrbanFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Nested offer settings for a bus. showBestOffer has no flag and is always written whenever a
''' bestOffer object exists, while the auto-reject price appears only when
''' bestOfferAutoRejectPriceSpecified is True.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car"),  _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car", IsNullable:=false)>  _
Public Class bestOffer
    
    Private showBestOfferField As Boolean
    
    ''' <summary>
    ''' Defaults to 0. Set the Specified flag to send 0 as a real price instead of omitting the
    ''' element.
    ''' </summary>
    Private bestOfferAutoRejectPriceField As Decimal
    
    Private bestOfferAutoRejectPriceFieldSpecified As Boolean
    
    Public Property showBestOffer() As Boolean
        Get
            Return Me.showBestOfferField
        End Get
        Set
            Me.showBestOfferField = value
        End Set
    End Property
    
    Public Property bestOfferAutoRejectPrice() As Decimal
        Get
            Return Me.bestOfferAutoRejectPriceField
        End Get
        Set
            Me.bestOfferAutoRejectPriceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. It is set True on read only when the price element
    ''' is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bestOfferAutoRejectPriceSpecified() As Boolean
        Get
            Return Me.bestOfferAutoRejectPriceFieldSpecified
        End Get
        Set
            Me.bestOfferAutoRejectPriceFieldSpecified = value
        End Set
    End Property
End Class
