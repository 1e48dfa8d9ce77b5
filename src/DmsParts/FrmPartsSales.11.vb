' Adds a supplier part to the line list of the selected VHC item in the "vhc" record, or merges it
' into a line that already has the same part number. Field 14 holds the part number and is the key
' for both the lookup and the append position. Prices are stored as whole numbers after
' multiplying by 100. The supplier identifiers in fields 72 to 75 are overwritten on every call.
Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region "Properties - FrmPartsSales"


#End Region

#Region " Methiods - FrmPartsSales "

#Region "Add Part"


#End Region

#Region "New Code v11 2025 added"

    Private Sub AddCarpataPartToVhcItem(partNo As String, descr As String, qty As String, priceExVat As Double, vatRate As Double, rrp As Double, canonKey As String, supId As String, sku As String, compId As String)
        Dim positionToLoad As Integer
        Dim NewPart = True
        Dim decNetPrice As Double
        Dim decGrossPrice As Double

        ' A result of 0 means no line under _selectedVhcItemNumber has partNo in field 14;
        ' otherwise it is the position of the line to update.
        positionToLoad = dms.locate("vhc", partNo, 14, _selectedVhcItemNumber)
        If positionToLoad = 0 Then
            NewPart = True
        Else
            NewPart = False
        End If
        ' A new part goes one past the current count of field 14 values. For example, with 3 lines
        ' present it is written at position 4.
        If positionToLoad = 0 Then positionToLoad = dms.Dcount("vhc", 14, _selectedVhcItemNumber) + 1

        Dim vatRateMultiplier As Double = 1.0
        ' The VAT rate arrives as a percentage, so 20 becomes 1.2. A zero rate keeps the
        ' multiplier at 1.0, so gross equals net.
        If vatRate <> 0 Then vatRateMultiplier = (vatRate / 100) + 1

        Dim rrpPrice = rrp
        ' When there is no recommended price, the ex-VAT price is used as the net price instead.
        If rrp = 0 Then rrpPrice = priceExVat

        Dim partQty = Val(qty)
        ' A repeat of an existing part adds to its stored quantity in field 19, so a stored 2 plus
        ' qty "3" gives 5. Val returns 0 for text that is not numeric.
        If Not NewPart Then partQty = partQty + Val(dms.data("vhc", 19, _selectedVhcItemNumber, positionToLoad))

        decNetPrice = rrpPrice * 100 ' reversing the sense here now, its rrp net at an inputted rate and valid for all suppliers
        decGrossPrice = priceExVat * 100

        dms.data("vhc", 12, _selectedVhcItemNumber, positionToLoad) = Math.Round(decNetPrice)
        dms.data("vhc", 13, _selectedVhcItemNumber, positionToLoad) = vatRate
        dms.data("vhc", 14, _selectedVhcItemNumber, positionToLoad) = partNo
        dms.data("vhc", 15, _selectedVhcItemNumber, positionToLoad) = descr
        dms.data("vhc", 16, _selectedVhcItemNumber, positionToLoad) = False
        ' The gross price is the ex-VAT price in hundredths with VAT added. For example, 10.00 at
        ' 20% gives 1000 * 1.2 = 1200.
        dms.data("vhc", 17, _selectedVhcItemNumber, positionToLoad) = Math.Round(decGrossPrice * vatRateMultiplier)
        dms.data("vhc", 18, _selectedVhcItemNumber, positionToLoad) = "0"
        dms.data("vhc", 19, _selectedVhcItemNumber, positionToLoad) = partQty
        ' Field 24 is set to "1" only when the resulting quantity is zero.
        If partQty = 0 Then
            dms.data("vhc", 24, _selectedVhcItemNumber, positionToLoad) = "1"
        Else
            dms.data("vhc", 24, _selectedVhcItemNumber, positionToLoad) = "0"
        End If
        dms.data("vhc", 25, _selectedVhcItemNumber, positionToLoad) = ""
        dms.data("vhc", 71, _selectedVhcItemNumber, positionToLoad) = "1"
        dms.data("vhc", 72, _selectedVhcItemNumber, positionToLoad) = canonKey
        dms.data("vhc", 73, _selectedVhcItemNumber, positionToLoad) = supId
        dms.data("vhc", 74, _selectedVhcItemNumber, positionToLoad) = sku
        dms.data("vhc", 75, _selectedVhcItemNumber, positionToLoad) = compId

    End Sub

#End Region


#End Region

End Class
