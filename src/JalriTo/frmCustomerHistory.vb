' Shows a customer's history in a grid and opens the matching record when a row is picked. On
' load, a parameter record is built from the customer id, with anything from its first dot onward
' removed, and the grid is filled asynchronously from a server call. Selecting a row reads column
' 0 as a type code, column 1 as a reference and column 9 as an item id. It then opens a document,
' a viewer loaded by name at runtime, or the enquiry form. The constructors set customerid and
' cBox, and load reads them.
Imports DmsObjects
Imports DorleVo
Imports DMSObjects.DealerData.Files
Imports DMSObjects.Functions
Imports DMSObjects.DealerData.Table
Imports DorleVo.DmsReport
Friend Class frmCustomerHistory
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Customer id as given to the constructor; it may carry a dotted suffix, which MainCustomerId
    ''' strips before the server call.
    ''' </summary>
    Private customerid As String
    ''' <summary>
    ''' When True, load turns the form's control box on; it stays False with the one-argument
    ''' constructor.
    ''' </summary>
    Private cBox As Boolean = False
    Public Sub New(ByVal custid As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        customerid = custid

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal custid As String, ByVal ControlBox As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        customerid = custid
        cBox = ControlBox

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub GrdHistory_RowSelected(ByVal RowNo As Integer) Handles grdHistory.RowSelected
        Try
            Dim newobject As Object
            Dim func As New Functions
            Dim thisPCR As String = grdHistory.Item(RowNo, 0)
            Dim text As String = grdHistory.Item(RowNo, 1)
            Dim itemId As String = grdHistory.Item(RowNo, 9)
            ' Codes 10, 20, 30 and 40 all open the same invoice document, codes 3 and 4 both open
            ' a read-only sales order, and any code not listed does nothing.
            Select Case thisPCR
                Case "10"
                    func.GetDocument("INVOICE", text, True, dmsuser.BranchNo, True, 5, 1, True)
                Case "20"
                    func.GetDocument("INVOICE", text, True, dmsuser.BranchNo, True, 5, 1, True)
                Case "30"
                    func.GetDocument("INVOICE", text, True, dmsuser.BranchNo, True, 5, 1, True)
                Case "40"
                    func.GetDocument("INVOICE", text, True, dmsuser.BranchNo, True, 5, 1, True)
                Case "29"
                    ' The job card opens only for users holding privilege 980; for anyone else the
                    ' selection is silently ignored.
                    If dmsuser.HasPrivilege("980") = True Then
                        Dim func2 As New Functions
                        newobject = Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard", Nothing)
                        newobject.viewjobcard(text)
                    End If
                Case "3"
                    Try
                        DMS.CreateRecordOnly("tmp")
                        DMS.data("tmp", 1) = text
                        ' The server call replaces the temporary record, and field 1 of the
                        ' returned record is the order number passed to retrieve below.
                        DMS.Record("tmp") = DMS.CallProg("WIN.VEHICLES.FIND.ORDER.NO", DMS.Record("tmp"))
                        Dim func2 As New Functions
                        newobject = DMSObjects.Functions.LoadMeByName("DMSSalesOrder.dll", "DMSSalesOrder.SalesOrder", Nothing)
                        newobject.viewonly = True
                        newobject.retrieve(DMS.data("tmp", 1))
                    Catch ex As Exception
                        ' Any failure in the lookup or in loading the sales order shows this
                        ' message instead of reaching the outer diagnostics handler.
                        clsDmsData.DmsMsgbox("Sales Quotation Details Unavailable", MsgBoxStyle.Information, Nothing)
                    End Try

                Case "4"
                    Try
                        DMS.CreateRecordOnly("tmp")
                        DMS.data("tmp", 1) = text
                        DMS.Record("tmp") = DMS.CallProg("WIN.VEHICLES.FIND.ORDER.NO", DMS.Record("tmp"))
                        Dim func2 As New Functions
                        newobject = DMSObjects.Functions.LoadMeByName("DMSSalesOrder.dll", "DMSSalesOrder.SalesOrder", Nothing)
                        newobject.viewonly = True
                        newobject.retrieve(DMS.data("tmp", 1))
                    Catch ex As Exception
                        clsDmsData.DmsMsgbox("Sales Quotation Details Unavailable", MsgBoxStyle.Information, Nothing)
                    End Try

                Case "99"
                    Dim frmEnq As New Enquiry
                    Dim enqstring As String = grdHistory.Item(RowNo, 3)
                    Dim enqNo As String = ""
                    ' Keeps only the digits from column 3, so "ENQ-1234/A" becomes "1234".
                    For Each ch As Char In enqstring
                        If IsNumeric(ch) = True Then
                            enqNo += ch
                        End If
                    Next
                    frmEnq.RetrieveEnquiry(enqNo)
                Case "51" ' Vehicle health check case
                    ' The branch comes from the second dot-separated part of the reference, so
                    ' "X.7" gives "7"; a reference without a dot throws, and the outer handler
                    ' logs the error.
                    func.GetDocument("VEHICLEHEALTHCHECK", text, True, text.Split(".")(1), False, 5, 1, True)
                Case "12"
                    ViewHistoryItem(itemId)


            End Select
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerHistory.grdHistory_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Opens a sales message through a viewer loaded by name at runtime; errors propagate to the
    ''' row-selection handler, which logs them.
    ''' </summary>
    Private Sub ViewHistoryItem(ByVal itemId As String)

        Dim historyObject = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
        historyObject.ViewSalesMessage(itemId)

    End Sub
    Private ReadOnly Property MainCustomerId() As String
        Get
            Try
                ' "1234.2" returns "1234", and an id without a dot is returned unchanged; a null
                ' id throws, so the property logs the error and returns Nothing.
                If customerid.IndexOf(".") <> -1 Then
                    Return customerid.Split(".")(0)
                Else
                    Return customerid
                End If
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerHistory.MainCustomerId - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try

        End Get
    End Property
    Private Async Sub frmCustomerHistory_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("tmpServiceHist", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
            dms.data("tmpServiceHist", 1) = MainCustomerId
            ' Column width and sorting are set only after the awaited fill finishes, and errors
            ' after the await are still caught by this Try.
            Await grdHistory.PopulateCallAsync("WIN.GET.CUSTOMER.HISTORY", dms.record("tmpServiceHist"), False)
            grdHistory.Splits(0).DisplayColumns(3).Width = 400
            grdHistory.SortDescending(4)
            If cBox Then
                Me.ControlBox = True
            End If
            ' Tag takes the value of a "Customer" record that this method never creates or fills.
            Me.Tag = dms.record("Customer").StringVal
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerHistory.frmCustomerHistory_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
