' Displays one follow-up item in labels and a history table, using data the caller puts in
' DataItem plus a record fetched from WIN.MIMETO.INFO. On load, if DataItem is set, panels are
' recoloured and ShowDetails fills every label. Otherwise ClearDetails blanks them. Both paths
' create the "args" and "info" records on dms before they use them. The close button closes the
' form, the Closing handler then disposes dms, and the history button opens a modal customer
' history for the same customer.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects

''' <summary>
''' A read-only view of one after-sales follow-up item, filled from DataItem and from WIN.MIMETO.INFO.
''' </summary>
Public Class frmMimetoDetail

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The caller must assign this before the form loads. Load reads it only once, so setting it
    ''' later does not change what is shown.
    ''' </summary>
    Public DataItem As MimetoDataItem

    ''' <summary>
    ''' Exceptions are logged and not rethrown, so the form still opens even if filling fails
    ''' partway.
    ''' </summary>
    Private Sub frmMimetoDetail_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If Not IsNothing(DataItem) Then
                Recolour()
                ShowDetails()
                Me.DmsButton1.Focus()
            Else
                ClearDetails()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.frmMimetoDetail_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only top-level controls whose names start with "Panel" are affected, along with their direct
    ''' children. The panel's own colour is set inside the inner loop, so a panel with no child
    ''' controls keeps its original colour.
    ''' </summary>
    Private Sub Recolour()
        Try
            For Each ctrl As Control In Me.Controls
                If ctrl.Name.StartsWith("Panel") Then
                    For Each label As Control In ctrl.Controls
                        ctrl.BackColor = Color.WhiteSmoke
                        label.BackColor = Color.WhiteSmoke
                    Next
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.Recolour - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ClearDetails()
        Try
            ' The records are created here too, so dms is in the same state as after ShowDetails
            ' even though nothing is fetched.
            dms.CreateRecordOnly("args")
            dms.CreateRecordOnly("info")

            lblFUType.Text = ""
            lblCustomerName.Text = ""
            lblNextSvc.Text = ""
            lblNMot.Text = ""
            lblNVHC.Text = ""
            lblRegDate.Text = ""
            lblWorkTel.Text = ""
            lblVIN.Text = ""
            lblVrm.Text = ""
            lblMileage.Text = ""
            MileageDate.Text = ""
            lblColour.Text = ""
            ' The same headers and alignment as ShowDetails are set, so an empty form still shows
            ' the five history columns.
            With dmTblHist
                .ClearTable()
                .ColHeaderDesc(1) = "Method"
                .ColHeaderDesc(2) = "Predicted"
                .ColHeaderDesc(3) = "Actioned"
                .ColHeaderDesc(4) = "Staff"
                .ColHeaderDesc(5) = "Info"
                .ColJustification(2) = HorizontalAlignment.Center
                .ColJustification(3) = HorizontalAlignment.Center
            End With
            lblDateOn.Text = ""
            lblLastAction.Text = ""
            lblBookDat.Text = ""
            lblApptDate.Text = ""
            lblBlMob.Text = ""
            lblBlEmail.Text = ""
            lblLastInv.Text = ""
            lblNextMot.Text = ""
            lblNextService.Text = ""
            lblNextVhc.Text = ""
            lblAdrr.Text = ""
            lblVeh.Text = ""
            lblTel.Text = ""
            lblEmail.Text = ""
            lblMobile.Text = ""
            lblBookRef.Text = ""
            Me.dmTblHist.ClearTable()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.ClearDetails - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ShowDetails()
        Try
            dms.CreateRecordOnly("args")
            dms.CreateRecordOnly("info")
            lblCustomerName.Text = DataItem.CustomerFullName
            lblNextSvc.Text = DataItem.NextServiceDate
            lblNMot.Text = DataItem.NextMotDate
            lblNVHC.Text = DataItem.NextVHCDate
            ' An unset date is the default DateTime, which formats as 01/01/0001 under a
            ' day/month/year or month/day/year short pattern. This replacement turns that text
            ' into an empty label. Other short date patterns produce different text, which this
            ' replacement does not match.
            lblRegDate.Text = DataItem.VehicleRegistrationDate.ToShortDateString.Replace("01/01/0001", "")
            lblWorkTel.Text = DataItem.CustomerWorkTelephoneNumber
            lblVIN.Text = DataItem.VehicleIdentificationNumber
            lblVrm.Text = DataItem.VehicleRegistrationMark
            lblMileage.Text = DataItem.VehicleMileage
            MileageDate.Text = DataItem.MileageDate
            lblColour.Text = DataItem.VehicleColour
            ' The lookup takes the vehicle ID in field 1 of the args record. Field positions in
            ' the info record are fixed by WIN.MIMETO.INFO.
            dms.data("args", 1, 0, 0) = DataItem.VehicleID
            ' The returned record replaces the whole "info" record, so every read below comes from
            ' this single call.
            dms.record("info") = dms.CallProg("WIN.MIMETO.INFO", dms.record("args"))
            With Me.dmTblHist
                .ClearTable()
                .ColHeaderDesc(1) = "Method"
                .ColHeaderDesc(2) = "Predicted"
                .ColHeaderDesc(3) = "Actioned"
                .ColHeaderDesc(4) = "Staff"
                .ColHeaderDesc(5) = "Info"
                .ColJustification(2) = HorizontalAlignment.Center
                .ColJustification(3) = HorizontalAlignment.Center
            End With
            lblDateOn.Text = dms.data("info", 2, 0, 0) 'Identified Date'
            lblLastAction.Text = dms.data("info", 3, 0, 0) 'Last Action'
            lblBookDat.Text = dms.data("info", 4, 0, 0) 'Booking date'
            lblApptDate.Text = dms.data("info", 5, 0, 0) 'Appt. date'
            ' Field 6 holds two values: value 1 is the mobile flag and value 2 is the email flag.
            lblBlMob.Text = dms.data("info", 6, 1, 0) 'Black list mobile'
            lblBlEmail.Text = dms.data("info", 6, 2, 0) 'Black list email'
            lblLastInv.Text = dms.data("info", 7, 0, 0) 'Last Inv'
            lblNextMot.Text = dms.data("info", 13, 0, 0)
            lblNextService.Text = dms.data("info", 14, 0, 0)
            lblNextVhc.Text = dms.data("info", 15, 0, 0)
            ' Field 16 stores the address lines as separate values. Replacing the value mark joins
            ' them, so three lines become "line1, line2, line3".
            lblAdrr.Text = dms.data("info", 16, 0, 0).Replace(clsDmsData.VM, ", ")
            lblVeh.Text = dms.data("info", 17, 0, 0)
            lblTel.Text = dms.data("info", 18, 0, 0)
            lblEmail.Text = dms.data("info", 19, 0, 0)
            lblMobile.Text = dms.data("info", 20, 0, 0)
            lblBookRef.Text = dms.data("info", 22, 0, 0) 'Booking ref'
            lblFUType.Text = DataItem.FollowUpType
            dmTblHist.ClearTable()
            ' The number of values in field 8 sets the row count. Fields 8 to 12 are read in
            ' parallel, so value n of each field makes up row n. For example, a count of 3 gives
            ' three rows. A count of 0 skips the loop and leaves only the headers.
            For recordCount As Integer = 1 To dms.Dcount("info", 8, 0)
                Dim history1 = dms.data("info", 8, recordCount, 0)
                Dim history2 = dms.data("info", 9, recordCount, 0)
                Dim history3 = dms.data("info", 10, recordCount, 0)
                Dim history4 = dms.data("info", 11, recordCount, 0)
                Dim history5 = dms.data("info", 12, recordCount, 0)
                Dim histArray() As String = {history1, history2, history3, history4, history5}
                dmTblHist.AddRow(histArray, False, False)
            Next

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.ShowDetails - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmMimetoDetail_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Disposing here runs however the form is closed, including through DmsButton1. The
            ' form cannot call WIN.MIMETO.INFO again after this.
            Me.dms.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.frmMimetoDetail_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Closing the form raises the Closing event, which disposes dms.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnServiceHist_Click(sender As Object, e As System.EventArgs) Handles btnServiceHist.Click
        Try
            ' The Using block disposes the history form once its modal dialog returns. If DataItem
            ' is Nothing, reading CustomerNumber throws, the catch logs the error, and nothing
            ' opens.
            Using frm As New frmCustomerHistory(DataItem.CustomerNumber, True)
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoDetail.btnServiceHist_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
