' A dialog that supersedes one part number with another, or clears an existing supersession. The
' constructor fills the Data request record with the existing part, branch and staff, then loads
' that part's details into Part1. The Load handler warns if those details report a supersession
' loop. The supersede button sends Data to the parts program and then to the online retail
' program, closing with OK only when both report success.
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmPartsSupercede

    Public Sub New(ByVal ExistingPartNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Data field 1 holds the existing part and field 2 the target part, which NewPartNo
        ' returns; fields 3 and 4 carry branch and staff.
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1, 0, 0) = ExistingPartNo 'existing part no
        dms.data("Data", 3, 0, 0) = dmsuser.BranchNo 'branch
        dms.data("Data", 4, 0, 0) = dmsuser.StaffNo 'staff

        dms.CreateRecordOnly("Part1")
        dms.CreateRecordOnly("Part2")


        ' tmp is the request record for each WIN.PARTS.DETAILS lookup, and field 5 is always set
        ' to "0" here.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = ExistingPartNo
        dms.data("tmp", 3, 0, 0) = dmsuser.BranchNo
        dms.data("tmp", 4, 0, 0) = dmsuser.StaffNo
        dms.data("tmp", 5, 0, 0) = "0"

        ' Part1 receives the existing part's details before the form loads, so the Load handler
        ' can inspect them.
        dms.record("Part1") = dms.CallProg("WIN.PARTS.DETAILS", dms.record("tmp"))
    End Sub

    Private Sub frmPartsSupercede_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Field 47 holds the loop's part numbers as separate values. Value 1 starts the text and
        ' values 2 through Dcount are appended, so values A, B, A give "A, B, A". With one value
        ' the For loop body never runs.
        If dms.data("Part1", 46, 0, 0) = "1" Then
            Dim Loop1 As String = dms.data("Part1", 47, 1, 0)

            For i As Integer = 2 To dms.Dcount("Part1", 47, 0)
                Loop1 &= ", " & dms.data("Part1", 47, i, 0)
            Next

            DmsMsgbox("Error: Supercession loop detected!" & vbCrLf & "Loop order: " & Loop1, MsgBoxStyle.Exclamation, "Parts Loop Supercession Detected")
        End If
    End Sub
    ''' <summary>
    ''' Fires when DmsTextBox2 updates and looks up the part in Data field 2 into Part2, reusing
    ''' tmp's branch, staff and flag fields. Errors are only logged.
    ''' </summary>
    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try
            dms.createrecordonly("tmp2")
            dms.data("tmp", 1, 0, 0) = dms.data("Data", 2, 0, 0)
            dms.data("tmp", 3, 0, 0) = dmsuser.BranchNo
            dms.data("tmp", 4, 0, 0) = dmsuser.StaffNo
            dms.data("tmp", 5, 0, 0) = "0"
            dms.record("Part2") = dms.callprog("WIN.PARTS.DETAILS", dms.record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("frmPartsSupercede_DmsTextBox2_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public ReadOnly Property NewPartNo() As String
        Get
            Return dms.data("Data", 2, 0, 0)
        End Get

    End Property
    Private Sub btnSuperced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuperced.Click
        Try
            ' The self-supersede check runs before the blank check.
            If dms.data("Data", 1, 0, 0) = dms.data("Data", 2, 0, 0) Then
                DmsMsgbox("Cannot supercede part to itself!", MsgBoxStyle.Exclamation, "Supercede Part")

                Exit Sub
            End If

            If dms.data("Data", 2, 0, 0).Trim = "" Then
                DmsMsgbox("You must enter a part no to supercede to!", MsgBoxStyle.Exclamation, "Supercede Part")

                Exit Sub
            End If

            ' Both result records start empty, so field 1 of SResult can be read at the final
            ' check even when the retail program is not called.
            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("SResult")

            dms.record("Result") = dms.callprog("WIN.PARTS.SUPERCEDE", dms.record("Data"))
            dms.data("Data", 3, 0, 0) = dmsuser.BranchNo
            ' The retail program runs only after the parts program returns "1". Both must return
            ' "1" or the form stays open with an error.
            If dms.data("Result", 1, 0, 0) = "1" Then
                dms.record("SResult") = dms.CallProg("WIN.RETAIL.ONLINE.SUPERCEDE.PRODUCT", dms.record("Data"))
            End If

            If dms.data("Result", 1, 0, 0) = "1" And dms.data("SResult", 1, 0, 0) = "1" Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                DmsMsgbox("Error superceding part!", MsgBoxStyle.Exclamation, "Parts Supercession")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsSupercede_btnSuperced_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox("Error superceding part!", MsgBoxStyle.Exclamation, "Parts Supercession")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartsSupercede_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click

        Try
            Dim response As MsgBoxResult
            response = DmsMsgbox("Clear Supercession on Part?", MsgBoxStyle.YesNo, "Supercession")
            If response = MsgBoxResult.Yes Then

                ' Supercession is held at stock data table 17. We just need to clear that here and save the file.
                dms.createrecord("Part", "PARTS.MFR.DATA", dms.data("Data", 1, 0, 0), clsDmsData.ReadAction.LockIfExists)
                dms.data("Part", 17, 0, 0) = ""
                dms.WriteRecord("Part")

                ' OK is returned after both a supersede and a removal, so DialogResult alone does
                ' not tell the caller which happened.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsSupercede_btnRemove_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
