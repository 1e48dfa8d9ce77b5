''' <summary>
''' Queue states; an unset QueueType field defaults to 0, which is Failed.
''' </summary>
Public Enum QueueType
    Failed = 0
    Queued = 1
    Cleared = 2
End Enum
