''' <summary>
''' Exception that carries navigator module, version, user and source strings alongside the message
''' and inner exception. Those strings start empty and only the six-argument constructor sets them,
''' so the other constructors leave the getters returning empty strings. The inner exception is kept
''' in its own field, and innerStack returns Nothing when none was given. Both stack properties trim
''' leading whitespace and split the trace on single spaces, giving word tokens rather than frame
''' lines. An exception that was never thrown has no trace and yields one empty element.
''' </summary>
Public Class DmsNavigatorException
    Inherits System.Exception

    Private _navModule As String = String.Empty
    Private _source As String = String.Empty
    Private _navVersion As String = String.Empty
    Private _navUser As String = String.Empty
    Private _innerEx As Exception

    Public Sub New()
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
        _innerEx = inner
    End Sub

    Public Sub New(ByVal message As String, ByVal inner As Exception, ByVal navmodule As String, ByVal navversion As String, ByVal navuser As String, ByVal source As String)
        MyBase.New(message, inner)
        _navModule = navmodule
        _navVersion = navversion
        _navUser = navuser
        _innerEx = inner
        _source = source
    End Sub

    Public ReadOnly Property navigatorModule() As String
        Get
            Return _navModule
        End Get
    End Property

    Public ReadOnly Property navigatorVersion() As String
        Get
            Return _navVersion
        End Get
    End Property

    Public ReadOnly Property navigatorUser() As String
        Get
            Return _navUser
        End Get
    End Property

    Public ReadOnly Property innerStack() As String()
        Get
            If Not IsNothing(_innerEx) Then
                Return LTrim(If(_innerEx.StackTrace, String.Empty)).Split(" "c)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property outerStack() As String()
        Get
            Return LTrim(If(StackTrace, String.Empty)).Split(" "c)
        End Get
    End Property

    Public ReadOnly Property navigatorSource() As String
        Get
            Return _source
        End Get
    End Property

End Class
