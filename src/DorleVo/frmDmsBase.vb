' Base form that hands its shared data object to every nested control whose type name starts with
' "Dms". On load it walks the whole control tree recursively with dms.NoEvents raised, then clears
' the flag and asks the data object to refresh the controls. MakeContained turns the form into a
' borderless, docked child that can sit inside another control. Errors are written to a
' timestamped log file only when that file already exists.
Imports System.ComponentModel

Public Class frmDmsBase
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The single data object given to every Dms control by Config, so all of them share it;
    ''' subclasses can reach it.
    ''' </summary>
    Protected dms As New clsDmsData
    Friend dmsuser As New UserDetails
    Private XtraTabPage As DevExpress.XtraTab.XtraTabPage

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmDmsBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Show()

            ' Config logs its own errors rather than throwing, so NoEvents is normally cleared
            ' again before RefreshControls runs.
            dms.NoEvents = True
            Config(Me)
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            LogError("frmDmsBase_frmDmsBase_Load - Error: " & ex.Message)
        End Try

        ' Toggling TopMost on and off brings the form above other windows without leaving it
        ' pinned on top.
        Me.TopMost = True
        Me.BringToFront()
        Me.TopMost = False

    End Sub

    Protected Property StatusBarText() As String
        Get
            Try
                Return Comment.Text
            Catch ex As Exception
                LogError("frmDmsBase_StatusBarText - Error: " & ex.Message)
                ' Reading the status text yields Nothing instead of raising when the label is
                ' unavailable.
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                Comment.Text = Value
            Catch ex As Exception
                LogError("frmDmsBase_StatusBarText - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Never creates the log file, and swallows every exception, so logging can never raise to the
    ''' caller.
    ''' </summary>
    Public Shared Sub LogError(ByVal Text As String)
        Try
            If IO.File.Exists(clsDmsData.LogFile) Then
                Using logWriter As IO.StreamWriter = IO.File.AppendText(clsDmsData.LogFile)
                    ' Each entry begins with a line break, so it lands on its own line after the
                    ' existing content.
                    logWriter.Write(vbCrLf & DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToLongTimeString & " : " & Text)
                End Using
            End If
        Catch
        End Try
    End Sub

    Private Sub Config(ByVal c As Control)
        ' Declared as Object so DmsDataControl and controls are resolved at run time; a control
        ' lacking them simply lands in the empty catch.
        Dim ctl As Object
        Try
            For Each ctl In c.Controls

                ' A control of type "DmsTextBox" gives "Dms" and is wired; one of type "TextBox"
                ' gives "Tex" and is skipped.
                If Mid$(ctl.GetType.Name, 1, 3) = "Dms" Then
                    Try
                        ctl.DmsDataControl = dms
                    Catch
                        ' Nothing
                    End Try
                End If


                Try
                    ' Depth-first recursion reaches Dms controls nested inside panels, tabs and
                    ' other containers.
                    If ctl.controls.count > 0 Then
                        Config(CType(ctl, Control))
                    End If
                Catch
                    ' Nothing
                End Try
            Next
        Catch ex As Exception
            LogError("frmDmsBase_Config - Error: " & ex.Message)
        End Try

    End Sub

    Public Event MadeContained()
    ''' <summary>
    ''' Returns the same form so calls can be chained, or Nothing if the change fails; TopLevel must
    ''' be False before a form can be added to another control's Controls.
    ''' </summary>
    Public Function MakeContained() As frmDmsBase
        Try
            Me.TopLevel = False
            Me.Text = ""
            Me.ControlBox = False
            Me.StatusBar1.Visible = False
            Me.Dock = DockStyle.Fill
            RaiseEvent MadeContained()
            Return Me
        Catch ex As Exception
            LogError("frmDmsBase_MakeContained - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public Sub MakeContained(ByRef myControl As Control)
        Me.MakeContained()
        myControl.Controls.Add(Me)
        ' A form that is no longer top level stays hidden until shown.
        Me.Show()
    End Sub

    Private Sub frmDmsBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.TopMost = True
        Me.BringToFront()
        Me.TopMost = False
    End Sub



End Class
