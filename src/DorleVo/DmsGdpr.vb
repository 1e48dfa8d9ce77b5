' A user control that shows the consent flags stored in one record of a clsDmsData store as
' checkboxes, and writes the user's changes back to that record. Each flag is the string "1" or
' "0" in a field and subfield of the record: the U boxes use field 36 subfields 1 to 5, the P
' boxes use field 37 subfields 1 to 5, and MMess, SFoll and anonymousChk use field 38 subfields 1
' to 3. Data reaches the checkboxes through RefreshGDPR or the RefreshData event, and user clicks
' go back through checkandroll. The shared editCH flag stops checkbox changes made while loading
' from being written straight back. DmsDataControl and DmsRecordName must both be set before
' either load path runs.
Imports DorleVo.clsDmsData
Imports PrideRel

Public Class DmsGdpr
    Implements IDmsControl
    ''' <summary>
    ''' Declared WithEvents so that m_DmsControl_RefreshData follows whichever data control is
    ''' assigned through DmsDataControl.
    ''' </summary>
    Private WithEvents m_DmsControl As clsDmsData
    <System.ComponentModel.Browsable(False)>
    Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Set(value As clsDmsData)
            ' A Nothing value is ignored, so the control assigned earlier stays in place, and the
            ' property cannot clear it.
            If (Not IsNothing(value)) Then
                m_DmsControl = value
            End If
        End Set
        Get
            Return m_DmsControl
        End Get
    End Property
    ''' <summary>
    ''' This is passed as the record name to every get_data and set_data call, so all flags are read
    ''' from and written to this one record.
    ''' </summary>
    Dim m_DmsRecordName As String
    Property DmsRecordName As String
        Set(ByVal value As String)
            m_DmsRecordName = value
        End Set
        Get
            Return m_DmsRecordName
        End Get
    End Property
    ''' <summary>
    ''' This is the re-entrancy guard. While it is True, checkbox events do not call checkandroll
    ''' and RefreshData is ignored, so checkboxes can be set from stored data without those changes
    ''' being written back.
    ''' </summary>
    Dim editCH As Boolean = False
    ''' <summary>
    ''' This is read only in the Load handler, so it must be set before the control loads to affect
    ''' whether anonymousChk is visible.
    ''' </summary>
    Public fordLicence As Boolean = False
    Private _gdprReadOnly As Boolean

    ''' <summary>
    ''' Enabling the controls is not symmetric with disabling them. In read-only mode every box is
    ''' disabled, but leaving read-only mode re-enables the P boxes only when anonymousChk is
    ''' unchecked.
    ''' </summary>
    Public Property gdprReadOnly As Boolean
        Set(ByVal value As Boolean)
            If value = False Then
                UEmail.Enabled = True
                USms.Enabled = True
                ULetter.Enabled = True
                UTelephone.Enabled = True
                USMedia.Enabled = True

                ' The anonymous option overrides editability: with anonymousChk checked, the P
                ' boxes stay disabled even when the control is editable.
                PEmail.Enabled = Not anonymousChk.Checked
                PSms.Enabled = Not anonymousChk.Checked
                PLetter.Enabled = Not anonymousChk.Checked
                PTelephone.Enabled = Not anonymousChk.Checked
                PSMedia.Enabled = Not anonymousChk.Checked

                MMess.Enabled = True
                SFoll.Enabled = True


                CFUAll.Enabled = True
                CFTPAll.Enabled = True
                anonymousChk.Enabled = True

            Else
                UEmail.Enabled = False
                USms.Enabled = False
                ULetter.Enabled = False
                UTelephone.Enabled = False
                USMedia.Enabled = False

                PEmail.Enabled = False
                PSms.Enabled = False
                PLetter.Enabled = False
                PTelephone.Enabled = False
                PSMedia.Enabled = False
                MMess.Enabled = False
                SFoll.Enabled = False
                CFUAll.Enabled = False
                CFTPAll.Enabled = False
                anonymousChk.Enabled = False
            End If
            ' The backing field is stored last, and anonymousChk_CheckedChanged reads it to decide
            ' whether to re-enable the P boxes.
            _gdprReadOnly = value
        End Set
        Get
            Return _gdprReadOnly
        End Get
    End Property

    Private Sub DmsGdpr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If fordLicence = True Then
            anonymousChk.Visible = True
        Else
            anonymousChk.Visible = False
        End If
        ' Clears any guard left over so that the first user click after loading is written back.
        editCH = False
    End Sub
    ''' <summary>
    ''' Reads the stored flags into the checkboxes without the default initialisation done in the
    ''' RefreshData handler. Missing fields therefore just leave their boxes unchecked.
    ''' </summary>
    Sub RefreshGDPR()
        Try
            editCH = True
            ' NoEvents is set on the data control for the whole read and released before
            ' RefreshControls is called.
            m_DmsControl.NoEvents = True
            'USER 
            If m_DmsControl.get_data(m_DmsRecordName, 36, 1, 0) = "1" Then
                UEmail.Checked = True
            Else
                UEmail.Checked = False
            End If
            ' Only the exact string "1" checks a box. Any other value, including "" or "0",
            ' unchecks it.
            If m_DmsControl.get_data(m_DmsRecordName, 36, 2, 0) = "1" Then
                USms.Checked = True
            Else
                USms.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 3, 0) = "1" Then
                ULetter.Checked = True
            Else
                ULetter.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 4, 0) = "1" Then
                UTelephone.Checked = True
            Else
                UTelephone.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 5, 0) = "1" Then
                USMedia.Checked = True
            Else
                USMedia.Checked = False
            End If

            If m_DmsControl.get_data(m_DmsRecordName, 37, 1, 0) = "1" Then
                PEmail.Checked = True
            Else
                PEmail.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 2, 0) = "1" Then
                PSms.Checked = True
            Else
                PSms.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 3, 0) = "1" Then
                PLetter.Checked = True
            Else
                PLetter.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 4, 0) = "1" Then
                PTelephone.Checked = True
            Else
                PTelephone.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 5, 0) = "1" Then
                PSMedia.Checked = True
            Else
                PSMedia.Checked = False
            End If

            'OTHERS
            If m_DmsControl.get_data(m_DmsRecordName, 38, 1, 0) = "1" Then
                MMess.Checked = True
            Else
                MMess.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 38, 2, 0) = "1" Then
                SFoll.Checked = True
            Else
                SFoll.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 38, 3, 0) = "1" Then
                ' Setting this fires anonymousChk_CheckedChanged, which enables or disables the P
                ' boxes to match. It does not write back, because editCH is True.
                anonymousChk.Checked = True
            Else
                anonymousChk.Checked = False
            End If
            m_DmsControl.NoEvents = False
            ' Called after NoEvents is cleared, so the data control's refresh runs with events
            ' active again.
            m_DmsControl.RefreshControls()
            editCH = False
        Catch ex As Exception
            ' On any failure the guard and NoEvents are reset so later edits still save. Some
            ' checkboxes may keep the values set before the exception.
            editCH = False
            ' The null check is needed because a missing data control is itself one way to reach
            ' this handler.
            If m_DmsControl IsNot Nothing Then
                m_DmsControl.NoEvents = False
            End If
        End Try
    End Sub
    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        ' Skipped while editCH is True, so a RefreshData raised during a load or a write-back does
        ' not start a second pass.
        If editCH = False Then
            editCH = True
            m_DmsControl.NoEvents = True
            ' An empty subfield 0 in field 36 is treated as a record with no consent data yet, and
            ' this triggers the defaults below.
            If m_DmsControl.get_data(m_DmsRecordName, 36, 0, 0) = "" Then
                ' The GdprActive record is created once from PARAMETERS GDPR.START, then reused
                ' from the cache on later refreshes.
                If m_DmsControl.RecordExists("GdprActive") = False Then
                    m_DmsControl.createrecord("GdprActive", "PARAMETERS", "GDPR.START", ReadAction.ReadandCache)
                End If
                ' Defaults apply only when field 1 of GdprActive is not "1". For example, if it is
                ' "", the eleven flags 36/1 to 36/5, 37/1 to 37/5, 38/1 and 38/2 become "1", while
                ' 38/3 (anonymous) is left untouched and so shows unchecked.
                If m_DmsControl.get_data("GdprActive", 1, 0, 0) <> "1" Then

                    m_DmsControl.set_data(m_DmsRecordName, 36, 1, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 36, 2, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 36, 3, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 36, 4, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 36, 5, 0, "1")

                    m_DmsControl.set_data(m_DmsRecordName, 37, 1, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 37, 2, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 37, 3, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 37, 4, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 37, 5, 0, "1")

                    'OTHERS
                    m_DmsControl.set_data(m_DmsRecordName, 38, 1, 0, "1")
                    m_DmsControl.set_data(m_DmsRecordName, 38, 2, 0, "1")
                End If
            End If

            'USER 
            If m_DmsControl.get_data(m_DmsRecordName, 36, 1, 0) = "1" Then
                UEmail.Checked = True
            Else
                UEmail.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 2, 0) = "1" Then
                USms.Checked = True
            Else
                USms.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 3, 0) = "1" Then
                ULetter.Checked = True
            Else
                ULetter.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 4, 0) = "1" Then
                UTelephone.Checked = True
            Else
                UTelephone.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 36, 5, 0) = "1" Then
                USMedia.Checked = True
            Else
                USMedia.Checked = False
            End If

            If m_DmsControl.get_data(m_DmsRecordName, 37, 1, 0) = "1" Then
                PEmail.Checked = True
            Else
                PEmail.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 2, 0) = "1" Then
                PSms.Checked = True
            Else
                PSms.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 3, 0) = "1" Then
                PLetter.Checked = True
            Else
                PLetter.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 4, 0) = "1" Then
                PTelephone.Checked = True
            Else
                PTelephone.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 37, 5, 0) = "1" Then
                PSMedia.Checked = True
            Else
                PSMedia.Checked = False
            End If

            'OTHERS
            If m_DmsControl.get_data(m_DmsRecordName, 38, 1, 0) = "1" Then
                MMess.Checked = True
            Else
                MMess.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 38, 2, 0) = "1" Then
                SFoll.Checked = True
            Else
                SFoll.Checked = False
            End If
            If m_DmsControl.get_data(m_DmsRecordName, 38, 3, 0) = "1" Then
                anonymousChk.Checked = True
            Else
                anonymousChk.Checked = False
            End If
            m_DmsControl.NoEvents = False
            m_DmsControl.RefreshControls()
            editCH = False
        End If
    End Sub
    ''' <summary>
    ''' One handler covers twelve checkboxes. anonymousChk has its own handler, which applies the
    ''' same editCH check.
    ''' </summary>
    Private Sub UEmail_CheckedChanged(sender As Object, e As EventArgs) Handles UEmail.CheckedChanged, USms.CheckedChanged, ULetter.CheckedChanged, UTelephone.CheckedChanged, USMedia.CheckedChanged, PEmail.CheckedChanged, PSms.CheckedChanged, PLetter.CheckedChanged, PTelephone.CheckedChanged, PSMedia.CheckedChanged, SFoll.CheckedChanged, MMess.CheckedChanged
        If editCH = False Then
            checkandroll()
        End If
    End Sub
    ''' <summary>
    ''' Rewrites all thirteen flags from the current checkbox states, not just the one that changed.
    ''' For example, unchecking USms writes "0" to 36/2 and writes the present values again to the
    ''' other twelve subfields.
    ''' </summary>
    Private Sub checkandroll()
        ' Raising the guard stops any RefreshData that fires during these writes from reloading
        ' the checkboxes part-way through.
        editCH = True
        If UEmail.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 36, 1, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 36, 1, 0, "0")
        End If
        If USms.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 36, 2, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 36, 2, 0, "0")
        End If
        If ULetter.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 36, 3, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 36, 3, 0, "0")
        End If
        If UTelephone.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 36, 4, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 36, 4, 0, "0")
        End If
        If USMedia.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 36, 5, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 36, 5, 0, "0")
        End If


        If PEmail.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 37, 1, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 37, 1, 0, "0")
        End If
        If PSms.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 37, 2, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 37, 2, 0, "0")
        End If
        If PLetter.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 37, 3, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 37, 3, 0, "0")
        End If
        If PTelephone.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 37, 4, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 37, 4, 0, "0")
        End If
        If PSMedia.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 37, 5, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 37, 5, 0, "0")
        End If
        'OTHER
        If MMess.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 38, 1, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 38, 1, 0, "0")
        End If
        If SFoll.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 38, 2, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 38, 2, 0, "0")
        End If
        ' The anonymous flag is saved here as well, so any checkbox change also stores the current
        ' anonymousChk state in 38/3.
        If anonymousChk.Checked = True Then
            m_DmsControl.set_data(m_DmsRecordName, 38, 3, 0, "1")
        Else
            m_DmsControl.set_data(m_DmsRecordName, 38, 3, 0, "0")
        End If
        editCH = False
    End Sub
    ''' <summary>
    ''' CFUAll is not stored or loaded; it only sets the five U boxes. Each box whose value actually
    ''' changes raises CheckedChanged, so checkandroll can run up to five times for one click.
    ''' </summary>
    Private Sub CFUAll_CheckedChanged(sender As Object, e As EventArgs) Handles CFUAll.CheckedChanged
        If CFUAll.Checked = True Then
            UEmail.Checked = True
            USms.Checked = True
            ULetter.Checked = True
            UTelephone.Checked = True
            USMedia.Checked = True
        Else
            ' When CFUAll is unchecked, all five U boxes are cleared, even ones that were checked
            ' one by one before CFUAll was used.
            UEmail.Checked = False
            USms.Checked = False
            ULetter.Checked = False
            UTelephone.Checked = False
            USMedia.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Works like CFUAll for the five P boxes. Those boxes still change even while disabled by
    ''' anonymousChk, because setting Checked in code is not blocked by Enabled.
    ''' </summary>
    Private Sub CFTPAll_CheckedChanged(sender As Object, e As EventArgs) Handles CFTPAll.CheckedChanged
        If CFTPAll.Checked = True Then
            PEmail.Checked = True
            PSms.Checked = True
            PLetter.Checked = True
            PTelephone.Checked = True
            PSMedia.Checked = True
        Else
            PEmail.Checked = False
            PSms.Checked = False
            PLetter.Checked = False
            PTelephone.Checked = False
            PSMedia.Checked = False
        End If
    End Sub
    Private Sub anonymousChk_CheckedChanged(sender As Object, e As EventArgs) Handles anonymousChk.CheckedChanged
        ' This also runs during loads. The P boxes' enabled state then follows the loaded
        ' anonymous value, and the editCH check below skips the write-back.
        If anonymousChk.Checked = True Then
            PEmail.Enabled = False
            PSms.Enabled = False
            PLetter.Enabled = False
            PTelephone.Enabled = False
            PSMedia.Enabled = False
        Else
            ' Unchecking anonymous re-enables the P boxes only when the control is not read-only.
            PEmail.Enabled = Not _gdprReadOnly
            PSms.Enabled = Not _gdprReadOnly
            PLetter.Enabled = Not _gdprReadOnly
            PTelephone.Enabled = Not _gdprReadOnly
            PSMedia.Enabled = Not _gdprReadOnly
        End If
        If editCH = False Then
            checkandroll()
        End If
    End Sub
End Class
