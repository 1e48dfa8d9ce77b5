' A user control that shows and edits either the collection address or the return address of one
' record in a clsDmsData store, chosen by AddressType. Setting DmsDataControl, RecordName or
' AddressType reloads the control through PopulateData, and so does the store's RefreshData event.
' The drop-down list offers the values of fields 48 and 49. The text is read from field 20 or 63
' and written back there on every edit. The delete button clears that field together with the
' instructions field 21 or 64.
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DorleVo
Public Class DmsColRetAddress
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl
    ' Properties
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return Me.dms2
        End Get
        Set(value As clsDmsData)
            ' dms2 is declared WithEvents, so assigning it also moves the RefreshData handler to
            ' the new store before the reload.
            dms2 = value
            PopulateData()
        End Set
    End Property

    Public Property RecordName As String
        Get
            Return JobCard
        End Get
        Set(value As String)
            JobCard = value
            ' The instructions box is given the same record name so both controls read and write
            ' one record.
            txtInstructions3.RecordName = JobCard
            PopulateData()
        End Set
    End Property

    Public Enum Type
        Collection = 1
        [Return] = 2
    End Enum

    ''' <summary>
    ''' The default record name is used until RecordName is set.
    ''' </summary>
    Dim JobCard As String = "JobCard"
    Dim WithEvents dms2 As clsDmsData

    Public Property AddressType As Type
        Get
            Return _AddressType
        End Get
        Set(value As Type)
            ' Reloading picks up the other pair of fields and the other group caption.
            _AddressType = value
            PopulateData()
        End Set
    End Property


    Private Sub PopulateData()
        Try
            ' The setters may run before a store is assigned, so loading waits until dms2 exists.
            If IsNothing(dms2) Then Exit Sub

            If _AddressType = Type.Collection Then
                txtAddress.Items.Clear()
                ' Empty fields add no list item, and Chr(253) separators are shown as commas, so a
                ' value of "A" & Chr(253) & "B" is listed as "A,B".
                If dms2.data(JobCard, 48, 0, 0) <> "" Then txtAddress.Items.Add(dms2.data(JobCard, 48, 0, 0).Replace(Chr(253), ","))
                If dms2.data(JobCard, 49, 0, 0) <> "" Then txtAddress.Items.Add(dms2.data(JobCard, 49, 0, 0).Replace(Chr(253), ","))
                ' Assigning Text raises TextChanged, which writes this same value back to field
                ' 20.
                txtAddress.Text = dms2.data(JobCard, 20, 0, 0)
                ' This field number pairs with the address field and is the one btnDelete clears
                ' with field 20.
                txtInstructions3.Amc = 21
                GroupBox1.Text = "Collection Details"
            Else
                txtAddress.Items.Clear()
                If dms2.data(JobCard, 48, 0, 0) <> "" Then txtAddress.Items.Add(dms2.data(JobCard, 48, 0, 0).Replace(Chr(253), ","))
                If dms2.data(JobCard, 49, 0, 0) <> "" Then txtAddress.Items.Add(dms2.data(JobCard, 49, 0, 0).Replace(Chr(253), ","))
                txtAddress.Text = dms2.data(JobCard, 63, 0, 0)
                txtInstructions3.Amc = 64
                GroupBox1.Text = "Return Details"
            End If

        Catch ex As Exception
            WriteDiagnostics("PopulateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub WriteDiagnostics(msg As String)
    End Sub

    ' Fields
    Private _AddressType As Type = DmsColRetAddress.Type.Collection

    ' Event Handlers
    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub txtAddress_Enter(sender As Object, e As EventArgs) Handles txtAddress.Enter
        Try
            txtAddress.BackColor = Color.Yellow
        Catch ex As Exception
            WriteDiagnostics("txtAddress_Enter - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtAddress_Leave(sender As Object, e As EventArgs) Handles txtAddress.Leave
        Try
            txtAddress.BackColor = Color.White
        Catch ex As Exception
            WriteDiagnostics("txtAddress_Leave - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All three events are handled, so both typing and picking an item are saved to the record.
    ''' </summary>
    Private Sub txtAddress_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtAddress.SelectedIndexChanged, txtAddress.SelectedValueChanged, txtAddress.TextChanged
        Try
            dms2.NoEvents = True

            If _AddressType = Type.Collection Then
                dms2.data(JobCard, 20, 0, 0) = txtAddress.Text
            Else
                dms2.data(JobCard, 63, 0, 0) = txtAddress.Text
            End If

            dms2.NoEvents = False
        Catch ex As Exception
            WriteDiagnostics("txtAddress_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dms_RefreshData() Handles dms2.RefreshData
        Try
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("dms_RefreshData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Clearing the text raises TextChanged, which already writes "" to the address field
            ' before the explicit clears below.
            txtAddress.Text = String.Empty
            If _AddressType = Type.Collection Then
                dms2.data(JobCard, 20, 0, 0) = ""
                dms2.data(JobCard, 21, 0, 0) = ""
            Else
                dms2.data(JobCard, 63, 0, 0) = ""
                dms2.data(JobCard, 64, 0, 0) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class

''' <summary>
''' A plain holder for a success flag, a message and an untyped payload.
''' </summary>
Public Class GenericResult
    Public Property Success As Boolean
    Public Property Message As String
    Public Property Data As Object
End Class
