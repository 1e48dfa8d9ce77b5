' Form listing a customer's open enquiries, from which the user opens one or starts a new one. One
' constructor fills the grid from a DataView it is given. The other leaves the grid empty until
' CheckOpenEnquiries asks the WIN.CHECK.ENQUIRY.OPEN program and loads its reply. Selecting a row
' retrieves that enquiry, read-only or editable. Create New hides this form, opens a new-enquiry
' form chosen by licence, and then closes this form; if that fails, the form is shown again.
Imports TalvoTia
Imports System.Windows.Forms
Imports DorleVo
Imports DmsObjects

Public Class frmOpenEnquiries

    Inherits TalvoTia.frmDmsBase

#Region "Local Variables"

    ''' <summary>
    ''' Used by CheckOpenEnquiries and when creating a new enquiry.
    ''' </summary>
    Private _custId As String = ""

    Private _pxRegNo As String = ""

#End Region

#Region "Constructor"

    Public Sub New(ByVal customerName As String,
                   ByVal customerId As String,
                   ByVal pxRegNo As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Me.Text = $"{customerName} made the following enquiries"

        _custId = customerId

        _pxRegNo = pxRegNo

    End Sub
    Public Sub New(ByVal customerName As String,
                   ByVal customerId As String,
                   ByVal pxRegNo As String,
                   ByVal dataView As DataView)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Me.Text = $"{customerName} made the following enquiries"

        _custId = customerId

        _pxRegNo = pxRegNo

        ' In this overload the grid is filled here, so CheckOpenEnquiries is not needed.
        Me.rptOpenEnquiries.DataSource = dataView
        rptOpenEnquiries.AutoWidthColumn()
    End Sub
#End Region

#Region "Public Methods"


    ''' <summary>
    ''' Returns True only when the program reports "1" in field 1. Otherwise it returns the default
    ''' False and leaves the grid unchanged.
    ''' </summary>
    Public Function CheckOpenEnquiries() As Boolean

        ' Checks if there are any open enquiries
        dms.CreateRecordOnly("tmpin")
        dms.CreateRecordOnly("tmpout")
        dms.data("tmpin", 1, 0, 0) = _custId
        ' The program receives the customer id in field 1 and "1" in field 2.
        dms.data("tmpin", 2, 0, 0) = "1"
        dms.record("tmpout") = dms.CallProg("WIN.CHECK.ENQUIRY.OPEN", dms.record("tmpin"))

        If dms.data("tmpout", 1, 0, 0) = "1" Then

            CheckOpenEnquiries = True

            dms.CreateRecordOnly("openEnquiry")
            dms.record("openEnquiry") = dms.record("tmpout")

            ' Removes the flag field so that only the returned enquiry data is turned into the
            ' grid's DataSet.
            dms.Delete("openEnquiry", 1, 0, 0)

            Dim dv As DataView = dms.BuildDataSet("openEnquiry").Tables(0).DefaultView
            Me.rptOpenEnquiries.DataSource = dv
            rptOpenEnquiries.AutoWidthColumn()
        End If

    End Function

#End Region

#Region "Private Methods"

    Private Sub RptOpenEnquiries_RowSelected(ByVal RowNo As Integer) Handles rptOpenEnquiries.RowSelected

        Try

            Dim enqNo As String = Me.rptOpenEnquiries(RowNo, 0)
            ' Column 0 holds the enquiry number; column 1 is converted to Boolean and chooses
            ' read-only or editable retrieval.
            Dim readOnly1 As Boolean = Me.rptOpenEnquiries(RowNo, 1)

            Dim selectedEnquiry As Enquiry = New Enquiry()

            If readOnly1 Then
                selectedEnquiry.RetrieveReadOnlyEnquiry(enqNo)
            Else
                selectedEnquiry.RetrieveEnquiry(enqNo)
            End If

        Catch ex As Exception

            ' Errors are only logged; the user sees nothing.
            WriteDiagnostics("frmOpenEnquiries_rptOpenEnquiries_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CloseMe()
        Me.Close()
    End Sub

    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click

        Try

            Me.Close()

        Catch

        End Try

    End Sub

    Private Async Sub BtnCreateNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreateNew.Click

        Try

            Me.Hide()

            Dim newEnquiry As iEnquiry

            If dmsuser.HasLicence("NewEnquiry") Then
                newEnquiry = New frmEnquiryNew(False)
            Else
                newEnquiry = New frmEnquiry(False)
            End If

            ' Saving the new enquiry also closes this form through CloseMe.
            AddHandler newEnquiry.EnquirySaved, AddressOf CloseMe

            ' The new enquiry is created for this form's customer and reg number before it is
            ' shown.
            Await newEnquiry.CreateEnquiryAsync(_custId, _pxRegNo)

            newEnquiry.Show()

            Me.Close()

        Catch ex As Exception

            WriteDiagnostics("frmOpenEnquiries_btnCreateNew_Click - Error: " & ex.Message, Nothing)

            ' Shows the form again after a failure, unless it has already been disposed.
            If Not Me.IsDisposed Then
                Me.Show()
            End If

        End Try

    End Sub

#End Region

End Class
