' Keeps a sales order's print choices as numeric flags in a shared "Quote" record rather than in
' form fields. The constructor stores whether this is an order, and Load then uses that to write
' the default flags. Each Boolean property reads or writes one flag: field 1 is PrintQuote, 2 is
' PrintApproval, 3 is PreviewOnly and 4 is PrintOrder. A flag reads True only when it equals 1,
' and setters write 1 or 0.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports Navigator.DmsObjects

Public Class frmSalesOrderPrintOptions

    ''' <summary>
    ''' Set once in the constructor so that Load, which runs later, can choose the defaults.
    ''' </summary>
    Private _IsOrder As Boolean '' Flag to indicate if the Sales Order is an Order

    Public Sub New(ByVal isOrder As Boolean)
        MyBase.New()
        'form initialises components
        InitializeComponent()

        _IsOrder = isOrder
    End Sub

    Private Sub frmSalesOrderPrintOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Quote")
            ' For an order, quote printing defaults off and order printing on; otherwise quote
            ' printing defaults on, field 4 is not written, and the order option is disabled.
            If _IsOrder Then
                dms.set_data("Quote", 1, 0, 0, "0")
            Else
                dms.set_data("Quote", 1, 0, 0, "1")
            End If
            dms.set_data("Quote", 2, 0, 0, "0")
            dms.set_data("Quote", 3, 0, 0, "0")

            If _IsOrder Then
                dms.set_data("Quote", 4, 0, 0, "1")
            Else
                txtOrder.enabled = False
            End If

        Catch ex As Exception
            ' Errors are only logged, so the form still opens with whatever flags were set before
            ' the failure.
            WriteDiagnostics("frmSalesOrderPrintOptions_" & "frmSalesOrderPrintOptions_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property PrintQuote() As Boolean
        Get
            ' Any stored value other than 1 reads as False; for example, 2 gives False.
            If dms.get_datanumeric("Quote", 1, 0, 0) = 1 Then
                Return True
            End If

            Return False
        End Get

        Set(ByVal Value As Boolean)
            If Value Then
                dms.set_datanumeric("Quote", 1, 0, 0, 1)
            Else
                dms.set_datanumeric("Quote", 1, 0, 0, 0)
            End If
        End Set
    End Property

    Public Property PrintOrder() As Boolean
        Get
            If dms.get_datanumeric("Quote", 4, 0, 0) = 1 Then
                Return True
            End If

            Return False
        End Get

        Set(ByVal Value As Boolean)
            If Value Then
                dms.set_datanumeric("Quote", 4, 0, 0, 1)
            Else
                dms.set_datanumeric("Quote", 4, 0, 0, 0)
            End If
        End Set
    End Property

    Public Property PrintApproval() As Boolean
        Get
            If dms.get_datanumeric("Quote", 2, 0, 0) = 1 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal Value As Boolean)
            If Value Then
                dms.set_datanumeric("Quote", 2, 0, 0, 1)
            Else
                dms.set_datanumeric("Quote", 2, 0, 0, 0)
            End If
        End Set
    End Property

    Public Property PreviewOnly() As Boolean
        Get
            If dms.get_datanumeric("Quote", 3, 0, 0) = 1 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal Value As Boolean)
            If Value Then
                dms.set_datanumeric("Quote", 3, 0, 0, 1)
            Else
                dms.set_datanumeric("Quote", 3, 0, 0, 0)
            End If
        End Set
    End Property

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        ' The button only closes the form; the choices stay readable afterwards through the
        ' properties, which read the record.
        Me.Close()
    End Sub
End Class
