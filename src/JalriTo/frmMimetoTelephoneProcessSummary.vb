Option Explicit On
Imports TalvoTia

Public Class frmMimetoTelephoneProcessSummary
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Must be set before the form is shown and hold only MimetoDataItem objects. Anything else, or
    ''' Nothing, stops the fill and is logged.
    ''' </summary>
    Public Items As ArrayList

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click


        Try


            ' Close the form.

            Me.Close()

            Exit Sub
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmMimetoTelephoneProcessSummary.DmsButton1_Click - Error: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub frmMimetoTelephoneProcessSummary_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            ' Populate summary information about the telephone process.

            Call PopulateInfo()

            Exit Sub
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMimetoTelephoneProcessSummary.frmMimetoTelephoneProcessSummary_Load - Error: " & ex.Message)
            Exit Sub
        End Try
    End Sub
    Private Sub PopulateInfo()

        Dim telItemProcessed As MimetoDataItem
        Dim TelephoneInfo As TelephoneCallData

        Dim ctrListViewItem As ListViewItem

        Dim RegistrationMark As String
        Dim VehicleMakeAndModel As String
        Dim CustomerName As String
        Dim ContactNumber As String
        Dim BookingReference As String
        Dim CallNotes As String
        Dim CallStatus As String

        Try

            ' Clear down the list view.

            lvwSummary.Items.Clear()

            ' Loop through the items processed in the telephone process.

            For Each telItemProcessed In Items

                TelephoneInfo = telItemProcessed.TelephoneCallDetails

                ' Obtain the information to put into the list.

                BookingReference = TelephoneInfo.BookingRef
                CallNotes = TelephoneInfo.CallNotes
                ' The status value is turned into its display text through the default property of
                ' TelephoneCallData.
                CallStatus = TelephoneInfo(TelephoneInfo.Status)


                ' The vehicle display name.

                CustomerName = telItemProcessed.CustomerFullName
                VehicleMakeAndModel = telItemProcessed.VehicleMake & " " & telItemProcessed.VehicleModel
                RegistrationMark = telItemProcessed.VehicleRegistrationMark

                ' Work out the contact number.

                ContactNumber = telItemProcessed.CustomerHomeTelephoneNumber

                ' Home number first, then mobile, then work. A Nothing number compares equal to ""
                ' here, so it also falls through. If all three are empty the column is blank.
                If ContactNumber = "" Then
                    ContactNumber = telItemProcessed.CustomerMobileNumber
                End If

                If ContactNumber = "" Then
                    ContactNumber = telItemProcessed.CustomerWorkTelephoneNumber
                End If

                ' Set the list view details.

                ctrListViewItem = New ListViewItem(telItemProcessed.VehicleID)

                ' Sub-items must be added in column order: Customer, Vehicle, VRM, Contact No,
                ' Status, Notes, Book Ref.
                ctrListViewItem.SubItems.Add(CustomerName)
                ctrListViewItem.SubItems.Add(VehicleMakeAndModel)
                ctrListViewItem.SubItems.Add(RegistrationMark)
                ctrListViewItem.SubItems.Add(ContactNumber)
                ctrListViewItem.SubItems.Add(CallStatus)
                ctrListViewItem.SubItems.Add(CallNotes)
                ctrListViewItem.SubItems.Add(BookingReference)

                ' Display the item in the list.

                lvwSummary.Items.Add(ctrListViewItem)

            Next

            Exit Sub
        Catch ex As System.Exception

            ' An error ends the loop early, and rows already added stay in the list.
            WriteDiagnostics("JalriTo.frmMimetoTelephoneProcessSummary.PopulateInfo - Error: " & ex.Message)
            Exit Sub
        End Try

    End Sub

End Class
