' Edits one dealer option held at a single value position of a model data table record, either the
' pre-config table or the dealer options table for a page. The constructor passes that position to
' every control and stores it, and Load reads the table into the "Option" buffer. Update and
' Delete both save by reading the table again as "Option2", overwriting it with "Option" and
' writing it. Update also adds the option code to the chosen supplier's accessory list. Two
' handlers stop attributes 2 and 17 from both holding a value.
Imports DorleVo.DmsTextBox
Imports DorleVo.clsDmsData
Public Class frmMaintUpdateDealerOption
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Page suffix appended to the table record key, so page "2" gives "D.OPTS.TABLE.2".
    ''' </summary>
    Dim _PageNo As String
    ''' <summary>
    ''' Value position of this option; every get_data and set_data on "Option" uses it.
    ''' </summary>
    Dim _Vmc As Integer
    ''' <summary>
    ''' Picks the PRECONFIG.OPTS.TABLE key over D.OPTS.TABLE and sets the window title.
    ''' </summary>
    Dim _preConfig As Boolean = False

    Sub New(ByVal PageNo As String, ByVal OffSet As Integer, ByVal preConfig As Boolean)

        ' This call is required by the designer.
        InitializeComponent()
        _preConfig = preConfig
        If _preConfig = True Then
            Me.Text = "Edit Pre-Config Dealer Options"

        End If
        ' Add any initialization after the InitializeComponent() call.
        _PageNo = PageNo
        ' All controls get the same offset, so with OffSet 3 each one works on value position 3 of
        ' its attribute.
        DmsLookup1.Vmc = OffSet
        DmsTextBox1.Vmc = OffSet
        DmsTextBox2.Vmc = OffSet
        DmsTextBox3.Vmc = OffSet
        DmsTextBox4.Vmc = OffSet
        DmsTextBox5.Vmc = OffSet
        DmsTextBox6.Vmc = OffSet
        txtUtilityName.Vmc = OffSet
        DmsTextBox7.Vmc = OffSet
        SuppliersLookup.Vmc = OffSet
        _Vmc = OffSet
    End Sub

    Private Sub frmMaintUpdateDealerOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If _preConfig = True Then
                dms.createrecord("Option", "MODEL.DATA", "PRECONFIG.OPTS.TABLE." & _PageNo, ReadAction.NoRetryLockedRecord)
            Else
                dms.createrecord("Option", "MODEL.DATA", "D.OPTS.TABLE." & _PageNo, ReadAction.NoRetryLockedRecord)
            End If
            ' Without this licence the supplier lookup keeps its designer Enabled state.
            If dms.hasLicence("ACCESSORY.REGISTRATION") Then
                SuppliersLookup.Enabled = True
            End If
        Catch ex As Exception
            ' A failed read is only logged, and the form still opens.
            WriteDiagnostics("QualaVelParameters.frmMaintUpdateDealerOption.frmMaintUpdateDealerOption_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            Me.Hide()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUpdateDealerOption.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try

            Me.Hide()
            If _preConfig = True Then
                ' The table is read again into a separate buffer and then replaced wholesale by
                ' the "Option" contents, so the write goes out through "Option2".
                dms.createrecord("Option2", "MODEL.DATA", "PRECONFIG.OPTS.TABLE." & _PageNo, ReadAction.NoRetryLockedRecord)
            Else
                dms.createrecord("Option2", "MODEL.DATA", "D.OPTS.TABLE." & _PageNo, ReadAction.NoRetryLockedRecord)
            End If
            dms.set_record("Option2", dms.get_record("Option"))
            dms.WriteRecord("Option2")

            'code to update the accessory supplier file if modified
            dms.createrecord("Accessory", "DMS.TEXT", "ACCESSORIES_SUPPLIERS", ReadAction.NoRetryLockedRecord)
            ' Attribute 18 is the supplier lookup's value at this option's position. CInt needs it
            ' to be numeric, so the supplier list is updated only when a supplier is chosen.
            Dim vSupplier As String = dms.get_data("Option", 18, _Vmc, 1)
            If vSupplier <> "" Then
                ' Counts the codes stored under this supplier; supplier "4" with 3 codes has
                ' positions 1 to 3 checked and a new code put at 4.
                Dim vcount As Integer = dms.get_Dcount("Accessory", 2, CInt(vSupplier))
                'determine if the option is in the supplier's list
                Dim vFound As Boolean = False
                ' The loop checks every position even after a match, because vFound is only ever
                ' set to True.
                For i As Integer = 1 To vcount
                    If dms.get_data("Accessory", 2, CInt(vSupplier), i) = DmsTextBox2.Text Then
                        vFound = True
                    End If
                Next
                If Not vFound Then
                    ' The code from DmsTextBox2 is appended after the last existing one, so a code
                    ' already in the list is never added twice.
                    dms.set_data("Accessory", 2, CInt(vSupplier), vcount + 1, DmsTextBox2.Text)
                End If
            End If
            ' The accessory record is written even when no supplier was chosen and nothing
            ' changed.
            dms.WriteRecord("Accessory")
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUpdateDealerOption.btnUpdate_Click - Error: " & ex.Message, Nothing)
            ' Hide has already ended the dialog on Windows; under Mono it must be closed too, or its owner stays disabled.
            Me.Close()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            If DorleVo.clsDmsData.DmsMsgbox("Delete Option?", MsgBoxStyle.YesNo, "Delete Option") = MsgBoxResult.Yes Then
                ' This clears attributes 1 to 18 at this option's value position before the record
                ' is saved.
                For x As Integer = 1 To 18
                    ' The constructor set DmsLookup1.Vmc to the same offset as _Vmc, so this
                    ' clears the position that the form edits.
                    dms.Delete("Option", x, DmsLookup1.Vmc, 0)
                Next
                ' Saves the same way as Update, but leaves the accessory supplier list alone.
                If _preConfig = True Then
                    dms.createrecord("Option2", "MODEL.DATA", "PRECONFIG.OPTS.TABLE." & _PageNo, ReadAction.NoRetryLockedRecord)
                Else
                    dms.createrecord("Option2", "MODEL.DATA", "D.OPTS.TABLE." & _PageNo, ReadAction.NoRetryLockedRecord)
                End If
                dms.set_record("Option2", dms.get_record("Option"))
                dms.WriteRecord("Option2")
                ' The form only closes on Yes; No leaves it open with the option unchanged.
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUpdateDealerOption.btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Try

            ' Putting a value in attribute 2 clears attribute 17, so edits made here never leave
            ' both set.
            If dms.get_data("Option", 2, _Vmc, 0) <> "" Then
                dms.set_data("Option", 17, _Vmc, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUpdateDealerOption.DmsTextBox3_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        Try

            ' Mirrors the DmsTextBox3 handler: a value in attribute 17 clears attribute 2.
            If dms.get_data("Option", 17, _Vmc, 0) <> "" Then
                dms.set_data("Option", 2, _Vmc, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintUpdateDealerOption.DmsTextBox7_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
