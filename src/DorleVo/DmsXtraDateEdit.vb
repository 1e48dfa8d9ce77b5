' Binds a DevExpress date editor to one field of a clsDmsData store, addressed by RecordName
' together with Amc, Vmc and Svmc. The store holds a date as a count of days after 31 Dec 1967,
' and QmData converts between that count and the editor's text. The Validating handler writes an
' edited value through QmData and marks the field as modified. The store's RefreshData event reads
' it back into EditValue, switching to the UI thread when needed. IsMandatory adds or removes a
' not-blank warning rule on DxValidationProvider1.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.DXErrorProvider.ValidationRulesInfoItemForm
Imports DevExpress.XtraEditors.ControlContainer


''' <summary>
''' Double-clicking the control in the designer creates a DmsUpdated handler, which is raised after
''' each write to the store.
''' </summary>
<System.ComponentModel.DefaultEvent("DmsUpdated")> _
Public Class DmsXtraDateEdit
    Inherits DevExpress.XtraEditors.DateEdit
    Implements IDmsControl


    ''' <summary>
    ''' WithEvents keeps the RefreshData handler attached to whichever store is assigned through
    ''' DmsDataControl.
    ''' </summary>
    Private WithEvents DmsControl As clsDmsData
    Public Event DmsUpdated()
    Private _isMandatory As Boolean = False

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' DevExpress uses this name to pair the editor with its repository item.
    ''' </summary>
    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return "DmsXtraDateEdit"
        End Get
    End Property

    ''' <summary>
    ''' The cast only succeeds if the base class created a RepositoryItemDmsXtraDateEdit, and
    ''' Content serialization lets the designer save its nested settings.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Shadows ReadOnly Property Properties() As RepositoryItemDmsXtraDateEdit
        Get
            Return DirectCast(MyBase.Properties, RepositoryItemDmsXtraDateEdit)
        End Get
    End Property

#Region "Cls Data Properties"
    ''' <summary>
    ''' These four values are always passed together to data(...) and AddModifiedField, so together
    ''' they address the field.
    ''' </summary>
    <System.ComponentModel.Category("Cls Data")> _
    Public Property RecordName As String

    <System.ComponentModel.Category("Cls Data")> _
    Public Property Amc As Integer

    <System.ComponentModel.Category("Cls Data")> _
    Public Property Vmc As Integer

    <System.ComponentModel.Category("Cls Data")> _
    Public Property Svmc As Integer
#End Region

#Region "Misc Properties"

    <System.ComponentModel.Category("Misc")> _
   Public Property IsMandatory() As Boolean
        Set(ByVal value As Boolean)
            _isMandatory = value
            ' Turning the flag on validates at once, so an empty field shows its warning
            ' immediately.
            If value = True Then
                SetDxValidation()
            Else
                ' Clears the rule and any warning already shown, so no stale marker stays behind.
                DxValidationProvider1.SetValidationRule(Me, Nothing)
                DxValidationProvider1.RemoveControlError(Me)
            End If
        End Set
        Get
            Return _isMandatory
        End Get
    End Property
#End Region

