''' <summary>
''' Shows a progress panel driven by commands sent through ProcessCommand. SetMax stores the total
''' in RecordCount, SetProgress writes "n Of total" into the description, and SetCaption sets the
''' panel caption.
''' </summary>
Public Class DmsProgressControl

    Private _recordCount As Integer

    Public Sub New()
        Me.TopMost = True
        InitializeComponent()
    End Sub

    Public Property RecordCount As Integer
        Get
            Return _recordCount
        End Get
        Set(value As Integer)
            _recordCount = value
        End Set
    End Property

#Region "Overrides"

    Public Overrides Sub ProcessCommand(ByVal cmd As System.Enum, ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)

        ' The aliases share values, so UpdateMaxValue and UpdatePosition fall into the same cases;
        ' Command2 and Command3 change nothing here.
        Select Case Convert.ToInt32(cmd)
            Case SplashScreenCommand.SetProgress
                ' Fix truncates, so 7.9 shows as 7; without an earlier SetMax the total reads 0.
                Dim progress As Integer = CInt(Fix(arg))
                ProgressPanel1.Description = progress & " Of " & RecordCount
            Case SplashScreenCommand.SetMax
                Dim maxValue As Integer = CInt(Fix(arg))
                RecordCount = maxValue
            Case SplashScreenCommand.SetCaption
                arg.ToString()
                ProgressPanel1.Caption = CStr(arg)
        End Select
    End Sub

#End Region

    Public Enum SplashScreenCommand
        SetProgress = 0
        Command2 = 1
        Command3 = 2
        SetMax = 3
        SetCaption = 4
        ' Other names the designer files use for these values (aliases).
        UpdateMaxValue = SetMax
        UpdatePosition = SetProgress
    End Enum

End Class
