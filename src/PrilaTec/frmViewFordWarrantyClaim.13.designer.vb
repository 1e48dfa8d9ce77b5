Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents CampaignOpCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel24 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox51 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox52 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel26 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox53 As DorleVo.DmsTextBox
    Friend WithEvents tabOther As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ServicePartDistanceTextBox As DorleVo.DmsTextBox
    Friend WithEvents ServicePartDistanceLabel As DorleVo.DmsLabel
    Friend WithEvents ServicePartDateTextBox As DorleVo.DmsTextBox
    Friend WithEvents ServicePartDateLabel As DorleVo.DmsLabel
    Friend WithEvents RefInvoiceNoTextBox As DorleVo.DmsTextBox
    Friend WithEvents RefInvoiceNoLabel As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox54 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel27 As DorleVo.DmsLabel
    Friend WithEvents FleetCompanyTextBox As DorleVo.DmsTextBox
    Friend WithEvents FleetCompanyLabel As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox59 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel34 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel33 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox58 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel32 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox57 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel31 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel30 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox56 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox55 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel28 As DorleVo.DmsLabel
    Friend WithEvents CoreAmountTextBox As DorleVo.DmsTextBox
    Friend WithEvents CoreAmountLabel As DorleVo.DmsLabel
End Class
