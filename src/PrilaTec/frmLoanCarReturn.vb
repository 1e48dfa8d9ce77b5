' A dialog for recording a loan car's return, keeping the date, time, mileage and notes in one
' "loancar" record held by the inherited dms object. The constructor creates that record and
' prefills the return date and time with the current values. The OK button requires a date and
' time, asks for confirmation if mileage is blank, then closes with DialogResult OK so the caller
' can read the values through the read-only properties. Another button opens the notes dialog for
' the car in LoanCarRec, which the caller sets beforehand.
Imports TalvoTia

Public Class frmLoanCarReturn
    Inherits frmDmsBase
    Public LoanCarRec As String = String.Empty
    Public UpdateRec As String = String.Empty
    Private _data() As String
    Private _loanCarId As String = String.Empty

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("loancar")
        ' Field 2 is read back as DateReturned and field 3 as TimeReturned, so these prefills let
        ' the first two OK checks pass unless the user clears the fields.
        dms.dataDate("loancar", 2, 0, 0) = CStr(DorleVo.clsDmsData.Date())
        dms.dataTime("loancar", 3, 0, 0) = Now().ToShortTimeString
    End Sub

    Private Sub frmLoanCarReturn_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        If dms.data("loancar", 2, 0, 0) = String.Empty Then
            DorleVo.clsDmsData.DmsMsgbox("No Return date entered! Please fill the required informations", MsgBoxStyle.OkOnly, "Incomplete Fields")
            Return
        End If

        If dms.data("loancar", 3, 0, 0) = String.Empty Then
            DorleVo.clsDmsData.DmsMsgbox("No Return time entered! Please fill the required informations", MsgBoxStyle.OkOnly, "Incomplete Fields")
            Return
        End If

        ' Blank mileage is only a soft check: answering Yes goes on to ValidateFields, while No
        ' leaves the dialog open for editing.
        If dms.data("loancar", 4, 0, 0) = String.Empty Then
            If DorleVo.clsDmsData.DmsMsgbox("No Return mileage entered! Continue?", MsgBoxStyle.YesNo, "Incomplete Fields") = MsgBoxResult.No Then
                Return
            End If
        End If

        If ValidateFields() Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Public ReadOnly Property DateReturned() As String
        Get
            Return dms.data("loancar", 2, 0, 0)
        End Get
    End Property

    Public ReadOnly Property TimeReturned() As String
        Get
            Return dms.data("loancar", 3, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Mileage() As String
        Get
            Return dms.data("loancar", 4, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Notes() As String
        Get
            Return dms.data("loancar", 5, 0, 0)
        End Get
    End Property

    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton2.Click
        ' Closes without setting DialogResult to OK, so the caller does not treat the return as
        ' accepted.
        UpdateRec = String.Empty
        Me.Close()
    End Sub

    Private Sub DmsButton3_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton3.Click
        GetNotes()
    End Sub

    Public Property Description() As Object
        Get
            Return dms.data("loancar", 1, 0, 0)
        End Get
        Set
            ' CStr converts whatever object is assigned, so field 1 always holds a string.
            dms.data("loancar", 1, 0, 0) = CStr(Value)
        End Set
    End Property

    Private Function ValidateFields() As Boolean
        Return True
    End Function

    Private Sub GetNotes()
        Try
            Dim frmNotes As New frmLoanCarsNotes()
            ' An empty LoanCarRec is passed on to the notes form unchanged.
            frmNotes.CarId = LoanCarRec
            frmNotes.ShowDialog()
            Try
                frmNotes.Dispose()
                frmNotes = Nothing
            Catch
            End Try
        Catch ex As Exception
            ' Failures while opening the notes form are logged, not shown, and the return dialog
            ' stays open.
            WriteDiagnostics("Error loading Loan Car Notes: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
