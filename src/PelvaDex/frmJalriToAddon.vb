''' <summary>
''' Dialog that keeps an add-on's description, price and per-licence value in fields 1 to 3 of the
''' AddOn record, seeded by the constructor. The properties read and write the same fields, so a
''' caller can read any edits back once the form closes with the result set by its buttons.
''' </summary>
Public Class frmJalriToAddon
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal Description As String, ByVal price As String, ByVal PerLicence As String)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' The AddOn record is set up before the three field writes below, which all address it.
        dms.CreateRecordOnly("AddOn")
        dms.data("AddOn", 1, 0, 0) = Description
        dms.data("AddOn", 2, 0, 0) = price
        dms.data("AddOn", 3, 0, 0) = PerLicence
    End Sub

    Private Sub frmJalriToAddon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Property Description() As String
        Get
            Return dms.data("AddOn", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("AddOn", 1, 0, 0) = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other two properties, Price goes through datamr2 rather than data for field 2.
    ''' </summary>
    Property Price() As String
        Get
            Return dms.datamr2("AddOn", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.datamr2("AddOn", 2, 0, 0) = Value
        End Set
    End Property
    Property PerLicence() As String
        Get
            Return dms.data("AddOn", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("AddOn", 3, 0, 0) = Value
        End Set
    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Setting DialogResult before Close lets a ShowDialog caller tell OK from Cancel;
            ' failures are only logged.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJalriToAddon_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Cancel does not reset the AddOn fields, so the caller must ignore them itself.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmJalriToAddon_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
