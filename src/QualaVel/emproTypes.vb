' Defines the XML types for one namespace: an enum with two named choices, and a set of structures
' that each wrap one element's text. Every structure keeps its text in a single Value field marked
' XmlText, so XmlSerializer reads and writes it as the element's content. Widening conversions in
' both directions let callers assign a String to a field of one of these types and read it back as
' a String without a cast. The text passes through unchanged, with no parsing or checks.
Imports System.Xml.Serialization

''' <summary>
''' Element types of the feed (empro.vb, classicCar in Vehicle.vb) that the schema types by name. The
''' schema and its value lists are not in the tree; like the sibling classes (car, motorhome,
''' commercialTruck, motorcycle), each carries the element's text as given, and converts to and
''' from String, as the callers assign the server's text to it.
''' </summary>
<Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Enum ItemsChoiceType
    ''' <summary>
    ''' Values follow declaration order, so imageId is 0 and selfHostedPicture is 1. XmlSerializer
    ''' writes the member name rather than the number, so renaming a member changes the XML it
    ''' produces and accepts.
    ''' </summary>
    imageId
    selfHostedPicture
End Enum

''' <summary>
''' XmlType gives this type its namespace. With no TypeName set, the type name used is the structure
''' name, doors.
''' </summary>
<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure doors
    ''' <summary>
    ''' XmlText makes this field the element's character content rather than a child element.
    ''' Because a structure cannot be Nothing, a default doors still exists but holds Value Nothing.
    ''' </summary>
    <XmlText()> Public Value As String
    ''' <summary>
    ''' The conversion is Widening, so a plain assignment from String compiles without CType even
    ''' under Option Strict. For example, assigning "5" gives a doors whose Value is "5". Empty or
    ''' odd text is stored as given.
    ''' </summary>
    Public Shared Widening Operator CType(text As String) As doors
        Return New doors With {.Value = text}
    End Operator
    ''' <summary>
    ''' The stored text is returned untouched, so a default instance converts to Nothing, not to an
    ''' empty string.
    ''' </summary>
    Public Shared Widening Operator CType(item As doors) As String
        Return item.Value
    End Operator
End Structure

<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure transmission
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As transmission
        Return New transmission With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As transmission) As String
        Return item.Value
    End Operator
End Structure

<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure fuel
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As fuel
        Return New fuel With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As fuel) As String
        Return item.Value
    End Operator
End Structure

''' <summary>
''' Condition values are kept as free text. No value list is enforced here, so whatever the caller
''' assigns is what gets serialized.
''' </summary>
<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure condition
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As condition
        Return New condition With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As condition) As String
        Return item.Value
    End Operator
End Structure

''' <summary>
''' The owner count is held as text and never parsed. A value such as "two" passes through to the
''' XML unchanged instead of failing here.
''' </summary>
<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure numPreviousOwners
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As numPreviousOwners
        Return New numPreviousOwners With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As numPreviousOwners) As String
        Return item.Value
    End Operator
End Structure

''' <summary>
''' Like numPreviousOwners, the seat count stays a String, so any numeric check must happen before
''' assignment.
''' </summary>
<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure numSeats
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As numSeats
        Return New numSeats With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As numSeats) As String
        Return item.Value
    End Operator
End Structure

<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure wheel
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As wheel
        Return New wheel With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As wheel) As String
        Return item.Value
    End Operator
End Structure

<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure vatInformation
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As vatInformation
        Return New vatInformation With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As vatInformation) As String
        Return item.Value
    End Operator
End Structure

''' <summary>
''' Emission class text is copied both ways without mapping, so the caller supplies the exact text
''' the feed expects.
''' </summary>
<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure emissionClass
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As emissionClass
        Return New emissionClass With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As emissionClass) As String
        Return item.Value
    End Operator
End Structure

<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure busType
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As busType
        Return New busType With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As busType) As String
        Return item.Value
    End Operator
End Structure

<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure busColor
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As busColor
        Return New busColor With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As busColor) As String
        Return item.Value
    End Operator
End Structure

''' <summary>
''' This is kept separate from fuel even though the shape is identical. Each structure is mapped by
''' its own type name, so merging the two would change the type names written to the XML.
''' </summary>
<Global.System.SerializableAttribute(), Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:de:mobile:emp:inventory:xml:uk:car")>
Public Structure busFuel
    <XmlText()> Public Value As String
    Public Shared Widening Operator CType(text As String) As busFuel
        Return New busFuel With {.Value = text}
    End Operator
    Public Shared Widening Operator CType(item As busFuel) As String
        Return item.Value
    End Operator
End Structure
