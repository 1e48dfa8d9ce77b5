''' <summary>
''' Ford Retail Bonus Update. The form is not in the tree; frmFordRetailUtilities opens it with the
''' selected bonus row (fields 1-13 of the bonusRec record: Id, stock no., VIN, bonus type, ...)
''' and ShowDialog, and calls nothing else on it. What it changed and which server program it
''' called are not known, so it stands here as a form of the part's base class that holds the
''' row it was given as its "bonusRec" record.
''' </summary>
Public Class frmFordRetailBonusUpdate
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal BonusRecord As PrideRel.DynamicArray)
        MyBase.New()
        Me.Name = "frmFordRetailBonusUpdate"
        Me.Text = "Ford Retail Bonus Update"
        dms.CreateRecordOnly("bonusRec")
        dms.record("bonusRec") = BonusRecord
    End Sub

End Class
