' Re-declares the two enumerations with the same XML type names and namespace as the
' QualaVelWebService copies, so XML written from one deserializes into the other as long as the
' member names match.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace vrm2.qualavelwebservice1
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vrm2.vallelin.co.uk/")>  _
    Public Enum SolvaTixVersions
        
        '''<remarks/>
        SolvaTixStd
        
        '''<remarks/>
        EuroTaxGlass
        
        '''<remarks/>
        CapNetwork
    End Enum
    
    ''' <summary>
    ''' Lacks the Serializable attribute that the other copy carries; XML serialization does not
    ''' require it.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vrm2.vallelin.co.uk/")>  _
    Public Enum ThatchamCategories
        
        '''<remarks/>
        N2
        
        '''<remarks/>
        N1
        
        '''<remarks/>
        T2
        
        '''<remarks/>
        T1
    End Enum
    
End Namespace
