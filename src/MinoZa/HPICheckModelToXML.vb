''' <summary>
''' Maps one XML document to an object graph for System.Xml.Serialization. HPICheck_Query is the
''' root element: its VRM and VIN come from attributes on that root, and each of its seven object
''' properties holds one child element section as its own class. Every class is a private field
''' behind a public property with no logic, so the serializer alone moves data. On read it creates
''' each section it finds and sets its properties, and on write it walks the same properties back
''' out. Element and attribute names come from the property names exactly as spelled, so renaming a
''' property or changing its case changes which XML name it binds to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class HPICheck_Query

    ''' <summary>
    ''' Section objects start as Nothing, and after deserialization a section stays Nothing when its
    ''' element was absent. Callers reaching into Section_07, FirstReg and the other sections need a
    ''' null check before reading members. On write, a Nothing section is left out of the output
    ''' rather than written as an empty element.
    ''' </summary>
    Private section_07Field As HPICheck_QuerySection_07

    Private firstRegField As HPICheck_QueryFirstReg

    Private basicField As HPICheck_QueryBasic

    Private additionalField As HPICheck_QueryAdditional

    Private keeperField As HPICheck_QueryKeeper

    Private summaryField As HPICheck_QuerySummary

    Private misc_DataField As HPICheck_QueryMisc_Data

    ''' <summary>
    ''' VRM and VIN here are separate from the Vrm and Vin inside Basic. The serializer fills each
    ''' pair from its own place in the XML, and nothing in these classes keeps the two pairs in
    ''' step.
    ''' </summary>
    Private vRMField As String

    Private vINField As String

    Public Property Section_07() As HPICheck_QuerySection_07
        Get
            Return Me.section_07Field
        End Get
        Set(ByVal value As HPICheck_QuerySection_07)
            Me.section_07Field = value
        End Set
    End Property

    Public Property FirstReg() As HPICheck_QueryFirstReg
        Get
            Return Me.firstRegField
        End Get
        Set(ByVal value As HPICheck_QueryFirstReg)
            Me.firstRegField = value
        End Set
    End Property

    Public Property Basic() As HPICheck_QueryBasic
        Get
            Return Me.basicField
        End Get
        Set(ByVal value As HPICheck_QueryBasic)
            Me.basicField = value
        End Set
    End Property

    Public Property Additional() As HPICheck_QueryAdditional
        Get
            Return Me.additionalField
        End Get
        Set(ByVal value As HPICheck_QueryAdditional)
            Me.additionalField = value
        End Set
    End Property

    Public Property Keeper() As HPICheck_QueryKeeper
        Get
            Return Me.keeperField
        End Get
        Set(ByVal value As HPICheck_QueryKeeper)
            Me.keeperField = value
        End Set
    End Property

    Public Property Summary() As HPICheck_QuerySummary
        Get
            Return Me.summaryField
        End Get
        Set(ByVal value As HPICheck_QuerySummary)
            Me.summaryField = value
        End Set
    End Property

    Public Property Misc_Data() As HPICheck_QueryMisc_Data
        Get
            Return Me.misc_DataField
        End Get
        Set(ByVal value As HPICheck_QueryMisc_Data)
            Me.misc_DataField = value
        End Set
    End Property

    ''' <summary>
    ''' Because of XmlAttribute this binds to an attribute named VRM on the root element, not to a
    ''' child element; a missing attribute leaves the property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property VRM() As String
        Get
            Return Me.vRMField
        End Get
        Set(ByVal value As String)
            Me.vRMField = value
        End Set
    End Property

    ''' <summary>
    ''' This is also an attribute of the root, named VIN. The Vin child element of Basic does not
    ''' feed this property.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property VIN() As String
        Get
            Return Me.vINField
        End Get
        Set(ByVal value As String)
            Me.vINField = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType:=True marks this as the inline, unnamed type of the Section_07 element, and every
''' section class is declared the same way. Inside a query, the element name comes from the parent's
''' property name, Section_07, not from this class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QuerySection_07

    ''' <summary>
    ''' Both values are kept as raw text, so the exact characters in the XML are stored and nothing
    ''' checks them as numbers.
    ''' </summary>
    Private enquiry_numberField As String

    Private product_codeField As String

    Public Property enquiry_number() As String
        Get
            Return Me.enquiry_numberField
        End Get
        Set(ByVal value As String)
            Me.enquiry_numberField = value
        End Set
    End Property

    Public Property product_code() As String
        Get
            Return Me.product_codeField
        End Get
        Set(ByVal value As String)
            Me.product_codeField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the FirstReg element. The date is stored as text, so its format is whatever the source XML
''' carries and no parsing error can arise here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QueryFirstReg

    Private dateField As String

    Private vin_vrm_indicatorField As String

    ''' <summary>
    ''' Date is bracketed because it is a reserved word in Visual Basic. The brackets do not reach
    ''' the XML, so the element it binds to is named Date. HPICheck_QueryMisc_Data uses the same
    ''' name for its own, unrelated value.
    ''' </summary>
    Public Property [Date]() As String
        Get
            Return Me.dateField
        End Get
        Set(ByVal value As String)
            Me.dateField = value
        End Set
    End Property

    Public Property vin_vrm_indicator() As String
        Get
            Return Me.vin_vrm_indicatorField
        End Get
        Set(ByVal value As String)
            Me.vin_vrm_indicatorField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the Basic element. Most members are strings, but Engine_Size and Model_Code are UShort,
''' which makes them the only members of this class whose element text must parse as a number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QueryBasic

    Private vrmField As String

    Private fuelField As String

    Private transmissionField As String

    Private makeField As String

    Private modelField As String

    Private engine_NoField As String

    Private dVLA_Body_Plan_DescriptionField As String

    Private sMMT_Door_Plan_CodeField As String

    ''' <summary>
    ''' UShort is a value type, so an absent Engine_Size element leaves 0, which cannot be told
    ''' apart from an explicit 0. Text that is empty, negative, non-numeric or above 65535 makes the
    ''' whole deserialization call fail; for example, 70000 or 1.6 would abort reading the document.
    ''' </summary>
    Private engine_SizeField As UShort

    Private dVLA_Body_Plan_CodeField As String

    Private make_CodeField As String

    Private fuel_codeField As String

    Private sMMT_Door_Plan_DescriptionField As String

    Private colour_CodeField As String

    Private door_PlanField As String

    Private colourField As String

    ''' <summary>
    ''' Model_Code follows the same UShort rule as Engine_Size: it is 0 when absent, and anything
    ''' outside 0 to 65535 fails the read. A code containing letters cannot be stored here, although
    ''' the string Make_Code can hold one.
    ''' </summary>
    Private model_CodeField As UShort

    Private transmission_codeField As String

    Private vinField As String

    Public Property Vrm() As String
        Get
            Return Me.vrmField
        End Get
        Set(ByVal value As String)
            Me.vrmField = value
        End Set
    End Property

    Public Property Fuel() As String
        Get
            Return Me.fuelField
        End Get
        Set(ByVal value As String)
            Me.fuelField = value
        End Set
    End Property

    Public Property Transmission() As String
        Get
            Return Me.transmissionField
        End Get
        Set(ByVal value As String)
            Me.transmissionField = value
        End Set
    End Property

    Public Property Make() As String
        Get
            Return Me.makeField
        End Get
        Set(ByVal value As String)
            Me.makeField = value
        End Set
    End Property

    Public Property Model() As String
        Get
            Return Me.modelField
        End Get
        Set(ByVal value As String)
            Me.modelField = value
        End Set
    End Property

    Public Property Engine_No() As String
        Get
            Return Me.engine_NoField
        End Get
        Set(ByVal value As String)
            Me.engine_NoField = value
        End Set
    End Property

    Public Property DVLA_Body_Plan_Description() As String
        Get
            Return Me.dVLA_Body_Plan_DescriptionField
        End Get
        Set(ByVal value As String)
            Me.dVLA_Body_Plan_DescriptionField = value
        End Set
    End Property

    Public Property SMMT_Door_Plan_Code() As String
        Get
            Return Me.sMMT_Door_Plan_CodeField
        End Get
        Set(ByVal value As String)
            Me.sMMT_Door_Plan_CodeField = value
        End Set
    End Property

    Public Property Engine_Size() As UShort
        Get
            Return Me.engine_SizeField
        End Get
        Set(ByVal value As UShort)
            Me.engine_SizeField = value
        End Set
    End Property

    Public Property DVLA_Body_Plan_Code() As String
        Get
            Return Me.dVLA_Body_Plan_CodeField
        End Get
        Set(ByVal value As String)
            Me.dVLA_Body_Plan_CodeField = value
        End Set
    End Property

    Public Property Make_Code() As String
        Get
            Return Me.make_CodeField
        End Get
        Set(ByVal value As String)
            Me.make_CodeField = value
        End Set
    End Property

    ''' <summary>
    ''' The lower-case fuel_code and transmission_code must match the XML element names letter for
    ''' letter, because matching is case-sensitive. A document spelling them Fuel_Code would leave
    ''' these properties Nothing without raising an error, since unmatched elements are skipped.
    ''' </summary>
    Public Property fuel_code() As String
        Get
            Return Me.fuel_codeField
        End Get
        Set(ByVal value As String)
            Me.fuel_codeField = value
        End Set
    End Property

    Public Property SMMT_Door_Plan_Description() As String
        Get
            Return Me.sMMT_Door_Plan_DescriptionField
        End Get
        Set(ByVal value As String)
            Me.sMMT_Door_Plan_DescriptionField = value
        End Set
    End Property

    Public Property Colour_Code() As String
        Get
            Return Me.colour_CodeField
        End Get
        Set(ByVal value As String)
            Me.colour_CodeField = value
        End Set
    End Property

    Public Property Door_Plan() As String
        Get
            Return Me.door_PlanField
        End Get
        Set(ByVal value As String)
            Me.door_PlanField = value
        End Set
    End Property

    Public Property Colour() As String
        Get
            Return Me.colourField
        End Get
        Set(ByVal value As String)
            Me.colourField = value
        End Set
    End Property

    Public Property Model_Code() As UShort
        Get
            Return Me.model_CodeField
        End Get
        Set(ByVal value As UShort)
            Me.model_CodeField = value
        End Set
    End Property

    Public Property transmission_code() As String
        Get
            Return Me.transmission_codeField
        End Get
        Set(ByVal value As String)
            Me.transmission_codeField = value
        End Set
    End Property

    Public Property Vin() As String
        Get
            Return Me.vinField
        End Get
        Set(ByVal value As String)
            Me.vinField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the Additional element. Its fields mix String, UShort and Object, and on read the Object
''' fields behave differently from the strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QueryAdditional

    ''' <summary>
    ''' On read, an Object-typed property receives what the serializer builds for an element with no
    ''' declared type: an array of XML nodes rather than a String when the element holds plain text,
    ''' so code wanting the text must unwrap that array. An absent element leaves Nothing. The same
    ''' applies to original_colour_code, Export_Date, Data_Source, last_previous_colour_code,
    ''' original_colour_desc, Prev_Colour_Code, Scrap_Date and last_previous_colour_code_desc.
    ''' </summary>
    Private prev_ColourField As Object

    Private wheelplanField As String

    Private wheelplan_codeField As String

    ''' <summary>
    ''' Mfr_Year is UShort, so a year such as 2012 fits easily. An absent element reads as 0, and
    ''' empty or non-numeric text fails the whole read.
    ''' </summary>
    Private mfr_YearField As UShort

    Private import_FlagField As String

    Private original_colour_codeField As Object

    Private export_DateField As Object

    Private data_SourceField As Object

    ''' <summary>
    ''' number_of_previous_colours is kept as text, not a number, so a count of 2 arrives as the
    ''' string "2" and must be converted before arithmetic or comparison. Weight is stored the same
    ''' way.
    ''' </summary>
    Private number_of_previous_coloursField As String

    Private last_previous_colour_codeField As Object

    Private weightField As String

    Private original_colour_descField As Object

    Private prev_Colour_CodeField As Object

    Private scrap_DateField As Object

    Private last_previous_colour_code_descField As Object

    Private prev_Colour_DateField As String

    Public Property Prev_Colour() As Object
        Get
            Return Me.prev_ColourField
        End Get
        Set(ByVal value As Object)
            Me.prev_ColourField = value
        End Set
    End Property

    Public Property Wheelplan() As String
        Get
            Return Me.wheelplanField
        End Get
        Set(ByVal value As String)
            Me.wheelplanField = value
        End Set
    End Property

    Public Property Wheelplan_code() As String
        Get
            Return Me.wheelplan_codeField
        End Get
        Set(ByVal value As String)
            Me.wheelplan_codeField = value
        End Set
    End Property

    Public Property Mfr_Year() As UShort
        Get
            Return Me.mfr_YearField
        End Get
        Set(ByVal value As UShort)
            Me.mfr_YearField = value
        End Set
    End Property

    Public Property Import_Flag() As String
        Get
            Return Me.import_FlagField
        End Get
        Set(ByVal value As String)
            Me.import_FlagField = value
        End Set
    End Property

    Public Property original_colour_code() As Object
        Get
            Return Me.original_colour_codeField
        End Get
        Set(ByVal value As Object)
            Me.original_colour_codeField = value
        End Set
    End Property

    Public Property Export_Date() As Object
        Get
            Return Me.export_DateField
        End Get
        Set(ByVal value As Object)
            Me.export_DateField = value
        End Set
    End Property

    Public Property Data_Source() As Object
        Get
            Return Me.data_SourceField
        End Get
        Set(ByVal value As Object)
            Me.data_SourceField = value
        End Set
    End Property

    Public Property number_of_previous_colours() As String
        Get
            Return Me.number_of_previous_coloursField
        End Get
        Set(ByVal value As String)
            Me.number_of_previous_coloursField = value
        End Set
    End Property

    Public Property last_previous_colour_code() As Object
        Get
            Return Me.last_previous_colour_codeField
        End Get
        Set(ByVal value As Object)
            Me.last_previous_colour_codeField = value
        End Set
    End Property

    Public Property Weight() As String
        Get
            Return Me.weightField
        End Get
        Set(ByVal value As String)
            Me.weightField = value
        End Set
    End Property

    Public Property original_colour_desc() As Object
        Get
            Return Me.original_colour_descField
        End Get
        Set(ByVal value As Object)
            Me.original_colour_descField = value
        End Set
    End Property

    Public Property Prev_Colour_Code() As Object
        Get
            Return Me.prev_Colour_CodeField
        End Get
        Set(ByVal value As Object)
            Me.prev_Colour_CodeField = value
        End Set
    End Property

    Public Property Scrap_Date() As Object
        Get
            Return Me.scrap_DateField
        End Get
        Set(ByVal value As Object)
            Me.scrap_DateField = value
        End Set
    End Property

    Public Property last_previous_colour_code_desc() As Object
        Get
            Return Me.last_previous_colour_code_descField
        End Get
        Set(ByVal value As Object)
            Me.last_previous_colour_code_descField = value
        End Set
    End Property

    Public Property Prev_Colour_Date() As String
        Get
            Return Me.prev_Colour_DateField
        End Get
        Set(ByVal value As String)
            Me.prev_Colour_DateField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the Keeper element. The keeper count and both keeper dates stay as strings, so comparing