#Region "Hidden"

    <System.ComponentModel.Browsable(False)> _
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return DmsControl
        End Get
        Set(ByVal value As clsDmsData)
            DmsControl = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property QmData As String
        Get
            ' In the designer the getter returns Nothing and never touches the store.
            If Me.DesignMode Then Exit Property

            If IsNothing(DmsControl) Then Return String.Empty

            Dim tmpValue As String = String.Empty
            ' Only numeric day counts are converted; empty or non-numeric stored text comes back
            ' as an empty string.
            If String.IsNullOrEmpty(DmsControl.data(RecordName, Amc, Vmc, Svmc)) = False AndAlso IsNumeric(DmsControl.data(RecordName, Amc, Vmc, Svmc)) Then
                tmpValue = DmsControl.data(RecordName, Amc, Vmc, Svmc)
                ' Stored "1" gives 1 Jan 1968 and stored "0" gives 31 Dec 1967.
                Dim dtConverted As DateTime = New DateTime(CInt("1967"), CInt("12"), 31).AddDays(CInt(tmpValue))
                ' The text is dd/MM/yy, and the first two digits of the year are dropped, so 1968
                ' becomes "68".
                tmpValue = Format(dtConverted.Day, "00") & "/" & Format(dtConverted.Month, "00") & "/" & dtConverted.Year.ToString.Remove(0, 2)
            End If

            ' The warning is cleared as soon as a non-empty date is read, because the field is no
            ' longer blank.
            If IsMandatory = True AndAlso String.IsNullOrWhiteSpace(tmpValue) = False Then
                DxValidationProvider1.RemoveControlError(Me)
            End If

            Return tmpValue
        End Get
        Set(ByVal value As String)
            ' An empty value clears the stored date when DmsDataControl is assigned.
            If String.IsNullOrEmpty(value) AndAlso IsNothing(DmsControl) = False Then
                DmsControl.data(RecordName, Amc, Vmc, Svmc) = ""
                RaiseEvent DmsUpdated()
            End If
            If String.IsNullOrEmpty(value) = False Then
                If IsNumeric(value) = True Then
                    ' A bare number up to 31 is treated as a day in the current month, or as
                    ' "day.month" in the current year.
                    If CInt(value) <= 31 Then
                        If value.IndexOf(".") > 0 Then
                            ' "5.3" becomes "5/3/" plus the current year; CInt rounds first, so
                            ' the test is made on the rounded number.
                            value = value.Split(".")(0) & "/" & value.Split(".")(1) & "/" & Now.Year
                        Else
                            value = value & "/" & Now.Month & "/" & Now.Year
                        End If
                    End If
                End If

                Try
                    ' Text such as "1/1/1968" gives 1 day, which is stored as the string "1".
                    Dim dt As Date = CDate(value)

                    Dim ts As TimeSpan = dt.Subtract(New DateTime(CInt("1967"), CInt("12"), 31))
                    value = ts.TotalDays

                Catch ex As Exception
                    ' If CDate throws, TryParse tries again; if that also fails, the setter exits
                    ' without writing or raising DmsUpdated.
                    Dim dt As Date
                    If Date.TryParse(value, dt) = False Then Exit Property
                    ' On this path the count is taken from today rather than from the 1967 base
                    ' date.
                    Dim ts As TimeSpan = dt.Subtract(Today.Date)
                    value = ts.TotalDays
                End Try

                ' After conversion the value is always a number string, so a mandatory field's
                ' warning is cleared on every non-empty write.
                If IsMandatory = True AndAlso String.IsNullOrWhiteSpace(value) = False Then
                    DxValidationProvider1.RemoveControlError(Me)
                End If

                ' A non-empty write needs DmsDataControl to be assigned, because DmsControl is
                ' used here without a check.
                DmsControl.data(RecordName, Amc, Vmc, Svmc) = value
                RaiseEvent DmsUpdated()
            End If
        End Set
    End Property
#End Region
    Private Sub UpdateQmData()
        ' EditValue is converted implicitly to a string, so Nothing clears the stored date, and a
        ' DateTime goes through the CDate path in the setter.
        Me.QmData = Me.EditValue
    End Sub
    Private Sub UpdateText()
        Me.EditValue = Me.QmData
    End Sub
    Private Sub DmsControl_RefreshData() Handles DmsControl.RefreshData
        RefreshText()
    End Sub
    Private Sub RefreshText()
        ' RefreshData may be raised off the UI thread, so the same assignment is run synchronously
        ' on the control's thread through Invoke.
        If Me.InvokeRequired = True Then
            Dim dg As MethodInvoker
            dg = New MethodInvoker(AddressOf UpdateText)
            Me.Invoke(dg)
            Exit Sub
        End If
        Me.EditValue = Me.QmData
    End Sub
    Private Sub SetDxValidation()
        ' Auto mode re-checks the rule as the editor loses focus, and the Validate call at the end
        ' applies it straight away.
        DxValidationProvider1.ValidationMode = ValidationMode.Auto
        Dim conditionValidation As New ConditionValidationRule
        With conditionValidation
            .ConditionOperator = ConditionOperator.IsNotBlank
            .ErrorText = "Mandatory Field!"
            .ErrorType = ErrorType.Warning
        End With
        DxValidationProvider1.SetValidationRule(Me, conditionValidation)

        DxValidationProvider1.Validate()
    End Sub
    Private Sub DmsXtraDateEdit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If Me.Enabled = True Then
            ' The highlight is removed again in the Leave handler.
            Me.BackColor = Color.LightYellow
        End If
    End Sub
    Private Sub DmsXtraDateEdit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Me.BackColor = Color.White
    End Sub
    Private Sub DmsXtraDateEdit_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        Dim _control As DevExpress.XtraEditors.DateEdit = DirectCast(sender, DevExpress.XtraEditors.DateEdit)
        If IsMandatory = True Then
            If String.IsNullOrWhiteSpace(_control.Text) = True Then
                ' Cancelling keeps focus in an empty mandatory field.
                e.Cancel = True
            Else
                DxValidationProvider1.RemoveControlError(Me)
            End If
        End If
        ' This runs even when validation was cancelled, so clearing a mandatory field still clears
        ' the stored date; AddModifiedField records the field's address in the store.
        If DirectCast(sender, DevExpress.XtraEditors.DateEdit).IsModified = True Then
            UpdateQmData()
            DmsControl.AddModifiedField(RecordName, Amc, Vmc, Svmc)
        End If
    End Sub
End Class
