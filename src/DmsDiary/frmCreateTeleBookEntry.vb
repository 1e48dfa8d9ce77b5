''' <summary>
''' Lets a user create or open one telephone entry held in the dms record buffer named
''' "TelephoneEntry". CreateNew picks a book, takes a new id and creates an empty record, while
''' setting Id reads an existing record from the file matching TelephoneType. The button then writes
''' the buffer back and closes the form. TelephoneType must be set before Id, since the read depends
''' on it.
''' </summary>
Public Class frmCreateTeleBookEntry
    Inherits TalvoTia.frmDmsBase

    Dim TeleBookId As String
    Private _TelephoneType As Types
    ''' <summary>
    ''' Defaults to the current user's personal book, keyed by staff number; CreateNew overwrites
    ''' it.
    ''' </summary>
    Private _FileName As String = "TELEPHONE.BOOK,PERSONAL" & dmsuser.StaffNo
    Public Enum Types
        [Private] = 1
        SalesLedger = 2
        PurchaseLedger = 3
        General = 4
    End Enum
    Public Property TelephoneType() As Types
        Get
            Return _TelephoneType
        End Get
        Set(ByVal Value As Types)
            _TelephoneType = Value
            If _TelephoneType = Types.Private Then
                Button1.Text = "Save"
            Else
                Button1.Text = "Exit"
            End If
        End Set
    End Property

    Friend Sub CreateNew(ByVal Type As String)
        Try
            ' The string is compared numerically, so "0" gives the personal book and any other
            ' number the shared book. Non-numeric text raises a cast error, which is logged below,
            ' and no record is created.
            If Type = 0 Then
                TelephoneType = Types.Private
                _FileName = "TELEPHONE.BOOK,PERSONAL" & dmsuser.StaffNo
            Else
                TelephoneType = Types.General
                _FileName = "TELEPHONE.BOOK"
            End If
            ' Personal and shared entries both draw ids from the single TELEPHONE.BOOK counter.
            TeleBookId = dms.GetNextNumber("TELEPHONE.BOOK")
            dms.createrecord("TelephoneEntry", _FileName, TeleBookId, DorleVo.clsDmsData.ReadAction.CreateNew)
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmCreateTeleBookEntry.CreateNew - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Friend Property Id() As String
        Get
            Return TeleBookId
        End Get
        Set(ByVal Value As String)
            TeleBookId = Value
            ' The field defaults to 0, which matches no case, so no record is read.
            Select Case TelephoneType
                Case Types.Private
                    dms.createrecord("TelephoneEntry", "TELEPHONE.BOOK,PERSONAL" + dmsuser.StaffNo, TeleBookId, DorleVo.clsDmsData.ReadAction.Read)
                Case Types.General
                    dms.createrecord("TelephoneEntry", "TELEPHONE.BOOK", TeleBookId, DorleVo.clsDmsData.ReadAction.Read)
                Case Types.PurchaseLedger
                    dms.createrecord("TelephoneEntry", "PURCHASE.LEDGER", TeleBookId, DorleVo.clsDmsData.ReadAction.Read)
                Case Types.SalesLedger
                    dms.createrecord("TelephoneEntry", "SALES.LEDGER", TeleBookId, DorleVo.clsDmsData.ReadAction.Read)
            End Select
        End Set
    End Property

    Private Sub frmCreateTeleBookEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' This writes the record whatever the caption says. On an error it logs and leaves the
            ' form open.
            dms.WriteRecord("TelephoneEntry")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmCreateTeleBookEntry.Button1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
