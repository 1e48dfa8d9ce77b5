''' <summary>
''' Lets a branch set up its VW comms parameters by editing several PARAMETERS records held in the
''' shared dms data object. Load creates or reads each record under a named handle, and Save writes
''' them all back and then runs a server program with the comms record. The discount table and three
''' cost controls follow the Make lookup's value. Discount rows are edited in a dialog that returns
''' the whole discount record. A button fills the Fish record's service fields from a host the user
''' types in.
''' </summary>
Public Class frmVWCommsSetup


    Private Sub frmVWCommsSetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try

            ' ReadAction.Create is used for every record, so missing keys open as new records; the
            ' branch number in some keys gives each branch its own copy.
            dms.createrecord("Param1", "PARAMETERS", "EXPORT.VAG.COMMS." & dmsuser.BranchNo, clsDmsData.ReadAction.Create)
            dms.createrecord("Fish", "PARAMETERS", "VW.FISH." & dmsuser.BranchNo, clsDmsData.ReadAction.Create)
            dms.createrecord("VehicleDiscount", "PARAMETERS", "VW.MODEL.DISCOUNT.CODES", clsDmsData.ReadAction.Create)
            dms.createrecord("Pdi", "PARAMETERS", "VW.STD.PDI", clsDmsData.ReadAction.Create)
            dms.createrecord("Delivery", "PARAMETERS", "VW.DELIVERY.CHARGES", clsDmsData.ReadAction.Create)
            dms.createrecord("Start", "PARAMETERS", "VW.NEW.ON", clsDmsData.ReadAction.Create)
            ' An empty incoming path falls back to a "vag" folder under the server incoming
            ' directory.
            If dms.data("Param1", 2, 2, 0) = "" Then
                dms.data("Param1", 2, 2, 0) = System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, "vag")
            End If
            ' The DmsI key includes Param1 attribute 2 value 1, so this read must follow Param1's
            ' read. Any default set just above is already in that value.
            dms.createrecord("DmsI", "PARAMETERS", "VW.NEW.COMMS." & dms.data("Param1", 2, 1, 0), clsDmsData.ReadAction.Create)
            dms.RefreshControls()

        Catch ex As Exception

            WriteDiagnostics("frmVWCommsSetup_frmVWCommsSetup_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' All seven records are written before the server program gets the Param1 record. An
            ' exception skips the remaining writes and leaves the form open.
            dms.WriteRecord("Param1")
            dms.WriteRecord("Fish")
            dms.WriteRecord("VehicleDiscount")
            dms.WriteRecord("Delivery")
            dms.WriteRecord("Pdi")
            dms.WriteRecord("DmsI")
            dms.WriteRecord("Start")
            ' write directories on VAG server for future communications
            dms.CallProg("WIN.VWG.COMMS.CREATE.DIRECTORIES", dms.record("Param1"))

            Me.Close()
        Catch ex As Exception

            WriteDiagnostics("frmVWCommsSetup_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            populateVehicleDiscount()
            ' The three controls and the discount table all use the same Make attribute 1 value as
            ' their index.
            txtDeliveryCharge.Vmc = dms.datanumeric("Make", 1, 0, 0)
            txtDeliveryCost.Vmc = dms.datanumeric("Make", 1, 0, 0)
            txtPdi.Vmc = dms.datanumeric("Make", 1, 0, 0)
            dms.RefreshControls()
        Catch ex As Exception

            WriteDiagnostics("frmVWCommsSetup_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub populateVehicleDiscount()
        Try

            With tblVehicleDiscount
                ' The table is cleared and rebuilt each time, so repeated calls never duplicate
                ' rows.
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Code"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Discount %"
                .ColWidth(2) = 50
                .resizeTable()
                ' Attribute 1 holds codes and attribute 2 holds percentages, both under the Make
                ' value. The count of attribute 1 sets the row count, and a zero count leaves the
                ' table empty.
                For I = 1 To dms.Dcount("VehicleDiscount", 1, dms.datanumeric("Make", 1, 0, 0))
                    .AddRow(New String() {dms.data("VehicleDiscount", 1, dms.datanumeric("Make", 1, 0, 0), I), dms.data("VehicleDiscount", 2, dms.datanumeric("Make", 1, 0, 0), I)}, False, False)
                Next I
            End With
        Catch ex As Exception
            WriteDiagnostics("frmVWCommsSetup_populateVehicleDiscount - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs) Handles btnAddDiscount.Click
        ' Passing count + 1 as the row number makes the dialog add a new entry after the last one.
        Dim frm As New frmVWVehicleDiscount(dms.record("VehicleDiscount"), dms.datanumeric("Make", 1, 0, 0), dms.Dcount("VehicleDiscount", 1, dms.datanumeric("Make", 1, 0, 0)) + 1)
        frm.ShowDialog()
        ' The record is replaced by what the dialog returns, however the dialog was closed.
        dms.record("VehicleDiscount") = frm.DiscountRecord
        populateVehicleDiscount()
        Try
            frm.Dispose()
        Catch
        Finally
            frm = Nothing
        End Try
    End Sub

    Private Sub tblVehicleDiscount_RowSelected(RowNo As Integer) Handles tblVehicleDiscount.RowSelected
        ' Row numbers match the value positions read in populateVehicleDiscount, so the selected
        ' row's entry is edited.
        Dim frm As New frmVWVehicleDiscount(dms.record("VehicleDiscount"), dms.datanumeric("Make", 1, 0, 0), RowNo)
        frm.ShowDialog()
        dms.record("VehicleDiscount") = frm.DiscountRecord
        populateVehicleDiscount()
        Try
            frm.Dispose()
        Catch
        Finally
            frm = Nothing
        End Try
    End Sub

    Private Sub tabBranchGeneral_Click(sender As System.Object, e As System.EventArgs) Handles tabBranchGeneral.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedPageChanged

    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try
            ' This reloads DmsI with the current Param1 attribute 2 value, keeping its key in step
            ' after the text box updates.
            dms.createrecord("DmsI", "PARAMETERS", "VW.NEW.COMMS." & dms.data("Param1", 2, 1, 0), clsDmsData.ReadAction.Create)
        Catch ex As Exception

            WriteDiagnostics("frmVWCommsSetup_DmsTextBox1_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles DmsButton2.Click
        Dim s As String
        Try
            s = dms.InputBox("Ip address", "Ip Address of BTAC Server for Branch", "")
            ' Fields 1, 15 and 16 become three service endpoints built from the typed host on port
            ' 81.
            dms.data("Fish", 1, 0, 0) = "http://" + s + ":81/FishInfoBox.bb"
            dms.data("Fish", 3, 0, 0) = "GBR"
            dms.data("Fish", 4, 0, 0) = "210"
            dms.data("Fish", 5, 0, 0) = "GBP"
            dms.data("Fish", 6, 0, 0) = "EN"
            dms.data("Fish", 7, 0, 0) = "1"
            dms.data("Fish", 9, 0, 0) = "1"
            dms.data("Fish", 15, 0, 0) = "http://" + s + ":81/OrderService.bb"
            dms.data("Fish", 16, 0, 0) = "http://" + s + ":81/MSH.bb"
            Dim str As String = ""
            ' A value starting with "0" can't start with "476", so exactly one branch sets str.
            ' For example, "0123" gives "01230", "47612" gives "GB612S", "123" gives "123C" and an
            ' empty value gives "C".
            If dms.data("Fish", 2, 0, 0).StartsWith("0") Then
                str = dms.data("Fish", 2, 0, 0) & "0"
            End If
            If dms.data("Fish", 2, 0, 0).StartsWith("476") Then
                str = "GB6" & dms.data("Fish", 2, 0, 0).Substring(3, 2) & "S"
            End If
            If Not dms.data("Fish", 2, 0, 0).StartsWith("0") And Not dms.data("Fish", 2, 0, 0).StartsWith("476") Then
                str = dms.data("Fish", 2, 0, 0) & "C"
            End If
            ' "GB" is prefixed again here, so "47612" yields
            ' "dmsbb:dealer:GBGB612S:ClaimProcessing".
            dms.data("Fish", 17, 0, 0) = "dmsbb:dealer:GB" & str & ":ClaimProcessing"
            dms.data("Fish", 18, 0, 0) = "dmsbb:oem:vw:WarrantyProcessing"
        Catch ex As Exception

            WriteDiagnostics("frmVWCommsSetup_DmsButton2_Click_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
