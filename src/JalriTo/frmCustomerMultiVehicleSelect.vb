' Lists a customer's vehicles and hands one choice back to the caller as a DialogResult of OK,
' with the RegNo and CustomerID properties holding that row's values. On load, populatetable asks
' the host program for the list, keyed by the customer id given to the constructor. A row is
' chosen either through the table's RowSelected event or by clicking it and then pressing Select.
' Add New Vehicle asks the host for a replacement vehicle, edits it in frmCustomerVehicle and then
' reloads the list. Setting isFromEnquiry shows a None Of These button that also returns OK.
Imports PrideRel
Public Class frmCustomerMultiVehicleSelect


    Public Sub New(ByVal CustomerId As String)

        ' The windows form designer call this.

        InitializeComponent()
        'Add any initialization code after the InitializeComponent() call.
        m_customerid = CustomerId

    End Sub

    ''' <summary>
    ''' Starts as the constructor's id and is overwritten with column 3 of the chosen row, so
    ''' CustomerID can differ from the id passed in.
    ''' </summary>
    Private m_customerid As String
    ''' <summary>
    ''' Set only when a row is chosen, so an OK result does not by itself mean RegNo holds a value.
    ''' </summary>
    Private _regNo As String

    Public ReadOnly Property CustomerID() As String
        Get

            Return m_customerid

        End Get
    End Property
    Public ReadOnly Property RegNo() As String
        Get

            Return _regNo

        End Get
    End Property


    'px
    Private jrcs As DynamicArray

    Private _isFromEnquiry As Boolean = False
    ''' <summary>
    ''' Setting True shows None Of These and retitles the form; setting False later does not hide
    ''' the button or restore the title.
    ''' </summary>
    Public Property isFromEnquiry As Boolean
        Get
            Return _isFromEnquiry
        End Get
        Set(value As Boolean)
            _isFromEnquiry = value
            If _isFromEnquiry Then
                btnNoneOfThese.Visible = True
                Me.Text = "Select Vehicle to px"
            End If
        End Set
    End Property
    'px

    Private Sub tableVehicle_RowSelected(ByVal RowNo As Integer) Handles tableVehicle.RowSelected
        Try
            ' Each returned row keeps the registration in column 0 and the customer id in column
            ' 3.
            m_customerid = tableVehicle.Item(RowNo, 3)
            _regNo = tableVehicle.Item(RowNo, 0)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.tableVehicle_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Defaults to 0 and changes only on a row click; btnSelect_Click reads it.
    ''' </summary>
    Dim _CurrentRow As Integer
    Private Sub tableVehicle_RowClicked(rowno As Integer) Handles tableVehicle.RowClicked
        Try
            btnSelect.Enabled = True
            _CurrentRow = rowno
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.tableVehicle_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            m_customerid = tableVehicle.Item(_CurrentRow, 3)
            _regNo = tableVehicle.Item(_CurrentRow, 0)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.btnSelect_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Setting DialogResult on a modal form closes it, so no Close call is needed.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerMultiVehicleSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            populatetable()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.frmCustomerMultiVehicleSelect_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNoneOfThese_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoneOfThese.Click
        ' With no id held, takes the customer id from the first row; RegNo is left as it was.
        If m_customerid = "" Then
            m_customerid = tableVehicle.Item(0, 3)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnAddNewVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles BtnAddNewVehicle.Click
        Try


            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("Result")

            Dim RegNo As String

            ' The sub exits quietly if this field comes back as Nothing.
            dms.data("tmp", 1, 0, 0) = m_customerid  'CustomerNo

            If dms.data("tmp", 1, 0, 0) = Nothing Then Exit Sub

            ' Field 3 carries the staff number of the logged-in user.
            dms.data("tmp", 2, 0, 0) = 2 'Replace = 2
            dms.data("tmp", 3, 0, 0) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.CUSTOMER.ADD.REPLACE.VEHICLE", dms.record("tmp"))

            ' A "0" in field 1 means the host reported an error, with its text in field 2;
            ' otherwise field 2 is the new registration.
            If dms.data("Result", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), vbExclamation, "Replace Vehicle")
            Else
                RegNo = dms.data("Result", 2, 0, 0)
                ' Only an OK from the vehicle form reloads the list and refreshes the controls.
                Using f As New frmCustomerVehicle(RegNo, "", True)
                    If f.ShowDialog = DialogResult.OK Then
                        f.Dispose()
                        populatetable()
                        Me.Refresh()
                        dms.RefreshControls()

                    Else
                        f.Dispose()
                    End If
                End Using
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCustomerMultiVehicleSelect.BtnAddNewVehicle_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Being Async Sub, it returns to Load before the data arrives; its own Try catches failures
    ''' after the await. An empty list closes the dialog with OK and RegNo unset.
    ''' </summary>
    Private Async Sub populatetable()
        Try

            dms.CreateRecordOnly("tmp")


            dms.data("tmp", 1, 0, 0) = m_customerid
            Await tableVehicle.PopulateCallAsync("WIN.CUSTOMER.MULTI.VEHICLE.LIST", dms.record("tmp"), False)
            If tableVehicle.DataRowCount = 0 Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.populatetable - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
