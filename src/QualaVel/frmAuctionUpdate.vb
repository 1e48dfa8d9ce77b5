''' <summary>
''' A dialog for one auction that shows its header and vehicle list, lets the user add or open
''' vehicles, print each vehicle's paperwork and mark the auction complete. populate builds a
''' two-field request from the auction reference given to the constructor and the user's branch, and
''' uses it to load the header and fill the vehicle grid. It runs again after each vehicle dialog
''' closes so the grid reflects any changes. Every handler catches its exceptions and writes them to
''' diagnostics instead of raising them.
''' </summary>
Public Class frmAuctionUpdate

    ''' <summary>
    ''' Set once in the constructor and sent as field 1 of every backend request this form makes.
    ''' </summary>
    Dim _AuctionRef As String

    Public Sub New(ByVal AuctionRef As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._AuctionRef = AuctionRef

    End Sub

    Private Sub frmAuctionUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            populate()


        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_Load. Error :" & ex.Message)
        End Try

    End Sub

    Private Sub populate()
        Try
            ' "tmp" carries field 1 = auction reference and field 2 = branch, and the header and
            ' vehicle calls both use it as their argument.
            dms.CreateRecordOnly("Auction")
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, Me._AuctionRef)
            dms.set_data("tmp", 2, 0, 0, dmsUser.BranchNo)
            ' The header call's result replaces the "Auction" record that was just created.
            dms.set_record("Auction", dms.CallProg("WIN.VEHICLE.AUCTION.HEADER", dms.get_record("tmp")))
            ' The vehicle list is requested asynchronously, so the grid may still be filling after
            ' populate returns.
            DmsReport1.PopulateCallAsync("WIN.VEHICLE.AUCTION.VEHICLES", dms.get_record("tmp"), False)


        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_populate. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Try
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_btnClose_Click. Error :" & ex.Message)
        End Try

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub btnAddVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVehicle.Click
        'add vehicle to auction
        Try
            Dim v As New Vehicle
            Dim vehRef As String
            vehRef = v.ChooseVehicle(False)
            ' An empty reference means no vehicle was chosen, so no dialog opens, but the grid is
            ' still refreshed below.
            If vehRef <> "" Then
                Dim frmAuctionVehicleUpdate As New frmAuctionVehicleUpdate(vehRef, Me._AuctionRef)
                frmAuctionVehicleUpdate.ShowDialog()
                Try
                    frmAuctionVehicleUpdate.Dispose()
                Catch
                End Try
            End If
            Try
                v.Dispose()
            Catch
            End Try
            populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_btnAddVehicle_Click. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        'display selected vehicle
        Try
            Dim VehRef As String
            ' Column 0 holds the stock number, and the branch is appended after a dot: stock 1234
            ' at branch 2 gives "1234.2".
            VehRef = CStr(DmsReport1.Item(RowNo, 0)) & "." & dmsUser.BranchNo
            Dim frmAuctionVehicleUpdate As New frmAuctionVehicleUpdate(VehRef, Me._AuctionRef)
            frmAuctionVehicleUpdate.ShowDialog()
            Try
                frmAuctionVehicleUpdate.Dispose()
            Catch
            End Try
            populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_DmsReport1_RowSelected. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintForms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintForms.Click
        'print paperwork for vehicles

        Try
            Dim vehRef As String
            Dim rows As Integer
            Dim i As Integer
            ' The count comes from the grid's first split, so rows i = 1..rows map to grid indexes
            ' 0..rows-1.
            rows = CType(DmsReport1.Splits(0).Rows, List(Of Object)).Count
            For i = 1 To rows
                vehRef = CStr(DmsReport1.Item(i - 1, 0)) & "." & dmsUser.BranchNo
                If vehRef.Trim <> "" Then
                    dms.PleaseWait("Printing Form for Stock No " & vehRef)
                    Dim fn As New DMSObjects.Functions
                    ' A new Functions object is created for each row, and the wait message is
                    ' cleared after each document.
                    fn.GetDocument("AUCTION", vehRef, False, dmsUser.BranchNo, False, 5, 1, True)
                    dms.PleaseWaitClear()

                End If
            Next

            ' Clears the wait message a second time after the loop, which also covers the case
            ' where there are no rows.
            dms.PleaseWaitClear()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_btnPrintForms_Click. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        'read auction back to database with msg = COMPLETE

        Try
            Dim s As String

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, Me._AuctionRef)
            dms.set_data("tmp", 2, 0, 0, dmsUser.BranchNo)
            ' Sends the same two-field request as populate. If the call throws, the catch skips
            ' the lines below, so the form stays open.
            s = dms.CallProg("WIN.AUCTION.COMPLETE", dms.get_record("tmp"))

            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionUpdate_btnComplate_Click. Error :" & ex.Message)
        End Try
    End Sub

End Class
