' Calls the backend program WIN.ACMCLASS.NEW with a placeholder argument when constructed, then
' turns each value position in the reply into a MethodCode. Each MethodCode holds a code, lead
' days, an active flag and a description, taken from attributes 1 to 4 at the same position. After
' construction the class is a read-only lookup over that collection, by one-based index or by
' case-insensitive description, with total and active counts. The clsDmsData object is kept until
' Dispose or EnsureDisposed releases it.
Imports DorleVo

''' <summary>
''' Loads the aftersales contact management method codes.
''' </summary>
Public Class MimetoBase
    Implements IDisposable

    Public Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' On a second call the outer check skips all the work, and _disposed is set to True again.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Check to see if Dispose has already been called.
        If Not Me._disposed Then
            ' If disposing equals true, dispose all managed
            ' and unmanaged resources.
            If disposing Then
                ' Dispose of managed resources.
                If Not IsNothing(_dms) Then
                    _dms.Dispose()
                    _dms = Nothing
                End If
            End If
        End If
        Me._disposed = True
    End Sub
    ''' <summary>
    ''' Releases the data object without setting _disposed. A later Dispose still runs but finds
    ''' _dms already Nothing.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try
            If Not IsNothing(_dms) Then
                _dms.Dispose()
                _dms = Nothing
            End If
        Catch
            ' ignore
        End Try
    End Sub
    Private Sub WriteDiagnostics(ex As String)
    End Sub
    ''' <summary>
    ''' MethodCode
    ''' Access to the method codes for each of the mimeto methods
    ''' </summary>
    ''' <remarks></remarks>
    Public Class MethodCode
        ''' <summary>
        ''' One row of the reply: the code string, lead days, active flag and description, fixed at
        ''' construction.
        ''' </summary>
        Private _singleCode As String = ""
        Private _leadDays As Integer = 0
        Private _active As Boolean = False
        Private _desc As String = ""

        Private Sub WriteDiagnostics(ex As String)
        End Sub
        Public Sub New(Code As String, Lead As Integer, Flag As Boolean, Desc As String)
            Try
                _singleCode = Code
                _leadDays = Lead
                _active = Flag
                _desc = Desc
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.New - Error: " & Ex.Message)
            End Try
        End Sub

        ''' <summary>
        ''' Returns the code string but typed as Object, so callers need to convert it to use it as
        ''' a string.
        ''' </summary>
        Public ReadOnly Property Value As Object
            Get
                Return _singleCode
            End Get
        End Property
        Public ReadOnly Property LeadDays As Integer
            Get
                Return _leadDays
            End Get
        End Property
        Public ReadOnly Property Active As Boolean
            Get
                Return _active
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return _desc
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Kept after the constructor finishes and released only by Dispose or EnsureDisposed.
    ''' </summary>
    Private _dms As clsDmsData
    ''' <summary>
    ''' True whenever the reply record contains any text at all.
    ''' </summary>
    Private _active As Boolean = False
    ''' <summary>
    ''' The number of rows whose attribute 3 is exactly "1".
    ''' </summary>
    Private _activeCount As Integer = 0


    Public ReadOnly Property IsActive As Boolean
        Get
            Return _active
        End Get
    End Property

    ''' <summary>
    ''' A VB Collection, so positions start at 1. It holds the MethodCode objects in reply order.
    ''' </summary>
    Private _col As New Collection
    Private _disposed As Boolean = False

    Public Sub New()
        Try
            Dim recCount As Integer = 0
            _dms = New clsDmsData
            With _dms
                'Return value is 'FALSE' if the method codes are not enabled.
                .CreateRecordOnly("args")
                .CreateRecordOnly("pars")
                .data("args", 1, 0, 0) = "DUMMY"
                .record("pars") = .CallProg("WIN.ACMCLASS.NEW", .record("args"))
                _active = (.record("pars").StringVal.Length > 0)
                'The Active count returns the number of methods that are active.
                Try
                    ' The number of values in attribute 1 gives the row count. If Dcount fails the
                    ' count stays 0 and no codes are loaded.
                    recCount = .Dcount("pars", 1, 0)
                Catch

                End Try

                For f As Integer = 1 To recCount
                    If .data("pars", 3, f, 0) = "1" Then _activeCount += 1
                    Dim lead As Integer = 0
                    Try
                        ' An empty or non-numeric lead value leaves lead at 0 instead of stopping
                        ' the load.
                        lead = Integer.Parse(.data("pars", 2, f, 0))
                    Catch
                    End Try
                    ' Only the exact string "1" counts as active, so "0", "" or "Y" are all
                    ' inactive.
                    Dim mc As New MethodCode(.data("pars", 1, f, 0), lead, .data("pars", 3, f, 0) = "1", .data("pars", 4, f, 0))
                    _col.Add(mc)

                Next
            End With
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Compares upper-cased text and returns the first match. It returns Nothing when nothing
    ''' matches or when Description is Nothing, because the resulting exception is caught.
    ''' </summary>
    Default Public ReadOnly Property Item(Description As String) As MethodCode
        Get
            Try
                Dim i As Integer
                For i = 1 To _col.Count
                    If _col(i).Description.ToUpper.Equals(Description.ToUpper) Then
                        Return CType(_col.Item(i), MethodCode)
                    End If
                Next i
                Return Nothing
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.Item - Error: " + Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Valid indexes run from 1 to TotalCount. Index 0 or anything past the end returns Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(Index As Integer) As MethodCode
        Get
            Try
                If Index > 0 And Index <= _col.Count Then
                    Return CType(_col.Item(Index), MethodCode)
                Else
                    Return Nothing
                End If
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.Item - Error: " + Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Counts inactive codes too. For example, 5 codes with 2 flagged "1" give a TotalCount of 5
    ''' and an ActiveMethodCount of 2.
    ''' </summary>
    Public ReadOnly Property TotalCount As Integer
        Get
            Return _col.Count
        End Get
    End Property

    Public ReadOnly Property ActiveMethodCount As Integer
        Get
            Return _activeCount
        End Get
    End Property

    Public Sub Dispose1() Implements IDisposable.Dispose
        Dispose()
    End Sub
End Class
