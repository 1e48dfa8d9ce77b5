' Keeps a "rate" record for one labour rate: the two-argument constructor seeds its name and cost,
' and saving fills in branch, staff and request type before sending the record to a server
' program.
Imports DorleVo
Public Class frmLabourRatesChange
    Public Sub New(name As String, cost As String)
        MyBase.New
        InitializeComponent()
        ' Fields 1 and 2 are what nameTxt and pricetxt show, set by their Amc values.
        dms.CreateRecordOnly("rate")
        dms.data("rate", 1, 0, 0) = name
        dms.datamr2("rate", 2, 0, 0) = cost
    End Sub
    Public Sub New()
        MyBase.New
        InitializeComponent()
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        updateLabourRate("POST")
    End Sub

    ''' <summary>
    ''' Async Sub, so the save handler does not wait; request lands in field 5.
    ''' </summary>
    Private Async Sub updateLabourRate(request As String)
        Try
            ' Sends only when both name and cost are non-empty.
            If dms.data("rate", 1, 0, 0) <> "" And dms.data("rate", 2, 0, 0) <> "" Then
                dms.data("rate", 3, 0, 0) = dmsuser.BranchNo
                dms.data("rate", 4, 0, 0) = dmsuser.StaffNo
                dms.data("rate", 5, 0, 0) = request
                Dim retstr = Await dms.CallProgAsync("WIN.WORKS.LABOUR.RATE.SET.CUSTOM", dms.record("rate"))
                Me.Close()
            Else
                clsDmsData.DmsMsgbox("Enter a name and cost")
            End If
        Catch ex As Exception
            ' A failed call leaves the form open with the error shown.
            clsDmsData.DmsMsgbox(ex.Message)
        End Try

    End Sub
End Class
