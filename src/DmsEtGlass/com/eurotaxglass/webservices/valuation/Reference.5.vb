Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.valuation
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum ETGcalculationModeType
        
        '''<remarks/>
        STANDARD
        
        '''<remarks/>
        RESIDUAL
        
        '''<remarks/>
        SPECIAL
        
        '''<remarks/>
        PROPRIETARY
        
        '''<remarks/>
        LOW_MILEAGE
        
        '''<remarks/>
        EXCELLENT
        
        '''<remarks/>
        AVERAGE
        
        '''<remarks/>
        PRIVATESALE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum ETGdevaluationCodeType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("*")>  _
        Item
        
        '''<remarks/>
        A
        
        '''<remarks/>
        V
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0")>  _
        Item0
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        Item1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2")>  _
        Item2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum ETGvalueAddedCodeType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("*")>  _
        Item
        
        '''<remarks/>
        R
        
        '''<remarks/>
        A
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        Item1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2")>  _
        Item2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3")>  _
        Item3
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4")>  _
        Item4
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0")>  _
        Item0
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetValuationCompletedEventHandler(ByVal sender As Object, ByVal e As GetValuationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum ISOcountryType
        
        '''<remarks/>
        AT
        
        '''<remarks/>
        BE
        
        '''<remarks/>
        CZ
        
        '''<remarks/>
        CH
        
        '''<remarks/>
        DE
        
        '''<remarks/>
        ES
        
        '''<remarks/>
        FR
        
        '''<remarks/>
        GR
        
        '''<remarks/>
        HR
        
        '''<remarks/>
        HU
        
        '''<remarks/>
        IT
        
        '''<remarks/>
        LU
        
        '''<remarks/>
        NL
        
        '''<remarks/>
        PL
        
        '''<remarks/>
        PT
        
        '''<remarks/>
        RU
        
        '''<remarks/>
        SK
        
        '''<remarks/>
        SI
        
        '''<remarks/>
        UK
        
        '''<remarks/>
        GB
        
        '''<remarks/>
        NO
        
        '''<remarks/>
        RO
        
        '''<remarks/>
        TR
        
        '''<remarks/>
        CN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum ISOcurrencyType
        
        '''<remarks/>
        AUD
        
        '''<remarks/>
        CAD
        
        '''<remarks/>
        CHF
        
        '''<remarks/>
        CZK
        
        '''<remarks/>
        DKK
        
        '''<remarks/>
        EUR
        
        '''<remarks/>
        GBP
        
        '''<remarks/>
        HUF
        
        '''<remarks/>
        JPY
        
        '''<remarks/>
        NOK
        
        '''<remarks/>
        NZD
        
        '''<remarks/>
        PLN
        
        '''<remarks/>
        SEK
        
        '''<remarks/>
        SKK
        
        '''<remarks/>
        USD
        
        '''<remarks/>
        RON
        
        '''<remarks/>
        [TRY]
        
        '''<remarks/>
        CNY
        
        '''<remarks/>
        INR
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum ISOlanguageType
        
        '''<remarks/>
        BG
        
        '''<remarks/>
        CS
        
        '''<remarks/>
        DA
        
        '''<remarks/>
        DE
        
        '''<remarks/>
        EL
        
        '''<remarks/>
        EN
        
        '''<remarks/>
        ES
        
        '''<remarks/>
        ET
        
        '''<remarks/>
        FI
        
        '''<remarks/>
        FR
        
        '''<remarks/>
        HR
        
        '''<remarks/>
        HU
        
        '''<remarks/>
        IT
        
        '''<remarks/>
        LT
        
        '''<remarks/>
        LV
        
        '''<remarks/>
        NL
        
        '''<remarks/>
        NO
        
        '''<remarks/>
        PL
        
        '''<remarks/>
        PT
        
        '''<remarks/>
        RO
        
        '''<remarks/>
        RU
        
        '''<remarks/>
        SK
        
        '''<remarks/>
        SL
        
        '''<remarks/>
        SR
        
        '''<remarks/>
        SV
        
        '''<remarks/>
        TR
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Enum VersionType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1.1.5")>  _
        Item115
    End Enum
End Namespace
