' Declares data-transfer classes shaped for the XmlSerializer that ASP.NET SOAP web services use,
' all typed into one XML namespace through XmlTypeAttribute. Each class stores values in private
' fields behind public read/write properties, and no accessor validates, converts or computes
' anything. The list-style classes pair an array of detail objects with an Integer count kept in
' its own field, and some also add a Message string, so a caller reads the count, the array and
' the text together. Several classes derive from the empty EnumStore base, whose XmlInclude list
' lets the serializer read and write those subclasses wherever EnumStore is the declared type,
' marking them with xsi:type. Option Strict Off allows implicit narrowing conversions in this
' file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.automotivemxin.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class BoschCodes
        
        ''' <summary>
        ''' Read from its own element, apart from the detail array below, and nothing in this class
        ''' compares the two. A reply with three detail elements and a count of 2 therefore
        ''' deserializes to an array of Length 3 and a count of 2. The serializer names elements
        ''' after the public properties, so this private field name matters only to formatters that
        ''' honour SerializableAttribute, which copy fields by name.
        ''' </summary>
        Private boschCodeCountField As Integer
        
        ''' <summary>
        ''' With no XmlArrayItem attribute, each entry is read from a child element named after the
        ''' element type, inside a wrapper element named after the property. The field stays Nothing
        ''' when the wrapper is absent and becomes a zero-length array when the wrapper is empty, so
        ''' callers test for Nothing before using Length.
        ''' </summary>
        Private boschCodeDetailsField() As BoschCodeDetail
        
        ''' <summary>
        ''' Free text returned beside the list. A Nothing value is left out of the serialized XML,
        ''' whereas an empty element reads back as an empty string, so absent and blank stay
        ''' distinguishable.
        ''' </summary>
        Private messageField As String
        
        '''<remarks/>
        Public Property BoschCodeCount() As Integer
            Get
                ' Yields 0 both when a zero was sent and when the element was missing, because an
                ' Integer field cannot be Nothing.
                Return Me.boschCodeCountField
            End Get
            Set
                Me.boschCodeCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BoschCodeDetails() As BoschCodeDetail()
            Get
                ' Hands back the stored array reference, not a copy, so element changes made by
                ' one caller are visible to every other holder of this object.
                Return Me.boschCodeDetailsField
            End Get
            Set
                ' Keeps the caller's array itself, so later writes into that array show through
                ' the getter. Assigning Nothing makes the serializer omit the wrapper element
                ' entirely.
                Me.boschCodeDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                ' Returns exactly what was deserialized or assigned, with no trimming or
                ' conversion.
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class KCodeDetail
        
        ''' <summary>
        ''' The only data an entry of the KCodes list carries is this one string, read from a KCode
        ''' child element. Reading a code is therefore a check of the array slot followed by its
        ''' KCode property.
        ''' </summary>
        Private kCodeField As String
        
        '''<remarks/>
        Public Property KCode() As String
            Get
                Return Me.kCodeField
            End Get
            Set
                Me.kCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class KCodes
        
        ''' <summary>
        ''' Uses the same count-and-array layout as the first class in this file, and the two values
        ''' are filled independently. Loops over entries should be bounded by KCodeDetails.Length:
        ''' with a count of 4 and three entries, indexing by the count reaches index 3 and throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private kCodeCountField As Integer
        
        ''' <summary>
        ''' Each entry is a KCodeDetail object wrapping one String, so reading a code takes two
        ''' dereferences: the array slot and then its KCode property.
        ''' </summary>
        Private kCodeDetailsField() As KCodeDetail
        
        Private messageField As String
        
        '''<remarks/>
        Public Property KCodeCount() As Integer
            Get
                Return Me.kCodeCountField
            End Get
            Set
                Me.kCodeCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property KCodeDetails() As KCodeDetail()
            Get
                ' Returns the same array instance on each call, so sorting or replacing elements
                ' through it changes this object's state.
                Return Me.kCodeDetailsField
            End Get
            Set
                Me.kCodeDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class CapDetail
        
        ''' <summary>
        ''' The code and the identifier below are both kept as String, so leading zeros or letters
        ''' in either value survive a round trip unchanged.
        ''' </summary>
        Private capCodeField As String
        
        ''' <summary>
        ''' No rule here links this identifier to the code above, so either one may be Nothing while
        ''' the other is set.
        ''' </summary>
        Private capIDField As String
        
        '''<remarks/>
        Public Property CapCode() As String
            Get
                Return Me.capCodeField
            End Get
            Set
                Me.capCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CapID() As String
            Get
                Return Me.capIDField
            End Get
            Set
                Me.capIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class Cap
        
        ''' <summary>
        ''' Count for the detail array below, kept in its own field with no link to the array's
        ''' Length. An unset value serializes as 0 because Integer elements are always written.
        ''' </summary>
        Private capCountField As Integer
        
        ''' <summary>
        ''' Array of the two-string detail objects declared just above. It is Nothing when the
        ''' response carried no wrapper element.
        ''' </summary>
        Private capDetailsField() As CapDetail
        
        Private messageField As String
        
        '''<remarks/>
        Public Property CapCount() As Integer
            Get
                Return Me.capCountField
            End Get
            Set
                Me.capCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CapDetails() As CapDetail()
            Get
                ' The getter and setter share one reference, so assigning an array and then
                ' modifying it alters what a later serialization writes.
                Return Me.capDetailsField
            End Get
            Set
                Me.capDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class TVI
        
        ''' <summary>
        ''' Holds a single code rather than a list, so this class has no count field to keep in
        ''' step. The property, and therefore the element, is spelled TVICODE in capitals, and the
        ''' serializer matches element names case-sensitively. An element spelled differently is
        ''' skipped as unknown, which leaves this field Nothing.
        ''' </summary>
        Private tVICODEField As String
        
        Private messageField As String
        
        '''<remarks/>
        Public Property TVICODE() As String
            Get
                Return Me.tVICODEField
            End Get
            Set
                Me.tVICODEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class VehicleStatusDetail
        
        ''' <summary>
        ''' All nine status fields are Strings, not Boolean or enum values. The serializer therefore
        ''' accepts whatever text arrives and never fails on an unexpected word, and interpreting
        ''' each value is left to the code that reads it.
        ''' </summary>
        Private stolenField As String
        
        Private highRiskField As String
        
        Private financeField As String
        
        Private conditionField As String
        
        Private scrappedField As String
        
        Private plateChangeField As String
        
        Private exportedField As String
        
        Private importedField As String
        
        ''' <summary>
        ''' Catch-all text with no structure enforced here. Markup placed in it is escaped when
        ''' written, so it round-trips as text rather than as child elements.
        ''' </summary>
        Private extraDataField As String
        
        '''<remarks/>
        Public Property Stolen() As String
            Get
                Return Me.stolenField
            End Get
            Set
                ' Values are stored with no normalisation, so a padded or differently cased flag
                ' is kept exactly as given.
                Me.stolenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HighRisk() As String
            Get
                Return Me.highRiskField
            End Get
            Set
                Me.highRiskField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Finance() As String
            Get
                Return Me.financeField
            End Get
            Set
                Me.financeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Scrapped() As String
            Get
                Return Me.scrappedField
            End Get
            Set
                Me.scrappedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PlateChange() As String
            Get
                Return Me.plateChangeField
            End Get
            Set
                Me.plateChangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Exported() As String
            Get
                Return Me.exportedField
            End Get
            Set
                Me.exportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Imported() As String
            Get
                Return Me.importedField
            End Get
            Set
                Me.importedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExtraData() As String
            Get
                Return Me.extraDataField
            End Get
            Set
                Me.extraDataField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class Document
        
        Private nameField As String
        
        ''' <summary>
        ''' Typed String, so the content travels as escaped element text rather than base64.
        ''' Characters that XML 1.0 forbids, such as most control characters below 0x20, make the
        ''' writer throw when serializing.
        ''' </summary>
        Private contentField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class DocumentList
        
        ''' <summary>
        ''' Declared ahead of its count, the reverse of the other list classes here. The serializer
        ''' takes elements in the order it discovers properties, which normally follows declaration
        ''' order, so in this type's XML the array comes before the count.
        ''' </summary>
        Private documentsField() As Document
        
        ''' <summary>
        ''' Independent of Documents.Length. Code that adds or removes documents has to update this
        ''' value itself if the receiver relies on it.
        ''' </summary>
        Private documentCountField As Integer
        
        '''<remarks/>
        Public Property Documents() As Document()
            Get
                ' Arrays have a fixed size, so adding a document means building a new array and
                ' assigning it here, and DocumentCount must then be set separately.
                Return Me.documentsField
            End Get
            Set
                Me.documentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DocumentCount() As Integer
            Get
                Return Me.documentCountField
            End Get
            Set
                Me.documentCountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class MessageList
        
        ''' <summary>
        ''' The property is MessageList1, but XmlArrayAttribute gives its wrapper element the name
        ''' MessageList, the same as the class. Renaming the property keeps the XML unchanged,
        ''' whereas dropping the attribute would change the element name to MessageList1.
        ''' </summary>
        Private messageList1Field() As Message
        
        ''' <summary>
        ''' Count of messages stored apart from the array, so a zero here does not prove that
        ''' MessageList1 is Nothing or empty.
        ''' </summary>
        Private messageCountField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("MessageList")>  _
        Public Property MessageList1() As Message()
            Get
                Return Me.messageList1Field
            End Get
            Set
                ' Assigning Nothing removes the MessageList wrapper from the serialized output,
                ' while assigning an empty array writes an empty wrapper.
                Me.messageList1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MessageCount() As Integer
            Get
                Return Me.messageCountField
            End Get
            Set
                Me.messageCountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class Message
        Inherits EnumStore
        
        ''' <summary>
        ''' Message derives from EnumStore, which lists Message among its XmlInclude types. An
        ''' instance can therefore appear where EnumStore is the declared type, and it is then
        ''' written with xsi:type set to Message. The ID is a String, so identifiers are compared as
        ''' text.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' The serializer writes this enum as the member name, or its XmlEnum text, and reading
        ''' text that matches no member makes deserialization throw. A Message never given a
        ''' severity holds the enum's zero value.
        ''' </summary>
        Private severityField As MsgSeverityValues
        
        ''' <summary>
        ''' Four fixed text lines are used instead of a collection, so a fifth line has nowhere to
        ''' go. Unused lines stay Nothing and are omitted from the XML.
        ''' </summary>
        Private msgLine1Field As String
        
        Private msgLine2Field As String
        
        Private msgLine3Field As String
        
        Private msgLine4Field As String
        
        '''<remarks/>
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Severity() As MsgSeverityValues
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MsgLine1() As String
            Get
                Return Me.msgLine1Field
            End Get
            Set
                Me.msgLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MsgLine2() As String
            Get
                Return Me.msgLine2Field
            End Get
            Set
                Me.msgLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MsgLine3() As String
            Get
                Return Me.msgLine3Field
            End Get
            Set
                Me.msgLine3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MsgLine4() As String
            Get
                Return Me.msgLine4Field
            End Get
            Set
                Me.msgLine4Field = value
            End Set
        End Property
    End Class
    
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(FinanceDataItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlateChangeItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Mileage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlassTradeValuation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CapTradeValuation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VICDataItems)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MCIAMotorcycle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Message)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VehicleRegistration)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class EnumStore
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class FinanceDataItem
        Inherits EnumStore
        
        ''' <summary>
        ''' Also derives from EnumStore and appears on its XmlInclude list. Apart from the Integer
        ''' term and the two dates, every member is text and is stored unparsed.
        ''' </summary>
        Private vehicleDescriptionField As String
        
        Private agreementNumberField As String
        
        Private contactNumberField As String
        
        Private financeCompanyField As String
        
        ''' <summary>
        ''' Free text rather than an enum like the type codes elsewhere in this file, so unexpected
        ''' values never fail deserialization.
        ''' </summary>
        Private agreementTypeField As String
        
        ''' <summary>
        ''' An Integer, so an empty element or text such as 36.5 fails deserialization instead of
        ''' becoming 0, while a missing element leaves 0.
        ''' </summary>
        Private agreementTermField As Integer
        
        ''' <summary>
        ''' Date is a value type, so an unset agreement date is still written, as
        ''' 0001-01-01T00:00:00. A missing element reads back as Date.MinValue, and callers can test
        ''' for that value to spot a date that never arrived.
        ''' </summary>
        Private agreementDateField As Date
        
        ''' <summary>
        ''' Independent of AgreementDate, and no ordering between the two dates is checked.
        ''' </summary>
        Private dateOfTransactionField As Date
        
        '''<remarks/>
        Public Property VehicleDescription() As String
            Get
                Return Me.vehicleDescriptionField
            End Get
            Set
                Me.vehicleDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgreementNumber() As String
            Get
                Return Me.agreementNumberField
            End Get
            Set
                Me.agreementNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactNumber() As String
            Get
                Return Me.contactNumberField
            End Get
            Set
                Me.contactNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FinanceCompany() As String
            Get
                Return Me.financeCompanyField
            End Get
            Set
                Me.financeCompanyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgreementType() As String
            Get
                Return Me.agreementTypeField
            End Get
            Set
                Me.agreementTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgreementTerm() As Integer
            Get
                Return Me.agreementTermField
            End Get
            Set
                Me.agreementTermField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgreementDate() As Date
            Get
                Return Me.agreementDateField
            End Get
            Set
                Me.agreementDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class PlateChangeItem
        Inherits EnumStore
        
        ''' <summary>
        ''' Holds CurrentVRM and PreviousVRM as plain strings beside two dates. Nothing here
        ''' requires the two strings to differ or the dates to fall in order.
        ''' </summary>
        Private currentVRMField As String
        
        ''' <summary>
        ''' Unknown enum text in the XML aborts deserialization of the whole response, not just this
        ''' item.
        ''' </summary>
        Private transferTypeField As TransferTypeValues
        
        ''' <summary>
        ''' This date and DateOfTransaction below are both Date values, so an unset one serializes
        ''' as 0001-01-01T00:00:00.
        ''' </summary>
        Private dateOfReceiptField As Date
        
        Private previousVRMField As String
        
        Private dateOfTransactionField As Date
        
        '''<remarks/>
        Public Property CurrentVRM() As String
            Get
                Return Me.currentVRMField
            End Get
            Set
                Me.currentVRMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransferType() As TransferTypeValues
            Get
                Return Me.transferTypeField
            End Get
            Set
                Me.transferTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateOfReceipt() As Date
            Get
                Return Me.dateOfReceiptField
            End Get
            Set
                Me.dateOfReceiptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreviousVRM() As String
            Get
                Return Me.previousVRMField
            End Get
            Set
                Me.previousVRMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateOfTransaction() As Date
            Get
                Return Me.dateOfTransactionField
            End Get
            Set
                Me.dateOfTransactionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class Mileage
        Inherits EnumStore
        
        ''' <summary>
        ''' Entries keep the order in which their child elements arrived, and nothing here sorts the
        ''' readings by DateOfInformation. MileageDataItem does not derive from EnumStore, so it is
        ''' not among the base's XmlInclude types.
        ''' </summary>
        Private mileageItemsField() As MileageDataItem
        
        ''' <summary>
        ''' A separate count that is not derived from MileageItems.Length, so a reply with 5
        ''' readings and a count of 0 deserializes without error.
        ''' </summary>
        Private mileageItemsCountField As Integer
        
        ''' <summary>
        ''' An Integer, so readings up to 2147483647 fit. A missing element leaves 0, which looks
        ''' the same as an input of zero.
        ''' </summary>
        Private inputMileageField As Integer
        
        ''' <summary>
        ''' Stored, not computed here: nothing in this class examines MileageItems to set this flag.
        ''' </summary>
        Private mileageSequenceFlagField As MileageSequenceValues
        
        '''<remarks/>
        Public Property MileageItems() As MileageDataItem()
            Get
                ' Returns the live array, so replacing a reading through it does not change
                ' MileageItemsCount.
                Return Me.mileageItemsField
            End Get
            Set
                Me.mileageItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MileageItemsCount() As Integer
            Get
                Return Me.mileageItemsCountField
            End Get
            Set
                Me.mileageItemsCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InputMileage() As Integer
            Get
                Return Me.inputMileageField
            End Get
            Set
                Me.inputMileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MileageSequenceFlag() As MileageSequenceValues
            Get
                Return Me.mileageSequenceFlagField
            End Get
            Set
                Me.mileageSequenceFlagField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class MileageDataItem
        
        ''' <summary>
        ''' Inside MileageDataItem, the bare name Mileage refers to this Integer property rather
        ''' than the Mileage class. Code added to this class must qualify the class name to use that
        ''' type.
        ''' </summary>
        Private mileageField As Integer
        
        ''' <summary>
        ''' A Date value type, so a reading with no date element reads back as Date.MinValue rather
        ''' than Nothing.
        ''' </summary>
        Private dateOfInformationField As Date
        
        ''' <summary>
        ''' Both source fields are kept as unparsed text, and no list of allowed sources is checked.
        ''' </summary>
        Private subSourceOfMileageField As String
        
        Private sourceOfMileageField As String
        
        '''<remarks/>
        Public Property Mileage() As Integer
            Get
                Return Me.mileageField
            End Get
            Set
                Me.mileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateOfInformation() As Date
            Get
                Return Me.dateOfInformationField
            End Get
            Set
                Me.dateOfInformationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubSourceOfMileage() As String
            Get
                Return Me.subSourceOfMileageField
            End Get
            Set
                Me.subSourceOfMileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SourceOfMileage() As String
            Get
                Return Me.sourceOfMileageField
            End Get
            Set
                Me.sourceOfMileageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class GlassTradeValuation
        Inherits EnumStore
        
        ''' <summary>
        ''' Derives from EnumStore like the other valuation class below. Its money and mileage
        ''' figures are Integers, so they hold whole numbers only, and a decimal such as 1234.50 in
        ''' the XML fails deserialization.
        ''' </summary>
        Private inputMileageField As Integer
        
        Private retailPriceCodeField As String
        
        Private modelDetailsField As String
        
        Private trimDetailsField As String
        
        ''' <summary>
        ''' An Integer like the input above, with no check relating the two mileages.
        ''' </summary>
        Private averageMileageField As Integer
        
        Private valueBasicTradeField As Integer
        
        Private adjustedValueField As Integer
        
        Private insuranceGroupField As String
        
        Private valuationIDField As String
        
        ''' <summary>
        ''' This flag is a String, while the returned-info flag below is an Integer. The first
        ''' therefore accepts any text, and the second must parse as a whole number or
        ''' deserialization throws.
        ''' </summary>
        Private valueReturnFlagField As String
        
        Private glassInfoReturnedFlagField As Integer
        
        ''' <summary>
        ''' Stored as a String alongside ModelID, Qualifier and ShortCode, and no lookup or
        ''' cross-check between these codes is made here.
        ''' </summary>
        Private capCodeField As String
        
        Private modelIDField As String
        
        Private qualifierField As String
        
        Private shortCodeField As String
        
        '''<remarks/>
        Public Property InputMileage() As Integer
            Get
                Return Me.inputMileageField
            End Get
            Set
                Me.inputMileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RetailPriceCode() As String
            Get
                Return Me.retailPriceCodeField
            End Get
            Set
                Me.retailPriceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModelDetails() As String
            Get
                Return Me.modelDetailsField
            End Get
            Set
                Me.modelDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrimDetails() As String
            Get
                Return Me.trimDetailsField
            End Get
            Set
                Me.trimDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AverageMileage() As Integer
            Get
                Return Me.averageMileageField
            End Get
            Set
                Me.averageMileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueBasicTrade() As Integer
            Get
                Return Me.valueBasicTradeField
            End Get
            Set
                Me.valueBasicTradeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdjustedValue() As Integer
            Get
                Return Me.adjustedValueField
            End Get
            Set
                Me.adjustedValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuranceGroup() As String
            Get
                Return Me.insuranceGroupField
            End Get
            Set
                Me.insuranceGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValuationID() As String
            Get
                Return Me.valuationIDField
            End Get
            Set
                Me.valuationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueReturnFlag() As String
            Get
                Return Me.valueReturnFlagField
            End Get
            Set
                Me.valueReturnFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GlassInfoReturnedFlag() As Integer
            Get
                Return Me.glassInfoReturnedFlagField
            End Get
            Set
                Me.glassInfoReturnedFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CapCode() As String
            Get
                Return Me.capCodeField
            End Get
            Set
                Me.capCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModelID() As String
            Get
                Return Me.modelIDField
            End Get
            Set
                Me.modelIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Qualifier() As String
            Get
                Return Me.qualifierField
            End Get
            Set
                Me.qualifierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShortCode() As String
            Get
                Return Me.shortCodeField
            End Get
            Set
                Me.shortCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class CapTradeValuation
        Inherits EnumStore
        
        ''' <summary>
        ''' Also derives from EnumStore. The mileage and the three condition values are Integers, so
        ''' the whole-number parsing rules above apply here too.
        ''' </summary>
        Private inputMileageField As Integer
        
        Private newRetailPriceCodeField As String
        
        Private modelDetailsField As String
        
        Private trimDetailsField As String
        
        Private nearestMileageField As Integer
        
        ''' <summary>
        ''' Three Integer values for different condition bands, with no enforced relation between
        ''' them. Callers may therefore see them in any order of size.
        ''' </summary>
        Private valueCleanField As Integer
        
        Private valueAvgField As Integer
        
        Private valueBelowAvgField As Integer
        
        Private insuranceGroupField As String
        
        ''' <summary>
        ''' Here Message is a String property, not the Message class declared earlier. Inside this
        ''' class the bare name resolves to this property, so the class must be written with its
        ''' namespace.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' An Integer return flag, so a missing element and an explicit 0 read back the same.
        ''' </summary>
        Private cAPInfoReturnFlagField As Integer
        
        ''' <summary>
        ''' The upper-case spelling of this property is the XML element name and is matched
        ''' case-sensitively. A reply that spells it differently leaves this field Nothing.
        ''' </summary>
        Private cAPIDField As String
        
        ''' <summary>
        ''' These five text fields sit beside the Integer values above but are Strings, so blank or
        ''' formatted amounts arrive without parse errors. Turning them into numbers is left to the
        ''' reader.
        ''' </summary>
        Private blackBookLiveRetailField As String
        
        Private blackBookLiveCleanField As String
        
        Private blackBookLiveAvgField As String
        
        Private blackBookLiveBelowAvgField As String
        
        Private blackBookLiveCommentaryField As String
        
        '''<remarks/>
        Public Property InputMileage() As Integer
            Get
                Return Me.inputMileageField
            End Get
            Set
                Me.inputMileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NewRetailPriceCode() As String
            Get
                Return Me.newRetailPriceCodeField
            End Get
            Set
                Me.newRetailPriceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModelDetails() As String
            Get
                Return Me.modelDetailsField
            End Get
            Set
                Me.modelDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrimDetails() As String
            Get
                Return Me.trimDetailsField
            End Get
            Set
                Me.trimDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NearestMileage() As Integer
            Get
                Return Me.nearestMileageField
            End Get
            Set
                Me.nearestMileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueClean() As Integer
            Get
                Return Me.valueCleanField
            End Get
            Set
                Me.valueCleanField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueAvg() As Integer
            Get
                Return Me.valueAvgField
            End Get
            Set
                Me.valueAvgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueBelowAvg() As Integer
            Get
                Return Me.valueBelowAvgField
            End Get
            Set
                Me.valueBelowAvgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuranceGroup() As String
            Get
                Return Me.insuranceGroupField
            End Get
            Set
                Me.insuranceGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CAPInfoReturnFlag() As Integer
            Get
                Return Me.cAPInfoReturnFlagField
            End Get
            Set
                Me.cAPInfoReturnFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CAPID() As String
            Get
                Return Me.cAPIDField
            End Get
            Set
                Me.cAPIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlackBookLiveRetail() As String
            Get
                Return Me.blackBookLiveRetailField
            End Get
            Set
                Me.blackBookLiveRetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlackBookLiveClean() As String
            Get
                Return Me.blackBookLiveCleanField
            End Get
            Set
                Me.blackBookLiveCleanField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlackBookLiveAvg() As String
            Get
                Return Me.blackBookLiveAvgField
            End Get
            Set
                Me.blackBookLiveAvgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlackBookLiveBelowAvg() As String
            Get
                Return Me.blackBookLiveBelowAvgField
            End Get
            Set
                Me.blackBookLiveBelowAvgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlackBookLiveCommentary() As String
            Get
                Return Me.blackBookLiveCommentaryField
            End Get
            Set
                Me.blackBookLiveCommentaryField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class VICDataItems
        Inherits EnumStore
        
        ''' <summary>
        ''' The date is paired with an enum result, so a missing date reads as Date.MinValue while a
        ''' missing result keeps the enum's zero value.
        ''' </summary>
        Private vICDateField As Date
        
        ''' <summary>
        ''' Unknown result text in the XML makes the whole deserialization throw rather than leaving
        ''' this field at its default.
        ''' </summary>
        Private vICResultField As VICResultValues
        
        '''<remarks/>
        Public Property VICDate() As Date
            Get
                Return Me.vICDateField
            End Get
            Set
                Me.vICDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VICResult() As VICResultValues
            Get
                Return Me.vICResultField
            End Get
            Set
                Me.vICResultField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Partial Public Class MCIAMotorcycle
        Inherits EnumStore
        
        ''' <summary>
        ''' VRM and VIN are both plain Strings with no length or format check here.
        ''' </summary>
        Private vRMField As String
        
        Private vINField As String
        
        ''' <summary>
        ''' A System.UInt16, which the serializer maps to xs:unsignedShort, so the range is 0 to
        ''' 65535. Option Strict Off lets an Integer be assigned without a cast, but with overflow
        ''' checks on, the default, a value such as 70000 still throws OverflowException at run
        ''' time. Such text in the XML makes deserialization throw.
        ''' </summary>
        Private assignedVINField As System.UInt16
        
        ''' <summary>
        ''' Two make-code and model-code pairs are kept side by side as Strings. Nothing keeps them
        ''' consistent with each other or with Make and Model below.
        ''' </summary>
        Private mCRISMakeCodeField As String
        
        Private mCRISModelCodeField As String
        
        Private dTPMakeCodeField As String
        
        Private dTPModelCodeField As String
        
        ''' <summary>
        ''' A missing registration date reads back as Date.MinValue, and an unset one is written as
        ''' 0001-01-01T00:00:00.
        ''' </summary>
        Private dateOf1stRegField As Date
        
        Private makeField As String
        
        Private modelField As String
        
        Private styleCodeField As String
        
        Private styleLiteralShortField As String
        
        Private styleLiteralField As String
        
        ''' <summary>
        ''' Text, not a number, so units or blanks are kept exactly as sent.
        ''' </summary>
        Private engineSizeField As String
        
        Private transmissionField As String
        
        Private fuelField As String
        
        Private colourCodeField As String
        
        Private colourLiteralField As String
        
        ''' <summary>
        ''' The form type's code and literal are stored separately. Setting V55FormTypeCode does not
        ''' update V55FormTypeLiteral, so the two can disagree after a caller edits one.
        ''' </summary>
        Private v55FormTypeCodeField As V55FormTypeValues
        
        Private v55FormTypeLiteralField As String
        
        ''' <summary>
        ''' A plain Integer with no range check and no tie to DateOf1stReg, so a missing element
        ''' gives 0.
        ''' </summary>
        Private yearOfManufactureField As Integer
        
        Private engineNoField As String
        
        ''' <summary>
        ''' Unknown text in this enum element fails deserialization of the whole response, and an
        ''' unset value is the enum's zero value.
        ''' </summary>
        Private vehicleTypeField As VehicleTypeValues
        
        '''<remarks/>
        Public Property VRM() As String
            Get
                Return Me.vRMField
            End Get
            Set
                Me.vRMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set
                Me.vINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssignedVIN() As System.UInt16
            Get
                Return Me.assignedVINField
            End Get
            Set
                Me.assignedVINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MCRISMakeCode() As String
            Get
                Return Me.mCRISMakeCodeField
            End Get
            Set
                Me.mCRISMakeCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MCRISModelCode() As String
            Get
                Return Me.mCRISModelCodeField
            End Get
            Set
                Me.mCRISModelCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTPMakeCode() As String
            Get
                Return Me.dTPMakeCodeField
            End Get
            Set
                Me.dTPMakeCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTPModelCode() As String
            Get
                Return Me.dTPModelCodeField
            End Get
            Set
                Me.dTPModelCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateOf1stReg() As Date
            Get
                Return Me.dateOf1stRegField
            End Get
            Set
                Me.dateOf1stRegField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StyleCode() As String
            Get
                Return Me.styleCodeField
            End Get
            Set
                Me.styleCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StyleLiteralShort() As String
            Get
                Return Me.styleLiteralShortField
            End Get
            Set
                Me.styleLiteralShortField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StyleLiteral() As String
            Get
                Return Me.styleLiteralField
            End Get
            Set
                Me.styleLiteralField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EngineSize() As String
            Get
                Return Me.engineSizeField
            End Get
            Set
                Me.engineSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Transmission() As String
            Get
                Return Me.transmissionField
            End Get
            Set
                Me.transmissionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fuel() As String
            Get
                Return Me.fuelField
            End Get
            Set
                Me.fuelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ColourCode() As String
            Get
                Return Me.colourCodeField
            End Get
            Set
                Me.colourCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ColourLiteral() As String
            Get
                Return Me.colourLiteralField
            End Get
            Set
                Me.colourLiteralField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V55FormTypeCode() As V55FormTypeValues
            Get
                Return Me.v55FormTypeCodeField
            End Get
            Set
                Me.v55FormTypeCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V55FormTypeLiteral() As String
            Get
                Return Me.v55FormTypeLiteralField
            End Get
            Set
                Me.v55FormTypeLiteralField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property YearOfManufacture() As Integer
            Get
                Return Me.yearOfManufactureField
            End Get
            Set
                Me.yearOfManufactureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EngineNo() As String
            Get
                Return Me.engineNoField
            End Get
            Set
                Me.engineNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehicleType() As VehicleTypeValues
            Get
                Return Me.vehicleTypeField
            End Get
            Set
                Me.vehicleTypeField = value
            End Set
        End Property
    End Class
    
End Namespace
