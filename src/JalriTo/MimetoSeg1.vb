''' <summary>
''' Three template types that add nothing to JangomailTemplate: each constructor hands its server
''' array straight to the base, so they differ only by type name.
''' </summary>
Public Class JangoMailServiceTemplate : Inherits JangomailTemplate
   Public Sub New(ByVal ServerData As PrideRel.DynamicArray)
      MyBase.New(ServerData)
   End Sub

End Class


Public Class JangoMailMotTemplate : Inherits JangomailTemplate
   Public Sub New(ByVal ServerData As PrideRel.DynamicArray)
      MyBase.New(ServerData)
   End Sub

End Class

Public Class JangoMailFollowUpTemplate : Inherits JangomailTemplate
   Public Sub New(ByVal ServerData As PrideRel.DynamicArray)
      MyBase.New(ServerData)
   End Sub

End Class
