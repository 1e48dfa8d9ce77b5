' Dialog for choosing a part and quantity for a kit, reporting the result through DialogResult and
' its properties. A part number, typed into DmsTextBox1 or assigned through PartNo, triggers
' LoadPart. LoadPart calls the WIN.PARTS.DETAILS program and stores its reply in the Details
' record, then copies the description back into the Part record. The Part record holds the part
' number, description, quantity and note in fields 1 to 4, while Price and Franchise read straight
' from Details. Add returns OK, Remove returns Yes after confirmation, and DmsButton1 returns
' Cancel.
Imports DmsParts.Parts
Imports PrilaTec.clsAuthorisationControl

Public Class frmAddPartToKit
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Part")
        ' Starts with an empty quantity, so Add is refused until one is entered.
        dms.Data("Part", , 3) = ""
    End Sub

#End Region

    Private Sub frmAddPartToKit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' Clearing the part number drops the previous lookup, so Price and Franchise stop showing
        ' the old part.
        If dms.Data("Part", , 1) = "" Then
            dms.resetrecord("Details")
        Else
            LoadPart()
        End If
    End Sub

    Private Sub LoadPart()
        Try
            ' The request carries the part number, the user's branch and staff number, and a fixed
            ' "1" in field 5.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", , 1) = dms.Data("Part", , 1)
            dms.Data("tmp", , 3) = CStr(dmsuser.BranchNo)
            dms.Data("tmp", , 4) = dmsuser.StaffNo
            dms.Data("tmp", , 5) = "1"
            dms.CreateRecordOnly("Details")
            dms.record("Details") = dms.CallProg("WIN.PARTS.DETAILS", dms.record("tmp"))
            ' A "0" in the first reply field marks an unknown part: the part number is cleared and
            ' Details reset.
            If dms.Data("Details", , 1) = "0" Then
                DmsMsgbox("Part No Invalid", MsgBoxStyle.Exclamation, "Add Part to Kit")
                dms.Data("Part", , 1) = ""
                dms.resetrecord("Details")
            End If
            ' Runs whether or not the part was valid, copying the description from whatever
            ' Details now holds.
            dms.Data("Part", , 2) = dms.Data("Details", , 3)

        Catch ex As Exception
            ' Any failure leaves no part selected, so Add will not return OK.
            WriteDiagnostics("frmAddPartToKit_LoadPart - Error: " & ex.Message)
            dms.Data("Part", , 1) = ""
            dms.Data("Part", , 2) = ""
            dms.resetrecord("Details")
        End Try

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            ' An empty quantity also stops here, since IsNumeric is False for an empty string.
            If Not IsNumeric(Qty) Then
                DmsMsgbox("Quantity must be numeric")
                Exit Sub
            End If

            ' Decimals need Details field 40 to be "1": "2.5" is refused when it holds anything
            ' else, while "2" passes.
            If Qty.IndexOf(".") >= 0 And dms.Data("Details", , 40) <> "1" Then
                DmsMsgbox("Fractional Quantity not allowed")
                Exit Sub
            End If

            ' If either value is empty, the click does nothing more and the dialog stays open.
            If dms.Data("Part", , 1) <> "" And dms.Data("Part", , 3) <> "" Then
                DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmAddPartToKit_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Public Property PartNo() As String
        Set(ByVal Value As String)
            ' Assigning a part number looks it up at once, filling Description, Price and
            ' Franchise.
            dms.CreateRecordOnly("Part")
            dms.Data("Part", , 1) = Value
            LoadPart()
        End Set
        Get
            Return dms.Data("Part", , 1)
        End Get
    End Property
    Public ReadOnly Property Description() As String
        Get
            Return dms.Data("Part", , 2)
        End Get
    End Property
    Public Property Qty() As String
        Set(ByVal Value As String)
            dms.Data("Part", , 3) = Value
        End Set
        Get
            Return dms.Data("Part", , 3)
        End Get
    End Property
    Public ReadOnly Property Price() As String
        Get
            Return dms.datamr2("Details", , 4)
        End Get
    End Property
    Public ReadOnly Property Franchise() As String
        Get
            Return dms.Data("Details", , 8)
        End Get
    End Property
    Public Property Note() As String
        Set(ByVal Value As String)
            dms.Data("Part", , 4) = Value
        End Set
        Get
            Return dms.Data("Part", , 4)
        End Get
    End Property

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If DmsMsgbox("Remove Part from Kit?", MsgBoxStyle.YesNo, "Remove Part") = MsgBoxResult.Yes Then
                ' Yes rather than OK lets the caller tell a removal apart from an add.
                DialogResult = DialogResult.Yes
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmAddPartToKit_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            ' With no part selected there is nothing to view.
            If dms.Data("Part", , 1) = "" Then Exit Sub
            Dim prts As New DmsParts.Parts
            prts.ViewPart(dms.Data("Part", , 1))
        Catch ex As Exception
            WriteDiagnostics("frmAddPartToKit_btnView_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmAddPartToKit_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub


End Class
