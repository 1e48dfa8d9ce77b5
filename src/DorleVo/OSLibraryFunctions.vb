''' <summary>
''' Operating-system facts clsDmsData reads once at construction.
''' </summary>
Public Class OSLibraryFunctions

    ''' <summary>True when the operating system is 64-bit (also for a 32-bit process under WOW64).</summary>
    Public ReadOnly Property Is64BitOS As Boolean
        Get
            Return Environment.Is64BitOperatingSystem
        End Get
    End Property

End Class
