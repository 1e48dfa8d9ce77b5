''' <summary>
''' Lists the states a sales ledger account can be in.
''' </summary>
Public Enum SalesLedgerAccountStatus
    Open
    Closed
    Suspended
    AutoSuspended
End Enum
