Imports DevExpress.XtraScheduler
Imports TalvoTia
Imports TalvoTia.Utilities
Imports TalvoTia.Search
Imports DevExpress.XtraBars
Imports DorleVo
Imports DmsDiary
Imports DmsSalesOrder
Imports QualaVel
Imports JalriTo
Imports PrideRel
Imports System.Data.SqlClient
Imports Microsoft.Win32

Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

#Region "Controls"
#End Region

End Class
