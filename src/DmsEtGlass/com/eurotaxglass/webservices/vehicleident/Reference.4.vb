Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.vehicleident
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Enum ETGoperationType
        
        '''<remarks/>
        GetValuation
        
        '''<remarks/>
        GetForecast
        
        '''<remarks/>
        GetRepairEstimation
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListBodyTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListBodyTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListCertificateIDByRegistrationNumberPlateCompletedEventHandler(ByVal sender As Object, ByVal e As GetListCertificateIDByRegistrationNumberPlateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListCertificateIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetListCertificateIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListDriveTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListDriveTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListFuelTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListFuelTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListFuelTypeExCompletedEventHandler(ByVal sender As Object, ByVal e As GetListFuelTypeExCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListGearBoxTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListGearBoxTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListImmatriculationYearCompletedEventHandler(ByVal sender As Object, ByVal e As GetListImmatriculationYearCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListMakeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListMakeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListModelCompletedEventHandler(ByVal sender As Object, ByVal e As GetListModelCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListTypeByCertificateIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetListTypeByCertificateIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListTypeExCompletedEventHandler(ByVal sender As Object, ByVal e As GetListTypeExCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListVehicleByRegistrationNumberPlateCompletedEventHandler(ByVal sender As Object, ByVal e As GetListVehicleByRegistrationNumberPlateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetListVehicleTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetListVehicleTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Enum ISOunitType
        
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
        L
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/Webservices/Identification/")>  _
    Public Enum VersionType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1.2.3")>  _
        Item123
    End Enum
End Namespace
