' Edits one customer's GDPR consent settings in a dialog, then audits and saves them. The
' constructor loads the customer record locked and keeps an untouched copy in "customerBkp". The
' Save and No buttons both send an audit record first. Only Save writes the customer back and
' stamps field 39 with the current time. With the FORCE24 licence, Save also compares the copy
' with the edited record, so only a dealer email or SMS flag that newly turned on sends an update.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports DevExpress.XtraEditors
Imports Navigator.Common.Extensions
Imports Navigator.Common

Public Class frmGdpr
    Public ShouldIShow As Boolean
    ''' <summary>
    ''' Load reads this, so the caller must set it after construction and before showing the form;
    ''' true turns the form into a read-only Yes/No/Change confirmation.
    ''' </summary>
    Public GDPRCheck As Boolean = False
    Dim CustomerID As String
    ''' <summary>
    ''' Audit code sent with each save: "C" from No, "S" from Save in check mode, otherwise empty.
    ''' </summary>
    Dim ButtonPress As String = ""
    Sub New(ByVal CustID As String, Optional ByVal force As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        ShouldIShow = force
        CustomerID = CustID

        dms.CreateRecordOnly("ddate")
        dms.createrecord("Customer", "CUSTOMERS", CustID, ReadAction.Locked)
        dms.CreateRecordOnly("customerBkp")
        ' The copy is taken before any edit, so it keeps the consent flags as they were when the
        ' form opened.
        dms.set_record("customerBkp", dms.get_record("Customer"))

        If dmsuser.HasLicence("Ford") Then
            DmsGdpr1.fordLicence = True
        End If
        Me.Text = "GDPR Setting for " + dms.get_data("Customer", 1, 1) + " " + dms.get_data("Customer", 1, 2) + " " + dms.get_data("Customer", 1, 3)
        If Not ShouldIShow Then
            Try
                dms.set_dataDate("ddate", 1, 0, 0, Date.Today)
                Dim iDays As Integer =
                        dms.get_data("ddate", 1) - 180
                If dms.get_record("Customer").StringVal <> "" Then
                    ' For an existing customer with an empty field 39, the field becomes 0 until
                    ' Save overwrites it with the current time.
                    If dms.get_data("Customer", 39) = "" Then
                        dms.set_data("Customer", 39, 0, 0, 0)
                    End If
                End If
            Catch ex As Exception

            End Try
        End If


    End Sub

    Private Sub frmGdpr_Load(sender As Object, e As EventArgs) Handles Me.Load
        DmsGdpr1.RefreshGDPR()
        If GDPRCheck Then
            DmsGdpr1.gdprReadOnly = True
            NoButton.Visible = True
            ChangeButton.Visible = True
            Save.Text = "Yes"
        End If
    End Sub

    Private Sub ChangeButton_Click(sender As Object, e As EventArgs) Handles ChangeButton.Click
        If DmsGdpr1.gdprReadOnly = True Then
            DmsGdpr1.gdprReadOnly = False
        Else
            DmsGdpr1.gdprReadOnly = True
        End If
        DmsGdpr1.RefreshGDPR()
    End Sub

    Private Sub SaveGDPRChanges()
        dms.CreateRecordOnly("SaveData")
        ' The audit buffer is staff number, customer ID and button code, each followed by AM, with
        ' the full customer record appended.
        Dim buffer As String = dmsuser.StaffNo + AM + CustomerID + AM + ButtonPress + AM

        dms.get_record("SaveData").StringVal = buffer + dms.get_record("Customer").StringVal
        dms.CallProg("AUDIT.GDPR.CHANGES", dms.get_record("SaveData"))
    End Sub
    Private Sub NoButton_Click(sender As Object, e As EventArgs) Handles NoButton.Click
        ' No only audits and closes, so the customer record is not written back.
        ButtonPress = "C"
        SaveGDPRChanges()
        Me.Close()
    End Sub

    Private Function HasUserAllowedDealerEmail() As Boolean
        ' A flag counts as newly allowed only when it moves from "0" or empty to "1". For example,
        ' "" to "1" gives True, while "1" to "1" gives False.
        If (dms.get_data("customerBkp", 36, 1) = "0" OrElse dms.get_data("customerBkp", 36, 1).IsNullOrEmpty) AndAlso
                                    dms.get_data("Customer", 36, 1) = "1" Then
            Return True
        End If
        Return False
    End Function

    Private Function HasUserAllowedDealerSms() As Boolean
        If (dms.get_data("customerBkp", 36, 2) = "0" OrElse dms.get_data("customerBkp", 36, 2).IsNullOrEmpty) AndAlso
                                    dms.get_data("Customer", 36, 2) = "1" Then
            Return True
        End If
        Return False
    End Function

    Private Async Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        ' Save is disabled on entry because this Async handler yields at each Await, and a second
        ' click during that time would save again.
        If Not Save.Enabled Then Return
        Save.Enabled = False
        If GDPRCheck Then
            ButtonPress = "S"
        End If

        ' save customer changes...
        SaveGDPRChanges()

        ' The time stamp goes in before the write, so the saved record carries it.
        dms.set_dataDate("Customer", 39, 0, 0, DateTime.Now)
        dms.CreateRecordOnly("tmp")
        dms.get_record("tmp").StringVal = CustomerID + AM + dms.get_record("Customer").StringVal
        dms.CallProg("WIN.CUSTOMER.WRITE", dms.get_record("tmp"))

        If dms.hasLicence("FORCE24") Then
            If HasUserAllowedDealerEmail() Then 'update Force24
                Await SendForce24GdprFlagUpdate(Force24UpdateType.GdprDealerEmailOn)
            End If
            ' The two flags are checked separately, so turning both on sends two updates, one
            ' after the other.
            If HasUserAllowedDealerSms() Then 'update Force24
                Await SendForce24GdprFlagUpdate(Force24UpdateType.GdprDealerSmsOn)
            End If
        End If

        DialogResult = DialogResult.OK

        Me.Close()
    End Sub


    Private Async Function SendForce24GdprFlagUpdate(updatetype As Force24UpdateType) As Task
        Using force24Repo As New Force24Repository(dms)
            Dim result As OperationResult = Await force24Repo.SaveForce24Update(CustomerID,
                    updatetype, "1", DorleVo.clsDmsData.Date(),
                    dmsuser.StaffNo, dmsuser.BranchNo, "", "")
            ' A failed update only shows a message, and the dialog still closes with OK.
            If Not result.Success Then
                DevExpress.XtraEditors.XtraMessageBox.Show($"Looks like something went wrong while sending the update to Force24...{vbNewLine}{result.Message}",
                    "Oh no!", MessageBoxButtons.OK)
            End If
        End Using

    End Function
End Class
