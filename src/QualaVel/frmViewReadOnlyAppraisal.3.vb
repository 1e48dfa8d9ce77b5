' Declares, for this partial form class derived from frmDmsBase, one field holding a
' QualaVelGraphics instance.
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports Microsoft.Extensions.Logging
Imports Navigator.Core
Imports Navigator.Core.Common
Imports Navigator.Packages.Authentication.Jwt
Imports Nav_DMS_Objects

Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class respond to events of whichever instance is
    ''' assigned here.
    ''' </summary>
    Private WithEvents _ctlClass As Global.JalriTo.QualaVelGraphics

End Class
