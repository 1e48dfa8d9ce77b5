Imports TalvoTia
Imports PrideRel
Imports DorleVo

Public Class frmCreatePartShort
    Inherits TalvoTia.frmDmsBase

    Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("Part")
        dms.data("Part", 7) = dmsuser.BranchNo
        txtPartno.Enabled = True
    End Sub

    ''' <summary>
    ''' Unlike the parameterless constructor, this one leaves txtPartno disabled, as the designer
    ''' set it, so the given number can't be edited.
    ''' </summary>
    Sub New(ByVal PartNo As String)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Part")
        dms.data("Part", 1) = PartNo
        dms.data("Part", 7) = dmsuser.BranchNo

    End Sub

    Private Sub frmCreatePartShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If dms.data("Part", 3) = "" Then DmsLookup1.ClearSelectedItem()
        Catch ex As Exception
            WriteDiagnostics("frmCreatePartShort_Load - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Set to true to hide the supplier fields.
    ''' </summary>
    Private _freeTypePart As Boolean
    Public Property FreeTypePart() As Boolean
        Get
            Return _freeTypePart
        End Get
        Set(ByVal value As Boolean)
            _freeTypePart = value
            ApplyRowVisibility()
        End Set
    End Property

    ''' <summary>
    ''' Set to True before ShowDialog to show the Sale field and mark the part as a CARPATA part.
    ''' </summary>
    Private _carpataPart As Boolean
    Public Property CarpataPart() As Boolean
        Get
            Return _carpataPart
        End Get
        Set(ByVal value As Boolean)
            _carpataPart = value
            ' Every set writes field 13, so setting False clears whatever that field held.
            If value Then
                dms.data("Part", 13) = "CARPATA"
            Else
                dms.data("Part", 13) = ""
            End If
            ApplyRowVisibility()
        End Set
    End Property

    ''' <summary>Returns the Sale value of the part record.</summary>
    Public ReadOnly Property SalePrice() As String
        Get
            Return dms.data("Part", 12)
        End Get
    End Property

    ''' <summary>
    ''' Both setters call this because each row depends on a different flag.
    ''' </summary>
    Private Sub ApplyRowVisibility()
        Try
            Label8.Visible = _carpataPart
            DmsTextBox6.Visible = _carpataPart
            Label7.Visible = Not _freeTypePart
            DmsAccountList1.Visible = Not _freeTypePart
        Catch ex As Exception
            WriteDiagnostics("frmCreatePartShort_ApplyRowVisibility - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property PartsRecord() As PrideRel.DynamicArray
        Get
            Return dms.record("PartsDetail")
        End Get
    End Property

    ''' <summary>
    ''' A click does nothing while field 1 of Part is empty. The check reads the record value,
    ''' before the box text is upper-cased back into field 1.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try

            If dms.data("Part", 1) = "" Then Return

            dms.data("Part", 1) = txtPartno.Text.ToUpper

            dms.CreateRecordOnly("PartsDetail")

            dms.record("PartsDetail") = dms.CallProg("WIN.PARTS.CREATE.PART", dms.record("Part"))

            ' On failure the back end returns "Error" in field 1 and the message in field 2. The
            ' dialog stays open so the part number can be changed.
            If dms.data("PartsDetail", 1) = "Error" Then
                clsDmsData.DmsMsgbox(dms.data("PartsDetail", 2), MsgBoxStyle.Exclamation, "Part exists")
                Exit Sub
            End If

            ' OK is set only after a successful create, so PartsRecord holds the back-end result
            ' only when the dialog returns OK.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCreatePartShort_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gets or sets the part number. Allows pre-fill before showing the dialog.
    ''' </summary>
    Public Property PartNo() As String
        Get
            Return dms.data("Part", 1)
        End Get
        Set(ByVal value As String)
            dms.data("Part", 1) = value
        End Set
    End Property

    ''' <summary>
    ''' Pre-fills part number, description, retail and cost fields.
    ''' Must be called AFTER constructing the form but BEFORE ShowDialog.
    ''' </summary>
    Public Sub Prefill(ByVal partNo As String, ByVal description As String,
                       ByVal retail As String, ByVal Optional cost As String = "",
                       ByVal Optional surcharge As String = "", ByVal Optional sale As String = "")
        dms.data("Part", 1) = partNo
        dms.data("Part", 2) = description
        dms.data("Part", 4) = retail
        ' Empty optional arguments keep existing values, but part number, description and retail
        ' are always overwritten.
        If cost <> "" Then dms.data("Part", 5) = cost
        If surcharge <> "" Then dms.data("Part", 6) = surcharge
        If sale <> "" Then dms.data("Part", 12) = sale
        dms.data("Part", 7) = dmsuser.BranchNo
        ' Pushes the new field values into the controls bound by Amc.
        dms.RefreshControls()
    End Sub


End Class
