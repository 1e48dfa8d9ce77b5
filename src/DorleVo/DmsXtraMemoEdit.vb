' Binds a DevExpress memo editor to one text field of a clsDmsData store, addressed by RecordName
' together with Amc, Vmc and Svmc. QmData converts between the store's form, where lines are
' joined by MultiLineSeperator, and CRLF-separated editor text. The Validating handler writes
' edited text through QmData and marks the field as modified. The store's RefreshData event reads
' it back into Text on the UI thread. IsMandatory adds or removes a not-blank warning rule.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.DXErrorProvider.ValidationRulesInfoItemForm
Imports DevExpress.XtraEditors.ControlContainer
Imports System.Drawing
Imports System.ComponentModel

''' <summary>
''' Double-clicking the control in the designer creates a DmsUpdated handler, which is raised after
''' each write to the store.
''' </summary>
<System.ComponentModel.DefaultEvent("DmsUpdated")> _
<System.ComponentModel.ToolboxItem(True)> _
Public Class DmsXtraMemoEdit
    Inherits DevExpress.XtraEditors.MemoEdit
    Implements IDmsControl
    Public Event DmsUpdated()
    ''' <summary>
    ''' An empty string here means the default separator, clsDmsData.SVM, is used.
    ''' </summary>
    Private _multiLineSeperator As String = String.Empty
    ''' <summary>
    ''' WithEvents keeps the RefreshData handler attached to whichever store is assigned through
    ''' DmsDataControl.
    ''' </summary>
    Private WithEvents DmsControl As clsDmsData
   Private _isMandatory As Boolean = False

    Public Sub New()

        MyBase.New()

        ' With AcceptsReturn set, Enter adds a new line in the memo instead of reaching the form.
        Properties.ScrollBars = ScrollBars.Vertical
        Properties.AcceptsReturn = True

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' DevExpress uses this name to pair the editor with its repository item.
    ''' </summary>
    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return "DmsXtraMemoEdit"
        End Get
    End Property
    ''' <summary>
    '''  Gets an object that contains the DmsXtraMemoEdit editor's repository properties.
    ''' </summary>
    ''' <value>
    ''' 
    '''  A <see cref="RepositoryItemDmsXtraMemoEdit">RepositoryItemDmsXtraMemoEdit</see> object containing the repository properties.
    ''' 
    ''' </value>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Shadows ReadOnly Property Properties() As RepositoryItemDmsXtraMemoEdit
        Get
            ' The cast only succeeds if the base class created a RepositoryItemDmsXtraMemoEdit.
            Return DirectCast(MyBase.Properties, RepositoryItemDmsXtraMemoEdit)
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
            ' Turning the flag on validates at once, so an empty memo shows its warning
            ' immediately.
            If value = True Then
                SetDxValidation()
            Else
                ' Clears the rule and any warning already shown.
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

    <System.ComponentModel.Category("Cls Data")> _
    <System.ComponentModel.Browsable(True)> _
    Public Property MultiLineSeperator As String
        Get
            If _multiLineSeperator = String.Empty Then
                Return clsDmsData.SVM
            Else
                Return _multiLineSeperator
            End If
        End Get
        Set(value As String)
            ' The names "VM", "SVM" and "AM" map to the clsDmsData constants, and any other text
            ' is used literally as the separator; setting an empty string returns to the SVM
            ' default.
            If value = "VM" Then value = clsDmsData.VM
            If value = "SVM" Then value = clsDmsData.SVM
            If value = "AM" Then value = clsDmsData.AM
            _multiLineSeperator = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property QmData As String
        Get
            ' In the designer the getter returns Nothing and never touches the store.
            If Me.DesignMode Then Exit Property

            If IsNothing(DmsControl) Then Return String.Empty

            ' Reading the property also sets Text; with the SVM default, stored parts joined by
            ' SVM appear on separate lines.
            Text = DmsControl.data(RecordName, Amc, Vmc, Svmc).Replace(MultiLineSeperator, vbCrLf)

            If IsMandatory = True AndAlso String.IsNullOrWhiteSpace(Text) = False Then
                DxValidationProvider1.RemoveControlError(Me)
            End If

            Return Text
        End Get
        Set(ByVal value As String)
            ' An empty value is written only when DmsDataControl is assigned; otherwise the setter
            ' returns without writing.
            If String.IsNullOrEmpty(value) = False OrElse IsNothing(DmsControl) = False Then
                ' If(...) turns Nothing into an empty string before Replace; only CRLF pairs
                ' become separators, and a bare LF is stored unchanged.
                value = If(value, String.Empty).Replace(vbCrLf, MultiLineSeperator)

                ' The check uses the editor's current Text, not the incoming value.
                If IsMandatory = True AndAlso String.IsNullOrWhiteSpace(Text) = False Then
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
        QmData = Text
    End Sub

    Private Sub UpdateText()
        ' The QmData getter already sets Text, so this assignment repeats the same value.
        Text = QmData
    End Sub
    Private Sub DmsControl_RefreshData() Handles DmsControl.RefreshData
        RefreshText()
    End Sub
    Private Sub RefreshText()
        ' RefreshData may be raised off the UI thread, so the update is run synchronously on the
        ' control's thread through Invoke.
        If Me.InvokeRequired = True Then
            Dim dg As MethodInvoker
            dg = New MethodInvoker(AddressOf UpdateText)
            Me.Invoke(dg)
            Exit Sub
        End If
        Text = QmData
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
    Private Sub DmsXtraMemoEdit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If Me.Enabled = True Then
            ' The highlight is removed again in the Leave handler.
            Me.BackColor = Color.LightYellow
        End If
    End Sub
    Private Sub DmsXtraMemoEdit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Me.BackColor = Color.White
    End Sub
    Private Sub DmsXtraMemoEdit_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        Dim _control As DevExpress.XtraEditors.MemoEdit = DirectCast(sender, DevExpress.XtraEditors.MemoEdit)
        If IsMandatory = True Then
            If String.IsNullOrWhiteSpace(_control.Text) = True Then
                ' Cancelling keeps focus in an empty mandatory memo.
                e.Cancel = True
            Else
                DxValidationProvider1.RemoveControlError(Me)
            End If
        End If
        ' This runs even when validation was cancelled, so a cleared memo is still written as an
        ' empty string; AddModifiedField records the field's address in the store.
        If DirectCast(sender, DevExpress.XtraEditors.MemoEdit).IsModified = True Then
            UpdateQmData()
            DmsControl.AddModifiedField(RecordName, Amc, Vmc, Svmc)
        End If
    End Sub
End Class
