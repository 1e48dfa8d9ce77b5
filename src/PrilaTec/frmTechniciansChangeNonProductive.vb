''' <summary>
''' Lets a user choose a non-productive code for the technician whose number is passed to the
''' constructor. On load it reads the NON.PRODUCTIVE.CODES record from PROFILE.TABLES into the "Np"
''' slot and shows up to ten code boxes from the values of field 1. The first box is always shown,
''' labelled "Clock Off" when its value is blank. The click handler reuses the same "Np" slot, so
''' loading must happen first: field 5 decides whether a manager code is needed, then the technician
''' number and the box's Tag go to WIN.WORKS.CHANGE.NON.PRODUCTIVE and the form closes. Errors in
''' either step are only written to diagnostics.
''' </summary>
Public Class frmTechniciansChangeNonProductive
    Private ReadOnly _TechNo As String
    Public Sub New(TechNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Kept for the click handler, which sends it as field 1 of the record handed to the called
        ' program.
        _TechNo = TechNo
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmTechniciansChangeNonProductive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populateNonProductive()
    End Sub
    Private Sub populateNonProductive()
        Try


            dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", DorleVo.clsDmsData.ReadAction.Read)
            ' A blank value leaves the matching box untouched; only the first slot has a fallback
            ' label, so at least one choice is always visible.
            If dms.get_data("Np", 1, 1, 0) <> "" Then
                txtNp1.Text = dms.get_data("Np", 1, 1, 0)
                txtNp1.Visible = True
            Else
                txtNp1.Text = "Clock Off"
                txtNp1.Visible = True
            End If
            If dms.get_data("Np", 1, 2, 0) <> "" Then
                txtNp2.Text = dms.get_data("Np", 1, 2, 0)
                txtNp2.Visible = True
            End If
            If dms.get_data("Np", 1, 3, 0) <> "" Then
                txtNp3.Text = dms.get_data("Np", 1, 3, 0)
                txtNp3.Visible = True
            End If
            If dms.get_data("Np", 1, 4, 0) <> "" Then
                txtNp4.Text = dms.get_data("Np", 1, 4, 0)
                txtNp4.Visible = True
            End If
            If dms.get_data("Np", 1, 5, 0) <> "" Then
                txtNp5.Text = dms.get_data("Np", 1, 5, 0)
                txtNp5.Visible = True
            End If
            If dms.get_data("Np", 1, 6, 0) <> "" Then
                txtNp6.Text = dms.get_data("Np", 1, 6, 0)
                txtNp6.Visible = True
            End If
            If dms.get_data("Np", 1, 7, 0) <> "" Then
                txtNp7.Text = dms.get_data("Np", 1, 7, 0)
                txtNp7.Visible = True
            End If
            If dms.get_data("Np", 1, 8, 0) <> "" Then
                txtNp8.Text = dms.get_data("Np", 1, 8, 0)
                txtNp8.Visible = True
            End If
            If dms.get_data("Np", 1, 9, 0) <> "" Then
                txtNp9.Text = dms.get_data("Np", 1, 9, 0)
                txtNp9.Visible = True
            End If
            If dms.get_data("Np", 1, 10, 0) <> "" Then
                txtNp10.Text = dms.get_data("Np", 1, 10, 0)
                txtNp10.Visible = True
            End If

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansChangeNonProductive.vb_populateNonProductive - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtNp1_Click(sender As Object, e As EventArgs) Handles txtNp10.Click, txtNp9.Click, txtNp8.Click, txtNp7.Click,
                                                                       txtNp6.Click, txtNp5.Click, txtNp4.Click, txtNp3.Click,
                                                                       txtNp2.Click, txtNp1.Click
        Try
            ' sender.tag is resolved late-bound and picks the value position in field 5 for the
            ' clicked box; "1" marks a code that needs a manager's authorisation.
            If dms.get_data("Np", 5, sender.tag, 0) = "1" Then
                dms.createrecord("Keyword", "PARAMETERS", "AUTHORITY.NUMBERS", DorleVo.clsDmsData.ReadAction.Read)
                ' An empty field 23 skips the prompt entirely; a wrong entry returns without
                ' calling anything and leaves the form open.
                If dms.get_data("Keyword", 23, 0, 0) <> "" Then
                    If dms.InputBox("Authority", "Managers Authorisation Code", True, "", False) <> dms.get_data("Keyword", 23, 0, 0) Then
                        Return
                    End If
                End If
            End If

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _TechNo)
            dms.set_data("tmp", 2, 0, 0, sender.tag)
            dms.CallProg("WIN.WORKS.CHANGE.NON.PRODUCTIVE", dms.get_record("tmp"))

            ' Reached only when the call raises no exception; on error the form stays open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansChangeNonProductive.vb_txtNp1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
