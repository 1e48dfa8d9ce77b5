''' <summary>
''' Central WebSocket-message router. Handlers subscribe by message <c>type</c>.
''' When a message is published the router dispatches the raw JSON
''' to each handler registered for that type.
''' </summary>
Public NotInheritable Class MessageRouter

#Region "Fields"

    Private ReadOnly _lockObj As New Object()
    ''' <summary>
    ''' Type names match case-insensitively, so "Order" and "order" share one handler list.
    ''' </summary>
    Private ReadOnly _handlers As New Dictionary(Of String, List(Of Action(Of String)))(StringComparer.OrdinalIgnoreCase)

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Register a handler for a specific message <paramref name="messageType"/>.
    ''' Returns an <see cref="IDisposable"/> that removes the handler when disposed.
    ''' </summary>
    Public Function Subscribe(messageType As String, handler As Action(Of String)) As IDisposable
        If messageType Is Nothing Then Throw New ArgumentNullException(NameOf(messageType))
        If handler Is Nothing Then Throw New ArgumentNullException(NameOf(handler))

        SyncLock _lockObj
            Dim list As List(Of Action(Of String)) = Nothing
            ' A list is created on the first subscription for a type and removed by Unsubscribe
            ' once empty.
            If Not _handlers.TryGetValue(messageType, list) Then
                list = New List(Of Action(Of String))()
                _handlers(messageType) = list
            End If
            ' The same delegate may be added more than once; it then runs once per registration.
            list.Add(handler)
        End SyncLock

        ' The token captures type and handler so disposing it removes exactly this registration.
        Return New Subscription(Me, messageType, handler)
    End Function

    ''' <summary>
    ''' Dispatches all handlers registered for <paramref name="messageType"/>.
    ''' Must be called on the UI thread if handlers touch UI controls.
    ''' </summary>
    ''' <param name="messageType">The <c>type</c> discriminator from the WebSocket envelope.</param>
    ''' <param name="rawJson">Full raw JSON body for lazy deserialisation by each handler.</param>
    Public Sub Publish(messageType As String, rawJson As String)
        Dim actions As Action(Of String)()

        SyncLock _lockObj
            Dim list As List(Of Action(Of String)) = Nothing
            ' Unknown type or no handlers: the message is silently dropped.
            If Not _handlers.TryGetValue(messageType, list) OrElse list.Count = 0 Then
                Return
            End If
            ' Snapshot taken under the lock; handlers added or removed during dispatch take effect
            ' from the next Publish.
            actions = list.ToArray()
        End SyncLock

        ' Execute outside the lock so handlers can safely re-subscribe/unsubscribe
        ' without deadlocking.
        For Each handler In actions
            Try
                ' Handlers run in registration order on the calling thread; WsPushManager calls
                ' this from its posted UI-context callback.
                handler(rawJson)
            Catch
                ' Individual handler failures must never kill the router.
            End Try
        Next
    End Sub

#End Region

#Region "Internal Methods"

    Friend Sub Unsubscribe(messageType As String, handler As Action(Of String))
        SyncLock _lockObj
            Dim list As List(Of Action(Of String)) = Nothing
            If Not _handlers.TryGetValue(messageType, list) Then Return
            ' Remove drops only the first matching delegate, so duplicate registrations need one
            ' dispose each.
            list.Remove(handler)
            If list.Count = 0 Then _handlers.Remove(messageType)
        End SyncLock
    End Sub

#End Region

#Region "Private Classes"

    Private NotInheritable Class Subscription
        Implements IDisposable

        Private ReadOnly _router As MessageRouter
        Private ReadOnly _type As String
        Private _handler As Action(Of String)

        Public Sub New(router As MessageRouter, messageType As String, handler As Action(Of String))
            _router = router
            _type = messageType
            _handler = handler
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dim h = _handler
            If h IsNot Nothing Then
                ' Cleared before unsubscribing so a second Dispose does nothing.
                _handler = Nothing
                _router.Unsubscribe(_type, h)
            End If
        End Sub
    End Class

#End Region

End Class