''' the acquisition and disposal dates or counting keepers needs conversion by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QueryKeeper

    Private keepersField As String

    Private previous_keeper_disposal_dateField As String

    Private previous_keeper_acquisition_dateField As String

    Private kpr_ChangeField As String

    Public Property Keepers() As String
        Get
            Return Me.keepersField
        End Get
        Set(ByVal value As String)
            Me.keepersField = value
        End Set
    End Property

    Public Property previous_keeper_disposal_date() As String
        Get
            Return Me.previous_keeper_disposal_dateField
        End Get
        Set(ByVal value As String)
            Me.previous_keeper_disposal_dateField = value
        End Set
    End Property

    Public Property previous_keeper_acquisition_date() As String
        Get
            Return Me.previous_keeper_acquisition_dateField
        End Get
        Set(ByVal value As String)
            Me.previous_keeper_acquisition_dateField = value
        End Set
    End Property

    Public Property Kpr_Change() As String
        Get
            Return Me.kpr_ChangeField
        End Get
        Set(ByVal value As String)
            Me.kpr_ChangeField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the Summary element of check outcomes. Each outcome keeps the element's raw text, so its
''' meaning depends on the values the source sends, and no Boolean conversion happens here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QuerySummary

    Private veh_RegdField As String

    Private plate_XfrField As String

    Private sec_WatchField As String

    Private stolenField As String

    Private financeField As String

    Private cond_DamgdField As String

    Private cond_TheftField As String

    Private cond_HistField As String

    Private vIN_MatchField As String

    ''' <summary>
    ''' Session is ULong, the only unsigned 64-bit value in the model. It accepts 0 to
    ''' 18446744073709551615, reads as 0 when absent, and fails the read on a negative or
    ''' non-numeric value.
    ''' </summary>
    Private sessionField As ULong

    Public Property Veh_Regd() As String
        Get
            Return Me.veh_RegdField
        End Get
        Set(ByVal value As String)
            Me.veh_RegdField = value
        End Set
    End Property

    Public Property Plate_Xfr() As String
        Get
            Return Me.plate_XfrField
        End Get
        Set(ByVal value As String)
            Me.plate_XfrField = value
        End Set
    End Property

    Public Property Sec_Watch() As String
        Get
            Return Me.sec_WatchField
        End Get
        Set(ByVal value As String)
            Me.sec_WatchField = value
        End Set
    End Property

    Public Property Stolen() As String
        Get
            Return Me.stolenField
        End Get
        Set(ByVal value As String)
            Me.stolenField = value
        End Set
    End Property

    Public Property Finance() As String
        Get
            Return Me.financeField
        End Get
        Set(ByVal value As String)
            Me.financeField = value
        End Set
    End Property

    Public Property Cond_Damgd() As String
        Get
            Return Me.cond_DamgdField
        End Get
        Set(ByVal value As String)
            Me.cond_DamgdField = value
        End Set
    End Property

    Public Property Cond_Theft() As String
        Get
            Return Me.cond_TheftField
        End Get
        Set(ByVal value As String)
            Me.cond_TheftField = value
        End Set
    End Property

    Public Property Cond_Hist() As String
        Get
            Return Me.cond_HistField
        End Get
        Set(ByVal value As String)
            Me.cond_HistField = value
        End Set
    End Property

    Public Property VIN_Match() As String
        Get
            Return Me.vIN_MatchField
        End Get
        Set(ByVal value As String)
            Me.vIN_MatchField = value
        End Set
    End Property

    Public Property Session() As ULong
        Get
            Return Me.sessionField
        End Get
        Set(ByVal value As ULong)
            Me.sessionField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the Misc_Data element. Guarantee_Level and Special_Scheme are Object and follow the same
''' node-array rule as the Object fields in HPICheck_QueryAdditional, while Date is plain text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.17929"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class HPICheck_QueryMisc_Data

    Private guarantee_LevelField As Object

    Private special_SchemeField As Object

    Private dateField As String

    Public Property Guarantee_Level() As Object
        Get
            Return Me.guarantee_LevelField
        End Get
        Set(ByVal value As Object)
            Me.guarantee_LevelField = value
        End Set
    End Property

    Public Property Special_Scheme() As Object
        Get
            Return Me.special_SchemeField
        End Get
        Set(ByVal value As Object)
            Me.special_SchemeField = value
        End Set
    End Property

    Public Property [Date]() As String
        Get
            Return Me.dateField
        End Get
        Set(ByVal value As String)
            Me.dateField = value
        End Set
    End Property
End Class
