''' <summary>
''' A dialog for entering one price list option: its description, retail, discount, cost and code
''' live in fields 1 to 5 of an "Option" record, which each constructor creates. The properties read
''' and write those same fields, so a caller can seed the form, show it and read the edited values
''' back. Editing DmsTextBox5 recalculates cost from retail and discount. OK closes the dialog only
''' when a description is present, and Cancel always closes it.
''' </summary>
Public Class frmPriceListOption

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Creates the "Option" record that every property and handler below reads and writes.
        dms.createrecord("Option", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Balance)

    End Sub

    Public Sub New(ByVal [Option] As String, ByVal Retail As String, ByVal Discount As String, ByVal cost As String, ByVal Code As String)
        MyBase.New()

        InitializeComponent()

        dms.createrecord("Option", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Balance)

        ' Retail, discount and cost are stored through set_datamr2 and the description and code
        ' through set_data, matching the property accessors that read them back.
        dms.set_data("Option", 1, 0, 0, [Option])
        dms.set_datamr2("Option", 2, 0, 0, Retail)
        dms.set_datamr2("Option", 3, 0, 0, Discount)
        dms.set_datamr2("Option", 4, 0, 0, cost)
        dms.set_data("Option", 5, 0, 0, Code)
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Try
            ' The description is the only required field. When it is empty, the message is shown
            ' and the dialog stays open with no DialogResult set.
            If dms.get_data("Option", 1, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must have description!", MsgBoxStyle.Exclamation, "Option Maintenance")
                Exit Sub
            Else
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmPriceListOption.btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmPriceListOption.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property [Option]() As String
        Get
            Return dms.get_data("Option", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Option", 1, 0, 0, Value)
        End Set
    End Property
    Public Property Retail() As String
        Get
            Return dms.get_datamr2("Option", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_datamr2("Option", 2, 0, 0, Value)
        End Set
    End Property

    Public Property Discount() As String
        Get
            Return dms.get_datamr2("Option", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_datamr2("Option", 3, 0, 0, Value)
        End Set
    End Property
    Public Property Cost()
        Get
            Return dms.get_datamr2("Option", 4, 0, 0)
        End Get
        Set(ByVal Value)
            dms.set_datamr2("Option", 4, 0, 0, Value)
        End Set
    End Property

    Public Property Code() As String
        Get
            Return dms.get_data("Option", 5, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Option", 5, 0, 0, Value)
        End Set
    End Property

    ''' <summary>
    ''' Cost is recalculated only when retail is positive. A zero or negative retail leaves cost as
    ''' it was.
    ''' </summary>
    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        Try
            If dms.get_datanumeric("Option", 2, 0, 0) > 0 Then
                Try
                    ' Cost is Int(retail × (10000 − discount) / 10000 + 0.5), which rounds halves
                    ' up. For example, retail 2000 with discount 1500 gives 2000 × 8500 / 10000 =
                    ' 1700, plus 0.5 is 1700.5, truncated to 1700. A discount of 0 makes cost
                    ' equal to retail.
                    dms.set_datanumeric("Option", 4, 0, 0, CLng(Int(dms.get_datanumeric("Option", 2, 0, 0) * (9999 + 1 - dms.get_datanumeric("Option", 3, 0, 0)) / 10000 + 0.5)))
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmPriceListOption.DmsTextBox5_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmPriceListOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
