Imports DorleVo

''' <summary>
''' Module: modJalriToGlobals
''' Provides global functions that allow activities in the form events to be
''' controlled especially where multiple controls share common actions
''' </summary>
''' <remarks></remarks>
Friend Module modJalriToGlobals

    'The Data Object to Pick Basic
    Public customerData As clsDmsData
    Public businessData As clsDmsData

    ''' <summary>
    ''' Runs the action on the control's thread. Control.Invoke blocks the caller until the action
    ''' has finished there. When already on that thread, the action runs directly.
    ''' </summary>
    Public Sub Invoke(ByVal control As Windows.Forms.Control, ByVal action As System.Action)
        If control.InvokeRequired Then
            Dim d As New System.Windows.Forms.MethodInvoker(Sub() action.Invoke)
            control.Invoke(d, Nothing)
        Else
            action.Invoke()
        End If
    End Sub

    ''' <summary>
    ''' Quotes a CSV field that holds a comma, quote or line break, doubling any quotes inside it.
    ''' Nothing gives an empty field.
    ''' </summary>
    Public Function CsvField(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return value
        Return """" & value.Replace("""", """""") & """"
    End Function

End Module
