''' <summary>
''' Collects vehicle check details into the "HpiCheck" record as the user picks the condition and
''' check type, and runs the check when Check is clicked. On Load, the branch's NEW.HPI parameter
''' sets _newhpi, which decides how the check runs. When it is set, the form queues one MinoZaV2
''' query per product, all sharing one fetched number, then builds "HpiResult" through
''' WIN.HPI.V2.DATA. Otherwise it builds "HpiResult" by passing the whole record to WIN.HPI.CHECK.
''' The caller reads the HpiResult property after the dialog closes with OK.
''' </summary>
Friend Class frmHpiCheck
    Inherits TalvoTia.frmDmsBase
    Dim _newhpi As Boolean = False
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record is created here so it already exists before the selection handlers write
        ' fields 4 and 5 and before Check reads fields 1 to 4.
        dms.createrecord("HpiCheck", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoAction)

    End Sub

    Private Sub frmHpiCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.createrecord("newhpi", "PARAMETERS", "NEW.HPI", DorleVo.clsDmsData.ReadAction.ReadLock)

        ' Only the exact value "1" at the user's branch position turns on the queued path; any
        ' other value, including empty, keeps the single-program path.
        _newhpi = (dms.get_data("newhpi", 1, dmsuser.BranchNo) = "1")
    End Sub

    Private Sub txtCondition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCondition.SelectedIndexChanged
        Try
            ' Any other index, including -1 when the selection is cleared, leaves field 4
            ' unchanged.
            Select Case txtCondition.SelectedIndex
                Case 0
                    dms.set_data("HpiCheck", 4, , , "C")
                Case 1
                    dms.set_data("HpiCheck", 4, , , "A")
                Case 2
                    dms.set_data("HpiCheck", 4, , , "B")
            End Select
        Catch Ex As Exception
            WriteDiagnostics("MinoZa.frmHpiCheck.txtCondition_SelectedIndexChanged - Error: " & Ex.Message)
        End Try
    End Sub

    Private Sub txtHpiCheckType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHpiCheckType.SelectedIndexChanged
        Try
            ' Stores the check type as a 1-based number: index 2 is stored as "3", and a cleared
            ' selection (-1) writes "0".
            dms.set_data("HpiCheck", 5, , , (txtHpiCheckType.SelectedIndex + 1).ToString)
        Catch Ex As Exception
            WriteDiagnostics("MinoZa.frmHpiCheck.txtHpiCheckType_SelectedIndexChanged - Error: " & Ex.Message)
        End Try
    End Sub

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Try

            If _newhpi Then

                Dim products As New List(Of String)
                Dim hpinumber As String
                Dim intCount As Integer
                ' Indexes 0 to 3 add one more product each time, so index 3 queries four products;
                ' index 5 and any other index, including -1, query HPI11 only.
                Select Case txtHpiCheckType.SelectedIndex
                    Case 0
                        products.Add("HPI19")
                    Case 1
                        products.Add("HPI19")
                        products.Add("HPI14")
                    Case 2
                        products.Add("HPI19")
                        products.Add("HPI14")
                        products.Add("HP001")
                    Case 3
                        products.Add("HPI19")
                        products.Add("HPI14")
                        products.Add("HP001")
                        products.Add("HPICERT")
                    Case 4
                        products.Add("HPI19")
                        products.Add("HP001")
                    Case 5
                        products.Add("HPI11")
                    Case Else
                        products.Add("HPI11")
                End Select
                intCount = 0
                hpinumber = dms.GetNextNumber("HPI.NEXT.NUMBER")
                For Each item As String In products
                    Dim finaldocumentnumber As String

                    finaldocumentnumber = hpinumber
                    ' The first product uses the bare number and later ones get a suffix: with
                    ' number 500 and three products, the numbers are 500, 500.1 and 500.2.
                    If intCount > 0 Then
                        finaldocumentnumber &= "." & intCount
                    End If
                    Dim oHPI As New MinoZaV2
                    Dim queueid As New MinoZaV2.HpiQueueItem
                    ' When the parameters are inactive, the product is skipped but intCount still
                    ' rises, so each suffix stays tied to the product's position in the list.
                    If oHPI.Parameters.Active Then
                        queueid.RegNumber = dms.get_data("HpiCHeck", 1)
                        queueid.Xml = oHPI.Parameters.AsXML
                        queueid.VIN = dms.get_data("HpiCheck", 2)
                        queueid.Mileage = dms.get_data("HpiCheck", 3)
                        queueid.Condition = dms.get_data("HpiCheck", 4)
                        queueid.Product = item
                        queueid.HPINumber = finaldocumentnumber
                        queueid.Mode = oHPI.Mode
                        ' The reply is not used here; the results are gathered afterwards through
                        ' WIN.HPI.V2.DATA.
                        Dim rv As String = DirectCast(oHPI.HpiQuery(queueid, MinoZaV2.ReturnType.String), String)
                    End If
                    intCount += 1
                Next

                ' The temporary record passes the shared number and the registration, so that
                ' program can gather the results for every product query.
                dms.CreateRecordOnly("hpitemp")
                dms.set_data("hpitemp", 1, , , hpinumber)
                dms.set_data("hpitemp", 2, , , dms.get_data("HpiCheck", 1))
                dms.set_record("HpiResult", dms.CallProg("WIN.HPI.V2.DATA", dms.get_record("hpitemp")))

            Else
                Dim oRemote As New DorleVo.DmsRemotes
                dms.createrecord("HpiResult", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoAction)
                dms.set_record("HpiResult", dms.CallProg("WIN.HPI.CHECK", dms.get_record("HpiCheck")))

            End If
            ' These lines run only if no exception was thrown; on an error the form stays open and
            ' the message goes to the diagnostics log.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiCheck.btnCheck_Click - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns whatever btnCheck_Click stored in "HpiResult"; it is only meaningful after the
    ''' dialog has closed with OK.
    ''' </summary>
    Friend ReadOnly Property HpiResult As PrideRel.DynamicArray
        Get
            Return dms.get_record("HpiResult")
        End Get
    End Property
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiCheck.btnCancel_Click - Error: " & ex.Message)
        End Try

    End Sub
End Class
