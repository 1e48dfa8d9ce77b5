' A Windows Forms user control that shows a vehicle model code, held in one record field, as the
' description fields of the matching model record, and lets the user pick a new model from a
' dialog. The field is addressed by RecordName plus Amc, Vmc and Svmc on the clsDmsData object
' given through DmsDataControl. Setting that object also creates a working record named "tmpModel"
' plus the control's name. Refresh and the Text getter read the code, turn VM marks into dots when
' MultiValued, reload the working record from VEHICLE.MODELS when its id differs, and join fields
' 1 to 8. ShowModelList writes a chosen code back and raises Changed, and the data object's
' RefreshData event calls Refresh.
Option Explicit On
Imports System.ComponentModel

<DefaultEvent("Changed")> _
Public Class DmsModel
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl

    Private m_DmsRecordName As String
    Private m_Amc As Integer 'record amc for data field
    Private m_Vmc As Integer 'record vmc for data field
    Private m_Svmc As Integer 'record svmc for data field
    ''' <summary>
    ''' Declared WithEvents so RefreshData reaches this control. It must be assigned through
    ''' DmsDataControl before Text, Refresh or ShowModelList read the field.
    ''' </summary>
    Private WithEvents m_DmsControl As clsDmsData
    Private m_Multiline As Boolean = False
    Private m_Enabled As Boolean = True
    Private m_MultiValued As Boolean = False
    ''' <summary>
    ''' While True, each Resize lays out the text box and button again.
    ''' </summary>
    Private resizeok As Boolean = True
    Private VehicleDescription As String

    Dim m_PriceListOnly As Boolean = False
    Dim m_Caravan As Boolean = False
    Dim _boat As Boolean = False
    Dim _VehicleType As String
    Public Event Changed()

    <Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            DmsDataControl = m_DmsControl
        End Get
        Set(ByVal Value As clsDmsData)
            ' A Nothing value is ignored and the earlier data object is kept. The control's Name
            ' is part of the working record's name, so controls with different names use different
            ' working records.
            If IsNothing(Value) = False Then
                m_DmsControl = Value
                m_DmsControl.CreateRecordOnly("tmpModel" & Me.Name)
            End If
        End Set
    End Property
    <Browsable(False)>
    Public Property Boat As Boolean
        Get
            Return _boat
        End Get
        Set(value As Boolean)
            _boat = value
        End Set
    End Property

    <Browsable(False)>
    Public Property Caravan As Boolean
        Get
            Caravan = m_Caravan
        End Get
        Set(ByVal Value As Boolean)
            m_Caravan = Value
            ' Setting Caravan overwrites VehicleType with Caravan or Car, so it replaces any
            ' VehicleType set earlier. Boat does not touch VehicleType.
            If Value = True Then
                VehicleType = VehicleTypes.Caravan
            Else
                VehicleType = VehicleTypes.Car
            End If
        End Set
    End Property
    <Browsable(False)>
    Public Property VehicleType As String
        Get
            Return _VehicleType
        End Get
        Set(value As String)
            _VehicleType = value
        End Set
    End Property

    ''' <summary>
    ''' ViewOnly has no field of its own and is read from Button1's visibility, so the Enabled and
    ''' ReadOnly setters change it too. Setting it True widens the box to the full control width.
    ''' Setting it False does not narrow the box again until the next Resize.
    ''' </summary>
    Public Overloads Property ViewOnly As Boolean
        Get
            ViewOnly = Not (Button1.Visible)
        End Get
        Set(ByVal Value As Boolean)
            Button1.Visible = Not (Value)
            If Value = True Then textbox1.Width = Me.Width
        End Set
    End Property
    Public Overloads Property [ReadOnly] As Boolean
        Get
            ViewOnly = Not (Button1.Visible)
            Return Not (Button1.Visible)
        End Get
        Set(ByVal Value As Boolean)
            Button1.Visible = Not (Value)
            If Value = True Then textbox1.Width = Me.Width
        End Set
    End Property
    Public Property MultiValued() As Boolean
        Get
            Return m_MultiValued
        End Get
        Set(ByVal Value As Boolean)
            m_MultiValued = Value
        End Set
    End Property
    ''' <summary>
    ''' Only the button is shown or hidden. The value is not passed to the base control's Enabled,
    ''' so the text box itself stays as it was.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Enabled = m_Enabled
        End Get
        Set(ByVal Value As Boolean)
            m_Enabled = Value
            If m_Enabled = True Then
                Me.Button1.Visible = True
            Else
                Me.Button1.Visible = False
            End If
        End Set
    End Property
    Public Property PriceListOnly() As Boolean
        Get
            PriceListOnly = m_PriceListOnly
        End Get
        Set(ByVal Value As Boolean)
            m_PriceListOnly = Value
        End Set
    End Property
    Public Property RecordName() As String
        Get
            Return m_DmsRecordName
        End Get
        Set(ByVal Value As String)
            m_DmsRecordName = Value
        End Set
    End Property
    Public Property Amc() As Integer 'record amc for Name field
        Get
            Amc = m_Amc
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
        End Set
    End Property
    Public Property Vmc() As Integer 'record vmc for Name field
        Get
            Vmc = m_Vmc
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
        End Set
    End Property
    Public Property Svmc() As Integer  'record svmc for Name field
        Get
            Svmc = m_Svmc
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
        End Set
    End Property
    ''' <summary>
    ''' At design time this shows the field address, for example "CUST(3,1,0)" for record CUST with
    ''' 3, 1 and 0. At run time it builds the text from the working record without touching
    ''' textbox1, and it may reload that record as a side effect.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Dim string1 As String

            If Me.DesignMode = True Then
                Text = m_DmsRecordName & "(" & m_Amc & "," & m_Vmc & "," & m_Svmc & ")"
            Else

                Try
                    ' A failed read, such as a record that was never read, gives an empty code.
                    string1 = m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                Catch        'If record not read.
                    string1 = ""
                End Try

                Try
                    If Me.m_MultiValued = True Then string1 = string1.Replace(clsDmsData.VM, ".")
                Catch

                End Try

                ' The working record is reloaded only when its id differs from the code, so
                ' repeated reads of an unchanged code reuse the loaded record.
                If m_DmsControl.RecordExists("tmpModel" & Me.Name) = False Or _
                    m_DmsControl.Id("tmpModel" & Me.Name) <> string1 Then
                    m_DmsControl.CreateRecord("tmpModel" & Me.Name, "VEHICLE.MODELS", string1, clsDmsData.ReadAction.ReadRecord)
                End If
                Text = ""
                ' Each field is followed by a space. For the code "10.99.3", fields 1, 3 and 4 to
                ' 8 are joined, and the text ends with a space.
                For i As Integer = 1 To 8
                    Try
                        ' Part i of the dot-separated code decides whether field i of the model
                        ' record is shown; a part equal to "99" leaves that field out. A code with
                        ' fewer than eight parts shows the fields beyond its last part.
                        If string1.Split(Chr(46)).Length < i OrElse string1.Split(Chr(46))(i - 1) <> "99" Then
                            Text = Text & m_DmsControl.Data("tmpModel" & Me.Name, i, 0, 0) & " "
                        End If
                    Catch ex As Exception
                        LogError("DmsModel_Text - Error: " & ex.Message)
                    End Try
                Next
            End If
        End Get
        Set(ByVal Value As String)
            ' The value goes into the field as given. Refresh then reloads the working record and
            ' the box.
            m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = Value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Me.Refresh in this class reaches this method, not the base repaint. Unlike the Text getter,
    ''' it shows all eight fields and does not skip any for "99" parts. It returns Nothing on both
    ''' paths.
    ''' </summary>
    Public Function Refresh()
        Try
            Dim string1 As String
            ' NoEvents stays set while the record and the box are filled and is cleared on
            ' both the success and the error path.
            m_DmsControl.NoEvents = True
            string1 = m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
            Try
                ' MultiValued is switched on by itself when Chr(253) appears after the first
                ' character and the code has no dot. It is never switched off here.
                If string1.IndexOf(Chr(253)) > 0 And string1.IndexOf(".") < 0 Then m_MultiValued = True
            Catch
            End Try
            If Me.m_MultiValued = True Then
                Try
                    string1 = string1.Replace(clsDmsData.VM, ".")
                Catch
                End Try
            End If
            ' As in the Text getter, an empty code is looked up too, so the previous model
            ' record's fields are replaced.
            If (m_DmsControl.RecordExists("tmpModel" & Me.Name) = False Or _
                m_DmsControl.Id("tmpModel" & Me.Name) <> string1) Then
                m_DmsControl.CreateRecord("tmpModel" & Me.Name, "VEHICLE.MODELS", string1, clsDmsData.ReadAction.ReadRecord)
            End If
            textbox1.Text = ""
            For i As Integer = 1 To 8
                textbox1.Text = textbox1.Text & m_DmsControl.Data("tmpModel" & Me.Name, i, 0, 0) & " "
            Next
            m_DmsControl.NoEvents = False
            Return Nothing
        Catch
            LogError("DmsModel_Refresh - Error: " & Err.Description)
            ' Nothing is checked here because the failure may come from the data object not being
            ' set.
            If IsNothing(m_DmsControl) = False Then m_DmsControl.NoEvents = False
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Entries are appended only when the log file already exists, and the file is never created
    ''' here. Each entry starts with a line break. Any error while writing is swallowed, so logging
    ''' cannot break the control.
    ''' </summary>
    Private Sub LogError(ByVal Msg As String)
        Try
            If System.IO.File.Exists(clsDmsData.LogFile) = True Then
                Using sw As System.IO.StreamWriter = System.IO.File.AppendText(clsDmsData.LogFile)
                    sw.Write(vbCrLf & Date.Now.ToShortDateString & " - " & Date.Now.ToLongTimeString & " : " & Msg)
                End Using
            End If
        Catch : End Try
    End Sub

    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        Me.Refresh()
    End Sub

    Private Sub mybase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If (resizeok = True) Then
            resizeboxes()
        End If
    End Sub

    ''' <summary>
    ''' The box takes the control's size minus the button width and 5. For a control 200 wide and a
    ''' button 25 wide, the box is 170 wide and the button's left edge is at 173.
    ''' </summary>
    Private Sub resizeboxes()
        Try
            textbox1.Size = Me.Size  'need to remove existing button len
            textbox1.Width = textbox1.Width - Button1.Width - 5
            Button1.Left = Me.Width - Button1.Width - 2
            Button1.Top = 0
        Catch ex As Exception
            LogError("DmsModel_resizeboxes - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        resizeok = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ShowModelList()
    End Sub
    Public Sub ShowModelList()
        Dim VehicleList As frmVehicle

        Try
            ' On the price-list path, the dialog's result is not checked: whatever ModelCode it
            ' returns is written, and VehicleType is taken from the dialog.
            If m_PriceListOnly = True Then
                Dim VehiclePriceListForm As VehiclePriceList
                VehiclePriceListForm = New VehiclePriceList()
                VehiclePriceListForm.VehicleType = VehicleType
                VehiclePriceListForm.ShowDialog()
                Dim ModelCode As String = VehiclePriceListForm.ModelCode
                If m_MultiValued = True Then
                    Try
                        ' Dots are turned back into VM marks for storage, the reverse of the
                        ' display conversion.
                        ModelCode = ModelCode.Replace(".", clsDmsData.VM)
                    Catch
                    End Try
                End If
                m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = ModelCode
                ' The box shows the dialog's description directly instead of being rebuilt from
                ' the working record.
                textbox1.Text = VehiclePriceListForm.modelDescription
                _VehicleType = VehiclePriceListForm.VehicleType
                RaiseEvent Changed()
            Else
                Dim ModelCode As String = m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                If m_MultiValued = True Then
                    Try
                        ModelCode = ModelCode.Replace(clsDmsData.VM, ".")
                    Catch
                    End Try
                End If
                ' The current code is passed with dots. The field and box change only when the
                ' dialog returns OK.
                VehicleList = New frmVehicle(ModelCode)
                VehicleList.VehicleType = VehicleType
                If VehicleList.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ModelCode = VehicleList.modelcode
                    If m_MultiValued = True Then ModelCode = ModelCode.Replace(".", clsDmsData.VM)
                    m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = ModelCode
                    textbox1.Text = VehicleList.modelDescription
                    RaiseEvent Changed()
                End If

            End If
        Catch
            LogError("DmsModel_ShowModelList - Error: " & Err.Description)
        End Try
    End Sub
    Private Sub TextBox1_EditValueChanged(sender As Object, e As EventArgs)

    End Sub
End Class
