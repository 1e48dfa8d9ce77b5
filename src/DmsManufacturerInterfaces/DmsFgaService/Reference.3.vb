' Declares completion delegates and enumerations for the DmsFgaService namespace. Each enumeration
' is bound by XmlTypeAttribute to a data-contract XML namespace, so its values serialize as types
' of that namespace. These enums share names and numeric values with the top-level ADF
' enumerations but are separate types, so moving a value between them takes a conversion, such as
' CType through the integer value. No member here carries XmlEnum, so each serializes as its own
' name.
Imports System.Xml.Serialization

Namespace DmsFgaService
    
    ''' <summary>
    ''' Handlers for the dealer-parameter query attach through this delegate. Its argument class
    ''' resolves within DmsFgaService, not to another namespace's class of the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetDealerParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetDealerParametersCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike the top-level ItemChoiceType, this one is marked Serializable and stays in exported
    ''' schemas, because IncludeInSchema is left at its default.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum ItemChoiceType
        exteriorcolor = 0
        interiorcolor = 1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub PhoneNumberUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As PhoneNumberUpdateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub PostLeadCompletedEventHandler(ByVal sender As Object, ByVal e As PostLeadCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub UpdateDealerParametersCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDealerParametersCompletedEventArgs)
    
    ''' <summary>
    ''' Numeric values match the top-level amountLimit member for member. So CType(CType(x,
    ''' Integer), amountLimit) carries exact, value 2, across with the same meaning.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum amountLimit
        maximum = 0
        minimum = 1
        exact = 2
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum amountType
        downpayment = 0
        monthly = 1
        total = 2
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum balanceType
        finance = 0
        residual = 1
    End Enum
    
    ''' <summary>
    ''' With no XmlEnum override, these serialize as Item0 and Item1, whereas the top-level
    ''' emailPreferredcontact writes 0 and 1. Text written in one form is therefore rejected by a
    ''' serializer built for the other.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum emailPreferredcontact
        Item0 = 0
        Item1 = 1
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum namePart
        surname = 0
        first = 1
        middle = 2
        last = 3
        full = 4
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum nameType
        business = 0
        individual = 1
    End Enum
    
    ''' <summary>
    ''' Values run 0 to 3 in the same order as the top-level odometerStatus, so a numeric cast keeps
    ''' the meaning. Casting any other integer yields an unnamed value that XmlSerializer refuses to
    ''' write.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum odometerStatus
        unknown = 0
        rolledover = 1
        replaced = 2
        original = 3
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum odometerUnits
        km = 0
        mi = 1
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum priceDelta
        absolute = 0
        relative = 1
        percentage = 2
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum priceRelativeto
        msrp = 0
        invoice = 1
    End Enum
    
    ''' <summary>
    ''' The keyword call is bracketed so it can be a member name; the XML text is still call.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum priceType
        quote = 0
        offer = 1
        msrp = 2
        invoice = 3
        [call] = 4
        appraisal = 5
        asking = 6
    End Enum
    
    ''' <summary>
    ''' Here tradein and testdrive serialize without hyphens. So the text trade-in or test-drive
    ''' written by the top-level vehicleInterest does not parse into this enum, even though the
    ''' numeric values 3 and 4 agree.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum vehicleInterest
        buy = 0
        lease = 1
        sell = 2
        tradein = 3
        testdrive = 4
    End Enum
    
    ''' <summary>
    ''' The keyword new is bracketed to serve as a member name, and the values 0 and 1 line up with
    ''' the top-level vehicleStatus.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Enum vehicleStatus
        [new] = 0
        used = 1
    End Enum
    
End Namespace
