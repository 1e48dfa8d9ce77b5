''' <summary>
''' Lists retail stock for the current user's branch and opens a maintenance dialog for a selected
''' row. Loading and the refresh button both run Populate, which shows a wait message, builds a
''' temporary record holding the branch number and starts WIN.RETAIL.STOCK.LIST asynchronously. The
''' wait message is cleared when PopulateComplete fires, or when Populate fails. HeadOfficeToolkit
''' picks which maintenance form a selection opens.
''' </summary>
Public Class frmRetailStockList
    Inherits TalvoTia.fmDmsBaseReport

    Private _HeadOfficeToolkit As Boolean = False

    Public Property HeadOfficeToolkit() As Boolean
        Get
            Return _HeadOfficeToolkit
        End Get
        Set(value As Boolean)
            _HeadOfficeToolkit = value
        End Set
    End Property

    Private Sub frmRetailStockList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub


    Private Sub Populate()
        Try
            PopulateStatusBar()

            dms.PleaseWait("Building Stock List")

            dms.CreateRecordOnly("tmp")

            ' Field 1 of the temporary record carries the user's branch number as text, the only
            ' value passed to the report call.
            dms.set_data("tmp", 1, 0, 0, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo))

            Me.DmsReport.PopulateCallAsync("WIN.RETAIL.STOCK.LIST", dms.record("tmp"), False)

        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailStockList_Populate - Error: " & ex.Message, Nothing)
            ' After a failure no completion event clears the wait message, so it is cleared here.
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Unable to build the stock list: " & ex.Message, MsgBoxStyle.Exclamation, "Stock List")
        End Try


    End Sub
    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        Try
            If _HeadOfficeToolkit = True Then

                Using frm As New frmRetailProductMaintenance(DmsReport.Item(RowNo, 0))
                    frm.ShowDialog()
                End Using
            Else

                Using frm As New frmRetailShopProductMaintenance(DmsReport.Item(RowNo, 0))
                    frm.ShowDialog()
                End Using
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailStockList_DmsReport_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    Private Sub Populated(ByVal Sender As DorleVo.DmsReport) Handles DmsReport.PopulateComplete
        dms.PleaseWaitClear()
    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Populate()
    End Sub

End Class
