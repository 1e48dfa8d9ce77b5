Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.technical
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Enum SIunitType
        
        '''<remarks/>
        m
        
        '''<remarks/>
        mm
        
        '''<remarks/>
        kg
        
        '''<remarks/>
        ccm
        
        '''<remarks/>
        HP
        
        '''<remarks/>
        KW
        
        '''<remarks/>
        g
        
        '''<remarks/>
        s
        
        '''<remarks/>
        degree
        
        '''<remarks/>
        celsius
        
        '''<remarks/>
        l
        
        '''<remarks/>
        m3per100km
        
        '''<remarks/>
        Nm
        
        '''<remarks/>
        rpm
        
        '''<remarks/>
        m3
        
        '''<remarks/>
        kmperhour
        
        '''<remarks/>
        gperkm
        
        '''<remarks/>
        mph
        
        '''<remarks/>
        gper100mile
        
        '''<remarks/>
        mpg
        
        '''<remarks/>
        lper100km
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Enum VersionType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1.0.6")>  _
        Item106
    End Enum
End Namespace
