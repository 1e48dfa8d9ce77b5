' Copies twelve check boxes to and from a record held by a clsDmsData instance. LoadGDPR reads
' positions under fields 36, 37 and 38 of the record named by DmsRecordName into the boxes.
' WriteGDPR writes each box back as "1" or "0", stamps field 39 with the current time and sends
' the record, prefixed with CustId, through CallProg. DmsDataControl and DmsRecordName must be set
' before either method runs. Two master boxes each set a group of five boxes at once, GdprReadOnly
' enables or disables all boxes, and any change to a stored box sets GdprChanged.
Imports DorleVo
Public Class DmsGdprTablet
    Implements IDmsControl

    ''' <summary>
    ''' Every read and write in this class goes through this instance, so it must be assigned
    ''' through DmsDataControl before LoadGDPR or WriteGDPR is called.
    ''' </summary>
    Private WithEvents DmsControl As clsDmsData

    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return DmsControl
        End Get
        Set(ByVal value As clsDmsData)
            DmsControl = value
        End Set
    End Property

    ''' <summary>
    ''' Key for every data, dataDate and record call on DmsControl; it stays Nothing until
    ''' DmsRecordName is set.
    ''' </summary>
    Private _dmsRecordName As String




    Public Property DmsRecordName() As String
        Get
            Return _dmsRecordName
        End Get

        Set(ByVal value As String)
            _dmsRecordName = value
        End Set
    End Property
    ''' <summary>
    ''' Prefix of the string sent on write; if left empty, the sent string begins directly with
    ''' clsDmsData.AM.
    ''' </summary>
    Private _custId As String = String.Empty


    Public Property CustId() As String
        Get
            Return _custId
        End Get

        Set(ByVal value As String)
            _custId = value
        End Set
    End Property

    Private _gdprReadOnly As Boolean


    ''' <summary>
    ''' The field starts False, but the boxes' Enabled state only follows it once this setter has
    ''' run; the setter covers all fourteen boxes, master boxes included.
    ''' </summary>
    Public Property GdprReadOnly() As Boolean
        Get
            Return _gdprReadOnly
        End Get

        Set(ByVal value As Boolean)
            _gdprReadOnly = value
            If value = False Then
                UEmail.Enabled = True
                USms.Enabled = True
                ULetter.Enabled = True
                UTelephone.Enabled = True
                USMedia.Enabled = True
                PEmail.Enabled = True
                PSms.Enabled = True
                PLetter.Enabled = True
                PTelephone.Enabled = True
                PSMedia.Enabled = True
                MMess.Enabled = True
                SFoll.Enabled = True
                CFUAll.Enabled = True
                CFTPAll.Enabled = True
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
            End If
        End Set
    End Property


    ''' <summary>
    ''' Nothing in this class sets this back to False, so the caller owns resetting it.
    ''' </summary>
    Public Property GdprChanged() As Boolean

    ''' <summary>
    ''' Positions are fixed: UEmail to USMedia go to 36,1 through 36,5, PEmail to PSMedia to 37,1
    ''' through 37,5, and MMess and SFoll to 38,1 and 38,2. Unchecked boxes write "0", so every
    ''' position is overwritten on each call. The master boxes are not stored.
    ''' </summary>
    Public Sub WriteGDPR()
        Try
            If UEmail.Checked = True Then
                DmsControl.data(_dmsRecordName, 36, 1) = "1"
            Else
                DmsControl.data(_dmsRecordName, 36, 1) = "0"
            End If

            If USms.Checked = True Then
                DmsControl.data(_dmsRecordName, 36, 2) = "1"
            Else
                DmsControl.data(_dmsRecordName, 36, 2) = "0"
            End If

            If ULetter.Checked = True Then
                DmsControl.data(_dmsRecordName, 36, 3) = "1"
            Else
                DmsControl.data(_dmsRecordName, 36, 3) = "0"
            End If

            If UTelephone.Checked = True Then
                DmsControl.data(_dmsRecordName, 36, 4) = "1"
            Else
                DmsControl.data(_dmsRecordName, 36, 4) = "0"
            End If

            If USMedia.Checked = True Then
                DmsControl.data(_dmsRecordName, 36, 5) = "1"
            Else
                DmsControl.data(_dmsRecordName, 36, 5) = "0"
            End If

            If PEmail.Checked = True Then
                DmsControl.data(_dmsRecordName, 37, 1) = "1"
            Else
                DmsControl.data(_dmsRecordName, 37, 1) = "0"
            End If

            If PSms.Checked = True Then
                DmsControl.data(_dmsRecordName, 37, 2) = "1"
            Else
                DmsControl.data(_dmsRecordName, 37, 2) = "0"
            End If

            If PLetter.Checked = True Then
                DmsControl.data(_dmsRecordName, 37, 3) = "1"
            Else
                DmsControl.data(_dmsRecordName, 37, 3) = "0"
            End If

            If PTelephone.Checked = True Then
                DmsControl.data(_dmsRecordName, 37, 4) = "1"
            Else
                DmsControl.data(_dmsRecordName, 37, 4) = "0"
            End If

            If PSMedia.Checked = True Then
                DmsControl.data(_dmsRecordName, 37, 5) = "1"
            Else
                DmsControl.data(_dmsRecordName, 37, 5) = "0"
            End If


            If MMess.Checked = True Then
                DmsControl.data(_dmsRecordName, 38, 1) = "1"
            Else
                DmsControl.data(_dmsRecordName, 38, 1) = "0"
            End If

            If SFoll.Checked = True Then
                DmsControl.data(_dmsRecordName, 38, 2) = "1"
            Else
                DmsControl.data(_dmsRecordName, 38, 2) = "0"
            End If

            ' The stamp is written before the record string is copied below, so it is included in
            ' what is sent.
            DmsControl.dataDate(_dmsRecordName, 39) = Date.Now
            ' The payload is CustId, then clsDmsData.AM, then the whole record string; for
            ' example, CustId "123" gives "123" followed by AM and the record text.
            DmsControl.createRecordOnly("wCust")
            DmsControl.record("wCust").StringVal = _custId & clsDmsData.AM & DmsControl.record(_dmsRecordName).StringVal
            ' If any earlier step throws, the exception is passed on and this call does not run, so
            ' the record can hold values that were never sent.
            DmsControl.CallProg("WIN.CUSTOMER.WRITE", DmsControl.record("wCust"))

        Catch ex As Exception
            ' Rethrows with the original stack trace, so the caller decides how a failed write is
            ' handled.
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Only the exact string "1" checks a box; any other value, including "0" or an empty string,
    ''' clears it. Setting Checked can raise CheckedChanged, which sets GdprChanged through
    ''' Options_CheckedChanged, so a caller that needs a clean flag resets it after loading. An
    ''' exception stops the copy at that box and is discarded, leaving the remaining boxes
    ''' unchanged.
    ''' </summary>
    Public Sub LoadGDPR()
        Try
            If DmsControl.data(_dmsRecordName, 36, 1) = "1" Then UEmail.Checked = True Else UEmail.Checked = False
            If DmsControl.data(_dmsRecordName, 36, 2) = "1" Then USms.Checked = True Else USms.Checked = False
            If DmsControl.data(_dmsRecordName, 36, 3) = "1" Then ULetter.Checked = True Else ULetter.Checked = False
            If DmsControl.data(_dmsRecordName, 36, 4) = "1" Then UTelephone.Checked = True Else UTelephone.Checked = False
            If DmsControl.data(_dmsRecordName, 36, 5) = "1" Then USMedia.Checked = True Else USMedia.Checked = False
            If DmsControl.data(_dmsRecordName, 37, 1) = "1" Then PEmail.Checked = True Else PEmail.Checked = False
            If DmsControl.data(_dmsRecordName, 37, 2) = "1" Then PSms.Checked = True Else PSms.Checked = False
            If DmsControl.data(_dmsRecordName, 37, 3) = "1" Then PLetter.Checked = True Else PLetter.Checked = False
            If DmsControl.data(_dmsRecordName, 37, 4) = "1" Then PTelephone.Checked = True Else PTelephone.Checked = False
            If DmsControl.data(_dmsRecordName, 37, 5) = "1" Then PSMedia.Checked = True Else PSMedia.Checked = False
            If DmsControl.data(_dmsRecordName, 38, 1) = "1" Then MMess.Checked = True Else MMess.Checked = False
            If DmsControl.data(_dmsRecordName, 38, 2) = "1" Then SFoll.Checked = True Else SFoll.Checked = False
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Forces all five boxes of the first group to match this box, overriding individual choices
    ''' either way. Each resulting change reaches Options_CheckedChanged. Changing a single box does
    ''' not update this master box.
    ''' </summary>
    Private Sub CFUAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFUAll.CheckedChanged
        Try
            If CFUAll.Checked = True Then
                UEmail.Checked = True
                USms.Checked = True
                ULetter.Checked = True
                UTelephone.Checked = True
                USMedia.Checked = True
            Else
                UEmail.Checked = False
                USms.Checked = False
                ULetter.Checked = False
                UTelephone.Checked = False
                USMedia.Checked = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Works like CFUAll_CheckedChanged, but for PEmail through PSMedia.
    ''' </summary>
    Private Sub CFTPAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFTPAll.CheckedChanged
        Try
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
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Options_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PEmail.CheckedChanged, PSms.CheckedChanged, PLetter.CheckedChanged, PTelephone.CheckedChanged, _
                                                                                                           PSMedia.CheckedChanged, UEmail.CheckedChanged, USms.CheckedChanged, ULetter.CheckedChanged, UTelephone.CheckedChanged, USMedia.CheckedChanged, _
                                                                                                           MMess.CheckedChanged, SFoll.CheckedChanged
        ' The master boxes are not in the Handles list, but their changes still set this flag
        ' through the boxes they set.
        GdprChanged = True
    End Sub
End Class
