' Fills the overall assessment form from stored appraisal data when the form loads. The load event
' calls LoadData, which fetches one record from dms, splits it on clsDmsData.VM into a list of
' values, and passes each value by position to one of eight helper methods, one per radio button
' group. Each helper turns a value from 1 to 5 into a checked button in its group and leaves the
' group untouched for any other value. Errors are written with WriteDiagnostics and not rethrown,
' so a bad record can leave the form partly filled.
Imports DorleVo


''' <summary>
''' Radio buttons are only set from code in this class; nothing here reads them back.
''' </summary>
Public Class frmAppraisalOverallAssessment

#Region " Custom Code "

    ''' <summary>
    ''' Each call only sets buttons to checked and never clears them, so a group whose value is
    ''' missing or out of range keeps its earlier selection.
    ''' </summary>
    Public Sub LoadData()
        Try

            Dim strDataLine() As String
            Dim intLineCounter As Integer

            ' Split always returns at least one element, even for an empty string, so the array is
            ' never empty. A Nothing result from get_data throws on Split instead, and the general
            ' Catch logs it.
            strDataLine = dms.get_data("Appraisal", 83, 0, 0).Split(clsDmsData.VM)

            'Loop through the retrieved data, placing into the various radio buttons.
            For intLineCounter = 0 To strDataLine.Length

                ' The loop runs to Length, one past the last index. With eight or more values,
                ' that extra index matches no Case and nothing happens. With fewer, for example
                ' five values, index 5 reads past the end. The IndexOutOfRangeException handler
                ' below then ends the loop quietly after the first five groups are set.
                Select Case intLineCounter
                    Case 0
                        EngRadioButtonDecide(strDataLine(intLineCounter))
                    Case 1
                        TransRadioButtonDecide(strDataLine(intLineCounter))
                    Case 2
                        ExhRadioButtonDecide(strDataLine(intLineCounter))
                    Case 3
                        BrakesRadioButtonDecide(strDataLine(intLineCounter))
                    Case 4
                        TyresRadioButtonDecide(strDataLine(intLineCounter))
                    Case 5
                        SuspRadioButtonDecide(strDataLine(intLineCounter))
                    Case 6
                        ElecRadioButtonDecide(strDataLine(intLineCounter))
                    Case 7
                        InternalRadioButtonDecide(strDataLine(intLineCounter))
                End Select

            Next intLineCounter

        Catch ex As IndexOutOfRangeException
            'Do Nothing.
        Catch ex As Exception
            ' Any other failure is logged with the method name, and the form remains usable with
            ' whatever groups were already set.
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.LoadData() - Error: " + ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Value arrives as text and is compared with whole numbers, so VB converts it to a number
    ''' first. "2" checks rbEngConGood and "6" matches nothing. Non-numeric text throws during the
    ''' conversion, which the Catch logs.
    ''' </summary>
    Private Sub EngRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbEngConExc.Checked = True
                Case 2
                    rbEngConGood.Checked = True
                Case 3
                    rbEngCondAvg.Checked = True
                Case 4
                    rbEngCondPoor.Checked = True
                Case 5
                    rbEngCondBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.EngRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same 1 to 5 mapping as EngRadioButtonDecide, applied to the rbTrans buttons, and is
    ''' driven by the second value in the record.
    ''' </summary>
    Private Sub TransRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbTransEx.Checked = True
                Case 2
                    rbTransGood.Checked = True
                Case 3
                    rbTransAve.Checked = True
                Case 4
                    rbTransPoor.Checked = True
                Case 5
                    rbTransBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.TransRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping for the rbExh buttons, and is driven by the third value.
    ''' </summary>
    Private Sub ExhRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbExhExcl.Checked = True
                Case 2
                    rbExhGood.Checked = True
                Case 3
                    rbExhAve.Checked = True
                Case 4
                    rbExhPoor.Checked = True
                Case 5
                    rbExhBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.ExhRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping for the rbBrk buttons, and is driven by the fourth value.
    ''' </summary>
    Private Sub BrakesRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbBrkEx.Checked = True
                Case 2
                    rbBrkGood.Checked = True
                Case 3
                    rbBrkAve.Checked = True
                Case 4
                    rbBrkPoor.Checked = True
                Case 5
                    rbBrkBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.BrakesRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping for the rbTyre buttons, and is driven by the fifth value.
    ''' </summary>
    Private Sub TyresRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbTyreEx.Checked = True
                Case 2
                    rbTyreGood.Checked = True
                Case 3
                    rbTyreAve.Checked = True
                Case 4
                    rbTyrePoor.Checked = True
                Case 5
                    rbTyreBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.TyresRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping for the rbSusp buttons, and is driven by the sixth value.
    ''' </summary>
    Private Sub SuspRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbSuspEx.Checked = True
                Case 2
                    rbSuspGood.Checked = True
                Case 3
                    rbSuspAve.Checked = True
                Case 4
                    rbSuspPoor.Checked = True
                Case 5
                    rbSuspBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.SuspRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping for the rbEle buttons, and is driven by the seventh value.
    ''' </summary>
    Private Sub ElecRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbEleEx.Checked = True
                Case 2
                    rbEleGood.Checked = True
                Case 3
                    rbEleAve.Checked = True
                Case 4
                    rbElePoor.Checked = True
                Case 5
                    rbEleBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.ElecRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping for the rbInt buttons, and is driven by the eighth value, the last one
    ''' LoadData uses; any further values are ignored.
    ''' </summary>
    Private Sub InternalRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbIntEx.Checked = True
                Case 2
                    rbIntGood.Checked = True
                Case 3
                    rbIntAve.Checked = True
                Case 4
                    rbIntPoor.Checked = True
                Case 5
                    rbIntBad.Checked = True
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.InternalRadioButtonDecide() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region " Form & Control Events "

    ''' <summary>
    ''' Loading here sets the buttons before the form is first shown. LoadData catches its own
    ''' errors, so this Catch only sees failures that escape it.
    ''' </summary>
    Private Sub frmAppraisalOverallAssessment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalOverallAssessment.Load() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
