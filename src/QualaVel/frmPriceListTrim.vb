' Dialog for entering a trim's description, type and code, keeping all three values in the "Trim"
' record of dms rather than in form fields. Either constructor creates that record, and the Trim,
' Type and Code properties read and write its slots 1, 2 and 3. A caller can therefore set values
' before showing the dialog and read them back after it returns. OK is refused while slot 1 is
' empty.
Option Explicit On

Imports DorleVo.clsDmsData.ReadAction
Imports DorleVo.clsDmsData

Public Class frmPriceListTrim

#Region "Constructors"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.createrecord("Trim", "PARAMETERS", "JUNK", ReadAction.CreateOnly)
    End Sub

    ''' <summary>
    ''' Seeding slots 1 to 3 here has the same effect as using the parameterless constructor and
    ''' then setting the three properties.
    ''' </summary>
    Public Sub New(ByVal Trim As String, ByVal Type As String, ByVal Code As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
        dms.createrecord("Trim", "PARAMETERS", "JUNK", ReadAction.CreateOnly)
        dms.set_data("Trim", 1, 0, 0, Trim)
        dms.set_data("Trim", 2, 0, 0, Type)
        dms.set_data("Trim", 3, 0, 0, Code)
    End Sub

#End Region

    Private Sub frmPriceListTrim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Only slot 1 is checked, so an empty Type or Code still closes with OK.
            If dms.get_data("Trim", 1, 0, 0) = "" Then
                DmsMsgbox("Must have description!", MsgBoxStyle.Exclamation, "Trim Maintenance")
                Exit Sub
            Else
                ' Callers of ShowDialog check this result before reading the properties back.
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch exc As Exception
            ' Errors are only logged, so the user sees no message if validation or closing throws.
            WriteDiagnostics("QualaVel.frmPriceListTrim.btnOk_Click - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch exc As Exception
            WriteDiagnostics("QualaVel.frmPriceListTrim.btnCancel_Click - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Public Property Trim() As String
        Get
            Trim = dms.get_data("Trim", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Trim", 1, 0, 0, Value)
        End Set
    End Property

    Public Property Type() As String
        Get
            Type = dms.get_data("Trim", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Trim", 2, 0, 0, Value)
        End Set
    End Property

    Public Property Code() As String
        Get
            Code = dms.get_data("Trim", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Trim", 3, 0, 0, Value)
        End Set
    End Property

End Class
