' Form shown for a connected call; on construction it reads the main customer's record and splits
' its text into lines.
Imports TalvoTia
Imports DevExpress.XtraEditors
Imports DorleVo
Imports DmsObjects

Public Class FrmCallConnected
    Inherits TalvoTia.frmDmsBase

#Region "Subs"
    Public Sub New(ByVal PhoneNumber As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DisplayDetails()

    End Sub
#End Region

#Region "Functions"

    Private Sub DisplayDetails()

        Dim lJobNo As String
        Dim lCustomer As New clsDmsData

        lJobNo = modCustomer.MainCustomerId

        ' The record is requested by its key value, modCustomer.MainCustomerId, and registered
        ' under the name "Customer".
        lCustomer.createrecord("Customer", "CUSTOMERS", modCustomer.MainCustomerId, clsDmsData.ReadAction.KeyValue)

        ' Character 13 is a carriage return, so each line of the text becomes one array entry.
        Dim lName() As String = lCustomer.get_record("Customer").stringval.Split(Convert.ToChar(13))

    End Sub

#End Region


End Class
