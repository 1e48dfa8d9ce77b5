''' <summary>
''' Validates and finishes a term-and-price entry held in the shared dms data under "SalesOrder"
''' index 15. Accept needs a numeric term in slot 1 and a non-empty price in slot 2, writes the term
''' text to slot 3 and closes, while Cancel blanks slot 0 and closes.
''' </summary>
Friend Class frmRoadFundLicenceOneOff
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal xdms As DorleVo.clsDmsData)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Both button handlers read and write through this object, so it must be assigned before
        ' either is clicked.
        dms = xdms

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Try
            ' For example, a term of "12" passes, but "abc" or "" shows this message and leaves
            ' the form open.
            If Not IsNumeric(dms.data("SalesOrder", 15, 1, 0)) Or dms.data("SalesOrder", 15, 1, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Term must be numeric", MsgBoxStyle.OkOnly, Nothing)
            ElseIf dms.data("SalesOrder", 15, 2, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must have a price entered", MsgBoxStyle.OkOnly, Nothing)
            Else
                ' A term of "12" is stored as "12 Months".
                dms.data("SalesOrder", 15, 3, 0) = dms.data("SalesOrder", 15, 1, 0) & " Months"
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors are only logged, so the form stays open.
            WriteDiagnostics("frmRoadFundLicenceOneOff_btnAccept_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Cancel clears slot 0 only and leaves slots 1 to 3 as they were.
            dms.data("SalesOrder", 15, 0, 0) = ""
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRoadFundLicenceOneOff_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
