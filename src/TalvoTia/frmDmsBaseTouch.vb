' Touch-oriented base form. When its handle is created, it hands its clsDmsData to every
' IDmsControl in its control tree and enables the touch keyboard. It also sets the
' application-wide skin and makes sure a shared user is logged in; a failed login kills every
' process instance. dms must be assigned before the handle exists. If it is not, Config throws,
' the error is logged, and the skin and login steps are skipped. The first activation refreshes
' the data controls and raises FormLoaded, and Dispose releases dms.
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports DorleVo
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.TouchHelpers

Public Class frmDmsBaseTouch
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Shared AppLog As New DmsApplicationLogging()
    Protected dms As clsDmsData
    ''' <summary>
    ''' Shared, so a single user object serves every form in the process and login runs once unless
    ''' it is reset.
    ''' </summary>
    Protected Shared WithEvents dmsuser As DmsObjects.User
    Protected tab As NavTabControl
    Protected TabPage As DevExpress.XtraTab.XtraTabPage
    Protected panel As Panel
    Protected toolbar As System.Windows.Forms.ToolBar
    Protected scrollbar As ScrollBar

    Public Shared OnTablet As Boolean
    Public is64BitOS As Boolean = False
    ''' <summary>
    ''' Ensures the refresh and FormLoaded in Activated happen only on the first activation.
    ''' </summary>
    Public isActivated As Boolean = False
    Public ServerForm As Boolean = False

    Public Event FormLoaded()

#Region "Base Functions & Routines"

    ''' <summary>
    ''' Writes only when the log file already exists; it never creates it. Any IO error is swallowed
    ''' so that logging cannot throw.
    ''' </summary>
    Public Sub WriteDiagnostics(Text As String, Optional NavEx As DmsNavigatorException = Nothing)
        Try
            If File.Exists(DorleVo.clsDmsData.LogFile) Then
                Using w As StreamWriter = File.AppendText(DorleVo.clsDmsData.LogFile)
                    Log(Text, w)
                End Using
            End If

        Catch
        End Try
    End Sub
    Private Sub Log(Msg As String, w As TextWriter)
        ' Each entry begins with a CRLF, so entries appear as "date - time : message" on their own
        ' lines and the file has no trailing newline.
        w.Write(vbCrLf & Date.Now.ToShortDateString & " - " & Date.Now.ToLongTimeString & " : " & Msg)

    End Sub

    Public Sub Config(c As Control)

        ' Walks the whole control tree of this form, including nested containers, and gives each
        ' IDmsControl the form's data object.
        For Each idms2 As IDmsControl In GetAllChildren(Me).OfType(Of IDmsControl)()
            idms2.DmsDataControl = dms
        Next
        ' Data events are turned on only after every control is wired to dms.
        dms.NoEvents = False

    End Sub
#End Region

#Region "Events"



    Private Sub frmDmsBaseTouch_HandleCreated(sender As Object, e As System.EventArgs) Handles Me.HandleCreated
        Try
            Config(Me)

            TouchKeyboardSupport.EnableTouchKeyboard = True

            ' Sets the default look and feel, which affects every form in the application.
            UserLookAndFeel.Default.SkinName = "Office 2016 Colorful"

            ' Creates the shared user when the User class is not initialised or no instance exists
            ' yet. ServerForm is passed through to the constructor.
            If Not DmsObjects.User.Initialised Or IsNothing(dmsuser) Then
                dmsuser = New DmsObjects.User(ServerForm)
            End If

            Try
                If Not dmsuser.Login(False) Then

                    ' A rejected login ends the application.
                    ExitAllInstances()

                End If
            Catch ex As Exception
                WriteDiagnostics("frmDmsBase_frmDmsBase_Activated - Error: " & ex.Message, Nothing)
                ' A login that throws is treated the same as a rejected login.
                ExitAllInstances()
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_frmDmsBase_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ExitAllInstances()
        ' Finds every process with the same name, kills all the others, then kills this one.
        Dim instances() As Process = Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
        Dim current As Process = Process.GetCurrentProcess
        For Each instance In instances
            If instance.Id <> current.Id Then instance.Kill()
        Next
        current.Kill()
        Application.Exit()
    End Sub

    Private Sub frmDmsBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If isActivated = False Then
            isActivated = True
            dms.RefreshControls()
            RaiseEvent FormLoaded()
        End If

    End Sub

    Private Sub frmDmsBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            ' Errors from Dispose are ignored; the Finally block clears the reference either way.
            dms.Dispose()
        Catch
            ' dont care
        Finally
            dms = Nothing
        End Try
    End Sub

    ' -------------------------------------- Code for iterating through all children of child forms etc.
    Public Shared Iterator Function [GetAllChildren]([root] As Control) As IEnumerable(Of Control)
        ' Uses an explicit stack instead of recursion. Each control is yielded after its children
        ' are pushed, so the root comes first and siblings come out last-first. For a root with
        ' children A and B, the order is root, B and its descendants, then A.
        Dim stack = New Stack(Of Control)
        stack.Push([root])


        Do While stack.Any()
            Dim [next] = stack.Pop()
            For Each child As Control In [next].Controls
                stack.Push(child)

            Next
            Yield [next]

        Loop
    End Function
#End Region
End Class
