' Collects and posts a bonus for one vehicle through DMS server programs, all working on one
' shared "Data" record. The base constructor fills it with the stock number, a 1 in field 2, a
' zero amount, a reference and today's date. The five-argument constructor then replaces fields 2
' to 5 with the details of a looked-up document. Posting adds the staff number and sends the whole
' record to the posting program, and the user can post again from the same record.
Imports DorleVo
Public Class frmPostBonus
    Inherits TalvoTia.frmDmsBase

#Region "Class Variables"
    Dim _StockNo As String
    Dim _posted As Boolean
    Dim _stockNo1 As Object
#End Region 'Class Variables
    Public _Make As String
#Region "Constructors"
    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String)
        MyBase.New()
        InitializeComponent()
        _StockNo = StockNo
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", clsDmsData.ReadAction.ReadFull)
        dms.Record("Vehicle").StringVal = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", clsDmsData.ReadAction.ReadFull)
        dms.Data("Data", 1, 0, 0) = _StockNo
        dms.Data("Data", 2, 0, 0) = 1
        dms.DataMR2("Data", 3, 0, 0) = 0
        ' The reference is the stock number up to its first "." followed by vehicle field 8, so
        ' stock "A123.4" with field 8 "X" gives "A123/X". A stock number with no "." is used
        ' whole.
        dms.Data("Data", 4, 0, 0) = StockNo.Split("."c)(0) & "/" & dms.Data("Vehicle", 8, 0, 0)
        dms.Data("Data", 5, 0, 0) = clsDmsData.Date()
    End Sub

    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, ByVal DocNo As String, ByVal VinNo As String, ByVal Make As String)
        ' This call must run first because the lookup overwrites fields in the "Data" record that
        ' it creates. If the lookup fails, the defaults set there stay in place.
        Me.New(StockNo, VehicleDetails)
        LookupDocumentByMake(StockNo, DocNo, VinNo, Make)
    End Sub
#End Region 'Constructors

#Region "Method Declarations"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostBonus.btnCancel_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Try
            dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.ReadFull)
            dms.Data("Data", 6, 0, 0) = dmsuser.StaffNo
            dms.Record("Result") = dms.CallProg("WIN.VEHICLES.BONUS.POSTING", dms.Record("Data"))
            ' A "0" in result field 1 means the post failed, and field 2 holds the reason. The
            ' form stays open so the values can be corrected and posted again.
            If dms.Data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error posting Bonus" & vbNewLine & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Bonus Posting")
                Exit Sub
            Else
                If clsDmsData.DmsMsgbox("Post another bonus?", MsgBoxStyle.YesNo, "Bonus") = MsgBoxResult.No Then
                    Me.Close()
                Else
                    ' Only the amount is reset. Stock number, reference, date and staff are kept
                    ' for the next bonus.
                    dms.DataMR2("Data", 3, 0, 0) = 0
                    DmsLookup1.Focus()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostBonus.btnPost_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmPostBonus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub LookupDocumentByMake(ByVal StockNo As String, ByVal DocNo As String, ByVal VinNo As String, ByVal Make As String)
        Try
            dms.CreateRecordOnly("Request")
            dms.CreateRecordOnly("Response")
            ' Set request data
            dms.Data("Request", 1, 0, 0) = dmsuser.BranchNo
            dms.Data("Request", 2, 0, 0) = StockNo
            dms.Data("Request", 3, 0, 0) = DocNo
            dms.Data("Request", 4, 0, 0) = VinNo
            dms.Data("Request", 5, 0, 0) = Make
            dms.Record("Response") = dms.CallProg("WIN.IMPORT.BONUS.DETAILS", dms.Record("Request"))

            ' On "0" the "Data" record keeps the base constructor's defaults.
            If dms.Data("Response", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Invalid Document!", MsgBoxStyle.Exclamation, "Document Lookup")
                Exit Sub
            End If

            dms.Data("Data", 2, 0, 0) = dms.Data("Response", 2, 0, 0)

            dms.Data("Data", 3, 0, 0) = dms.DataNumeric("Response", 3, 0, 0) ' Amount


            dms.Data("Data", 4, 0, 0) = dms.Data("Response", 4, 0, 0) ' Reference
            dms.Data("Data", 5, 0, 0) = dms.Data("Response", 5, 0, 0) ' Date
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostBonus.LookupDocumentByMake - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

End Class
