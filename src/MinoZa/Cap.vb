''' <summary>
''' The Cap trade values Experian.CAPValuation returns: clean, average and below average, held as
''' plain strings like Glasses.
''' </summary>
Public Class Cap

    Property CapClean As String

    Property CapAverage As String

    Property CapBelowAverage As String

End Class
