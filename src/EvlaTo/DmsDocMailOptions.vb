''' <summary>
''' A Windows Forms dialog that edits one SavedDocumentOptions object for click-to-mail output. On
''' load it fills the format and font combo boxes from a DocMailParameters instance, has the options
''' object read itself from the server, and then shows the saved values. Each control's change
''' handler writes straight back into that same object. Save applies the changes and sends them to
''' the server only when the object reports local changes, and cancel asks for confirmation only in
''' that case. DocumentOptions must be set before the form loads, because loading uses it at once.
''' </summary>
Public Class DmsDocMailOptions
    Inherits System.Windows.Forms.Form

    Private _docOpts As SavedDocumentOptions
    Public Property DocumentOptions() As SavedDocumentOptions
        Get
            Return _docOpts
        End Get
        Set(value As SavedDocumentOptions)
            _docOpts = value
        End Set
    End Property
#Region " Windows Form Designer generated code "


#End Region
    Private _params As DocMailParameters = New DocMailParameters()
    ''' <summary>
    ''' True only while PopulateValues runs. Only the duplex and mono checkbox handlers check it, so
    ''' the combo and text box handlers still write into the options while the form is loading.
    ''' </summary>
    Private _formLoading As Boolean = False
    Private Sub DmsDocMailOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' PopulateValues catches its own exceptions, so the flag is reset even when populating
            ' fails.
            _formLoading = True
            PopulateValues()
            _formLoading = False
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_DmsDocMailOptions_Load - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub PopulateValues()
        Try
            ClearForm()
            Me.Text = "Navigator Click-to-Mail Options [" & _docOpts.TemplateName & "]"
            ' Items are added by position, so a combo's SelectedIndex equals the code passed to
            ' the string lookup. The handlers depend on this when they store SelectedIndex as
            ' DocFormat or TemplateFormat; for example, the item DocFormatString(2) sits at index
            ' 2.
            For i As Integer = 0 To 3
                cboDocFormat.Items.Add(_params.DocFormatString(i))
            Next
            For i As Integer = 0 To 6
                cboTemplateFormat.Items.Add(_params.TemplateFormatString(i))
            Next
            For i As Integer = 0 To 6
                cboFontCode.Items.Add(_params.FontCodeString(i))
            Next
            ' Runs after the lists are built and before ShowSavedOptions, so the saved values can
            ' be matched against the list items.
            _docOpts.ReadFromServer()
            ShowSavedOptions()
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_PopulateValues - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ClearForm()
        Try
            cboDocFormat.Items.Clear()
            cboTemplateFormat.Items.Clear()
            cboFontCode.Items.Clear()
            ' Clearing these boxes raises their TextChanged handlers, which set both passwords on
            ' the options to empty. ShowSavedOptions later fills the boxes again.
            TbEncryptPwd.Text = ""
            TbProtectPwd.Text = ""
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_ClearForm - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub ShowSavedOptions()
        Try
            With _docOpts
                ' The mono box is the inverse of isColour. Its handler ignores this change because
                ' _formLoading is set.
                ChkMono.Checked = Not .isColour
                ChkDuplex.Checked = .isDuplex
                ' Setting Text selects the matching item, which raises SelectedIndexChanged and
                ' writes the same index back into DocFormat.
                cboDocFormat.Text = _params.DocFormatString(.DocFormat)
                cboTemplateFormat.Text = _params.TemplateFormatString(.TemplateFormat)
                ' FindString matches by prefix and returns -1 when nothing matches. With -1 no
                ' font is selected and the font size list is not built. A match raises
                ' cboFontCode_SelectedIndexChanged, which fills the size list.
                cboFontCode.SelectedIndex = cboFontCode.FindString(.FontCode)

                TbProtectPwd.Text = .ProtectionPassword
                TbEncryptPwd.Text = .EncryptionPassword
            End With

        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_ShowSavedOptions - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnSaveDets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnSaveDets.Click
        Try
            ' ApplyChanges must run before HasChangedLocally is checked. Both branches close the
            ' form, but an exception leaves it open.
            _docOpts.ApplyChanges()
            If _docOpts.HasChangedLocally Then
                _docOpts.SaveToServer()
                Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_dmsBtnSaveDets_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsBtnCancelOpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsBtnCancelOpts.Click
        Try
            ' Cancelling only closes the form. The handlers have already written the edits into
            ' _docOpts, and they are not reverted here.
            If _docOpts.HasChangedLocally Then
                If MsgBox("Are you sure you want to cancel and loose your changes?", MsgBoxStyle.YesNo, "Confirm Cancel") = MsgBoxResult.Yes Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_DmsBtnCancelOpts_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub cboFontCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFontCode.SelectedIndexChanged
        Try
            ' The allowed size range depends on the font's position in the list. For example, with
            ' min 8 and max 12 the list becomes 8 to 12, and a saved FontSize of 10 gives selInd
            ' 2. If the saved size is outside the range, selInd stays 0 and the first size is
            ' selected.
            Dim min As Integer = _params.FontMin(cboFontCode.SelectedIndex)
            Dim max As Integer = _params.FontMax(cboFontCode.SelectedIndex)

            ' Stored as the item's text, which is what FindString matches against when the form
            ' loads.
            _docOpts.FontCode = cboFontCode.SelectedItem.ToString()
            Dim selInd As Integer
            With cboFontSize.Items
                .Clear()
                Dim n As Integer = 0
                For i As Integer = min To max
                    .Add(i.ToString)
                    If i.ToString.Equals(_docOpts.FontSize.ToString) Then
                        selInd = n
                    End If
                    n += 1
                Next
            End With
            ' Selecting the size raises cboFontSize_TextChanged, which writes the size back into
            ' FontSize.
            cboFontSize.SelectedIndex = selInd
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_cboFontCode_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub cboFontSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFontSize.TextChanged
        Try
            ' Integer.Parse throws on empty or non-numeric text. The error is logged and FontSize
            ' keeps its previous value.
            _docOpts.FontSize = Integer.Parse(cboFontSize.Text)
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_cboFontSize_TextChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TbProtectPwd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbProtectPwd.TextChanged
        Try
            ' Copied on every keystroke, so the options object always holds the box's current
            ' text.
            _docOpts.ProtectionPassword = TbProtectPwd.Text
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_TbProtectPwd_TextChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub TbEncryptPwd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbEncryptPwd.TextChanged
        Try
            _docOpts.EncryptionPassword = TbEncryptPwd.Text
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_TbEncryptPwd_TextChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub CboDoctype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboDoctype.SelectedIndexChanged
    End Sub

    Private Sub cboTemplateFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTemplateFormat.SelectedIndexChanged
        Try
            ' The position in the list is stored as the template format code.
            _docOpts.TemplateFormat = cboTemplateFormat.SelectedIndex
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_cboTemplateFormat_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

   
    Private Sub ChkDuplex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDuplex.CheckedChanged
        Try
            ' Skipped during loading, so showing the saved value does not write it back.
            If Not _formLoading Then
                _docOpts.isDuplex = ChkDuplex.Checked
            End If
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_ChkDuplex_CheckedChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub ChkMono_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkMono.CheckedChanged
        Try
            If Not _formLoading Then
                _docOpts.isColour = Not ChkMono.Checked
            End If
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_ChkMono_CheckedChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub cboDocFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDocFormat.SelectedIndexChanged
        Try
            _docOpts.DocFormat = cboDocFormat.SelectedIndex
        Catch ex As Exception
            Call frmDmsBase.LogError("DmsDocMailOptions_cboDocFormat_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub
End Class
