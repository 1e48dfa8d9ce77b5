''' <summary>
''' Registers a staff member with the garsaTro web service and returns the id it assigns. The
''' constructor puts the name into a new "garsaTro" record and keeps the staff number; Load checks
''' that the branch's login parameters are set up. Create then calls one of two services and wraps
''' the XML reply in GarsatroResultSet to look for an error. On success it reads the Salesmanid node
''' into garsaTroStaffNo. The caller reads DialogResult and garsaTroStaffNo after the form closes.
''' </summary>
Public Class frmGarsatroAddUser

    Private _staffno As String
    Public Sub New(ByVal Name As String, ByVal StaffNo As String)

        'This call is a must and should be written first inside the the New sub procedure
        ' Do not add any other code above it.
        InitializeComponent()

        ' The record has to exist before its fields are written; btnCreate later reads fields 1
        ' and 2 of it.
        dms.CreateRecordOnly("garsaTro")
        ' Field 1 of the garsaTro record holds the name sent to the portal as the staff member's name.
        dms.data("garsaTro", 1, 0, 0) = Name

        _staffno = StaffNo

    End Sub
    Private Sub frmGarsatroAddUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The parameter key ends in the branch number, so each branch keeps its own login.
            ' Fields 1 and 2 are the first two values passed to inputstaff, and field 3 picks the
            ' service.
            dms.createrecord("GarsatroLogin", "PARAMETERS", "GARSATRO.LOGIN." & TalvoTia.frmDmsBase.dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Update)

            ' An empty field 3 means no service was chosen, so the form closes with Cancel before
            ' the user can try to create anything.
            If dms.data("GarsatroLogin", 3, 0, 0) = "" Then
                'NOT SETUP
                DorleVo.clsDmsData.DmsMsgbox("e-Goodmanners not set-up!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "e-GM Not setup")

                DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            End If

        Catch ex As Exception

            ' Exceptions here are only logged, so the form stays open.
            WriteDiagnostics("frmGarsatroAddUser_frmGarsatroAddUser_Load - Error: " & ex.Message, Nothing)

        End Try


    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try

            DialogResult = Windows.Forms.DialogResult.Cancel

            Me.Close()

        Catch ex As Exception

            WriteDiagnostics("frmGarsatroAddUser_btnCancel_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click

        Dim Result As String = String.Empty

        Try


            ' A "1" in field 3 selects the garsaTro server service; any other value selects the hub
            ' service. Both take login fields 1 and 2, the staff number, the name and the numeric
            ' level from field 2.
            If dms.data("GarsatroLogin", 3, 0, 0) = "1" Then
                Dim garsaTroWebService As New com.bribetor.webservice.egmdataxchangev3Service

                Result = garsaTroWebService.inputstaff(dms.data("GarsatroLogin", 1, 0, 0), dms.data("GarsatroLogin", 2, 0, 0), _staffno, dms.data("garsaTro", 1, 0, 0), dms.datanumeric("garsaTro", 2, 0, 0))
            Else
                Dim garsaTroWebService As New com.bribetor.hubwebservice.manufhubv1Service

                Try

                    Result = garsaTroWebService.inputstaff(dms.data("GarsatroLogin", 1, 0, 0), dms.data("GarsatroLogin", 2, 0, 0), _staffno, dms.data("garsaTro", 1, 0, 0), dms.datanumeric("garsaTro", 2, 0, 0))

                Catch
                    Throw
                End Try
            End If

            If Result IsNot Nothing Then
                ' GarsatroResultSet checks for an ErrorInfo tag with a plain text search before
                ' the reply is parsed as XML.
                Dim T As New GarsatroResultSet(Result)

                If Not T.IsError Then
                    Dim xDoc As New Xml.XmlDocument

                    ' With no resolver, loading the reply does not fetch external DTDs or
                    ' entities.
                    xDoc.XmlResolver = Nothing
                    xDoc.LoadXml(Result)

                    ' A reply that lacks ResultSet/Salesmanid makes SelectSingleNode return
                    ' Nothing, so InnerText throws. The outer Catch then turns that into Cancel.
                    _garsaTroStaffNo = xDoc.SelectSingleNode("ResultSet/Salesmanid").InnerText

                    DialogResult = Windows.Forms.DialogResult.OK

                Else

                    ' MessageDate, ErrorMessage and ErrorCode catch their own exceptions, so a
                    ' missing tag yields a default value rather than a failure here.
                    Dim errString As String = "There was an error returned by garsaTro at " & T.MessageDate.ToString

                    errString &= ". The error message reads: " & Environment.NewLine & Environment.NewLine

                    errString &= "'" & T.ErrorMessage & "', the error code is " & T.ErrorCode & Environment.NewLine & Environment.NewLine

                    DorleVo.clsDmsData.DmsMsgbox(errString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "garsaTro Web Error")

                    _garsaTroStaffNo = String.Empty
                    ' Abort marks a reply in which the service reported an error. Cancel marks an
                    ' exception raised on the way.
                    DialogResult = Windows.Forms.DialogResult.Abort
                End If

            Else

                DorleVo.clsDmsData.DmsMsgbox("Unable to read return value from GARSATRO Web Interface: Response Empty/Null", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Web Connect Error")

                _garsaTroStaffNo = String.Empty
                DialogResult = Windows.Forms.DialogResult.Abort
            End If
        Catch ex As Exception

            _garsaTroStaffNo = String.Empty

            DorleVo.clsDmsData.DmsMsgbox("There was an error contacting the GARSATRO Web Interface: " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Web Connect Error")
            WriteDiagnostics("Error creating GARSATRO User: " & ex.Message, Nothing)

            DialogResult = Windows.Forms.DialogResult.Cancel

        End Try

        ' Runs on every path, so the dialog makes one attempt and then closes.
        Me.Close()
    End Sub
    Private _garsaTroStaffNo As String
    ''' <summary>
    ''' Holds the Salesmanid after OK. After Abort or a caught exception it is empty.
    ''' </summary>
    Public ReadOnly Property garsaTroStaffNo() As String
        Get

            Return _garsaTroStaffNo

        End Get
    End Property
End Class
