' Drives a drill-down picker for a vehicle, identified by its VIN. Each row selection appends a
' level to the path label and fetches the next list through the backend program. At the fourth
' level, the selected code is sent as final, and the reply fills the shared "VLMdata" record and
' the parts grid. SendFinal must run before the pick-list and create buttons, because both read
' "VLMdata".
Imports DorleVo.clsDmsData

Public Class frmFordVLM
    ''' <summary>
    ''' Declared without a type, so this holds Object; it is set once in the constructor and is sent
    ''' with every backend request.
    ''' </summary>
    Private Property VinNumber
    Private Property CustomerId
    Sub New(vin As String, cusNum As String)
        VinNumber = vin
        CustomerId = cusNum
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Raised once per job line by CreateButton, and jobLine is the zero-based line index.
    ''' </summary>
    Public Event AddJobVLM(JobCode As String, JobTime As String, JobDescription As String, jobLine As Integer)
    Private Sub frmFordVLM_Load(sender As Object, e As EventArgs) Handles Me.Load
        path.Text = ""
        ' "L" asks for the top level, with the path cleared first so that drill depth starts at
        ' zero.
        PopulateReport("L")
    End Sub
    Private Sub VLMreport_RowSelected2(rowNo As Integer) Handles VLMreport.RowSelected2
        ' Each level adds "\code", so "\A\B\C".Split gives {"", "A", "B", "C"}, which is length 4
        ' after three levels, and the next pick is final.
        If path.Text.Split("\"c).Length = 4 Then 
            If DmsMsgbox("This is final code, continue?", MsgBoxStyle.YesNo, "Ford VLM") = MsgBoxResult.Yes Then 
                SendFinal(VLMreport(rowNo, 1))
            End If
        Else
            ' Column 0 is shown in the path while column 1 is the parameter for the next level.
            path.Text &= "\" & VLMreport(rowNo, 0)
            PopulateReport(VLMreport(rowNo, 1))
        End If
    End Sub
    Private Sub SendFinal(finalCode As String)
        dms.CreateRecordOnly("SendData")
        dms.data("SendData", 1) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.data("SendData", 2) = finalCode
        dms.data("SendData", 3) = VinNumber
        dms.data("SendData", 4) = "F"
        dms.data("SendData", 5) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.data("SendData", 6) = CustomerId
        dms.CreateRecordOnly("VLMdata")
        ' The reply replaces the whole "VLMdata" record, which the later buttons read.
        dms.record("VLMdata") = dms.CallProg("FORD.VLM.CALL", dms.record("SendData"))
        LastStepPanel.Visible = True
        With PartsList
            .ClearTable()
            .Cols = 3
            .ColHeaderDesc(1) = "Part Number"
            .ColHeaderDesc(2) = "Part Description"
            .ColHeaderDesc(3) = "Price"
            .ColWidth(1) = 100
            .ColWidth(2) = 300
            .ColWidth(3) = 50
            .ColJustification(3) = HorizontalAlignment.Right
            .resizeTable()
            ' There is one row per value in field 4, and price is field6/100 + field7/100, so 1250
            ' and 300 give 12.5 + 3 = 15.5. A non-numeric value makes CDbl throw.
            For i As Integer = 1 To dms.Dcount("VLMdata", 4)
                .AddRow(New String() {dms.data("VLMdata", 4, i), dms.data("VLMdata", 5, i),
                                      ((CDbl(dms.data("VLMdata", 6, i)) / 100) + (CDbl(dms.data("VLMdata", 7, i))) / 100)}, False, False)
            Next
        End With
        ' Field 21 stores the sum of fields 14 and 15 in the record only, and nothing here
        ' displays it.
        dms.data("VLMdata", 21, 0, 0) = Convert.ToDouble(dms.data("VLMdata", 14, 0, 0)) + Convert.ToDouble(dms.data("VLMdata", 15, 0, 0))
    End Sub
    Private Sub PopulateReport(params As String)
        dms.CreateRecordOnly("SendData")
        dms.data("SendData", 1) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.data("SendData", 2) = params
        dms.data("SendData", 3) = VinNumber
        ' The fill is asynchronous, so the report changes after this returns.
        Me.VLMreport.PopulateCallAsync("FORD.VLM.CALL", dms.record("SendData"), False)
    End Sub
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        If path.Text = "" Then 
            Exit Sub
        End If
        ' This rebuilds the path without its last segment: "\A\B\C" becomes "\A\B", and "\A"
        ' (length 2) becomes "".
        Dim pathArray As String() = path.Text.Split("\"c)
        path.Text = ""
        For i As Integer = 1 To pathArray.Length - 2
            path.Text &= "\" & pathArray(i)
        Next
        ' The request carries only "B", not the remaining path.
        PopulateReport("B")
    End Sub
    Private Sub CreatePickListButton_Click(sender As Object, e As EventArgs) Handles CreatePickListButton.Click
        Dim totalParts As Integer
        Dim totalLabour As Integer
        ' With no part lines, this returns silently and makes no backend call.
        If dms.Dcount("VLMdata", 4) = 0 Then
            Exit Sub
        End If
        dms.CreateRecordOnly("Response")
        dms.CreateRecordOnly("Request")
        dms.data("Request", 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.data("Request", 2) = "VLM"
        dms.data("Request", 3) = CustomerId 
        dms.data("Request", 4) = dms.data("VLMdata", 2, 1)
        dms.data("Request", 5) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.data("Request", 6) = dms.data("VLMdata", 4)
        dms.data("Request", 7) = dms.data("VLMdata", 8)
        For i As Integer = 1 To dms.Dcount("VLMdata", 4) 
            dms.data("Request", 8, i, 1) = dms.data("VLMdata", 6, i)
            dms.data("Request", 8, i, 2) = dms.data("VLMdata", 7, i)
            ' This adds field 6 into an Integer, which rounds fractions and throws on non-numeric
            ' text, and the values stay in the hundredths used by the grid.
            totalParts += dms.data("VLMdata", 6, i)
        Next
        dms.data("Request", 9) = dms.data("VLMdata", 9)
        dms.data("Request", 10) = dms.data("VLMdata", 11)
        ' Labour lines are counted by field 9, independent of the part count.
        For i As Integer = 1 To dms.Dcount("VLMdata", 9) 
            dms.data("Request", 11, i, 1) = dms.data("VLMdata", 12, i)
            dms.data("Request", 11, i, 2) = dms.data("VLMdata", 13, i)
            totalLabour += dms.data("VLMdata", 12, i)
        Next
        dms.data("Request", 12) = totalParts
        dms.data("Request", 13) = totalLabour
        dms.record("Response") = dms.CallProg("WIN.FORD.FCJ.CREATE.PICKLIST", dms.record("Request"))
        If dms.data("Response", 1, 0, 0) = "0" Then 'PickListNumber=0 therefore =ERROR
            DmsMsgbox("Error: " & dms.data("Response", 2), MsgBoxStyle.Exclamation, "Ford Fixed Content Job - Create Pick List")
            Exit Sub
        Else
            ' Both outcomes display the reply's field 2 text and differ only in the prefix.
            DmsMsgbox("Message: " & dms.data("Response", 2), MsgBoxStyle.Exclamation, "Ford Fixed Content Job - Create Pick List")
        End If
    End Sub
    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' Hiding the panel leaves "VLMdata" intact, so the buttons still act on the last reply.
        LastStepPanel.Visible = False
    End Sub
    Private Sub CreateButton_Click(sender As Object, e As EventArgs) Handles CreateButton.Click
        ' This loops over the values in field 2, passing the one-based record index while the
        ' event gets i zero-based.
        For i As Integer = 0 To dms.Dcount("VLMdata", 2) - 1
            RaiseEvent AddJobVLM(dms.data("VLMdata", 2, i + 1), dms.datamr2("VLMdata", 3, i + 1, 0), dms.data("VLMdata", 1, i + 1), i)
        Next
    End Sub
End Class
