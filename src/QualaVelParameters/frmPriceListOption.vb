''' <summary>
''' A dialog for editing one price-list option, held as a single record named "Option" in the form's
''' dms store. Fields 1 to 6 hold the description, retail, discount, cost, code and zero-rated flag.
''' The constructors create that record and can seed it, and the properties read and write those
''' fields directly. Callers can therefore preset values before showing the form and read them back
''' after it returns OK. When DmsTextBox5 raises DmsUpdated, cost is recalculated from retail and
''' discount.
''' </summary>
Public Class frmPriceListOption
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Option", "PARAMETERS", "JUNK")
    End Sub

    ''' <summary>
    ''' Seeds every field from the arguments, with ZeroRated always starting as "0". Retail,
    ''' discount and cost go through set_datamr2 while the others use set_data.
    ''' </summary>
    Public Sub New(ByVal [Option] As String, ByVal Retail As String, ByVal Discount As String, ByVal cost As String, ByVal Code As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Option", "PARAMETERS", "JUNK")
        dms.set_data("Option", 1, 0, 0, [Option])
        dms.set_datamr2("Option", 2, 0, 0, Retail)
        dms.set_datamr2("Option", 3, 0, 0, Discount)
        dms.set_datamr2("Option", 4, 0, 0, cost)
        dms.set_data("Option", 5, 0, 0, Code)
        dms.set_data("Option", 6, 0, 0, "0")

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

    ''' <summary>
    ''' Unlike the other properties this is typed Object, and the value is passed unchanged to
    ''' set_datamr2.
    ''' </summary>
    Public Property Cost() As Object
        Get
            Return dms.get_datamr2("Option", 4, 0, 0)
        End Get
        Set(ByVal Value As Object)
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

    Public Property ZeroRated() As String
        Get
            Return dms.get_datanumeric("Option", 6, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_datanumeric("Option", 6, 0, 0, Value)
        End Set
    End Property
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' An empty description keeps the dialog open with no DialogResult set, so the caller
            ' gets a result only after a valid OK or a cancel.
            If dms.get_data("Option", 1, 0, 0) = "" Then ' must have description
                DorleVo.clsDmsData.DmsMsgbox("Must have description!", MsgBoxStyle.Exclamation, "Option Maintenance")
                Exit Sub
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception  'Error handling
            ' Errors are only written to diagnostics, so the dialog stays open if closing fails.
            Me.WriteDiagnostics("QualaVelParameters.frmPriceListOption.btnOk_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception  'Error handling
            Me.WriteDiagnostics("QualaVelParameters.frmPriceListOption.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        Try
            ' Cost is only recalculated when retail is positive, so a zero or negative retail
            ' leaves the existing cost untouched.
            If dms.get_datanumeric("Option", 2, 0, 0) > 0 Then
                Try
                    ' Cost is retail times (10000 minus discount) over 10000, rounded half up
                    ' through Int(x + 0.5). For example, retail 999 and discount 2500 give 749.25,
                    ' plus 0.5 is 749.75, and Int gives 749. The empty Catch leaves cost as it was
                    ' if any step fails.
                    dms.set_datanumeric("Option", 4, 0, 0, Int(dms.get_datanumeric("Option", 2, 0, 0) * (10000 - dms.get_datanumeric("Option", 3, 0, 0)) / 10000 + 0.5))
                Catch
                End Try
            End If
        Catch ex As Exception  'Error handling
            Me.WriteDiagnostics("QualaVelParameters.frmPriceListOption.DmsTextBox5_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

End Class
