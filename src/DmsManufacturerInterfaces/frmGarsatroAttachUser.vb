' Lets the user pick a staff member from a list returned by a remote web service and hands that
' member's id back to the caller. On load, the branch's parameter record decides which of two
' services is queried. Either populate routine resets a two-column table, sends fields 1 and 2 of
' that record as the getstaff arguments, and adds one row per staffmember node. Clicking a row
' stores its id. Selecting a row, or pressing Select once an id is stored, closes the form with
' OK, and the caller then reads staffno. Errors in every handler are written to diagnostics rather
' than raised.
Imports DorleVo.clsDmsData
Imports System.Xml
Public Class frmGarsatroAttachUser

    ''' <summary>
    ''' Holds the column 1 value of the last clicked or selected row, and stays Nothing until then.
    ''' </summary>
    Dim _StaffNo As String


    Private Sub frmGarsatroAttachUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            'Are we using e-GoodManners?
            dms.createrecord("GarsatroLogin", "PARAMETERS", "GARSATRO.LOGIN." & TalvoTia.frmDmsBase.dmsuser.BranchNo, ReadAction.None)

            ' Field 3 of this branch's GARSATRO.LOGIN parameter record picks the service: "1" full, "2"
            ' hub; any other value, including blank, warns and cancels.
            Select Case dms.get_data("GarsatroLogin", 3)
                Case "1"
                    PopulateFull()
                Case "2"
                    PopulateHub()
                Case Else
                    DmsMsgbox("e-Goodmanners not set-up!", MsgBoxStyle.Exclamation, "e-GM Not setup")
                    ' The result is set before closing so the caller sees the dialog as cancelled.
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Me.Close()
            End Select

        Catch ex As Exception
            ' A failure here is only logged, so the form is not closed by this handler.
            WriteDiagnostics("frmGarsatroAttachUser_frmGarsatroAttachUser_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub PopulateFull()

        Try

            Dim egmobj As New com.bribetor.webservice.egmdataxchangev3Service, doc As XmlDocument

            Dim manufid As String, manufname As String
            Dim nodes As XmlNodeList


            doc = New XmlDocument

            With DmsTable1

                ' The table is cleared and its columns redefined on each call, so it holds only
                ' this call's rows.
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Id"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 100
                .resizeTable()

            End With

            ' The reply must be XML text for LoadXml to accept it; anything else throws and the
            ' table stays empty.
            doc.LoadXml(egmobj.getstaff(dms.get_data("GarsatroLogin", 1), dms.get_data("GarsatroLogin", 2)))

            ' The path is relative to the document, so the root element must be ResultSet; any
            ' other root yields no nodes and no rows.
            nodes = doc.SelectNodes("ResultSet/staffmember")

            For Each actionsNode As XmlNode In nodes

                ' If a staffmember lacks either child, SelectSingleNode returns Nothing and
                ' InnerText throws, so earlier rows stay and the remaining nodes are skipped.
                manufid = actionsNode.SelectSingleNode("salesmanid").InnerText
                manufname = actionsNode.SelectSingleNode("salesmanname").InnerText

                DmsTable1.AddRow(New String() {manufid, manufname}, False, False)

            Next

        Catch ex As Exception
            WriteDiagnostics("frmGarsatroAttachUser_PopulateFull - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub PopulateHub()

        Try

            ' Same steps as PopulateFull against the hub service, so any parsing change must be
            ' made in both routines.
            Dim egmobj As New com.bribetor.hubwebservice.manufhubv1Service, doc As XmlDocument

            Dim manufid As String, manufname As String
            Dim nodes As XmlNodeList


            doc = New XmlDocument

            With DmsTable1

                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Id"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 100
                .resizeTable()

            End With

            doc.LoadXml(egmobj.getstaff(dms.get_data("GarsatroLogin", 1), dms.get_data("GarsatroLogin", 2)))

            nodes = doc.SelectNodes("ResultSet/staffmember")

            For Each actionsNode As XmlNode In nodes

                manufid = actionsNode.SelectSingleNode("salesmanid").InnerText
                manufname = actionsNode.SelectSingleNode("salesmanname").InnerText

                DmsTable1.AddRow(New String() {manufid, manufname}, False, False)

            Next

        Catch ex As Exception
            WriteDiagnostics("frmGarsatroAttachUser_PopulateHub - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A selection closes at once with OK and stores that row's first column as the id.
    ''' </summary>
    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
            _StaffNo = DmsTable1.data(RowNo, 1)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmGarsatroAttachUser_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Read by the caller after the dialog closes; it still holds the last clicked id even when the
    ''' dialog was cancelled.
    ''' </summary>
    Public ReadOnly Property staffno() As String
        Get
            Return _StaffNo
        End Get

    End Property

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' A click only records the id; closing waits for Select or a row selection.
            _StaffNo = DmsTable1.data(RowNo, 1)
        Catch ex As Exception
            WriteDiagnostics("frmGarsatroAttachUser_DmsTable1_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' In VB, Nothing compares equal to "", so the button does nothing until a row has been
            ' clicked or selected.
            If _StaffNo <> "" Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmGarsatroAttachUser_btnSelect_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmGarsatroAttachUser_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
