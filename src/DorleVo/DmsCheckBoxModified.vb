''' <summary>
''' Adds registration with the data control through AddModifiedField, after the base check box's own
''' data setup.
''' </summary>
Public Class DmsCheckBoxModified
    Inherits DmsCheckBox

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overrides Sub SetDmsData()
        MyBase.SetDmsData()
        DmsDataControl.AddModifiedField(RecordName, Amc, Vmc, Svmc)
    End Sub

End Class
