' Declares the completion-event delegate types for three asynchronous service calls, and the
' enumerations that the XML serializer reads and writes for that service's messages. Each enum is
' tied to the service's XML namespace, so its members travel as their names, not as numbers.
' Renaming a member changes the text on the wire, while reordering changes only the .NET integer
' value. A handler declared with one of these delegates receives the sender plus an event-args
' object holding that call's outcome.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.automotivemxin.www
    
    ''' <summary>
    ''' Handler shape for the completion event of the approved-program check; the second argument is
    ''' specific to this call rather than the generic completed-event arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ApprovedProgramCheckCompletedEventHandler(ByVal sender As Object, ByVal e As ApprovedProgramCheckCompletedEventArgs)
    
    ''' <summary>
    ''' NotExported is the first member and so is value 0, which is what an unassigned field of this
    ''' type holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum ExportedValues
        
        '''<remarks/>
        NotExported
        
        '''<remarks/>
        Exported
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetClientParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetClientParametersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetVehicleDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetVehicleDataCompletedEventArgs)
    
    ''' <summary>
    ''' Deserializing text that matches neither member name exactly fails rather than falling back
    ''' to a default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum ImportedFromOutsideEUValues
        
        '''<remarks/>
        NotFromOutsideEU
        
        '''<remarks/>
        FromOutsideEU
    End Enum
    
    ''' <summary>
    ''' NotImported is value 0, so a field of this type left unset serializes as NotImported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum ImportedValues
        
        '''<remarks/>
        NotImported
        
        '''<remarks/>
        Imported
    End Enum
    
    ''' <summary>
    ''' The first member name includes the literal "_OR_", and the XML text must match it character
    ''' for character, case included.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum MileageSequenceValues
        
        '''<remarks/>
        MileageInDateOrder_OR_OnlyOneMileage
        
        '''<remarks/>
        DoNotAscendIndateOrder
    End Enum
    
    ''' <summary>
    ''' Nine members are numbered 0 to 8 in declaration order, so ProblemWithDataSent is 6 and
    ''' FatalErrorESeries is 8. Unused5 and Unused6 still hold places 4 and 5, so removing them
    ''' would shift every later value. Comparisons on the integer value depend on this order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum MsgSeverityValues
        
        '''<remarks/>
        Unknown
        
        '''<remarks/>
        WarningValidationFailed2
        
        '''<remarks/>
        WarningValidationFailed3
        
        '''<remarks/>
        WarningValidationFailed4
        
        '''<remarks/>
        Unused5
        
        '''<remarks/>
        Unused6
        
        '''<remarks/>
        ProblemWithDataSent
        
        '''<remarks/>
        ESeriesProblem
        
        '''<remarks/>
        FatalErrorESeries
    End Enum
    
    ''' <summary>
    ''' Three states rather than a Boolean, so a test only for Scrapped misses
    ''' CertificateOfDestructionIssued, which is value 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum ScrappedValues
        
        '''<remarks/>
        NotScrapped
        
        '''<remarks/>
        Scrapped
        
        '''<remarks/>
        CertificateOfDestructionIssued
    End Enum
    
    ''' <summary>
    ''' NotSet is value 0, so it is what a field holds before any transfer type is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum TransferTypeValues
        
        '''<remarks/>
        NotSet
        
        '''<remarks/>
        Marker
        
        '''<remarks/>
        DataMove
        
        '''<remarks/>
        TwoWayMarker
    End Enum
    
    ''' <summary>
    ''' Unknown (0) and NotApplicable (3) are separate members, and the XML carries whichever name
    ''' the sender chose.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum V55FormTypeValues
        
        '''<remarks/>
        Unknown
        
        '''<remarks/>
        PreCompletion
        
        '''<remarks/>
        NewRegistration
        
        '''<remarks/>
        NotApplicable
        
        '''<remarks/>
        FirstRegistration
        
        '''<remarks/>
        AutomatedFirstRegistrationAndLicensingScheme
    End Enum
    
    ''' <summary>
    ''' FAIL is value 0, so an unassigned field of this type reads as FAIL rather than PASS. The
    ''' member names are upper case, and the XML text must be too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum VICResultValues
        
        '''<remarks/>
        FAIL
        
        '''<remarks/>
        PASS
    End Enum
    
    ''' <summary>
    ''' Unknown is value 0 and Tricycle is 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum VehicleTypeValues
        
        '''<remarks/>
        Unknown
        
        '''<remarks/>
        Motorcycle
        
        '''<remarks/>
        Moped
        
        '''<remarks/>
        Tricycle
    End Enum
    
    ''' <summary>
    ''' PartialMatch is value 2, after VinMatched, so a test such as value &gt; NoMatch counts both
    ''' matched states.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Enum VinConfirmationFlagValues
        
        '''<remarks/>
        NoMatch
        
        '''<remarks/>
        VinMatched
        
        '''<remarks/>
        PartialMatch
    End Enum
    
End Namespace
