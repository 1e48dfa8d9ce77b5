''' <summary>
''' Lets a user mark damage on a car or van diagram in pbCar, list each mark with its annotation and
''' extra comment, and save the result for one job. The constructor sends the job number to
''' WIN.WORKS.VISUAL.INSPECTION with flag "0" and keeps the returned "tmp" record. On Load,
''' SetUpGraphics builds the damage option list, creates the QualaVelGraphicsTablet helper and
''' redraws stored marks from attributes 1 to 3 of that record. Pointer and button events drive
''' CtlClass, and its Annotated, Reannotated and SelectionEscaped events keep lvwAnnotation in step
''' with the marks. Saving first captures a signature, then sends the marks and general comment
''' through the same program with flag "1" and writes the marked diagram to a temporary JPEG.
''' </summary>
Public Class QualaVelVisualInspectionTablet
    'Declara  form varibles and initlaise
    Public BluePrint As String = "VehicleBluePrintTablet.png"
    Public VehicleType As String = "Car"
    ''' <summary>
    ''' Created in SetUpGraphics and left Nothing if setup fails, which is why the click, start-over
    ''' and save paths test it first.
    ''' </summary>
    Private WithEvents CtlClass As QualaVelGraphicsTablet
    ''' <summary>
    ''' Last pointer position from PbCar_MouseMove, already shifted by 12 pixels; PbCar_Click draws
    ''' there because Click carries no coordinates, and both start at 0 until the pointer moves.
    ''' </summary>
    Private _x As Integer
    Private _y As Integer

    Dim _img As Image
    Private _jobNo As String
    Sub New(ByVal jobNo As String, ByVal jobCard As PrideRel.DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()
        dms = New DorleVo.clsDmsData
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = jobCard
        dms.CreateRecordOnly("job")
        dms.CreateRecordOnly("tmp")
        'Save jobno in memory
        _jobNo = jobNo
        ' Attribute 1 carries the job number and attribute 2 the flag "0"; SaveVisualCheck calls
        ' the same program with "1" and the marks in attributes 3 to 5.
        dms.data("tmp", 1, 0, 0) = _jobNo
        dms.data("tmp", 2, 0, 0) = "0"
        ' The returned record replaces tmp, so SetUpGraphics later reads stored marks from its
        ' attributes 1 to 3, and attribute 6 fills the general comment box.
        dms.record("tmp") = dms.CallProg("WIN.WORKS.VISUAL.INSPECTION", dms.record("tmp"))
        txtGenInspection.Text = dms.data("tmp", 6, 0, 0)

    End Sub

    ''' <summary>
    ''' Adds one row for the newest mark, using MarkCount both as the row's number and as the key
    ''' for its annotation and extra text; any failure only leaves the row out.
    ''' </summary>
    Private Sub ShowAnnotation()
        ' Make a new ListViewItem to represent it.
        Try
            Dim lvi As New ListViewItem()
            ' Add the items and subitems.
            lvi.Text = CtlClass.MarkCount.ToString()
            lvi.SubItems.Add(CtlClass.GetAnnotation(CtlClass.MarkCount))
            Dim Str As String = CtlClass.GetAdditionalText(CtlClass.MarkCount)

            If Str Is Nothing Then
                Str = String.Empty
            End If
            ' Nothing and empty text both become the placeholder; LvwAnnotation_Click matches this
            ' exact string to open an empty editor, so the texts must stay identical.
            If Str.Length = 0 Then
                Str = "Click to Add..."
            End If
            lvi.SubItems.Add(Str)
            lvwAnnotation.Items.Add(lvi)

            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
        Catch
        End Try
    End Sub

    Private Sub SetUpGraphics()
        Dim Retrieve(2) As String
        Dim ErrorPosition As String = "Enter SetUpGraphics"
        Dim BluePrint As String = Me.BluePrint
        Try
            Retrieve.Initialize()
            dms.createrecord("JobInsList", "PARAMETERS", "JOB.INSPECTION.LIST", DorleVo.clsDmsData.ReadAction.Read)
            ' A blank first value means no list is stored, so seven default damage types are
            ' placed in the record.
            If dms.data("JobInsList", 1, 1, 0) = "" Then
                dms.data("JobInsList", 1, 1, 0) = "Paintwork Scratched"
                dms.data("JobInsList", 1, 2, 0) = "Bodywork Dented"
                dms.data("JobInsList", 1, 3, 0) = "Plastic Broken"
                dms.data("JobInsList", 1, 4, 0) = "Chipped Glass"
                dms.data("JobInsList", 1, 5, 0) = "Cracked Glass"
                dms.data("JobInsList", 1, 6, 0) = "Rust"
                dms.data("JobInsList", 1, 7, 0) = "Missing Item"
            End If
            ' Attribute 1 holds the options separated by value marks, so the split gives one entry
            ' per damage type, e.g. seven entries for the defaults.
            Dim arr() As String = dms.data("JobInsList", 1, 0, 0).Split(CType(DorleVo.clsDmsData.VM, Char))

            ' The comparison is case-sensitive, so "car" or any other value selects the van
            ' diagram.
            If Me.VehicleType <> "Car" Then
                BluePrint = "vanBlueprintTablet.png"
            End If

            CtlClass = New QualaVelGraphicsTablet(pbCar, Me, BluePrint)
            CtlClass.SetOptions(arr)

            _img = pbCar.Image

            ''' Retrieve existing graphic information for this job.
            Retrieve(0) = dms.data("tmp", 1, 0, 0)
            Retrieve(1) = dms.data("tmp", 2, 0, 0)
            Retrieve(2) = dms.data("tmp", 3, 0, 0)
            ' DrawFromMemory receives attributes 1, 2 and 3 of the returned tmp record in that
            ' order.
            CtlClass.DrawFromMemory(Retrieve)

            ''' Store the graphic infomation for reference in error handling.

            ErrorPosition &= DorleVo.clsDmsData.AM & "Graphics Data: " & String.Join(DorleVo.clsDmsData.AM, Retrieve)

        Catch ex As Exception
            ' Errors are shown but not rethrown, so the Load handler's Catch never sees them and
            ' the form stays open, possibly with CtlClass still Nothing.
            clsDmsData.DmsMsgbox(ErrorPosition & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Errors are shown and passed on, so BtnSave_Click does not close the form when saving fails.
    ''' </summary>
    Private Sub Save()
        Try
            SaveVisualCheck()

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing when CtlClass is Nothing; otherwise it expects ItemsStringArray to return at
    ''' least three strings, taken as coordinates, text and additional comments in that order.
    ''' </summary>
    Private Sub SaveVisualCheck()
        Dim dbg As String = "Enter SaveVisualCheck"
        Try
            If Not CtlClass Is Nothing Then
                Dim CtlItems() As String = CtlClass.ItemsStringArray()
                Dim Coordinates As String = CtlItems(0)
                Dim Text As String = CtlItems(1)
                Dim Additional As String = CtlItems(2)
                dms.data("tmp", 1, 0, 0) = _jobNo
                dms.data("tmp", 2, 0, 0) = "1"
                dms.data("tmp", 3, 0, 0) = Coordinates
                dms.data("tmp", 4, 0, 0) = Text
                dms.data("tmp", 5, 0, 0) = Additional
                dms.data("tmp", 6, 0, 0) = txtGenInspection.Text
                ' The returned record is not assigned back to tmp here, unlike in the constructor.
                dms.CallProg("WIN.WORKS.VISUAL.INSPECTION", dms.record("tmp"))

                dbg &= DorleVo.clsDmsData.AM & "Coordinates=" & Coordinates
                dbg &= DorleVo.clsDmsData.AM & "Text=" & Text
                dbg &= DorleVo.clsDmsData.AM & "Additional=" & Additional


                ' The program call above has already run, so a failure writing this image does not
                ' undo it.
                Dim fileName As String = "VisInspection.jpg"
                Dim tempPath As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(
                                                                                                Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory,
                                                                                                fileName)


                ' A failed delete is ignored; if the Image.Save below then throws, the error
                ' reaches Save, which shows it and keeps the form open.
                Try
                    If IO.File.Exists(tempPath) Then
                        IO.File.Delete(tempPath)
                    End If
                Catch ex As Exception
                End Try
                ''' Save the marked diagram shown in pbCar as a jpg file
                pbCar.Image.Save(tempPath, System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
        Catch
            Throw
        End Try
    End Sub
    Private Sub QualaVelVisualInspectionTablet_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            SetUpGraphics()
        Catch
        End Try
    End Sub

    Private Sub PbCar_Click(sender As Object, e As EventArgs) Handles pbCar.Click
        If Not CtlClass Is Nothing Then
            ' Example: a pointer last seen at (100, 50) left _x = 88 and _y = 38, so the circle is
            ' drawn at (88, 38); Refresh repaints pbCar at once.
            CtlClass.DrawCircle(_x, _y, QualaVelGraphicsTablet.PenSizes.Small)
            pbCar.Refresh()
        End If
    End Sub

    Private Sub PbCar_MouseMove(sender As Object, e As MouseEventArgs) Handles pbCar.MouseMove
        _x = e.X - 12
        _y = e.Y - 12
    End Sub

    Private Sub DmsBtnStartOver_Click(sender As Object, e As EventArgs) Handles dmsBtnStartOver.Click
        Try
            Dim WarnMsg As String = ""
            If Not CtlClass Is Nothing Then
                ' WarnMsg is handed to Reset, but its value is not used afterwards.
                CtlClass.Reset(WarnMsg)
                lvwAnnotation.Items.Clear()
                lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            End If

        Catch
        End Try
    End Sub

    Private Sub TxtCommentOnAnnotation_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCommentOnAnnotation.KeyDown
        Try
            If e.KeyCode = Keys.Return Then
                ' With no row selected, SelectedItems(0) throws and the empty Catch swallows it,
                ' so Enter then changes nothing and the columns are not resized.
                If lvwAnnotation.SelectedItems(0) IsNot Nothing Then
                    ' Line breaks left by the Return key are stripped before the text is stored in
                    ' the cell.
                    lvwAnnotation.SelectedItems(0).SubItems(2).Text = txtCommentOnAnnotation.Text.Replace(vbCrLf, "")
                    txtCommentOnAnnotation.Visible = False
                    ' The first column holds the mark number; if it is not numeric, Integer.Parse
                    ' throws and SetAdditionalText is skipped.
                    Dim sel As Integer = Integer.Parse(lvwAnnotation.SelectedItems(0).Text)
                    If IsNumeric(sel) Then
                        CtlClass.SetAdditionalText(sel, lvwAnnotation.SelectedItems(0).SubItems(2).Text)
                    End If
                End If
                lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The Text argument is not used; ShowAnnotation reads the newest mark's data from CtlClass
    ''' itself.
    ''' </summary>
    Private Sub CtlClass_Annotated(Text As String) Handles CtlClass.Annotated
        ShowAnnotation()
    End Sub

    Private Sub CtlClass_SelectionEscaped() Handles CtlClass.SelectionEscaped
        lvwAnnotation.Items.Clear()
    End Sub

    ''' <summary>
    ''' Adds a row for mark ItemNumber, whose number becomes the first column later read by the
    ''' comment editor and by DmsBtnDelSelected_Click.
    ''' </summary>
    Private Sub CtlClass_Reannotated(Text As String, ItemNumber As Integer) Handles CtlClass.Reannotated
        Dim lvi As New ListViewItem()

        Try
            lvi.Text = ItemNumber
            lvi.SubItems.Add(Text)
            Dim Str As String = CtlClass.GetAdditionalText(ItemNumber)

            If Str Is Nothing Then
                Str = String.Empty
            End If
            If Str.Length = 0 Then
                Str = "Click to Add..."
            End If
            lvi.SubItems.Add(Str)

            lvwAnnotation.Items.Add(lvi)
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only checked rows are removed, not selected ones; afterwards the whole list is emptied and
    ''' CtlClass.Redraw is called rather than deleting rows one by one.
    ''' </summary>
    Private Sub DmsBtnDelSelected_Click(sender As Object, e As EventArgs) Handles dmsBtnDelSelected.Click
        Try
            lvwAnnotation.SuspendLayout()
            ' Loop Backwards so removing does not mess order up.
            For lvwIndex As Integer = lvwAnnotation.Items.Count - 1 To 0 Step -1
                If lvwAnnotation.Items(lvwIndex).Checked Then
                    ' The first column holds the mark number, which is what RemoveAt takes.
                    CtlClass.RemoveAt(CInt(lvwAnnotation.Items(lvwIndex).Text))
                End If
            Next
            lvwAnnotation.Items.Clear()
            CtlClass.Redraw()
            lvwAnnotation.ResumeLayout()
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
        Catch
        End Try
    End Sub

    Private Sub DmsBtnQuickUndo_Click(sender As Object, e As EventArgs) Handles dmsBtnQuickUndo.Click
        Try
            ' The list is emptied before UndoLast, so rows for the remaining marks return only
            ' through CtlClass events.
            lvwAnnotation.Items.Clear()
            CtlClass.UndoLast()
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
            lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the inline editor for the first selected row: existing text is loaded and fully
    ''' selected so typing replaces it, while the placeholder is cleared from both the cell and the
    ''' editor.
    ''' </summary>
    Private Sub LvwAnnotation_Click(sender As Object, e As EventArgs) Handles lvwAnnotation.Click
        Try
            If lvwAnnotation.SelectedItems.Count > 0 Then
                If lvwAnnotation.SelectedItems(0) IsNot Nothing Then
                    Dim Str As String = lvwAnnotation.SelectedItems(0).SubItems(2).Text.Replace(vbCrLf, "")

                    If Str <> "Click to Add..." Then

                        txtCommentOnAnnotation.Text = Str
                        txtCommentOnAnnotation.SelectionStart = 0
                        txtCommentOnAnnotation.SelectionLength = Len(Str)

                    Else

                        lvwAnnotation.SelectedItems(0).SubItems(2).Text = String.Empty
                        txtCommentOnAnnotation.Text = String.Empty
                    End If

                    txtCommentOnAnnotation.Visible = True
                    txtCommentOnAnnotation.Focus()
                End If
                lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                lvwAnnotation.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides and empties the editor, so text not confirmed with Enter is lost, and a cell whose
    ''' placeholder was cleared stays blank.
    ''' </summary>
    Private Sub TxtCommentOnAnnotation_LostFocus(sender As Object, e As EventArgs)
        txtCommentOnAnnotation.Visible = False
        txtCommentOnAnnotation.Text = ""
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' Closes without calling Save, so nothing is sent to the program and no image is
            ' written.
            Me.Close()
        Catch
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The signature dialog runs before saving, and is disposed explicitly because a form
            ' shown with ShowDialog is not disposed when it closes.
            Dim frmDigitalSignatureCapture As New frmDigitalSignatureCapture(dms.data("Jobcard", 45, 0, 0), _jobNo, 2)
            frmDigitalSignatureCapture.ShowDialog()
            Try
                frmDigitalSignatureCapture.Dispose()
                frmDigitalSignatureCapture = Nothing
            Catch
            End Try

            ' Save shows and rethrows any error, which the outer Catch absorbs, so Close is
            ' skipped and the user can try again; the signature has already been captured by then.
            Save()
            Me.Close()
        Catch
        End Try

    End Sub

    Private Sub BtnSignInspection_Click(sender As Object, e As EventArgs) Handles btnSignInspection.Click
        Try
            ' Same signature dialog as in BtnSave_Click, but nothing is saved and the form stays
            ' open.
            Dim frmDigitalSignatureCapture As New frmDigitalSignatureCapture(dms.data("Jobcard", 45, 0, 0), _jobNo, 2)
            frmDigitalSignatureCapture.ShowDialog()
            Try
                frmDigitalSignatureCapture.Dispose()
                frmDigitalSignatureCapture = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub

End Class
