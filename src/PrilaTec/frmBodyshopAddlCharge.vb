''' <summary>
''' Dialog that picks an additional charge for one line of a job card passed in by the caller and
''' hands the edited card back through the JobCard property. Choosing a description copies that
''' row's amount from the BODYSHOP.ADDITIONAL.CHARGES profile table into a working record. Update
''' writes the table back, stores the description and amount in fields 191 and 192 at the given
''' line, and then closes.
''' </summary>
Public Class frmBodyshopAddlCharge
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' The value position within fields 191 and 192 that this dialog edits.
    ''' </summary>
    Dim _LineNo As Object
    Public Sub New(ByVal JobCard As PrideRel.DynamicArray, ByVal LineNo As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = JobCard
        _LineNo = LineNo
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub frmBodyshopAddlCharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("AddlCharges")
        ' The change handler and SaveData both read these two records, so they are created here
        ' when the form loads.
        dms.createrecord("AddlChargesData", "PROFILE.TABLES", "BODYSHOP.ADDITIONAL.CHARGES")
    End Sub
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' The table is written before the job card is updated, so a failing write skips the
            ' update and leaves the dialog open, with the error only logged.
            SaveData()

            'SAVE THE VALUES TO THE JOBCARD
            dms.data("JobCard", 191, _LineNo) = lupDescription.SelectedItem
            dms.data("JobCard", 192, _LineNo) = dms.data("AddlCharges", 2)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("btnUpdate_Click - Error: " & ex.Message)
        End Try
    End Sub
    Public ReadOnly Property JobCard As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Delete only closes the form and changes neither the job card nor the table.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lupDescription_DmsChanged() Handles lupDescription.DmsChanged
        ' Field 1 of AddlCharges serves as the value position in the table; for example, 3 takes
        ' the amount stored at attribute 2, value 3.
        dms.data("AddlCharges", 2) = dms.data("AddlChargesData", 2, dms.data("AddlCharges", 1))
    End Sub

    Private Sub SaveData()
        ' Writes the selected description and the possibly edited amount back to the same table
        ' row before saving the whole table record.
        dms.data("AddlChargesData", 1, dms.data("AddlCharges", 1)) = lupDescription.SelectedItem
        dms.data("AddlChargesData", 2, dms.data("AddlCharges", 1)) = dms.data("AddlCharges", 2)
        dms.WriteRecord("AddlChargesData")
    End Sub
End Class
