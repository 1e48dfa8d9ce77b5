''' <summary>
''' Shows and prints an extended discount matrix for one franchise, branch and discount code. On
''' load, LoadData builds an args record from franCode, the user's branch and DiscCodeAtt. One RPC
''' call returns the header values for the labels, and a second call fills the dmsTblCodes grid from
''' the same args. The button prints that grid, while pd_PrintPage draws pnlMainArea as one image.
''' </summary>
Public Class frmPartsExtendedDiscTable

#Region " Constant Declarations "

    Const _RPCNAME As String = "WIN.PARTS.EXTENDED.DISC.PRINT"
    Const _RPCPARS As String = "WIN.PARTS.EXTENDED.DISC.PARS"

#End Region

#Region " Property Variables "

    ''' <summary>
    ''' Read only when the form loads, so callers must set it before showing the form; it is also
    ''' added to the printed title.
    ''' </summary>
    Public franCode As String = String.Empty
    ''' <summary>
    ''' Sent to the server as text, e.g. 7 becomes "7".
    ''' </summary>
    Public DiscCodeAtt As Integer = 0
    Public DiscDesc As String = String.Empty

#End Region

#Region " Event Procedures "

    Private Sub frmPartsExtendedDiscTable_Load(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles MyBase.Load
        Try
            ' Any failure here is only logged, so the form still opens with labels not yet filled.
            Format()
            LoadData()
        Catch ex As Exception
            WriteDiagnostics("frmPartsExtendedDiscTable Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, _
                             ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Dim ppan As New DorleVo.PanelPrint(pnlMainArea)
        Dim gr As System.Drawing.Graphics = ev.Graphics

        Try

            ' The panel snapshot is drawn at offset 10,50 on a single page, since HasMorePages is
            ' set to False.
            gr.DrawImage(ppan.PrintPanel(), 10, 50)

            gr.Dispose()
            ev.HasMorePages = False
            ppan = Nothing
            gr = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmPartsExtendedDiscTable.pd_PrintPage Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton1.Click

        PrintMatrix()

    End Sub

#End Region

#Region " Utility Procedures "

    Private Sub Format()
        Me.pnlMainArea.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub LoadData()

        With dms

            .CreateRecordOnly("args")
            .CreateRecordOnly("pars")

            .data("args", 1) = franCode
            .data("args", 2) = dmsuser.BranchNo
            .data("args", 3) = DiscCodeAtt.ToString

            ' Fields 1 to 5 of the reply fill the labels below, and the same args record is then
            ' reused for the grid call.
            .record("pars") = .CallProg(_RPCPARS, .record("args"))

            lblTitle.Text = "Extended Discount Matrix - as at " & .data("pars", 1) & " " & .data("pars", 2)
            lblBranch.Text = .data("pars", 5)
            lblFran.Text = .data("pars", 3)
            lblHeader.Text = "Showing extended discount values (all codes) for table: " & .data("pars", 4)
            lblFooter.Text = "Prepared/Printed by: " & TalvoTia.frmDmsBase.dmsuser.StaffName

            'Calls the prog for the dmsTblCodes values
            dmsTblCodes.PopulateCall(_RPCNAME, .record("args"))

        End With

    End Sub

    Private Sub PrintMatrix()

        Try

            ' With franCode "AB" the title is "Discount Table AB"; errors are logged, not shown.
            dmsTblCodes.Print("Discount Table " & Me.franCode, False)

        Catch ex As Exception
            WriteDiagnostics("frmPartsExtendedDiscTable.PrintMatrix Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region

End Class
