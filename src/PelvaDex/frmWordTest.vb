''' <summary>
''' A form deriving from frmDmsBase that adds no members of its own.
''' </summary>
Public Class frmWordTest
    Inherits TalvoTia.frmDmsBase
#Region " Windows Form Designer generated code "

#End Region

End Class
