' Looks up a branch's address by its code; the text comparison option makes every string equality
' here case-insensitive, including the match against the current branch and against each branch
' code.
Option Compare Text

Partial Public Module modBranches
    ''' <summary>
    ''' Gets the branch address from a given branch code
    ''' </summary>
    Public Function GetBranchAddressFromCode(br As String) As String
        Try
            If br = "" OrElse br = CurrBranch Then
                Return ""
            End If
            Dim branchArray As ArrayList
            Dim jobsData As String = sysparms.GetSystemParameter(CurrBranch, "JOBS")

            ' The branch list is only searched when the current branch's JOBS parameter contains a
            ' tilde; otherwise no address is returned.
            If jobsData.Contains("~") Then
                branchArray = Branches.GetAllBranchesAsArray()
                For Each o As ImportBranch In branchArray
                    If o.BranchCode = br Then
                        Return o.Address
                    End If
                Next
            End If
        Catch ex As Exception
            WriteDiagnostics("modBranches.vb_GetBranchAddressFromCode - Error: " & ex.Message)
        End Try
    End Function
End Module
