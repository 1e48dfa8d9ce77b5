''' <summary>
''' Fetches a branch list by calling the server program WIN.ASSETS.BRANCH.LIST with the current
''' branch, and exposes the reply as a count plus numbered AssetBranch entries. The constructor
''' makes the one call and stores the reply split on clsDmsData.AM. count reads element 0, and Item
''' splits a later element on clsDmsData.VM into an AssetBranch.
''' </summary>
Public Class AssetsBranchList
    Public Sub New(CurrentBranch As String)
        Dim pars As New DorleVo.clsDmsData
        pars.CreateRecordOnly("pars")
        pars.CreateRecordOnly("temp")
        pars.data("pars", 1, 0, 0) = CurrentBranch
        pars.record("temp") = pars.callprog("WIN.ASSETS.BRANCH.LIST", pars.record("pars"))
        _raw = pars.record("temp").StringVal.Split(DorleVo.clsDmsData.AM)
        pars = Nothing
    End Sub
    ''' <summary>
    ''' Element 0 holds the count text, and entries start at index 1.
    ''' </summary>
    Private _raw() As String = {}

    ReadOnly Property count As Integer
        Get
            Dim no As Integer = 0
            Try
                ' If _raw is empty or element 0 is not an integer, the swallowed exception leaves
                ' the result at 0.
                no = Integer.Parse(_raw(0))
            Catch
            End Try
            Return no
        End Get
    End Property
    Default ReadOnly Property Item(Number As String) As AssetBranch
        Get
            Dim no As Integer = -1
            Dim b As AssetBranch = Nothing
            Try
                no = Integer.Parse(Number)
            Catch
            End Try
            ' An unparsable Number leaves no at -1, so both bad and out-of-range keys return
            ' Nothing. For example, "1" reads _raw(1), and "0" returns Nothing because index 0 is
            ' the count.
            If no > 0 And no < _raw.Length Then
                Dim det() = _raw(no).Split(DorleVo.clsDmsData.VM)
                ' The parts are taken in order as name, branch number and company.
                b = New AssetBranch(det(0), det(1), det(2))
            End If
            Return b
        End Get
    End Property
End Class

Public Class AssetBranch
    Public Sub New(Name As String, BranchNumber As String, Co As String)
        _number = BranchNumber
        _name = Name
        _comp = Co
    End Sub
    Private _number As String = String.Empty
    Private _name As String = String.Empty
    Private _comp As String = String.Empty
    ReadOnly Property name As String
        Get
            Return _name
        End Get
    End Property
    ReadOnly Property number As String
        Get
            Return _number
        End Get
    End Property

End Class
