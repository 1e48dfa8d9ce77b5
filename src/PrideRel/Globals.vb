''' <summary>
''' Exposes four shared read-only single-character strings, codes 254 down to 251, for use as
''' delimiters.
''' </summary>
Module Globals
	Public Structure Delimiters
		Public Shared ReadOnly AMC As String = Chr(254)
		Public Shared ReadOnly VMC As String = Chr(253)
		Public Shared ReadOnly SVMC As String = Chr(252)
		Public Shared ReadOnly RMC As String = Chr(251)
	End Structure
End Module
