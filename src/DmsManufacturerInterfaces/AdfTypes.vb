' Enumerations whose member names become the literal text the XmlSerializer writes and reads for
' matching elements and attributes, so renaming a member changes the XML and stops existing
' documents from parsing. The empty namespace on each XmlType attribute puts these types in no XML
' namespace. Where XmlEnum is present, it replaces a member's name with text that a Visual Basic
' identifier cannot hold.
Imports System.Xml.Serialization

''' <summary>
''' IncludeInSchema:=False keeps this enum out of any schema the serializer exports, while code can
''' still use it.
''' </summary>
<XmlType([Namespace]:="", IncludeInSchema:=False)>
Public Enum ItemChoiceType
    exteriorcolor = 0
    interiorcolor = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum addressType
    work = 0
    home = 1
    delivery = 2
End Enum

<XmlType([Namespace]:="")>
Public Enum amountLimit
    maximum = 0
    minimum = 1
    exact = 2
End Enum

<XmlType([Namespace]:="")>
Public Enum amountType
    downpayment = 0
    monthly = 1
    total = 2
End Enum

<XmlType([Namespace]:="")>
Public Enum balanceType
    finance = 0
    residual = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum emailPreferredcontact
    ''' <summary>
    ''' XmlEnum makes the serialized values the digits 0 and 1, because an identifier cannot start
    ''' with a digit; hence the names Item0 and Item1.
    ''' </summary>
    <XmlEnum("0")>
    Item0 = 0
    <XmlEnum("1")>
    Item1 = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum namePart
    surname = 0
    first = 1
    middle = 2
    last = 3
    full = 4
End Enum

<XmlType([Namespace]:="")>
Public Enum nameType
    business = 0
    individual = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum odometerStatus
    unknown = 0
    rolledover = 1
    replaced = 2
    original = 3
End Enum

<XmlType([Namespace]:="")>
Public Enum odometerUnits
    km = 0
    mi = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum phonePreferredcontact
    <XmlEnum("0")>
    Item0 = 0
    <XmlEnum("1")>
    Item1 = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum phoneTime
    morning = 0
    afternoon = 1
    evening = 2
    nopreference = 3
    day = 4
End Enum

<XmlType([Namespace]:="")>
Public Enum phoneType
    voice = 0
    fax = 1
    cellphone = 2
    pager = 3
End Enum

<XmlType([Namespace]:="")>
Public Enum priceDelta
    absolute = 0
    relative = 1
    percentage = 2
End Enum

<XmlType([Namespace]:="")>
Public Enum priceRelativeto
    msrp = 0
    invoice = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum priceType
    quote = 0
    offer = 1
    msrp = 2
    invoice = 3
    [call] = 4
    appraisal = 5
    asking = 6
End Enum

<XmlType([Namespace]:="")>
Public Enum prospectStatus
    [new] = 0
    resend = 1
End Enum

<XmlType([Namespace]:="")>
Public Enum vehicleInterest
    buy = 0
    lease = 1
    sell = 2
    ''' <summary>
    ''' Hyphens are not allowed in identifiers, so XmlEnum makes tradein and testdrive serialize as
    ''' trade-in and test-drive.
    ''' </summary>
    <XmlEnum("trade-in")>
    tradein = 3
    <XmlEnum("test-drive")>
    testdrive = 4
End Enum

<XmlType([Namespace]:="")>
Public Enum vehicleStatus
    [new] = 0
    used = 1
End Enum
