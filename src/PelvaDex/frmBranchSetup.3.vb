' Lets a user view and edit one branch's settings, which are held in a dms record named "Branch"
' and keyed by the "BranchNo" record. The constructor seeds BranchNo with the user's branch. Load
' then calls Populate, which fetches Branch through WIN.BRANCH.SETUP.GET and the theme through
' WIN.BRANCH.COLOURS and fills the controls; Load also configures the skin gallery and the
' default-skill combo. Lookups, colour buttons and the delivery table edit Branch in memory.
' btnSave calls Save, which sends Branch back through WIN.BRANCH.SETUP.SET and writes
' DefaultSkill, then calls saveMakes; btnCreate adds a branch and repopulates for it.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery

Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins



Partial Public Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' When True, btnClose calls Logout(True) before closing the form.
    ''' </summary>
    Private ThemeChanged As Boolean = False
    Private _enqManLoaded As Boolean = False
    Private _newMonitoredAccount As Boolean = False
    Private _selectedAccount As Integer = 0
    Private _selectedRule As Integer = 0
    ''' <summary>
    ''' Caption substrings; HideSkins hides every gallery item whose caption contains any of them.
    ''' </summary>
    Private skinsToHide As String() = {"High Contrast", "iMaginary"}
    Private _dsSalesCategories As New DataSet


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("BranchNo")
        ' Populate passes this record as the key to WIN.BRANCH.SETUP.GET, so it must hold a branch
        ' number before Load runs; it starts as the logged-in user's branch.
        dms.set_data("BranchNo", 1, 0, 0, dmsuser.BranchNo)

    End Sub

    Private Sub frmBranchSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs first so the Branch and colourtheme records exist before the controls are refreshed
        ' and the skill combo is filled.
        Populate()

        BonusSkins.Register()
        UserLookAndFeel.Default.UseDefaultLookAndFeel = True

        Dim assembly = GetType(DevExpress.UserSkins.NavigatorStandardv1).Assembly
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(assembly)


        ' Enable Form Skins.
        SkinManager.EnableFormSkins()
        ' Enable Mdi Form Skins.
        SkinManager.EnableMdiFormSkins()


        dms.RefreshControls()
        PopulateCheckBox()

        ' Turns off the WinForms check that throws when a control is touched from a thread other
        ' than the one that created it.
        CheckForIllegalCrossThreadCalls = False

        'Hides specific skins that are not needed but are included in the business skin collection
        HideSkins(skinsToHide)

        Dim itemGroup As GalleryItemGroup

        For i As Integer = 0 To SkinRibbonGalleryBarItem1.Gallery.Groups.Count - 1

            ' Accessing the group by index
            itemGroup = SkinRibbonGalleryBarItem1.Gallery.Groups(i)

            ' Check if the group is not null
            If itemGroup IsNot Nothing Then

                ' Iterate through the items in the group
                For j As Integer = 0 To itemGroup.Items.Count - 1


                    ' Access the gallery item
                    Dim galleryItem As GalleryItem = itemGroup.Items(j)

                Next

            End If
        Next

        ' First throws if no group has exactly the caption "Theme Skins", and Load has no handler
        ' of its own around this call.
        SkinRibbonGalleryBarItem1.Gallery.Groups.Remove(SkinRibbonGalleryBarItem1.Gallery.Groups.OfType(Of GalleryItemGroup)().First(Function(x) String.Equals(x.Caption, "Theme Skins")))

        dms.CreateRecordOnly("temp")
        dms.CreateRecordOnly("result")
        ' Job types are added in the order they are returned, so combo index i stands for stored
        ' value i + 1.
        dms.set_record("result", dms.CallProg("WIN.WORKS.GET.JOBTYPES", dms.get_record("temp")))

        Dim k As Integer
        For k = 1 To dms.get_Dcount("result", 1, 0)
            CbxDefaultSkill.Items.Add(dms.get_data("result", 1, k, 0))
        Next k

        dms.createrecord("DefaultSkill", "PARAMETERS", "DEFAULT.SKILL", DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' DEFAULT.SKILL holds a 1-based position: a stored "3" selects index 2, the third job
        ' type. An empty value selects the first entry, and Save writes SelectedIndex + 1 back,
        ' which keeps the round trip consistent.
        If dms.get_data("DefaultSkill", 1, 1, 0) <> "" Then
            CbxDefaultSkill.SelectedIndex = dms.get_data("DefaultSkill", 1, 1, 0) - 1
        Else
            CbxDefaultSkill.SelectedIndex = 0
        End If


    End Sub

    ''' <summary>
    ''' Matching is a case-sensitive substring test on the caption. Items are only made invisible
    ''' and stay in their groups.
    ''' </summary>
    Private Sub HideSkins(skinsToHide As String())
        ' Hide each unwanted skin
        For i As Integer = 0 To SkinRibbonGalleryBarItem1.Gallery.Groups.Count - 1
            Dim itemGroup As GalleryItemGroup = SkinRibbonGalleryBarItem1.Gallery.Groups(i)
            If itemGroup IsNot Nothing Then
                For j As Integer = 0 To itemGroup.Items.Count - 1
                    Dim galleryItem As GalleryItem = itemGroup.Items(j)
                    If galleryItem IsNot Nothing Then
                        For Each skinToHide As String In skinsToHide
                            If galleryItem.Caption.Contains(skinToHide) Then
                                galleryItem.Visible = False
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClose.ItemClick
        If ThemeChanged = True Then
            Logout(True)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' All steps share one Try, so an exception stops the remaining populators and is only written
    ''' to diagnostics.
    ''' </summary>
    Private Sub Populate()
        'Purpose    : Populate the form from the database

        Try

            pnlTheme.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

            dms.CreateRecordOnly("Branch")
            dms.set_record("Branch", dms.CallProg("WIN.BRANCH.SETUP.GET", dms.get_record("BranchNo")))
            Dim BranchRecord As String() = dms.get_record("Branch").StringVal.Split(AM)

            dms.set_record("colourtheme", dms.CallProg("WIN.BRANCH.COLOURS", dms.get_record("BranchNo")))
            ' Field 10, value k, holds the ARGB colour for button k. Each button has its own Try,
            ' so an empty or non-numeric value leaves that button's colour unchanged without
            ' stopping the others.
            Try
                DeliveryColour1.BackColor = Color.FromArgb(dms.get_datanumeric("Branch", 10, 1, 0))
            Catch
            End Try
            Try
                DeliveryColour2.BackColor = Color.FromArgb(dms.get_datanumeric("Branch", 10, 2, 0))
            Catch
            End Try
            Try
                DeliveryColour3.BackColor = Color.FromArgb(dms.get_datanumeric("Branch", 10, 3, 0))
            Catch
            End Try
            Try
                DeliveryColour4.BackColor = Color.FromArgb(dms.get_datanumeric("Branch", 10, 4, 0))
            Catch
            End Try
            Try
                DeliveryColour5.BackColor = Color.FromArgb(dms.get_datanumeric("Branch", 10, 5, 0))
            Catch
            End Try
            Try
                DeliveryColour6.BackColor = Color.FromArgb(dms.get_datanumeric("Branch", 10, 6, 0))
            Catch
            End Try
            DeliveryColour1.ForeColor = Color.White
            DeliveryColour2.ForeColor = Color.White
            DeliveryColour3.ForeColor = Color.White
            DeliveryColour4.ForeColor = Color.White
            DeliveryColour5.ForeColor = Color.White
            DeliveryColour6.ForeColor = Color.White


            PopulateParts()
            PopulateInterBranchDelivery()


            Call SetVhcLicense()

            PopulateVanDrivers()
            PopulateHouseCharges()
            PopulateMakeCharges()
            PopulateSalesCategories()
            PopulateMACEmail()
            PopulateMACEmailFields()

            ' MAC settings are only loaded when the user's staff number is 1.
            If dmsuser.StaffNo = 1 Then
                PopulateMACSettings()
            End If

            Dim strThemeName As String = dms.get_data("colourtheme", 1, 0, 0)

            luTheme.DefaultValue = strThemeName

            ' Load Address Field
            DmsAddress1.GetAddress()
            DmsAddress1.RefreshComponents()

            ColorEdit1.EditValue = dms.get_data("Branch", 37, 0, 0)

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_PopulateParts - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Only enables the group; without the AUTOVHCV3 licence the group keeps whatever state the
    ''' designer gave it.
    ''' </summary>
    Private Sub SetVhcLicense()

        If CBool(dms.hasLicence("AUTOVHCV3")) = True Then
            GrpAutoVhcSettings.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the table from scratch on every call. Row i shows value i of field 14 (branch)
    ''' beside value i of field 15 (cost); the row count comes from field 14 alone. RowSelected
    ''' relies on row number equalling value index.
    ''' </summary>
    Private Sub PopulateInterBranchDelivery()
        Try
            With tblInterBranchDelivery
                .ClearTable()
                .Cols = 3
                .set_ColHeaderDesc(1, "#")
                .set_ColHeaderDesc(2, "Branch")
                .set_ColHeaderDesc(3, "Cost")
                .set_ColWidth(1, 15)
                .set_ColWidth(2, 100)
                .set_ColWidth(3, 80)
                .set_ColJustification(3, HorizontalAlignment.Right)
                .resizeTable()

                Dim iCount As Integer = dms.get_Dcount("Branch", 14, 0)

                For i As Integer = 1 To iCount
                    .AddRow({i, dms.get_data("Branch", 14, i, 0), dms.get_datamr2("Branch", 15, i, 0)}, False, False)

                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_PopulateInterBranchDelivery - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Starts by hiding all four percent controls, so the final visibility depends only on the
    ''' current codes. Field 12 value 1 drives the stock controls and field 13 value 1 the VOR
    ''' controls: "0" shows them labelled "-%", "5" shows them labelled "+%", and any other code
    ''' leaves them hidden.
    ''' </summary>
    Private Sub PopulateParts()
        Try

            lblIntStockPercent.Visible = False
            lblIntTransferVorPercent.Visible = False
            txtIntStockPercent.Visible = False
            txtIntVorPercent.Visible = False


            If dms.get_data("Branch", 12, 1, 0) = "0" Then
                lblIntStockPercent.Visible = True
                lblIntStockPercent.Text = "-%"
                txtIntStockPercent.Visible = True
            End If

            If dms.get_data("Branch", 12, 1, 0) = "5" Then
                lblIntStockPercent.Visible = True
                lblIntStockPercent.Text = "+%"
                txtIntStockPercent.Visible = True
            End If
            If dms.get_data("Branch", 13, 1, 0) = "0" Then
                lblIntTransferVorPercent.Visible = True
                lblIntTransferVorPercent.Text = "-%"
                txtIntVorPercent.Visible = True
            End If

            If dms.get_data("Branch", 13, 1, 0) = "5" Then
                lblIntTransferVorPercent.Visible = True
                lblIntTransferVorPercent.Text = "+%"
                txtIntVorPercent.Visible = True
            End If

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_PopulateParts - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False after logging and showing a message if any step throws; btnSave then keeps the
    ''' form open.
    ''' </summary>
    Private Function Save() As Boolean

        Try
            SaveHouseCharges()
            ' Copies the current branch number into field 1 so the SET call below applies to the
            ' branch being edited.
            dms.set_data("Branch", 1, 0, 0, dms.get_data("BranchNo", 1, 0, 0))

            ' Save Addresses
            dms.CreateRecordOnly("tmpAdd")

            dms.set_record("tmpAdd", DmsAddress1.GetAddressDetails)
            dms.set_data("Branch", 31, 0, 0, dms.get_data("tmpAdd", 1, 0, 0))
            ' CR line breaks in the address body become value marks and LF characters are dropped.
            ' For example, "1 High St" CR LF "Town" is stored as two values, "1 High St" and
            ' "Town", in field 32.
            dms.set_data("tmpAdd", 2, 0, 0, dms.get_data("tmpAdd", 2, 0, 0).Replace(Chr(13), VM))
            dms.set_data("tmpAdd", 2, 0, 0, dms.get_data("tmpAdd", 2, 0, 0).Replace(Chr(10), String.Empty))
            dms.set_data("Branch", 32, 0, 0, dms.get_data("tmpAdd", 2, 0, 0))
            dms.set_data("Branch", 33, 0, 0, dms.get_data("tmpAdd", 3, 0, 0))

            DmsAddress1.SaveAddress()



            Dim BranchRecord As String() = dms.get_record("Branch").StringVal.Split(AM)

            dms.CallProg("WIN.BRANCH.SETUP.SET", dms.get_record("Branch"))

            ' Default Skill
            dms.set_data("DefaultSkill", 1, 1, 0, CbxDefaultSkill.SelectedIndex + 1)
            dms.WriteRecord("DefaultSkill")
            Return True

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_Save - Error: " & ex.Message, Nothing)
            DmsMsgbox("The branch could not be saved: " & ex.Message, vbExclamation, "Branch Setup")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Re-reads everything for whatever BranchNo now holds, discarding unsaved in-memory edits to
    ''' Branch.
    ''' </summary>
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        'Change load newly selected branch's details
        Populate()
    End Sub

    Private Sub btnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            DmsLookup2.Focus()
            DmsTextBox1.Focus()
            DmsTextBox2.Focus() 'Force final edit

            ' If Save fails, the form stays open and saveMakes is not called.
            If Not Save() Then Exit Sub

            ' Clearing the name and then setting it again makes the property change even though
            ' the final value is the same as before.
            DmsLookup2.LookupItemName = ""
            DmsLookup2.LookupItemName = "BRANCH.LIST"

            saveMakes()

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnSave_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A single handler for all six colour buttons. The slot comes from the last character of the
    ''' sender's name, so DeliveryColour4 writes field 10, value 4. Cancelling the dialog changes
    ''' nothing.
    ''' </summary>
    Private Sub DeliveryColour1_Click(sender As Object, e As EventArgs) Handles DeliveryColour1.Click, DeliveryColour2.Click, DeliveryColour3.Click, DeliveryColour4.Click, DeliveryColour5.Click, DeliveryColour6.Click
        Try
            If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

            Dim colourCount As Integer = sender.name.ToString().Substring(Len(sender.name) - 1, 1)
            dms.set_data("Branch", 10, colourCount, 0, ColorDialog1.Color.ToArgb)
            ' The colour is read back from the record, so the button shows the value that was
            ' actually stored.
            sender.backcolor = Color.FromArgb(dms.get_datanumeric("Branch", 10, colourCount, 0))

            Me.Select()

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_DeliveryColour1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Code "6" in field 12 forces field 13 to "6" as well and zeroes value 2 of both fields.
    ''' PopulateParts then decides the final visibility, so the Else branch is overridden: a code of
    ''' "3", for example, ends with all four controls hidden.
    ''' </summary>
    Private Sub DmsLookup4_DmsChanged() Handles DmsLookup4.DmsChanged
        Try
            If dms.get_data("Branch", 12, 1, 0) = "6" Then
                dms.set_data("Branch", 13, 1, 0, "6")
                dms.set_data("Branch", 12, 2, 0, 0)
                dms.set_data("Branch", 13, 2, 0, 0)
                lblIntStockPercent.Visible = False
                lblIntTransferVorPercent.Visible = False
                txtIntStockPercent.Visible = False
                txtIntVorPercent.Visible = False
            Else
                lblIntStockPercent.Visible = True
                lblIntTransferVorPercent.Visible = True
                txtIntStockPercent.Visible = True
                txtIntVorPercent.Visible = True
            End If

            PopulateParts()

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_DmsLookup4_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of DmsLookup4: code "6" in field 13 forces field 12 to "6" and zeroes value 2 of
    ''' both, and PopulateParts then sets the final visibility.
    ''' </summary>
    Private Sub DmsLookup5_DmsChanged() Handles DmsLookup5.DmsChanged
        Try

            If dms.get_data("Branch", 13, 1, 0) = "6" Then
                dms.set_data("Branch", 12, 1, 0, "6")
                dms.set_data("Branch", 12, 2, 0, 0)
                dms.set_data("Branch", 13, 2, 0, 0)
                lblIntStockPercent.Visible = False
                lblIntTransferVorPercent.Visible = False
                txtIntStockPercent.Visible = False
                txtIntVorPercent.Visible = False
            Else
                lblIntStockPercent.Visible = True
                lblIntTransferVorPercent.Visible = True
                txtIntStockPercent.Visible = True
                txtIntVorPercent.Visible = True
            End If

            PopulateParts()

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_DmsLookup5_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' RowNo is the value index within fields 14 and 15. The input box is pre-filled with the
    ''' current cost, and the table is rebuilt so it shows the new figure.
    ''' </summary>
    Private Sub tblInterBranchDelivery_RowSelected(RowNo As Integer) Handles tblInterBranchDelivery.RowSelected
        Try
            dms.set_datamr2("Branch", 15, RowNo, 0, dms.InputBox("Cost", "Delivery Cost to Branch " & CStr(RowNo), dms.get_datamr2("Branch", 15, RowNo, 0)))
            PopulateInterBranchDelivery()
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_tblInterBranchDelivery_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox18_DmsUpdated() Handles DmsTextBox18.DmsUpdated
        Try

            ' The SMS name is capped at 11 characters: a 14-character entry triggers the warning
            ' and keeps only its first 11 characters.
            If dms.get_data("Branch", 16, 0, 0).Length > 11 Then
                DmsMsgbox("Can only be 11 characters!", vbExclamation, "SMS Name")
                dms.set_data("Branch", 16, 0, 0, dms.get_data("Branch", 16, 0, 0).Substring(0, 11))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_DmsTextBox18_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Field 1 of BRANCHES.ALL holds the branch count, and branch n's name sits in field n + 1.
    ''' With a count of 4, the count becomes 5 and field 6 receives "New Branch" if it is empty.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        'Purpose: This will create a new branch with the click of the button "Create"

        Try
            dms.createrecord("BranchList", "PARAMETERS", "BRANCHES.ALL", DorleVo.clsDmsData.ReadAction.ReadRecord)
            dms.set_datanumeric("BranchList", 1, 0, 0, dms.get_datanumeric("BranchList", 1, 0, 0) + 1)
            If dms.get_data("BranchList", dms.get_datanumeric("BranchList", 1, 0, 0) + 1, 1, 0) = "" Then
                dms.set_data("BranchList", dms.get_datanumeric("BranchList", 1, 0, 0) + 1, 1, 0, "New Branch")
            End If
            dms.WriteRecord("BranchList")

            dms.set_data("BranchNo", 1, 0, 0, dms.get_datanumeric("BranchList", 1, 0, 0))
            dms.createrecord("BranchList2", "PARAMETERS", "BRANCH.LIST", DorleVo.clsDmsData.ReadAction.ReadRecord)
            ' BRANCH.LIST keeps names as values of field 1; value n is filled only if it is empty,
            ' so an existing name is kept.
            If dms.get_data("BranchList2", 1, dms.get_datanumeric("BranchList", 1, 0, 0), 0) = "" Then
                dms.set_data("BranchList2", 1, dms.get_datanumeric("BranchList", 1, 0, 0), 0, "New Branch")
            End If
            dms.WriteRecord("BranchList2")

            DmsLookup2.LookupItemName = ""
            DmsLookup2.LookupItemName = "BRANCH.LIST"
            ' BranchNo is set again after the lookup reset, so that Populate reads the newly
            ' created branch.
            dms.set_data("BranchNo", 1, 0, 0, dms.get_datanumeric("BranchList", 1, 0, 0))

            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnCreate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
