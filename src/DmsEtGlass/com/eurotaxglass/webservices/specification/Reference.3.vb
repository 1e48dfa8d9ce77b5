' Enumerations for the XML types in the spec namespace, plus the delegate signatures that
' asynchronous specification calls use to report completion. XmlSerializer writes each enum member
' as its name, and VersionType maps its members to dotted version strings through XmlEnum. None of
' the enums carries FlagsAttribute, so a field holds exactly one member. An enum field that is
' never assigned holds 0, which is whichever member is declared first. Reading a reply whose text
' matches no member of the target enum fails rather than falling back to a default.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.specification
    
    ''' <summary>
    ''' An ETGdataSourceType field that is never assigned holds 0, which is OFFICIAL, and it is
    ''' written as OFFICIAL. A missing choice therefore cannot be told apart from a deliberate one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ETGdataSourceType
        
        OFFICIAL
        
        PROVISIONAL
    End Enum
    
    ''' <summary>
    ''' Without FlagsAttribute these are plain values 0 to 3, so Or does not build a set. For
    ''' example, OPTIONAL_FREE_OF_CHARGE (1) Or OPTIONAL_AT_EXTRA_CHARGE (2) gives 3, which is
    ''' simply OPTIONAL_INCLUDED_IN_QUOTATION.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ETGequipmentFlagType
        
        ''' <summary>
        ''' SERIAL is the first member, with value 0, so any equipment flag that is never assigned
        ''' takes this value.
        ''' </summary>
        SERIAL
        
        OPTIONAL_FREE_OF_CHARGE
        
        OPTIONAL_AT_EXTRA_CHARGE
        
        OPTIONAL_INCLUDED_IN_QUOTATION
    End Enum
    
    ''' <summary>
    ''' PORTRAIT is declared first, so it is the default for an image format that is never assigned.
    ''' Moving LANDSCAPE above it would change that default without any other line changing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ETGimageFormatType
        
        PORTRAIT
        
        LANDSCAPE
    End Enum
    
    ''' <summary>
    ''' PACKAGE has value 0 and is what a package flag that is never set reads as, so only an
    ''' explicit assignment yields PACKAGE_ITEM.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ETGpackageFlagType
        
        PACKAGE
        
        PACKAGE_ITEM
    End Enum
    
    ''' <summary>
    ''' These are the completion callbacks for the asynchronous service calls. Each one is bound to
    ''' its own completed-event arguments type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListEquipmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetListEquipmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListEquipmentExCompletedEventHandler(ByVal sender As Object, ByVal e As GetListEquipmentExCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListHistoricalPriceCompletedEventHandler(ByVal sender As Object, ByVal e As GetListHistoricalPriceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListImageCompletedEventHandler(ByVal sender As Object, ByVal e As GetListImageCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListIncludableExcludableEquipmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetListIncludableExcludableEquipmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListIncludableExcludableEquipmentExCompletedEventHandler(ByVal sender As Object, ByVal e As GetListIncludableExcludableEquipmentExCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetPackageContentCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackageContentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Members travel as their names, so renaming one changes the value the service receives. The
    ''' underlying numbers are not written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ISOcountryType
        
        ''' <summary>
        ''' AT has value 0 here, so an ISOcountryType field that nobody assigned is sent as AT.
        ''' </summary>
        AT
        
        BE
        
        CZ
        
        CH
        
        DE
        
        ES
        
        FR
        
        GR
        
        HR
        
        HU
        
        IT
        
        LU
        
        NL
        
        PL
        
        PT
        
        RU
        
        SK
        
        SI
        
        ''' <summary>
        ''' UK and GB are separate members with separate wire values. Any country mapping has to
        ''' handle both.
        ''' </summary>
        UK
        
        GB
        
        NO
        
        RO
        
        TR
        
        ''' <summary>
        ''' CN closes the list. Adding a country means adding a member, because country text that
        ''' matches no member name makes reading fail.
        ''' </summary>
        CN
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ISOcurrencyType
        
        ''' <summary>
        ''' AUD is declared first, so it is the default for a currency field that is never assigned,
        ''' not EUR.
        ''' </summary>
        AUD
        
        CAD
        
        CHF
        
        CZK
        
        DKK
        
        EUR
        
        GBP
        
        HUF
        
        JPY
        
        NOK
        
        NZD
        
        PLN
        
        SEK
        
        SKK
        
        USD
        
        RON
        
        ''' <summary>
        ''' The brackets are there because TRY is a Visual Basic keyword. They only escape the name,
        ''' so the value is still read and written as TRY.
        ''' </summary>
        [TRY]
        
        CNY
        
        INR
    End Enum
    
    ''' <summary>
    ''' The language and country enums share names such as DE and NO but not numbers.
    ''' ISOcountryType.DE is 4, and 4 in ISOlanguageType is EL. Convert between them by name, for
    ''' example with ToString and [Enum].Parse, never with a numeric cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum ISOlanguageType
        
        ''' <summary>
        ''' BG has value 0, so a language field that is never assigned goes out as BG.
        ''' </summary>
        BG
        
        CS
        
        DA
        
        DE
        
        EL
        
        EN
        
        ES
        
        ET
        
        FI
        
        FR
        
        HR
        
        HU
        
        IT
        
        LT
        
        LV
        
        NL
        
        NO
        
        PL
        
        PT
        
        RO
        
        RU
        
        SK
        
        SL
        
        SR
        
        SV
        
        TR
    End Enum
    
    ''' <summary>
    ''' Members are declared in ascending version order, from Item100 as 0 up to Item109 as 9.
    ''' Comparing two VersionType values with &lt; or &gt; therefore orders them as versions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Enum VersionType
        
        ''' <summary>
        ''' Identifiers cannot contain dots, so XmlEnum maps the wire text 1.0.0 to Item100. A
        ''' version string not listed in this enum makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1.0.0")>  _
        Item100
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.1")>  _
        Item101
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.2")>  _
        Item102
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.3")>  _
        Item103
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.4")>  _
        Item104
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.5")>  _
        Item105
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.6")>  _
        Item106
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.7")>  _
        Item107
        
        <System.Xml.Serialization.XmlEnumAttribute("1.0.8")>  _
        Item108
        
        ''' <summary>
        ''' Item109 is the last member. A reply carrying any later version string cannot be read
        ''' into this type until a member with a matching XmlEnum text is added.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1.0.9")>  _
        Item109
    End Enum
End Namespace
