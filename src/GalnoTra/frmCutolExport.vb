''' <summary>
''' Runs a nominal ledger extract for an entered period and shows the rows returned in a sortable
''' table. The constructor creates the CutolData record that the button reads its period from. Load
''' fills a Params record. The button sends the whole CutolData record to WIN.CREATE.CUTOL, then
''' formats and sorts the result.
''' </summary>
Public Class frmCutolExport
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
        dms.createrecord("CutolData", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
    End Sub

    Private Sub frmCutolExport_MenuComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MenuComplete

    End Sub

    Private Sub frmCutolExport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("Params", "PARAMETERS", "JUNK")
            ' Control 6 gets the running assembly's version; subfields 1 and 2 of control 1 take
            ' the first two DmsLookup1 values.
            dms.set_data("Params", Control:=6, Vmc:=0, Svmc:=0, Input:=System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString)
            dms.set_data("Params", Control:=1, Vmc:=0, Svmc:=1, Input:=DmsLookup1.Value(0))
            dms.set_data("Params", Control:=1, Vmc:=0, Svmc:=2, Input:=DmsLookup1.Value(1))
        Catch ex As Exception
            ' Failures are only written to diagnostics, so the form still opens.
            WriteDiagnostics("GalnoTra.frmCutolExport_Load() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' An empty field 1 means no period was entered, so nothing is sent.
        If dms.get_data("CutolData", 1) = "" Then
            dms.DmsMsgbox("Pleas enter Nominal Ledger Period Number", MsgBoxStyle.Exclamation, "Cutol Extract Error")
            Exit Sub
        End If
        Try
            ' The button is disabled during the call and re-enabled on success and in the Catch.
            sender.ENABLED = False
            DmsTable1.PopulateCall("WIN.CREATE.CUTOL", dms.get_record("CutolData"))
            DmsTable1.AllowManualSort = True
            DmsTable1.ColJustification(2) = HorizontalAlignment.Right
            DmsTable1.ColJustification(3) = HorizontalAlignment.Right
            DmsTable1.ColJustification(4) = HorizontalAlignment.Right
            DmsTable1.ColJustification(5) = HorizontalAlignment.Right
            DmsTable1.ColJustification(6) = HorizontalAlignment.Right
            DmsTable1.ColJustification(7) = HorizontalAlignment.Right
            DmsTable1.ColJustification(8) = HorizontalAlignment.Right
            ' Rows are sorted ascending by column 10 once the table is filled.
            DmsTable1.SortColumn(10, SortOrder.Ascending)
            sender.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCutolExport.DmsButton1_Click() - Error: " & ex.Message)
            sender.Enabled = True
        End Try
    End Sub
End Class
