' Validating handlers for the numeric fields of the eBay setup form. Each handler reads the
' field's current value back through dms.get_data, not from the textbox, then checks it with
' either a numeric conversion and range test or a digit-count regex. On failure it sets e.Cancel
' and passes a message to ValidationMsg; in WinForms, cancelling Validating keeps focus on the
' control until the value passes. Every handler except the model year one accepts an empty value,
' so those fields stay optional. The handlers share no state beyond dms and run independently,
' whenever focus leaves their control.
Imports System.Text.RegularExpressions
Imports DmsObjects
Imports BaseClass = TalvoTia
Partial Public Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase
    'Validation of new input ( Ebay Setup )

#Region "| container TabAbout (input Validation) |"
    ''' <summary>
    ''' Empty input is allowed; otherwise the text must convert to a Double from 0 to 999 inclusive.
    ''' So "999" passes, "999.5" and "-1" fail, and "abc" fails because the conversion throws and
    ''' sets bError.
    ''' </summary>
    Private Sub DmsTextBox60_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox60.Validating ' Co2
        Dim sData As String = dms.get_data("ebay", 121, 0, 0)
        Dim bError As Boolean = False
        Dim iValue As Double
        Try
            iValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        If (bError Or iValue > 999 Or iValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Emissions CO2 must be between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox57_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox57.Validating ' Consumption Combined Urban
        Dim sData As String = dms.get_data("ebay", 123, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        ' The upper bound is compared as a Double, so "999.9" passes while "999.91" is rejected.
        If (bError Or dValue > 999.9 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Consumption Combined Urban must be between 0 and 999.9")
        End If
    End Sub

    Private Sub DmsTextBox22_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox22.Validating ' Consumption Mpg Urban
        Dim sData As String = dms.get_data("ebay", 124, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        ' Same range rule as the handler above, applied to the value read at index 124.
        If (bError Or dValue > 999.9 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Urban must be between 0 and 999.9")
        End If
    End Sub

    Private Sub DmsTextBox31_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox31.Validating ' Consumption Mpg Exta Urban
        Dim sData As String = dms.get_data("ebay", 125, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        If (bError Or dValue > 999.9 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Exta Urban must be between 0 and 999.9")
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other handlers there is no empty-string exemption: a blank value fails the
    ''' four-digit pattern and is rejected, so this field is in effect required.
    ''' </summary>
    Private Sub DmsTextBox87_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox87.Validating ' Model Year YYYY
        Dim sData As String = dms.get_data("ebay", 136, 0, 0)
        Dim bError As Boolean
        ' The pattern demands exactly four digits and nothing else, so "2019" passes but "19",
        ' "12345" and "2019 " fail; the year's value itself is not range-checked.
        Dim rgPrice As Regex = New Regex("^\d{4}$")
        bError = Not (rgPrice.IsMatch(sData))
        If bError Then
            e.Cancel = True
            ValidationMsg("Model Year is required in format : YYYY")
        End If
    End Sub

    Private Sub DmsTextBox86_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox86.Validating ' Mileage
        Dim sData As String = dms.get_data("ebay", 138, 0, 0)
        Dim bError As Boolean
        ' One to six digits only, so signs, decimal points and thousands separators are rejected.
        ' "999999" passes and "1000000" fails on length, not on value.
        Dim rgPrice As Regex = New Regex("^\d{1,6}$")
        bError = Not (rgPrice.IsMatch(sData))
        If bError And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Mileage must be an integer between 0 and 999999")
        End If
    End Sub
    Private Sub DmsTextBox91_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox91.Validating ' Engine Size
        Dim sData As String = dms.get_data("ebay", 139, 0, 0)
        Dim bError As Boolean
        Dim rgPrice As Regex = New Regex("^\d{1,6}$")
        bError = Not (rgPrice.IsMatch(sData))
        If bError And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Engine size must be an integer between 0 and 999999")
        End If
    End Sub

    Private Sub DmsTextBox90_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox90.Validating ' Power 
        Dim sData As String = dms.get_data("ebay", 140, 0, 0)
        Dim bError As Boolean
        ' Limited to three digits, so "999" is the largest accepted value; leading zeros such as
        ' "007" also match.
        Dim rgPrice As Regex = New Regex("^\d{1,3}$")
        bError = Not (rgPrice.IsMatch(sData))
        If bError And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Power must be an integer between 0 and 999")
        End If
    End Sub

    ''' <summary>
    ''' A non-empty value must parse and be strictly positive, so "0" and "-5" fail while "0.01"
    ''' passes.
    ''' </summary>
    Private Sub DmsTextBox84_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox84.Validating
        Dim bError As Boolean = False
        Dim sData As String = dms.get_data("ebay", 147, 0, 0)
        Try
            If Convert.ToDouble(sData) <= 0 And Not (sData = "") Then
                bError = True
            End If
        Catch
            If Not (sData = "") Then
                bError = True
            End If
        End Try
        If bError Then
            ValidationMsg("Consumer Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub

    Private Sub DmsTextBox83_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox83.Validating
        Dim sData As String = dms.get_data("ebay", 149, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            If Not (sData = "") Then
                bError = True
            End If
        End Try
        ' Only the upper bound is tested, so exactly 35 passes and 35.5 fails. dValue stays 0
        ' after a failed parse, which leaves the decision to bError.
        If (bError Or dValue > 35) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("VAT Percent must to be a number less than 35")
        End If
    End Sub

    Private Sub DmsTextBox78_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox78.Validating
        Dim bError As Boolean = False
        ' This read passes 2 as the third argument, where the other handlers pass 0; the
        ' positive-value rule is the same as for the consumer price.
        Dim sData As String = dms.get_data("ebay", 150, 2, 0)
        Try
            If Convert.ToDouble(sData) <= 0 And Not (sData = "") Then
                bError = True
            End If
        Catch
            If Not (sData = "") Then
                bError = True
            End If
        End Try
        If bError Then
            ValidationMsg("Best Offer Auto Decline Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub
    Private Sub DmsTextBox89_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox89.Validating
        Dim sData As String = dms.get_data("ebay", 153, 0, 0)
        Dim bError As Boolean
        ' The seven-digit pattern accepts values up to 9999999 and, like the other regex checks,
        ' rejects any fractional or signed input.
        Dim rgPrice As Regex = New Regex("^\d{1,7}$")
        bError = Not (rgPrice.IsMatch(sData))
        If bError And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Gross Vehicle Weight must be an integer between 0 and 9999999")
        End If
    End Sub

    Private Sub DmsTextBox88_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox88.Validating
        Dim sData As String = dms.get_data("ebay", 154, 0, 0)
        Dim bError As Boolean = False
        Dim iValue As Integer
        Try
            ' Convert.ToInt32 on a string accepts only whole numbers, so "12.5" throws a
            ' FormatException. A number too large for Int32, such as "99999999999", throws an
            ' OverflowException. Both are caught and counted as errors.
            iValue = Convert.ToInt32(sData)
        Catch
            bError = True
        End Try
        ' After a clean parse the value must lie from 1 to 36, so "0" and "37" fail and "1" and
        ' "36" pass.
        If (bError Or iValue > 36 Or iValue < 1) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Manufacturer Warranty must to be an integer between 1 and 36")
        End If
    End Sub

    ''' <summary>
    ''' Same integer rule, 1 to 36, as the manufacturer warranty, applied to the value read at index
    ''' 160.
    ''' </summary>
    Private Sub DmsTextBox100_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox100.Validating
        Dim sData As String = dms.get_data("ebay", 160, 0, 0)
        Dim bError As Boolean = False
        Dim iValue As Integer
        Try
            iValue = Convert.ToInt32(sData)
        Catch
            bError = True
        End Try
        If (bError Or iValue > 36 Or iValue < 1) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Sellers Warranty must to be an integer between 1 and 36")
        End If
    End Sub

    Private Sub DmsTextBox99_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox99.Validating ' Total Length
        Dim sData As String = dms.get_data("ebay", 161, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        ' A Double range of 0 to 999, so fractional lengths such as "12.5" are accepted here,
        ' unlike in the regex-checked integer fields.
        If (bError Or dValue > 999 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Total lenth must to be between 0 and 999")
        End If
    End Sub

    Private Sub DmsTextBox98_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox98.Validating 'Water Capacity
        Dim sData As String = dms.get_data("ebay", 162, 0, 0)
        Dim bError As Boolean
        Dim rgPrice As Regex = New Regex("^\d{1,7}$")
        ' Seven digits at most, so "9999999" passes and "10000000" fails.
        bError = Not (rgPrice.IsMatch(sData))
        If bError And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Water Capacity must be an integer between 0 and 9999999")
        End If
    End Sub

    ''' <summary>
    ''' A second CO2 check with the same 0 to 999 rule as the first, but reading the value at index
    ''' 166 instead of 121.
    ''' </summary>
    Private Sub DmsTextBox80_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox80.Validating 'Co2
        Dim sData As String = dms.get_data("ebay", 166, 0, 0)
        Dim bError As Boolean = False
        Dim iValue As Double
        Try
            iValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        If (bError Or iValue > 999 Or iValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Emissions CO2 must be between 0 and 999")
        End If
    End Sub

    Private Sub DmsTextBox79_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox79.Validating ' Consumption Mpg Combined
        Dim sData As String = dms.get_data("ebay", 168, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        ' As in the other consumption handlers, the limit of 999.9 is inclusive and blank input is
        ' exempt.
        If (bError Or dValue > 999.9 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Combined must be between 0 and 999.9")
        End If
    End Sub

    Private Sub DmsTextBox69_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox69.Validating ' consumption Mpg Urban 
        Dim sData As String = dms.get_data("ebay", 169, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        If (bError Or dValue > 999.9 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Urban must be between 0 and 999.9")
        End If
    End Sub

    ''' <summary>
    ''' Same 0 to 999.9 rule, applied to the value read at index 170.
    ''' </summary>
    Private Sub DmsTextBox77_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsTextBox77.Validating
        Dim sData As String = dms.get_data("ebay", 170, 0, 0)
        Dim bError As Boolean = False
        Dim dValue As Double
        Try
            dValue = Convert.ToDouble(sData)
        Catch
            bError = True
        End Try
        If (bError Or dValue > 999.9 Or dValue < 0) And Not (sData.Equals("")) Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Exta Urban must be between 0 and 999.9")
        End If
    End Sub
#End Region

End Class
