' Builds a form for posting a consignment note for one stock vehicle. A constructor fetches the
' vehicle's price record into the Temp record and copies its fields into the Data record, which is
' later sent for posting. It then fills the prices grid from Temp, and the three-argument
' constructor also imports a known consignment. The grid can be edited row by row, or rebuilt
' after extra costs are added. Post copies grid values back into Data by their Line code before
' calling the posting program, and a failed price fetch makes the Load handler close the form.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Public Class frmPostConsignment

    'Constructor presumes that vehicle is either and autobased** or a stock vehicle...
    'logic - Populate Parameters with vehicle info - we need this to populate the prices Grid
    Sub New(ByVal StockNo As String, ByVal VehicleDetails As String)
        InitializeComponent()
        _StockNo = StockNo
        ' Vehicle holds the caller's details for the additional-costs dialog, Data collects what
        ' is posted, and Temp receives the price lookup result.
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.record("Vehicle").stringval = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.createrecord("Temp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.data("Temp", 1, 0, 0) = StockNo
        dms.record("Temp") = dms.callprog("WIN.VEHICLE.PRICE", dms.record("Temp"))
        ' A first field of "0" marks a failed lookup, with the reason in field 2. The flag lets
        ' the Load handler close the form, since the constructor only exits.
        If dms.data("Temp", 1, 0, 0) = "0" Then
            DmsMsgbox("Error, unable to post consignment note" & vbNewLine & dms.data("Temp", 2, 0, 0), MsgBoxStyle.Exclamation, "Post Consignment Note")
            _loadFailed = True
            Exit Sub
        End If
        dms.data("Data", 1, 0, 0) = StockNo
        ' Temp fields 3 to 12 move one position up into Data fields 4 to 12 and 15. For example,
        ' Temp 3 (the Vehicle row's Sale value in the grid) lands in Data 4, and field 15 is
        ' written through datamr2 rather than data.
        dms.data("Data", 4, 0, 0) = dms.data("Temp", 3, 0, 0)
        dms.data("Data", 5, 0, 0) = dms.data("Temp", 4, 0, 0)
        dms.data("Data", 6, 0, 0) = dms.data("Temp", 5, 0, 0)
        dms.data("Data", 7, 0, 0) = dms.data("Temp", 6, 0, 0)
        dms.data("Data", 8, 0, 0) = dms.data("Temp", 7, 0, 0)
        dms.data("Data", 9, 0, 0) = dms.data("Temp", 8, 0, 0)
        dms.data("Data", 10, 0, 0) = dms.data("Temp", 9, 0, 0)
        dms.data("Data", 11, 0, 0) = dms.data("Temp", 10, 0, 0)
        dms.data("Data", 12, 0, 0) = dms.data("Temp", 11, 0, 0)
        dms.datamr2("Data", 15, 0, 0) = dms.data("Temp", 12, 0, 0)
        ' The staff number of the current user is sent with the posting.
        dms.data("Data", 16, 0, 0) = dmsuser.staffno
        PopulatePrices()

    End Sub
    'Constructor for autobased** consignments
    Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal ConsignmentNo As String)
        InitializeComponent()
        _StockNo = StockNo
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.record("Vehicle").stringval = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.createrecord("Temp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.data("Temp", 1, 0, 0) = StockNo
        dms.record("Temp") = dms.callprog("WIN.VEHICLE.PRICE", dms.record("Temp"))
        If dms.data("Temp", 1, 0, 0) = "0" Then
            DmsMsgbox("Error, unable to post consignment note" & vbNewLine & dms.data("Temp", 2, 0, 0), MsgBoxStyle.Exclamation, "Post Consignment Note")
            _loadFailed = True
            Exit Sub
        End If
        dms.data("Data", 1, 0, 0) = StockNo
        dms.data("Data", 4, 0, 0) = dms.data("Temp", 3, 0, 0)
        dms.data("Data", 5, 0, 0) = dms.data("Temp", 4, 0, 0)
        dms.data("Data", 6, 0, 0) = dms.data("Temp", 5, 0, 0)
        dms.data("Data", 7, 0, 0) = dms.data("Temp", 6, 0, 0)
        dms.data("Data", 8, 0, 0) = dms.data("Temp", 7, 0, 0)
        dms.data("Data", 9, 0, 0) = dms.data("Temp", 8, 0, 0)
        dms.data("Data", 10, 0, 0) = dms.data("Temp", 9, 0, 0)
        dms.data("Data", 11, 0, 0) = dms.data("Temp", 10, 0, 0)
        dms.data("Data", 12, 0, 0) = dms.data("Temp", 11, 0, 0)
        dms.datamr2("Data", 15, 0, 0) = dms.data("Temp", 12, 0, 0)
        dms.data("Data", 16, 0, 0) = dmsuser.StaffNo
        ' Setting the consignment number before lookupConsignment stops it from prompting.
        ' PopulatePrices must run first because the lookup writes into grid row 0 and recalculates
        ' totals.
        dms.data("Data", 3, 0, 0) = ConsignmentNo
        PopulatePrices()
        lookupConsignment()

    End Sub
    Private _StockNo As String
    ''' <summary>
    ''' Set when the price lookup fails in a constructor, and read by the Load handler.
    ''' </summary>
    Private _loadFailed As Boolean
    ''' <summary>
    ''' Rebuilt by PopulatePrices; btnPost_Click reads the grid's edited values back from its first
    ''' table.
    ''' </summary>
    Dim dsPrices As New DataSet
    Dim dvPrices As New DataView

    Private Sub PopulatePrices()
        Try
            ' A new DataSet on each call discards any edits made in the grid, so rebuilding after
            ' adding costs resets earlier row edits.
            dsPrices = New DataSet

            Dim dtPrices As DataTable = dsPrices.Tables.Add("Prices")
            With dtPrices
                .Columns.Add("Line", GetType(String))
                .Columns.Add("SubLine", GetType(String))
                .Columns.Add("Description", GetType(String))
                .Columns.Add("Sale", GetType(Decimal))
                .Columns.Add("Cost", GetType(Decimal))
            End With
            ' The grid is detached while the table is rebuilt and loaded.
            rptPrices.DataSource = Nothing
            dtPrices.BeginLoadData()
            Dim nLine As DataRow = dtPrices.NewRow
            nLine.Item("Line") = "1"
            nLine.Item("SubLine") = "1"
            nLine.Item("Description") = "Vehicle"
            nLine.Item("Sale") = dms.data("Temp", 3, 0, 0)
            nLine.Item("Cost") = dms.data("Temp", 4, 0, 0)
            dtPrices.Rows.Add(nLine)


            For y = 1 To dms.Dcount("Temp", 8, 0)

                nLine = dtPrices.NewRow
                nLine.Item("Line") = "2"
                nLine.Item("SubLine") = y
                nLine.Item("Description") = dms.data("Temp", 7, y, 0)
                nLine.Item("Sale") = dms.data("Temp", 8, y, 0)
                nLine.Item("Cost") = dms.data("Temp", 9, y, 0)
                dtPrices.Rows.Add(nLine)
            Next


            ' The delivery row is skipped without a message if its values can't be stored, for
            ' example a non-numeric price in a Decimal column.
            Try
                nLine = dtPrices.NewRow
                nLine.Item("Line") = "4"
                nLine.Item("SubLine") = "1"
                nLine.Item("Description") = "Delivery"
                nLine.Item("Sale") = dms.data("Temp", 5, 0, 0)
                nLine.Item("Cost") = dms.data("Temp", 6, 0, 0)
                dtPrices.Rows.Add(nLine)
            Catch
            End Try

            For y = 1 To dms.Dcount("Temp", 10, 0)
                nLine = dtPrices.NewRow
                nLine.Item("Line") = "3"
                nLine.Item("SubLine") = y
                nLine.Item("Description") = dms.data("Temp", 10, y, 0)
                nLine.Item("Sale") = "0"
                nLine.Item("Cost") = dms.data("Temp", 11, y, 0)
                dtPrices.Rows.Add(nLine)
            Next
            dtPrices.AcceptChanges()
            dtPrices.EndLoadData()
            dvPrices = dsPrices.Tables("Prices").DefaultView
            With rptPrices
                .DataSource = dvPrices
                .DataMember = "Prices"
                ' Line and SubLine are hidden, and the totals cover Sale (column 3) and Cost
                ' (column 4).
                .Splits(0).DisplayColumns(0).Visible = False
                .Splits(0).DisplayColumns(1).Visible = False
                .TotalCols = {3, 4}
                .CalcTots()
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostConsignment.populatePrices() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Function TotalCost() As Integer
        Return 0

    End Function


    Private Sub btnPost_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Try
            ' Both the consignment date (field 2) and adoption date (field 14) must be filled,
            ' normally by lookupConsignment, before anything is posted.
            If dms.data("Data", 2, 0, 0) = "" Then
                DmsMsgbox("No Consignment Note Date Entered", MsgBoxStyle.Exclamation, "Consignment Note")
                Exit Sub
            End If
            If dms.data("Data", 14, 0, 0) = "" Then
                DmsMsgbox("No Adoption Date Entered!", MsgBoxStyle.Exclamation, "Consignment Note")
                Exit Sub
            End If
            'Populate purchase and delivery cost
            For Each DataRow As DataRow In dsPrices.Tables(0).Rows

                ' Each grid row is written back into Data by its Line code: 1 to fields 4 and 5, 2
                ' to values of fields 8 to 10 at its SubLine, 3 to fields 11 and 12, and 4 to
                ' fields 6 and 7.
                Select Case CStr(DataRow.Item("Line"))
                    Case "1"
                        dms.datamr2("Data", 4, 0, 0) = DataRow.Item("Sale")
                        dms.datamr2("Data", 5, 0, 0) = DataRow.Item("Cost")
                    Case "2"
                        Dim y As Integer = DataRow.Item("SubLine")
                        Try
                            dms.data("Data", 8, y, 0) = DataRow.Item("Description")
                        Catch
                        End Try
                        Try
                            dms.datamr2("Data", 9, y, 0) = DataRow.Item("Sale")
                        Catch
                        End Try
                        Try
                            dms.datamr2("Data", 10, y, 0) = DataRow.Item("Cost")
                        Catch
                        End Try

                    Case "3"
                        Dim y As Integer = CStr(DataRow.Item("SubLine"))
                        dms.data("Data", 11, y, 0) = DataRow.Item("Description")
                        dms.datamr2("Data", 12, y, 0) = DataRow.Item("Cost")
                    Case "4"
                        dms.datamr2("Data", 6, 0, 0) = DataRow.Item("Sale")
                        dms.datamr2("Data", 7, 0, 0) = DataRow.Item("Cost")
                End Select

            Next
            dms.createrecord("Result", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
            dms.record("Result") = dms.callprog("WIN.POST.CONSIGNMENT", dms.record("Data"))
            ' A first result field of "1" means the note was posted. Anything else keeps the form
            ' open and shows the message from field 2.
            If dms.data("Result", 1, 0, 0) = "1" Then
                Me.Close()
            Else
                DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Post Consignment")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostConsignment.btnPost_Click() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        Try
            lookupConsignment()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostConsignment.btnLookup_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lookupConsignment()
        'Request the Consignment No
        Dim totalAddCost As Integer
        Try
            ' The user is asked for the number only when no constructor or earlier lookup has set
            ' it.
            If dms.data("Data", 3, 0, 0) = "" Then
                dms.data("Data", 3, 0, 0) = dms.InputBox("Consignment No", "Consignment Note No", "")
            End If
            dms.CreateRecordOnly("tmp2")
            dms.data("tmp2", 1, 0, 0) = dms.data("Data", 3, 0, 0)
            ' The import is requested for the user's branch, and a first result field of "0" means
            ' the number was not accepted.
            dms.data("tmp2", 2, 0, 0) = dmsuser.BranchNo
            dms.record("tmp2") = dms.callprog("WIN.IMPORT.CONSIGNMENT", dms.record("tmp2"))
            If dms.data("tmp2", 1, 0, 0) = "0" Then
                DmsMsgbox("Invalid Consignment No", MsgBoxStyle.Exclamation, "Import Consignment Note")
                Exit Sub
            End If
            'Populate the vehicle Value 
            'vehicle value + VAT + Delivery + Delivery VAT

            'NEW - add on commision VAT (19/5/2021)
            If dms.data("tmp2", 6, 0, 0) <> "1" Then
                ' Unless the flag in tmp2 field 6 is "1", the Temp field 6 amount, scaled by 100,
                ' is added to the imported value in tmp2 field 5.
                dms.datanumeric("tmp2", 5, 0, 0) = dms.datanumeric("tmp2", 5, 0, 0) + (dms.data("Temp", 6, 0, 0) * 100) 'add on VAT
            End If

            ' The consignment date, adoption date and imported value are copied into Data for
            ' posting.
            dms.data("Data", 2, 0, 0) = dms.data("tmp2", 3, 0, 0)
            dms.data("Data", 14, 0, 0) = dms.data("tmp2", 4, 0, 0)
            dms.data("Data", 20, 0, 0) = dms.data("tmp2", 5, 0, 0)

            'Now add on the addition costs (cost column)
            For x = 1 To dms.Dcount("Temp", 9, 0)
                ' Temp field 9 values are summed scaled by 100 into an Integer. For example,
                ' values 100 and 50 give 15000.
                totalAddCost = totalAddCost + (dms.data("Temp", 9, x, 0) * 100)
            Next

            ' The vehicle cost becomes the imported value less the added costs, the Temp 6 amount
            ' and the sum of Temp field 11. For example, 1000000 − (15000 + 20000 + 0) = 965000,
            ' which is then shown in grid row 0, column 4.
            dms.datanumeric("Temp", 4, 0, 0) = (dms.datanumeric("tmp2", 5, 0, 0)) - (totalAddCost + (dms.data("Temp", 6, 0, 0) * 100) + dms.sumdata("Temp", 11, 0, 0))
            rptPrices(0, 4) = dms.datamr2("Temp", 4, 0, 0)


            ' With the flag set, the imported field 7 is used directly; otherwise the figure is
            ' the imported value times the user's StandardVatRate parameter.
            If dms.data("tmp2", 6, 0, 0) = "1" Then
                dms.data("Data", 15, 0, 0) = dms.data("tmp2", 7, 0, 0)
            Else
                dms.data("Data", 15, 0, 0) = dms.datanumeric("tmp2", 5, 0, 0) * dmsuser.Parameter("StandardVatRate")
            End If
            rptPrices.CalcTots()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostConsignment.lookupConsignment() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        'This allows users to enter other costs 
        'Other costs are stored with the vehicle and transferred on posting
        Try
            ' The dialog edits the Vehicle record passed in by the caller.
            Dim f As New frmVehicleAddAdditionalCost(dms.record("Vehicle"))
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Temp is replaced by the dialog's record and the grid rebuilt from it, which
                ' drops earlier grid edits.
                dms.record("Temp") = f.Vehicle
                PopulatePrices()
            End If
            f.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostConsignment.DmsButton1_Click() - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    ''' <summary>
    ''' These shared fields hold one value across all instances of the form.
    ''' </summary>
    Private Shared _editSale As String
    Public Shared Property EditSale() As String
        Get
            Return _editSale
        End Get
        Set(ByVal value As String)
            _editSale = value
        End Set
    End Property

    Private Shared _editCost As String
    Public Shared Property EditCost() As String
        Get
            Return _editCost
        End Get
        Set(ByVal value As String)
            _editCost = value

        End Set
    End Property

    Private Shared _editName As String
    Public Shared Property EditCostName() As String
        Get
            Return _editName
        End Get
        Set(ByVal value As String)
            _editName = value

        End Set
    End Property


    Private Sub rptPrices_RowSelected(ByVal RowNo As Integer) Handles rptPrices.RowSelected
        'Edit row
        Try

            Dim f As New frmQualaVelEditCosts
            ' The dialog is seeded with the row's description, cost and sale from grid columns 2,
            ' 4 and 3.
            f._editCostName = rptPrices(RowNo, 2)
            f._editCost = rptPrices(RowNo, 4)
            f._editSale = rptPrices(RowNo, 3)
            f.ShowDialog()
            If f.iscancled = False Then

                ' Only numeric cells are updated, and the dialog values are divided by 100, so
                ' 12500 becomes 125.
                If IsNumeric(rptPrices(RowNo, 3)) Then
                    rptPrices(RowNo, 3) = f._editSale / 100
                End If
                If IsNumeric(rptPrices(RowNo, 4)) Then
                    rptPrices(RowNo, 4) = f._editCost / 100
                End If
                rptPrices.CalcTots()
            End If
            f.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostConsignment.rptPrices_RowSelected() - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    Private Sub frmPostConsignment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing here covers a constructor that stopped after a failed price lookup.
        If _loadFailed Then Me.Close()

    End Sub

    Private Sub rptPrices_Load(sender As Object, e As EventArgs) Handles rptPrices.Load

    End Sub
End Class
