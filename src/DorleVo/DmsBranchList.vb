''' <summary>
''' A user control that shows, as comma-separated text, the values held in one multi-valued field of
''' a clsDmsData record. Setting DmsDataControl, RecordName or Amc re-reads the field, and an empty
''' field is first seeded with the current user's branch number. Clicking the button or the text box
''' opens frmBranchList with the displayed entries. The dialog's result is then written back to the
''' field, keeping only the first value when SungleBranch is true.
''' </summary>
Public Class DmsBranchList
    Implements IDmsControl

    Private dms As clsDmsData
    Private _RecordName As String
    Private _Amc As String
    Private _SingleBranch As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    <System.ComponentModel.Browsable(False)> Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return dms
        End Get
        Set(value As clsDmsData)
            ' Nothing is ignored, so any data object already assigned stays in use; a real value
            ' is displayed at once.
            If IsNothing(value) = False Then
                dms = value
                Refreshdata()
            End If
        End Set
    End Property

    Public Property SungleBranch() As Boolean
        Get
            Return _SingleBranch
        End Get
        Set(ByVal value As Boolean)
            ' This setting does not refresh the display; it is only read when the dialog's result
            ' is stored.
            _SingleBranch = value
        End Set
    End Property
    Public Property RecordName() As String
        Get
            Return _RecordName
        End Get
        Set(ByVal value As String)
            _RecordName = value
            Refreshdata()
        End Set
    End Property

    Public Property Amc() As Integer
        Get
            Return _Amc
        End Get
        Set(ByVal value As Integer)
            _Amc = value
            Refreshdata()
        End Set
    End Property

    Public Sub Refreshdata()
        If Not IsNothing(dms) Then
            ' Both the record name and the field number must be set, so nothing is shown until the
            ' later of the two setters runs.
            If _RecordName <> "" And _Amc <> 0 Then
                If dms.data(_RecordName, _Amc) = "" Then
                    ' The default branch is written into the record itself, not only into the text
                    ' box.
                    Dim userdetail As New UserDetails
                    dms.data(_RecordName, _Amc) = userdetail.BranchNo
                End If
                ' Dcount gives the number of values, which are joined with ", ": values 10 and 12
                ' display as "10, 12".
                Dim n As Integer = dms.Dcount(_RecordName, _Amc)
                Dim s = String.Empty
                For i As Integer = 1 To n
                    If i > 1 Then
                        s &= ", "
                    End If
                    s &= dms.data(_RecordName, _Amc, i)
                Next

                TextBox1.Text = s
            End If
        End If
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click, TextBox1.Click
        ' The dialog receives the current selection as a list split on commas, and it trims each
        ' entry.
        Dim items = TextBox1.Text.Split(","c).ToList()
        Dim frmDialog As New frmBranchList(items, Me)
        frmDialog.ShowDialog()
        ' The whole field is replaced by the dialog's result once the dialog closes.
        dms.data(_RecordName, _Amc) = frmDialog.BranchList
        frmDialog.Dispose()
        If _SingleBranch = True Then
            ' Single-branch mode reduces the field to its first value.
            dms.data(_RecordName, _Amc) = dms.data(_RecordName, _Amc, 1)
        End If
        Refreshdata()
        Dim str As String = TextBox1.Text
        str = str.Replace("ý", ", ")
        TextBox1.Text = str
    End Sub

End Class
