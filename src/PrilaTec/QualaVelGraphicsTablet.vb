''' <summary>
''' The tablet screens' vehicle diagram: marks and annotations on the tablet blueprint image the
''' caller names, as JalriTo.QualaVelGraphics draws them on the desktop appraisal.
''' </summary>
Public Class QualaVelGraphicsTablet
    Inherits JalriTo.QualaVelGraphics

    Public Sub New(ByRef PicBox As PictureBox, ByVal ParentForm As Form, Optional ImageName As String = "")
        MyBase.New(PicBox, ParentForm, ImageName)
    End Sub
End Class
