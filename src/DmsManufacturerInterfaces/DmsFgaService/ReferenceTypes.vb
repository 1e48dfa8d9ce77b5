' Declares the XML-serializable data types exchanged by the FgaService client. Every type sits in
' the DmsNavigator data-contract namespace, so its element names match the service's schema.
' DealerParameters and ServerModification share the same three string fields: branch code, dealer
' code and server location. ServerModificationResult reports whether an update succeeded, along
' with an error message. The four remaining types are empty, so XmlSerializer serializes them as
' bare elements and drops any children a reply puts inside them.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

' Data types of the FgaService client that its generated files name but do not hold. Written from
' what the client and its callers use: the dealer parameters read and written by frmFiatSetup, and
' the reply/update types the client's operations carry, with no members where nothing reads them.
Namespace DmsFgaService

    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class DealerParameters

        ''' <summary>
        ''' IsNullable True makes XmlSerializer write Nothing as an empty element marked xsi:nil
        ''' instead of omitting it, and read a nil element back as Nothing. The other nullable
        ''' strings here follow the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property branchcode As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property dealercode As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property serverlocation As String
    End Class

    ''' <summary>
    ''' Has the same fields as DealerParameters but a different XML type name, so one cannot be sent
    ''' where the other is expected. Values must be copied across field by field.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class ServerModification

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property branchcode As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property dealercode As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property serverlocation As String
    End Class

    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class ServerModificationResult

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property errormessage As String

        ''' <summary>
        ''' A Boolean without a nullable flag is always written. If a reply omits it, it stays
        ''' False, which a caller reads as a failed update.
        ''' </summary>
        Public Property updatestatusok As Boolean
    End Class

    ''' <summary>
    ''' Has no members, so XmlSerializer accepts any content for this element and discards its
    ''' children without raising an error.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class Status
    End Class

    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class AdfStatus
    End Class

    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class AdfResponse
    End Class

    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>
    Public Class ShiftUpdate
    End Class

End Namespace
