' Holds the mail-service credentials for one branch and parameter type, and can fill them from a
' back-end program through clsDmsData. The constructors chain: the parameterless one sets branch
' "1", the two-argument one overrides the branch and type, and the three-argument one can send the
' branch number to the program chosen by the type. It then copies the first three fields of the
' reply into Username, Password and UserNumber. Terminate releases the data object once the caller
' is finished.
Option Strict On
Option Explicit On

Imports DorleVo
Imports DmsObjects

Namespace DmsJangomail
    Public Class Settings
        Public Enum ParameterType
            Mimeto = 1
            Csi = 2
        End Enum
        ''' <summary>
        ''' Created with the instance and used only by the reading constructor; Terminate disposes
        ''' it and sets it to Nothing.
        ''' </summary>
        Private _dms As New DorleVo.clsDmsData
        Private _branchNumber As String = String.Empty
        Private _parTyp As ParameterType
        Public Username As String = String.Empty
        Public Password As String = String.Empty
        Public UserNumber As String = String.Empty
        ''' <summary>
        ''' No code in this class assigns these two fields, so they stay empty unless callers set
        ''' them.
        ''' </summary>
        Public JmTransactionGroupId As String = String.Empty
        Public JmTransactionGroupName As String = String.Empty
        Private Sub WriteDiagnostics(ByVal ex As String)

        End Sub

        Public ReadOnly Property BranchNumber As String
            Get
                Return _branchNumber
            End Get
        End Property
        Public Property ParamType As ParameterType
            Get
                Return _parTyp
            End Get
            Set(value As ParameterType)
                _parTyp = value
            End Set
        End Property
        Public Sub New()
            Try
                _branchNumber = "1"
            Catch ex As Exception
                WriteDiagnostics("JalriTo.DmsJangomail.New - Error: " & ex.Message)
            End Try
        End Sub
        Public Sub New(BranchNumber As String, ParamType As ParameterType)
            ' Runs the default constructor first, so the branch starts as "1" before it is
            ' overwritten here.
            Me.New()
            Try
                _branchNumber = BranchNumber
                _parTyp = ParamType
            Catch ex As Exception
                WriteDiagnostics("JalriTo.DmsJangomail.New - Error: " & ex.Message)
            End Try
        End Sub
        Public Sub New(ReadFromDb As Boolean, BranchNumber As String, ParamType As ParameterType)
            Me.New(BranchNumber, ParamType)
            Try
                Dim strTyp As String = String.Empty
                ' The type picks the back-end program name. Mimeto gives
                ' "WIN.MIMETO.JANGOMAIL.PARAMS.GET" and Csi gives "WIN.CSI...". Any other value,
                ' including an unset ParamType (0), falls through to "GEN".
                Select Case _parTyp
                    Case ParameterType.Mimeto
                        strTyp = "MIMETO"
                    Case ParameterType.Csi
                        strTyp = "CSI"
                    Case Else
                        strTyp = "GEN"
                End Select
                ' With ReadFromDb False no call is made, and the credential fields stay as empty
                ' strings.
                If ReadFromDb Then
                    If IsNothing(_dms) Then
                        _dms = New clsDmsData
                    End If
                    With _dms
                        .CreateRecordOnly("pars")
                        .CreateRecordOnly("res")
                        ' The request carries only the branch number, in field 1.
                        .data("pars", 1, 0, 0) = _branchNumber
                        .record("res") = .callProg("WIN." & strTyp & ".JANGOMAIL.PARAMS.GET", .record("pars"))
                        ' Fields 1, 2 and 3 of the reply map in order to Username, Password and
                        ' UserNumber; if callProg throws, all three keep their empty defaults.
                        Username = .data("res", 1, 0, 0)
                        Password = .data("res", 2, 0, 0)
                        UserNumber = .data("res", 3, 0, 0)
                    End With
                End If
            Catch ex As Exception
                WriteDiagnostics("JalriTo.DmsJangomail.New - Error: " & ex.Message)
            End Try
        End Sub
        ''' <summary>
        ''' Call this once, when the object is no longer needed; a second call finds _dms already
        ''' set to Nothing.
        ''' </summary>
        Public Sub Terminate()
            _dms.Dispose()
            _dms = Nothing
        End Sub

    End Class
End Namespace
