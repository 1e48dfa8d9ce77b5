''' <summary>
''' Shows either the dealer option analysis codes or the preconfiguration ones as a two-column
''' Code/Description grid, and lets the user add or remove entries. The constructor flag picks which
''' PROFILE.TABLES record every read and write uses. PopulateData reloads that record into the grid
''' when the form loads and again after each add or delete. A row click stores the row number and
''' enables Delete. Delete removes that position from both fields, writes the record back and then
''' refreshes.
''' </summary>
Public Class frmDealerOptionAnalysisCodes

    Dim _preConfig As Boolean = False
    ''' <summary>
    ''' Row number from the last grid click, used by Delete as the value position in fields 1 and 2.
    ''' It stays valid because rows are added in record order.
    ''' </summary>
    Dim CurrentRow As Integer

#Region "Constuction Members"

    Public Sub New(ByVal preConfig As Boolean)
        MyBase.New()
        InitializeComponent()

        _preConfig = preConfig
    End Sub

    Private Sub frmDealerOptionAnalysisCodes_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmDealerOptionAnalysisCodes.frmDealerOptionAnalysisCodes_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateData()
        Try
            ' Set up the table ready to receive data
            If _preConfig Then
                ' Loads the record under the "Options" handle with a Lock read action. Delete
                ' later reloads it with Update before changing it.
                dms.createrecord("Options", "PROFILE.TABLES", "PRECONFIG.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.Lock)
            Else
                dms.createrecord("Options", "PROFILE.TABLES", "DEALER.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.Lock)
            End If

            With DmsTable1
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Code"
                .ColWidth(1) = 10
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 60

                ' Add all the rows
                For i As Integer = 1 To dms.Dcount("Options", 1, 0)
                    .AddRow(New String() {dms.data("Options", 1, i, 0), dms.data("Options", 2, i, 0)}, False, False)
                Next i

                .resizeTable()
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmDealerOptionAnalysisCodes.PopulateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdd.Click
        Try
            ' Show add dialogue
            Dim addScreen As New frmAddDealeroptionAnalysisCode(_preConfig)
            ' ShowDialog blocks until the add screen closes, so the refresh below sees whatever it
            ' saved. Dispose is called because a form shown modally is not disposed on close.
            addScreen.ShowDialog()
            addScreen.Dispose()
            ' Refresh screen
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmDealerOptionAnalysisCodes.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmDealerOptionAnalysisCodes.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            CurrentRow = RowNo
            btnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmDealerOptionAnalysisCodes.DmsTable1_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDelete.Click
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            'Delete the line from the database
            If _preConfig Then
                dms.createrecord("Options", "PROFILE.TABLES", "PRECONFIG.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.Update)
            Else
                dms.createrecord("Options", "PROFILE.TABLES", "DEALER.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.Update)
            End If

            ' Both fields are deleted at the same position so code and description stay aligned.
            ' Deleting only one would shift every later description onto the wrong code.
            dms.Delete("Options", 1, CurrentRow, 0)
            dms.Delete("Options", 2, CurrentRow, 0)

            dms.WriteRecord("Options")

            ' Refresh the table
            PopulateData()
            btnDelete.Enabled = False

            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmDealerOptionAnalysisCodes.btnDelete_Click - Error: " & ex.Message, Nothing)
            ' The cursor reset in the Try block is skipped when an error occurs. This resets it,
            ' reloads the grid from the stored record and clears the selection before telling the
            ' user.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            PopulateData()
            btnDelete.Enabled = False
            DorleVo.clsDmsData.DmsMsgbox("The code could not be removed: " & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

#End Region

End Class
