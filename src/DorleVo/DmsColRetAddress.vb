''' <summary>
''' Edits either the collection address or the return address of a record held in clsDmsData, chosen
''' by AddressType. PopulateData lists the stored choices from fields 48 and 49, with clsDmsData.VM
''' separators turned into commas, then shows the address from field 20 or 63 and points
''' txtInstructions3 at field 21 or 64. Each text or selection change writes the combo text straight
''' back to that field, and a RefreshData event from the data object repopulates the control.
''' </summary>
Public Class DmsColRetAddress
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IDmsControl
    Private WithEvents dms As clsDmsData
    Private JobCard As String = "JobCard"
    ''' <summary>
    ''' Collection is the default, so field 20 is used until AddressType changes.
    ''' </summary>
    Private _AddressType As Type = Type.Collection

    Enum Type
        [Collection] = 1
        [Return] = 2
        ' Other names the designer files use for these values (aliases).
        csPostalAddress = [Collection]
    End Enum
    ''' <summary>
    ''' Nothing is ignored, and setting the data object alone does not populate the control.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return (dms)
        End Get
        Set(ByVal Value As clsDmsData)
            If Not IsNothing(Value) Then
                dms = Value
            End If
        End Set
    End Property

    Property RecordName() As String
        Get
            Return (JobCard)
        End Get
        Set(ByVal Value As String)
            JobCard = Value
            ' The instructions box reads the same record, with its field set per address type in
            ' PopulateData.
            txtInstructions3.RecordName = JobCard
            PopulateData()
        End Set
    End Property

    Property AddressType() As Type
        Get
            Return (_AddressType)
        End Get
        Set(ByVal value As Type)
            _AddressType = value
            PopulateData()
        End Set
    End Property

    ''' <summary>
    ''' Clearing the list first keeps repeated calls from stacking duplicate choices.
    ''' </summary>
    Private Sub PopulateData()
        If IsNothing(dms) = True Then
            Exit Sub
        End If
        ' Any value other than Collection takes the return branch, so AddressType = Return reads
        ' field 63 and sets the instructions field to 64.
        If _AddressType = Type.Collection Then
            txtAddress.Items.Clear()
            If dms.Data(JobCard, 48) <> "" Then txtAddress.Items.Add(dms.Data(JobCard, 48).Replace(clsDmsData.VM, ","))
            If dms.Data(JobCard, 49) <> "" Then txtAddress.Items.Add(dms.Data(JobCard, 49).Replace(clsDmsData.VM, ","))
            txtAddress.Text = dms.Data(JobCard, 20)
            txtInstructions3.Amc = 21
            GroupBox1.Text = "Collection Details"
        Else
            txtAddress.Items.Clear()
            If dms.Data(JobCard, 48) <> "" Then txtAddress.Items.Add(dms.Data(JobCard, 48).Replace(clsDmsData.VM, ","))
            If dms.Data(JobCard, 49) <> "" Then txtAddress.Items.Add(dms.Data(JobCard, 49).Replace(clsDmsData.VM, ","))
            txtAddress.Text = dms.Data(JobCard, 63)
            txtInstructions3.Amc = 64
            GroupBox1.Text = "Return Details"
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub txtAddress_Enter(sender As Object, e As EventArgs) Handles txtAddress.Enter
        txtAddress.BackColor = Color.Yellow
    End Sub

    Private Sub txtAddress_Leave(sender As Object, e As EventArgs) Handles txtAddress.Leave
        txtAddress.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Runs on typing as well as on selection; dms must already be set, because it is used here
    ''' without a check.
    ''' </summary>
    Private Sub txtAddress_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtAddress.SelectedIndexChanged, txtAddress.SelectedValueChanged, txtAddress.TextChanged
        dms.NoEvents = True
        If _AddressType = Type.Collection Then
            dms.Data(JobCard, 20) = txtAddress.Text
        Else
            dms.Data(JobCard, 63) = txtAddress.Text
        End If
        dms.NoEvents = False
    End Sub

    Private Sub dms_RefreshData() Handles dms.RefreshData
        PopulateData()
    End Sub
End Class
