''' <summary>
''' Carries a branch number and the upper-cased machine name taken at construction, plus helpers
''' that turn contact types into one-letter codes and server date strings into Date values. As a
''' structure it can also be created without this constructor, and then both fields are Nothing.
''' </summary>
Public Structure MimetoUtils
    Private _br As String
    Private _mcName As String

#Region "Agency Contact Code Translation"
    ''' <summary>
    ''' agency, email, letter, sms and telephone map to A, E, L, S and T; any other value returns an
    ''' empty string.
    ''' </summary>
    Public Function ContactCode(ByVal Method As JalriToAftersalesContactManagement.ContactType) As String
        Try
            Select Case Method
                Case JalriToAftersalesContactManagement.ContactType.agency : Return "A"
                Case JalriToAftersalesContactManagement.ContactType.email : Return "E"
                Case JalriToAftersalesContactManagement.ContactType.letter : Return "L"
                Case JalriToAftersalesContactManagement.ContactType.sms : Return "S"
                Case JalriToAftersalesContactManagement.ContactType.telephone : Return "T"

                Case Else : Return String.Empty
            End Select
        Catch
            Return String.Empty
        End Try

    End Function

    Public ReadOnly Property BranchNumber() As String
        Get
            Return _br
        End Get
    End Property

    Public ReadOnly Property MachineName() As String
        Get
            Return _mcName
        End Get
    End Property

    Public Sub New(ByVal BranchNumber As String)
        _br = BranchNumber
        _mcName = Environment.MachineName.ToUpper
    End Sub

#End Region

#Region "Useful Shared 'Class Level' Date Functions"
    ''' <summary>
    ''' Expects day/month/year. A two-digit year of 90 or more becomes 19xx and any lower one 20xx,
    ''' so 05/03/24 gives 5 March 2024 and 1/2/95 gives 1 February 1995.
    ''' </summary>
    Public Function DateFromServerString(ByVal DateIn As String) As Date
        ' takes a date converts to a date object
        Dim dtCol As String() = {""}
        Dim dtRet As Date
        Dim yyyy As Integer = 0
        Dim mm As Integer = 0
        Dim dd As Integer = 0

        ' first split the dd/mm/yyyy string
        dtCol = DateIn.Split("/")

        ' create year
        If dtCol.Length > 1 Then
            Try
                yyyy = Integer.Parse(dtCol(2))

                If dtCol(2).Length <> 4 Then
                    Dim centuryCutoff As Integer = DateTime.Now.Year - 2000
                    If yyyy >= 90 Then ' we can assume it is 19xx
                        yyyy = yyyy + 1900
                    Else ' it must be 20xx
                        yyyy = yyyy + 2000
                    End If
                End If

                mm = Integer.Parse(dtCol(1))
                dd = Integer.Parse(dtCol(0))
            Catch
            End Try
            ' Fewer than three parts, or a part that fails to parse or is not positive, returns
            ' the default Date; an impossible date such as month 13 makes the Date constructor
            ' throw out of this method.
            If yyyy > 0 And mm > 0 And dd > 0 Then
                dtRet = New Date(yyyy, mm, dd)
            End If

        End If
        Return dtRet

    End Function

#End Region


End Structure
