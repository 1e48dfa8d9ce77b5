' Checks and exposes warranty values that are held in the "WarrantyTmp" entry of dms.data, using
' column slots 1 to 7 of row 0. The Add button closes the dialog with OK only when mileage, term
' and price are filled in. The caller then reads the read-only properties, and each one fetches
' its slot fresh from dms.data.
Imports DorleVo.clsDmsData

Public Class frmCreateWarranty

    Private Sub frmCreateWarranty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateWarranty_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' The checks run in order (slot 1, then 2, then 3). The first empty one shows its
            ' message, and Exit Sub keeps the dialog open with DialogResult unset.
            If dms.data("WarrantyTmp", 1, 0, 0) = "" Then
                DmsMsgbox("Must have Mileage filled in", vbExclamation, Nothing)
                Exit Sub
            End If
            If dms.data("WarrantyTmp", 2, 0, 0) = "" Then
                DmsMsgbox("Must have Term filled in", vbExclamation, Nothing)
                Exit Sub
            End If
            If dms.data("WarrantyTmp", 3, 0, 0) = "" Then
                DmsMsgbox("Must have Price filled in", vbExclamation, Nothing)
                Exit Sub
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmCreateWarranty_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try

        ' Reaching this line after all three checks pass is what lets the caller read the
        ' properties.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Friend ReadOnly Property WarrantyMiles() As String
        Get
            ' Each read calls dms.data again, so nothing is cached when the dialog closes.
            Return dms.data("WarrantyTmp", 1, 0, 0)
        End Get
    End Property

    Friend ReadOnly Property WarrantyTerm() As String
        Get
            Return dms.data("WarrantyTmp", 2, 0, 0)
        End Get
    End Property

    Friend ReadOnly Property WarrantyDescription() As String
        Get
            Return dms.data("WarrantyTmp", 6, 0, 0)
        End Get
    End Property

    Friend ReadOnly Property WarrantySale() As String
        Get
            Return dms.data("WarrantyTmp", 3, 0, 0)
        End Get
    End Property

    Friend ReadOnly Property WarrantyVat() As String
        Get
            Dim sVAT As String = dms.data("WarrantyTmp", 5, 0, 0)
            ' An empty slot 5 becomes "0.00", so this property never returns an empty string.
            ' WarrantyCost does the same for slot 7.
            If sVAT = "" Then
                sVAT = "0.00"
            End If

            ' Assigning to the property name sets the getter's return value, just as Return would.
            WarrantyVat = sVAT
        End Get
    End Property

    Friend ReadOnly Property WarrantyCost() As String
        Get
            Dim sCost As String = dms.data("WarrantyTmp", 7, 0, 0)
            If sCost = "" Then
                sCost = "0.00"
            End If

            WarrantyCost = sCost
        End Get
    End Property

End Class
