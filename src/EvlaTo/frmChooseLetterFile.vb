' Lets the user pick, create, edit or delete a letter, email or Docmail template file kept in a
' server folder. LetterType must be set before the form loads, because Load asks the server
' program GET.LETTERS.PATH for the folder. PopulateLetterList then lists that folder's files into
' the table through WIN.DIRECTORY.LIST. Selecting a row either closes the form, leaving the choice
' in LetterName, or, when EditLetter is set, opens the file through WordMerge and keeps the form
' open. Creating and deleting a file both refresh the list afterwards.
Imports System.IO
Imports Microsoft.Office.Interop.Word

Public Class frmChooseLetterFile

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Enum LetterTypes
        Letter = 1
        Email = 2
        Docmail = 3
    End Enum

    ''' <summary>
    ''' Callers set LetterType before the form loads, because Load picks the folder from it and
    ''' PopulateLetterList picks the filter from it.
    ''' </summary>
    ' The base form's data object, under the name this form uses for it.
    Private solrifen As clsDmsData = dms
    ''' <summary>
    ''' Defaults to Letter, so a caller that never sets LetterType gets the letters folder and the
    ''' Word file types.
    ''' </summary>
    Private _LetterType As LetterTypes = LetterTypes.Letter
    ''' <summary>
    ''' The server folder of the templates, set in Load and used as the prefix for every file name
    ''' this form writes or deletes.
    ''' </summary>
    Private _fPath As String
    Private _LetterName As String
    Private _EditLetter As Boolean

    ''' <summary>
    ''' Field 1 of the DOCPATH record returned by the server is used for letters and emails, and
    ''' field 2 for Docmail. The list is filled only after the folder is known.
    ''' </summary>
    Private Sub frmChooseLetterFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 24/02/09 get dynamic letter path here:
        solrifen.CreateRecordOnly("DOCPATH")
        solrifen.set_record("DOCPATH", solrifen.CallProg("GET.LETTERS.PATH", solrifen.record("DOCPATH")))
        _fPath = solrifen.get_data("DOCPATH", 1, 0, 0)
        If (LetterType = LetterTypes.Docmail) Then
            _fPath = solrifen.get_data("DOCPATH", 2, 0, 0)
        End If
        PopulateLetterList()
    End Sub

    ''' <summary>
    ''' The setter also retitles the form and label: Emails for Email, and Letters for both Letter
    ''' and Docmail.
    ''' </summary>
    Public Property LetterType() As LetterTypes
        Get
            Return _LetterType
        End Get
        Set(ByVal _value As LetterTypes)
            _LetterType = _value
            ' Lets set up the Filename.
            Try
                If _LetterType = LetterTypes.Email Then
                    Me.Text = "Choose Email"
                    lblType.Text = "Emails"
                Else
                    Me.Text = "Choose Letter"
                    lblType.Text = "Letters"
                End If
            Catch ex As Exception
                LogError("frmChooseLetterFile_LetterType - Error: " & ex.Message)
            End Try

        End Set
    End Property

    Private Sub PopulateLetterList()
        Try

            ' put dates list in list control
            solrifen.CreateRecordOnly("FileList")
            solrifen.CreateRecordOnly("tmp")
            ' set file types list
            solrifen.set_data("tmp", 2, 1, 0, ".doc")
            solrifen.set_data("tmp", 2, 2, 0, ".docx")
            ' The request record carries the folder in field 1 and the Word extensions in field 2
            ' at positions 1 and 2.
            solrifen.set_data("tmp", 1, 0, 0, _fPath)
            ' Email writes .eml into field 2 at position 0, and Docmail adds a field 3 value to
            ' the request.
            If (LetterType = LetterTypes.Email) Then
                solrifen.set_data("tmp", 2, 0, 0, ".eml")
            End If
            If (LetterType = LetterTypes.Docmail) Then
                solrifen.set_data("tmp", 1, 0, 0, _fPath)
                solrifen.set_data("tmp", 3, 0, 0, "CMP") ' Select from MailaDoc Templates.
            End If

            solrifen.set_record("FileList", solrifen.CallProg("WIN.DIRECTORY.LIST", solrifen.record("tmp")))
            ' The reply carries the file count in field 1 and the names in field 2 at positions 1
            ' to n. A count of 0 skips the loop and adds no rows.
            Dim n As Integer = solrifen.get_data("FileList", 1, 0, 0)

            With tableLetters
                .Cols = 1
                .ColHeaderDesc(1) = "Letter Name"
                If LetterType = LetterTypes.Email Then
                    .ColHeaderDesc(1) = "Email Name"
                End If
                .ColWidth(1) = 200
                For i As Integer = 1 To n
                    .AddRow(New String() {solrifen.get_data("FileList", 2, i, 0)}, False, False)
                Next
            End With
        Catch ex As Exception
            LogError("frmChooseLetterFile_PopulateLetterList - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With fullAddres True, the folder and name are joined by plain concatenation with no
    ''' separator added, so _fPath "P" and name "L.doc" give "PL.doc". Otherwise only the stored
    ''' name is returned.
    ''' </summary>
    Public Property LetterName(Optional ByVal fullAddres As Boolean = False) As String
        Get
            If fullAddres Then
                Return _fPath + _LetterName  ' return full filename as specified in Word Template Property 
            End If
            Return _LetterName  ' return name for Docmail
        End Get
        Set(ByVal Value As String)
            _LetterName = Value
        End Set
    End Property

    Public Property EditLetter() As Boolean
        Get
            Return _EditLetter
        End Get
        Set(ByVal Value As Boolean)
            _EditLetter = Value
        End Set
    End Property

    Private Sub tableLetters_RowSelected(ByVal RowNo As Integer) Handles tableLetters.RowSelected
        ' The name is stored before the Try, so it is kept even if opening the file for editing
        ' fails.
        _LetterName = tableLetters.data(RowNo, 1, 1)
        Try
            ' In edit mode the form stays open so more files can be edited. Docmail and Letter
            ' both use EditLetter and differ only in the flag passed, while Email uses EditEmail.
            If EditLetter Then
                ' OK lets allow for changes, before Names get changed.
                If LetterType = LetterTypes.Docmail Then
                    Dim w As New WordMerge()
                    w.EditLetter(_LetterName, True)
                End If
                If LetterType = LetterTypes.Letter Then
                    Dim w As New WordMerge()
                    w.EditLetter(_LetterName, False)
                End If
                If LetterType = LetterTypes.Email Then
                    Dim w As New WordMerge()
                    w.EditEmail(_LetterName)
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            LogError("frmChooseLetterFile_tableLetters_RowSelected - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try

            ' For Letter and Email, an empty returned name or edit mode keeps the form open and
            ' reloads the list instead of closing with a choice.
            If Me.LetterType = LetterTypes.Letter Then
                Dim w As New WordMerge()
                _LetterName = w.CreateLetter(_LetterName)
                If _LetterName <> "" And EditLetter = False Then
                    Me.Close()
                Else
                    ' reset to Blank. fprobably ESC was pressed.
                    _LetterName = ""
                    PopulateLetterList()
                End If
            End If

            If Me.LetterType = LetterTypes.Email Then


                ' The dialog is modal, so EmailName is read only after the user has finished with
                ' it.
                Dim theForm As New frmEditEmail("")
                theForm.ShowDialog()
                _LetterName = theForm.EmailName
                theForm.Dispose()


                If _LetterName <> "" And EditLetter = False Then
                    Me.Close()
                Else
                    ' reset to Blank. fprobably ESC was pressed.
                    _LetterName = ""
                    PopulateLetterList()
                End If
            End If

            If Me.LetterType = LetterTypes.Docmail Then

                Dim myNewName As String = solrifen.InputBox("Letter Name", "New Letter Name", "")
                If myNewName = "" Then Exit Sub
                ' The extension is always appended, so entering Reminder gives Reminder.doc. An
                ' empty or cancelled entry exits the handler before any change.
                myNewName = myNewName + ".doc"
                'ask for detail for letter
                Dim FileName As String = myNewName
                _LetterName = myNewName

                Dim fromFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, FileName)

                ' A hidden Word instance saves a new blank document into the temporary forms
                ' folder. Quit sits in the Finally so that instance is closed even when saving
                ' fails.
                Dim newWord As New Microsoft.Office.Interop.Word.Application()
                newWord.Visible = False

                With newWord
                    Try
                        Dim WrdDoc As Microsoft.Office.Interop.Word._Document
                        WrdDoc = .Documents.Add()

                        WrdDoc.SaveAs(fromFile, WdSaveFormat.wdFormatDocument)
                        Dim SaveChges As Object
                        SaveChges = False
                        WrdDoc.Close(SaveChges)
                    Finally
                        .Quit(False)
                    End Try
                End With

                Try
                    ' Send Docment to Server.
                    ' Lets assume its OK now.
                    ' Save letter / copy to server ?
                    Dim fs As FileStream
                    Dim bi() As Byte
                    ' The blank file is read whole and written to the template folder under the
                    ' same name, then removed from the temporary folder.
                    fs = File.Open(fromFile, FileMode.Open)
                    ReDim bi(CInt(fs.Length) - 1)
                    fs.Read(bi, 0, CInt(fs.Length))
                    fs.Close()
                    solrifen.WriteFile(_fPath + FileName, bi)
                    File.Delete(fromFile) ' remove from temp dir.

                Catch ex As Exception
                    DorleVo.clsDmsData.DmsMsgbox("Error 3: Letter not created", MsgBoxStyle.OkOnly, Nothing)
                End Try
                ' The new file is opened for editing and the list is refreshed even when the
                ' upload above failed and showed its message.
                Dim w As New WordMerge()
                w.EditLetter(_LetterName, True)
                PopulateLetterList()
            End If

        Catch ex As Exception
            LogError("frmChooseLetterFile_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub SolrifenButton1_Click(sender As Object, e As EventArgs) Handles SolrifenButton1.Click
        ' Deletes the first selected row's file from the template folder after a Yes answer. With
        ' no row selected the lookup throws, and the empty Catch ends the handler without any
        ' message.
        Try
            ' delete letter wiht ....

            Dim filename As String = tableLetters.data(tableLetters.RowsSelected()(0), 1, 1)
            If DorleVo.clsDmsData.DmsMsgbox("Do you want delete " & filename & "?", MsgBoxStyle.YesNo, "Delete Letter") = MsgBoxResult.Yes Then
                ' ok we are going for it!
                solrifen.CreateRecordOnly("del")
                solrifen.set_data("del", 1, 0, 0, _fPath & filename)
                solrifen.set_data("del", 2, 0, 0, "2") ' Delete file only.
                solrifen.CallProg("WIN.DELETE.SERVER.FILE", solrifen.record("del"))
                PopulateLetterList()
            End If
        Catch
        End Try
    End Sub
End Class
