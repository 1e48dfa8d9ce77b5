''' <summary>
''' A dialog for editing one user-defined field record, which keeps each value in the "Data" slots 1
''' to 7 of the inherited dms store and reads and writes them through the property accessors.
''' Picking data type "L" shows the lookup-list controls, both when DataType is set in code and when
''' DmsLookup1 raises DmsChanged. The edit-list button opens the lookup editor for the current
''' lookup name, and OK closes the dialog with an OK result. Handlers log errors through
''' WriteDiagnostics instead of raising them.
''' </summary>
Public Class frmAddUserDefinedField
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property FieldName() As String
        Set(ByVal Value As String)
            dms.Data("Data", 1, 0, 0) = Value
        End Set
        Get
            Return dms.Data("Data", 1, 0, 0)
        End Get
    End Property

    Public Property DataType() As String
        Set(ByVal Value As String)
            dms.Data("Data", 2, 0, 0) = Value
            ' Only the type code "L" shows the four lookup controls, and any other value, empty
            ' included, hides them; the DmsChanged handler applies the same toggle when the change
            ' comes from DmsLookup1.
            If Value = "L" Then
                lblLookupName.Visible = True
                txtLookupName.Visible = True
                btnEditList.Visible = True
                chkAllowAdd.Visible = True
            Else
                lblLookupName.Visible = False
                txtLookupName.Visible = False
                btnEditList.Visible = False
                chkAllowAdd.Visible = False
            End If
        End Set
        Get
            Return dms.Data("Data", 2, 0, 0)
        End Get
    End Property

    Public Property Group() As String
        Get
            Return dms.Data("Data", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.Data("Data", 3, 0, 0) = Value
        End Set
    End Property

    Public Property FieldNo() As String
        Get
            Return dms.Data("Data", 4, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.Data("Data", 4, 0, 0) = Value
        End Set
    End Property

    Public Property LookUpName() As String
        Get
            Return dms.Data("Data", 5, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.Data("Data", 5, 0, 0) = Value
        End Set
    End Property

    Public Property AllowAdd() As String
        Get
            ' The flag is stored as a number and returned as text, so 1 comes back as "1"; the
            ' setter throws if CLng can't convert the text, for example empty or "abc".
            Return CStr(dms.DataNumeric("Data", 6, 0, 0))
        End Get
        Set(ByVal Value As String)
            dms.DataNumeric("Data", 6, 0, 0) = CLng(Value)
        End Set
    End Property

    Public Property Deleted() As String
        Get
            Return CStr(dms.DataNumeric("Data", 7, 0, 0))
        End Get
        Set(ByVal Value As String)
            dms.DataNumeric("Data", 7, 0, 0) = CLng(Value)
        End Set
    End Property

#Region "Methods"

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            If Me.dms.Data("Data", 2, 0, 0) = "L" Then
                Me.lblLookupName.Visible = True
                Me.txtLookupName.Visible = True
                Me.btnEditList.Visible = True
                Me.chkAllowAdd.Visible = True
                ' When the type becomes a lookup and no lookup name is set, the field name is
                ' copied in as the default: field "Colour" gets lookup name "Colour". An existing
                ' name is kept.
                If Me.dms.Data("Data", 5, 0, 0) = "" Then
                    Me.dms.Data("Data", 5, 0, 0) = Me.dms.Data("Data", 1, 0, 0)
                End If
            Else
                Me.lblLookupName.Visible = False
                Me.txtLookupName.Visible = False
                Me.btnEditList.Visible = False
                Me.chkAllowAdd.Visible = False
            End If
        Catch exc As Exception
            WriteDiagnostics("QualaVelParameters.frmAddUserDefinedField.DmsLookup1_DmsChanged" & " - Error: " + exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnEditList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditList.Click
        Try
            ' The editor opens modally on the lookup name held in slot 5. The form is disposed
            ' explicitly because a form shown with ShowDialog isn't disposed when it closes.
            Dim LookupEditForm As New DorleVo.frmLookupEdit(Me.LookUpName)
            LookupEditForm.ShowDialog()
            LookupEditForm.Dispose()
            ' Objects whose finalizers ran in the first pass can only be reclaimed by the second
            ' collection.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Catch exc As Exception
            WriteDiagnostics("QualaVelParameters.frmAddUserDefinedField.btnEditList_Click" + " - Error: " + exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Setting DialogResult before closing lets the caller of ShowDialog see OK and then
            ' read the properties.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch exc As Exception
            WriteDiagnostics("QualaVelParameters.frmAddUserDefinedField.btnOk_Click" + " - Error: " + exc.Message, Nothing)
        End Try
    End Sub

#End Region
End Class
