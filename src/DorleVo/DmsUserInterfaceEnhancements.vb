Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Public Class DmsUserInterfaceEnhancements
    Inherits System.ComponentModel.Component

    Dim _Container As IContainer
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        Try
            'Requires for Windows.Form Designer support
            Container.Add(Me) 'Adds Me to the conatiner
            _Container = Container 'Maintains a local reference to the container
        Catch ex As Exception
            clsDmsData.LogError("DmsUserInterfaceEnhancements_New - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer
        InitializeComponent()


        'Add any initialization after the InitComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.  
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Catch ex As Exception
            clsDmsData.LogError(String.Concat("DmsUserInterfaceEnhancements_Dispose - Error: ", ex.Message))
        End Try
        MyBase.Dispose(disposing)
    End Sub

    'Required by the component designer
    Private components As IContainer

    'This method is required by the component designer
    '  and cannot be modified using the component designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    End Sub

    Public Sub Start(ByVal ctl As Control)
        EnumerateCtl(ctl)
    End Sub


    Private Sub EnumerateCtl(ByVal Ctl As Control)
        Try

            'foreach control.
            For Each CtlItem As Control In Ctl.Controls
                If CtlItem.Controls.Count > 0 Then
                    EnumerateCtl(CtlItem)
                End If
            Next
        Catch ex As Exception
            clsDmsData.LogError(String.Concat("DmsUserInterfaceEnhancements_EnumerateCtl - Error: ", ex.Message))
        End Try
    End Sub

    Private Sub GroupBoxPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            Dim Rec As Rectangle
            Dim GrpBox As GroupBox = CType(sender, GroupBox)

            'Create rectangle for the group box
            Rec = New Rectangle(0, 0, GrpBox.Width, GrpBox.Height)

            'Draw the outer rectangle
            e.Graphics.DrawRectangle(New Pen(Color.DarkBlue, 2), Rec)

            'Draw the rectangle for the label
            e.Graphics.FillRectangle(New SolidBrush(Color.DarkBlue), Rec.X, Rec.Y, Rec.X + Rec.Width, GrpBox.Font.Height + 3)

            'Draw the label text
            e.Graphics.DrawString(GrpBox.Text, GrpBox.Font, New SolidBrush(Color.White), Rec.X + 2, Rec.Y + 2)
        Catch ex As Exception
            clsDmsData.LogError(String.Concat("DmsUserInterfaceEnhancements_GroupBoxPaint - Error: ", ex.Message))
        End Try
    End Sub

    Private Sub TabControlDrawTab(ByVal sender As Object, ByVal e As DrawItemEventArgs)
        Try
            Dim TabCntrl As TabControl = CType(sender, TabControl)
            Dim TabRec As Rectangle = TabCntrl.GetTabRect(e.Index)

            Dim Text As String = TabCntrl.TabPages(e.Index).Text

            'Fill in the background (if it is selected then dark blue else light blue)
            If TabCntrl.SelectedIndex = e.Index Then
                e.Graphics.FillRectangle(New SolidBrush(Color.DarkBlue), TabRec)
            Else
                e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(180, 180, 255)), TabRec)
            End If

            'Always draw normal text because flipping text drops it out of the clip area
            Dim br As StringFormat = New StringFormat

            'If the orientation is vertical, draw the string vertical
            If TabCntrl.Alignment = TabAlignment.Left Then
                br.FormatFlags = StringFormatFlags.DirectionVertical
            End If

            'Draw the string with a differened colour (white for foucus and blue for not)
            If TabCntrl.SelectedIndex = e.Index Then
                e.Graphics.DrawString(Text, TabCntrl.Font, New SolidBrush(Color.White), TabRec.X + 1, TabRec.Y + 1, br)
            Else
                e.Graphics.DrawString(Text, TabCntrl.Font, New SolidBrush(Color.DarkBlue), TabRec.X + 1, TabRec.Y + 1, br)
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsUserInterfaceEnhancements_TabControlDrawTab - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TabControlPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            Dim TabCntrlPge As DevExpress.XtraTab.XtraTabPage = CType(sender, DevExpress.XtraTab.XtraTabPage)
            Dim TabRec As Rectangle = New Rectangle(0, 0, TabCntrlPge.Width, TabCntrlPge.Height)

            'Draw a border around the tab page
            e.Graphics.DrawRectangle(New Pen(Color.DarkBlue, 4), TabRec.X, TabRec.Y, TabRec.Width, TabRec.Height)
        Catch ex As Exception
            clsDmsData.LogError(String.Concat("DmsUserInterfaceEnhancements_TabControlPaint - Error: ", ex.Message))
        End Try
    End Sub
End Class
