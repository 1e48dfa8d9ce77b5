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

    ''' <summary>
    ''' Splits contact notes into lines of at most 60 characters. A rest of 60 characters or fewer
    ''' is one line, so "aaa bbb" stays whole. Otherwise a line ends at the last space at or
    ''' before 60 characters on, and that space is dropped; where no space lies in reach, the line
    ''' is cut at 60 characters. Empty notes give no lines.
    ''' </summary>
    Public Function NoteLines(ByVal notes As String) As List(Of String)
        Dim lines As New List(Of String)
        Dim start As Integer = 0
        Do While start < notes.Length
            Dim pos As Integer = If(notes.Length - start <= 60, -1, notes.LastIndexOf(" ", start + 60))
            If pos > start Then
                lines.Add(notes.Substring(start, pos - start))
                start = pos + 1
            Else
                lines.Add(notes.Substring(start, Math.Min(notes.Length - start, 60)))
                start += lines(lines.Count - 1).Length
            End If
        Loop
        Return lines
    End Function

End Module
