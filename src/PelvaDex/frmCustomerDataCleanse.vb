' Runs a customer-history step when dmsBtnCustDates is clicked. The year count from NumericUpDown1
' goes into an "args" record, the program named by _STEPONE is called through DorleVo.clsDmsData,
' and its reply is split into rows and cells. A wait message covers the call and is cleared on
' success and on failure, and any exception goes to ShowErrMsg and to diagnostics.
Imports System.ComponentModel

Public Class frmCustomerDataCleanse

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


#End Region

    Private Const _STEPONE = "WIN.UTIL.CUST.DATES"
   
    ''' <summary>
    ''' Each style holds a MessageBoxIcon value, so it can serve as the icon.
    ''' </summary>
    Private Enum MsgStyle
        errMsg = Windows.Forms.MessageBoxIcon.Error
        warnMsg = Windows.Forms.MessageBoxIcon.Warning
    End Enum

    Private Sub dmsBtnCustDates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnCustDates.Click
        GetCustomerList()

      End Sub

    Private Sub GetCustomerList()
        ' Convert.ToInt32 rounds the Decimal to the nearest even number, so 2.5 becomes 2.
        Dim intNoOfYears As Integer = System.Convert.ToInt32(NumericUpDown1.Value)
        Dim intI As Integer = 0
        Dim bEof As Boolean = False
        Dim strResults As String = ""
        Dim dms As DorleVo.clsDmsData = Nothing
        Try
            dms = New DorleVo.clsDmsData
            dms.PleaseWait("Reading Customer History, this maay take several minutes!")

            If Not IsNothing(DmsObjects.User.Diag) Then
                dms.NavDiag = DmsObjects.User.Diag
            End If
            Dim arRows As String()
            With dms
                .CreateRecordOnly("args")
                .CreateRecordOnly("result")
                .data("args", 1, 0, 0) = intNoOfYears.ToString
                .record("result") = .CallProg(_STEPONE, .record("args"))

                arRows = .record("result").StringVal.Split(DorleVo.clsDmsData.AM)

            End With
            For Each strCell As String In arRows
                intI = intI + 1
                ' intI counts from 1, so rows 1 and 2 are skipped and splitting starts at row 3.
                If intI > 2 Then
                    Dim arCells As String() = strCell.Split(DorleVo.clsDmsData.VM)
                End If
            Next
            dms.PleaseWaitClear()
            dms = Nothing
        Catch ex As Exception
            ' dms stays Nothing if its constructor threw.
            If dms IsNot Nothing Then
                dms.PleaseWaitClear()
            End If
            ShowErrMsg(MsgStyle.errMsg, ex.Message, "Step 1 Error")
            MyBase.WriteDiagnostics("frmCustomerDataCleanse_GetCustomerList - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub ShowErrMsg(ByVal Typ As MsgStyle, ByVal Text As String, ByVal Title As String)
        Dim intResults As Integer
        intResults = DorleVo.clsDmsData.DmsMsgbox("Error: " & Text, Typ, Title)

    End Sub

End Class
