' Imports the DevExpress editors namespace and declares frmHireAgreementClose, which has no
' members of its own here.
Imports DevExpress.XtraEditors

Public Class frmHireAgreementClose
End Class
