' Validates the eBay listing fields on the setup form. Each value is read from the dms store under
' the "ebay" key by field number, not from a control's Text. Each Validating handler checks one
' field; on failure it shows a message through ValidationMsg and sets e.Cancel, so Windows Forms
' keeps focus on that control until the entry is fixed. ValidatePopulatedMotorhome applies similar
' rules to another block of fields but reports nothing: it overwrites each bad value with an empty
' string through set_data. Three checks recur: a digit-count regex, a Decimal parse with a range
' test, and a Double parse that must give a value above zero; apart from the model-year fields, an
' empty entry is always accepted.
Imports System.ComponentModel
Imports System.Linq
Imports System.Text
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports JalriTo.DmsTcbsMod
Imports JalriTo.clsDealNumbers
Imports DmsObjects.clsNominal
Imports DmsObjects.clsNLine
Imports DmsObjects.clsAccount

Partial Public Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase


#Region "Validation"
    ''' <summary>
    ''' Checks fields 136 to 170 and corrects them rather than reporting. Each block reads a field,
    ''' tests it, and writes an empty string back with set_data when the test fails. It takes no
    ''' event arguments and cancels nothing, so it never holds focus. Its limits match the handler
    ''' patterns further down: the same regexes, the 35 VAT ceiling, the 1 to 36 count range and the
    ''' 999.9 measurement ceiling.
    ''' </summary>
    Private Sub ValidatePopulatedMotorhome()
        ' Year has no empty-string exemption here: anything but exactly four digits is written
        ' back as empty, including an empty value, which is simply rewritten unchanged.
        Dim strYear As String = dms.get_data("ebay", 136) ' Year Text
        Dim r As New System.Text.RegularExpressions.Regex("^\d{4}$")
        If r.IsMatch(strYear) = False Then
            dms.set_data("ebay", 136, 0, 0, "")
        End If

        Dim strMileAge = dms.get_data("ebay", 138) ' Mileage
        ' Up to six digits. "123456" is kept, while "1234567", "12.5" or "-1" is cleared. The
        ' empty test matters because the regex itself rejects an empty string, and a blank mileage
        ' should be left alone.
        Dim r2 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r2.IsMatch(strMileAge) = False And strMileAge.Equals("") = False Then
            dms.set_data("ebay", 138, 0, 0, "")
        End If

        Dim strEngine = dms.get_data("ebay", 139) ' Engine size cubic capacity
        ' Engine size uses the same six-digit rule, so decimals such as "1.6" are cleared rather
        ' than rounded.
        Dim r3 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r3.IsMatch(strEngine) = False And strEngine.Equals("") = False Then
            dms.set_data("ebay", 139, 0, 0, "")
        End If

        Dim strEngBhp = dms.get_data("ebay", 140) ' Power
        ' Power allows at most three digits: "150" stays, "1500" is cleared.
        Dim r4 As New System.Text.RegularExpressions.Regex("^\d{1,3}$")
        If r4.IsMatch(strEngBhp) = False And strEngBhp.Equals("") = False Then
            dms.set_data("ebay", 140, 0, 0, "")
        End If

        'Consumer Price
        Dim validBuyItNow As Boolean = False
        Dim strBuyItNow As String = dms.get_data("ebay", 147)
        Try
            Dim d As Double = Convert.ToDouble(strBuyItNow)
            If d <= 0.0 And strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        Catch ex As Exception
            If strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        End Try
        If validBuyItNow = True Then
            dms.set_data("ebay", 147, 0, 0, "")
        End If

        Dim strVatPer As String = dms.get_data("ebay", 149) ' VAT% 
        Dim vatFail As Boolean = False
        Dim d2 As Double
        Try
            d2 = Convert.ToDouble(Convert.ToDecimal(strVatPer))
        Catch ex As Exception
            If strVatPer <> "" Then
                vatFail = True
            End If
        End Try
        ' When parsing failed, d2 keeps its default of 0 and the range test alone would pass, so
        ' vatFail carries the rejection. "20" is kept, "40" and "x" are cleared, and "" is left
        ' alone.
        If (vatFail = True Or d2 > 35) And strVatPer.Equals("") = False Then
            dms.set_data("ebay", 149, 0, 0, "")
        End If

        'Best offer
        Dim validOffer2 As Boolean = False
        ' Read with a third argument of 2, and the clearing write below passes 2 in the same
        ' position, so both address the same slot; keep the two in step if either changes.
        Dim strOffer2 As String = dms.get_data("ebay", 150, 2)
        Try
            Dim d As Double = Convert.ToDouble(strOffer2)
            If d <= 0.0 And strOffer2 <> "" Then
                validOffer2 = True
            End If
        Catch ex As Exception
            If strOffer2 <> "" Then
                validOffer2 = True
            End If
        End Try
        If validOffer2 = True Then
            dms.set_data("ebay", 150, 2, 0, "")
        End If

        Dim strVRM = dms.get_data("ebay", 153) ' VRM
        ' Field 153 accepts one to seven digits only, so any letter or space in it causes the
        ' value to be cleared.
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,7}$")
        If r7.IsMatch(strVRM) = False And strVRM.Equals("") = False Then
            dms.set_data("ebay", 153, 0, 0, "")
        End If
        Dim strNumDrs = dms.get_data("ebay", 154) ' number of doors
        Dim drsFail As Boolean = False
        Dim d6 As Integer
        Try
            ' Convert.ToInt32 rejects fractions and words, so "2.5" or "two" sets the fail flag. A
            ' parsed count must lie between 1 and 36: "0" or "40" is cleared, "5" stays.
            d6 = Convert.ToInt32(strNumDrs)
        Catch ex As Exception
            drsFail = True
        End Try
        If (drsFail = True Or d6 > 36 Or d6 < 1) And strNumDrs.Equals("") = False Then
            dms.set_data("ebay", 154, 0, 0, "")
        End If

        Dim strDisp2 = dms.get_data("ebay", 160) 'Number of seats
        Dim dispFail2 As Boolean = False
        Dim d7 As Integer
        Try
            ' Seats follow the same integer rule and the same 1 to 36 range as the door count
            ' above.
            d7 = Convert.ToInt32(strDisp2)
        Catch ex As Exception
            dispFail2 = True
        End Try
        If (dispFail2 = True Or d7 > 36 Or d7 < 1) And strDisp2.Equals("") = False Then
            dms.set_data("ebay", 160, 0, 0, "")
        End If

        Dim strGross = dms.get_data("ebay", 161) ' gross vec weight mot
        Dim grossFail As Boolean = False
        Dim d8 As Double
        Try
            ' Gross weight must parse as a Decimal no greater than 999. "750.5" is kept and "1000"
            ' is cleared.
            d8 = Convert.ToDouble(Convert.ToDecimal(strGross))
        Catch ex As Exception
            grossFail = True
        End Try
        If (grossFail = True Or d8 > 999) And strGross.Equals("") = False Then
            dms.set_data("ebay", 161, 0, 0, "")
        End If

        Dim strBed = dms.get_data("ebay", 162) 'number of berths caravan
        ' Berths accept one to seven digits; a fractional value such as "4.5" is cleared.
        Dim r9 As New System.Text.RegularExpressions.Regex("^\d{1,7}$")
        If r9.IsMatch(strBed) = False And strBed.Equals("") = False Then
            dms.set_data("ebay", 162, 0, 0, "")
        End If

        Dim strTransEng = dms.get_data("ebay", 166) ' fuel tank capacity
        Dim strTransEngFail As Boolean = False
        Dim d10 As Double
        Try
            ' Fuel tank capacity uses the Decimal parse with a ceiling of 999.
            d10 = Convert.ToDouble(Convert.ToDecimal(strTransEng))
        Catch ex As Exception
            strTransEngFail = True
        End Try
        If (strTransEngFail = True Or d10 > 999) And strTransEng.Equals("") = False Then
            dms.set_data("ebay", 166, 0, 0, "")
        End If
        Dim strHeight = dms.get_data("ebay", 168) 'total height in cm
        Dim strHeightFail As Boolean = False
        Dim d11 As Double
        Try
            d11 = Convert.ToDouble(Convert.ToDecimal(strHeight))
        Catch ex As Exception
            strHeightFail = True
        End Try
        ' Height and width accept 0 to 999.9 inclusive, decimals allowed: "999.9" stays, while
        ' "1000" and "-1" are cleared.
        If (strHeightFail = True Or d11 > 999.9 Or d11 < 0.0) And strHeight.Equals("") = False Then
            dms.set_data("ebay", 168, 0, 0, "")
        End If
        Dim strWidth = dms.get_data("ebay", 169) 'total width in cm
        Dim strWidthFail As Boolean = False
        Dim d12 As Double
        Try
            d12 = Convert.ToDouble(Convert.ToDecimal(strWidth))
        Catch ex As Exception
            strWidthFail = True
        End Try
        If (strWidthFail = True Or d12 > 999.9 Or d12 < 0.0) And strWidth.Equals("") = False Then
            dms.set_data("ebay", 169, 0, 0, "")
        End If

        Dim strConsump = dms.get_data("ebay", 170) 'mpg
        Dim strConsumpFail As Boolean = False
        Dim d13 As Double
        Try
            ' Consumption uses the same 0 to 999.9 window as height and width.
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            strConsumpFail = True
        End Try
        If (strConsumpFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            dms.set_data("ebay", 170, 0, 0, "")
        End If
    End Sub

    ''' <summary>
    ''' Title (field 2) is limited to 80 characters and may not contain double quotes or asterisks.
    ''' The two checks are independent, so an over-long title that also holds a quote shows both
    ''' messages, and the control stays cancelled until both rules pass.
    ''' </summary>
    Private Sub DmsTextBox2_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox2.Validating
        Dim s As String = dms.get_data("ebay", 2)
        If s.Length > 80 Then
            ' The message carries the actual count, e.g. a 95-character title gives "95 characters
            ' used out of a maximum 80".
            ValidationMsg(s.Length.ToString & " characters used out of a maximum 80")
            e.Cancel = True
        End If
        ' Chr(34) is the double-quote character; Or evaluates both Contains calls, which has no
        ' side effects here.
        If s.Contains(Chr(34)) Or s.Contains("*") Then
            ValidationMsg("Title can not contain asterisks or quotes")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Subtitle (field 3) has the same character bar as the title with a 55-character limit.
    ''' </summary>
    Private Sub DmsTextBox3_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox3.Validating
        Dim s As String = dms.get_data("ebay", 3)
        If s.Length > 55 Then
            ValidationMsg(s.Length.ToString & " characters used out of a maximum 55")
            e.Cancel = True
        End If
        If s.Contains(Chr(34)) Or s.Contains("*") Then
            ValidationMsg("Subtitle can not contain asterisks or quotes")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The description (field 4) is only length-checked against 5000 characters; quotes and
    ''' asterisks are allowed here.
    ''' </summary>
    Private Sub DmsTextBox4_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox4.Validating
        Dim s As String = dms.get_data("ebay", 4)
        If s.Length > 5000 Then
            ValidationMsg(s.Length.ToString & " characters used out of a maximum 5000")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Model year (field 25) is mandatory because the regex has no empty exemption, so a blank box
    ''' also cancels. Exactly four digits pass; "123" or "12345" fail. \d matches any Unicode
    ''' decimal digit, not only ASCII 0-9.
    ''' </summary>
    Private Sub DmsTextBox24_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox24.Validating
        Dim strYear As String = dms.get_data("ebay", 25) ' Year Text
        Dim r As New System.Text.RegularExpressions.Regex("^\d{4}$")
        If r.IsMatch(strYear) = False Then
            e.Cancel = True
            ValidationMsg("Model Year is required in format : YYYY")
        End If
    End Sub

    ''' <summary>
    ''' Mileage (field 27) takes one to six digits, or blank; "1,000" fails because of the comma.
    ''' </summary>
    Private Sub DmsTextBox25_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox25.Validating
        Dim strMileage As String = dms.get_data("ebay", 27) ' Mileage
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strMileage) = False And strMileage.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Mileage must be an integer between 0 and 999999")
        End If
    End Sub

    ''' <summary>
    ''' Fields 28 and 29 both apply the six-digit integer rule and differ only in message wording.
    ''' </summary>
    Private Sub DmsTextBox15_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox15.Validating
        Dim strEngine As String = dms.get_data("ebay", 28) ' Engine size
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strEngine) = False And strEngine.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Engine size must be an integer between 0 and 999999")
        End If
    End Sub
    Private Sub DmsTextBox16_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox16.Validating
        Dim strEngine As String = dms.get_data("ebay", 29) ' Engine size
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strEngine) = False And strEngine.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Engine size must be in integer between 0 and 999999")
        End If
    End Sub
    ''' <summary>
    ''' Buy It Now (field 39) must parse as a Double above zero, and the flag is True when the value
    ''' is rejected. "0", "-3" and "abc" cancel; "" and "9995" pass.
    ''' </summary>
    Private Sub DmsTextBox37_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox37.Validating
        'Buy it Now
        Dim validBuyItNow As Boolean = False
        Dim strBuyItNow As String = dms.get_data("ebay", 39)
        Try
            Dim d As Double = Convert.ToDouble(strBuyItNow)
            If d <= 0.0 And strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        Catch ex As Exception
            If strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        End Try
        If validBuyItNow = True Then
            ValidationMsg("Consumer Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Best offer decline price (field 42, slot 2): same above-zero rule. The slot argument must
    ''' match the one the value is stored under.
    ''' </summary>
    Private Sub DmsTextBox26_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox26.Validating
        'Best offer
        Dim validBestOffer As Boolean = False
        Dim strBestOffer As String = dms.get_data("ebay", 42, 2)
        Try
            Dim d As Double = Convert.ToDouble(strBestOffer)
            If d <= 0.0 And strBestOffer <> "" Then
                validBestOffer = True
            End If
        Catch ex As Exception
            If strBestOffer <> "" Then
                validBestOffer = True
            End If
        End Try
        If validBestOffer = True Then
            ValidationMsg("Best Offer Auto Decline Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub

    Private Sub DmsTextBox36_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox36.Validating
        Dim strVatPer As String = dms.get_data("ebay", 41) ' VAT% 
        Dim vatFail As Boolean = False
        Dim d2 As Double
        ' In this handler the catch sets vatFail even for an empty string, so only the non-empty
        ' test below lets a blank field through. Values up to and including 35 pass: "35" is
        ' accepted, "35.01" is rejected.
        Try
            d2 = Convert.ToDouble(Convert.ToDecimal(strVatPer))
        Catch ex As Exception
            vatFail = True
        End Try
        If (vatFail = True Or d2 > 35) And strVatPer.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("VAT Percent must to be a number less than 35")
        End If
    End Sub

    ''' <summary>
    ''' Field 45 accepts up to three digits: "999" passes and "1000" or "99.5" fails.
    ''' </summary>
    Private Sub DmsTextBox33_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox33.Validating
        Dim strVRM As String = dms.get_data("ebay", 45) ' Emissions CO2
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,3}$")
        If r7.IsMatch(strVRM) = False And strVRM.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Emmissions C02 must be an integer between 0 and 999")
        End If
    End Sub

    Private Sub DmsTextBox30_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox30.Validating
        Dim strConsump As String = dms.get_data("ebay", 47) ' Consumption mpg combined
        Dim conFail As Boolean = False
        Dim d13 As Double
        ' Any Decimal-parsable value from 0 to 999.9 inclusive passes; "-0.1", "1000" and "n/a"
        ' cancel. Because Or and And do not short-circuit, all comparisons run even after a parse
        ' failure, with d13 still 0.
        Try
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            conFail = True
        End Try
        If (conFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Combined must be between 0 and 999.9")
        End If
    End Sub
    Private Sub DmsTextBox41_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox41.Validating
        ' Field 48 uses the same 0 to 999.9 window as field 47.
        Dim strConsump As String = dms.get_data("ebay", 48)
        Dim conFail As Boolean = False
        Dim d13 As Double
        Try
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            conFail = True
        End Try
        If (conFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Urban must be between 0 and 999.9")
        End If
    End Sub
    Private Sub DmsTextBox21_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox21.Validating
        ' Field 49 uses the same 0 to 999.9 window as field 47.
        Dim strConsump As String = dms.get_data("ebay", 49)
        Dim conFail As Boolean = False
        Dim d13 As Double
        Try
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            conFail = True
        End Try
        If (conFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Exta Urban must be between 0 and 999.9")
        End If
    End Sub

    '****************************************************motorhome
    Private Sub DmsTextBox42_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox42.Validating
        ' Model year for field 57 follows the mandatory four-digit rule of field 25, so blank
        ' cancels.
        Dim strYear As String = dms.get_data("ebay", 57) ' Year Text
        Dim r As New System.Text.RegularExpressions.Regex("^\d{4}$")
        If r.IsMatch(strYear) = False Then
            e.Cancel = True
            ValidationMsg("Model Year is required in format : YYYY")
        End If
    End Sub
    Private Sub DmsTextBox40_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox40.Validating
        ' Field 59 takes one to six digits, or blank.
        Dim strMileage As String = dms.get_data("ebay", 59) ' Mileage
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strMileage) = False And strMileage.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Mileage must be an integer between 0 and 999999")
        End If
    End Sub
    Private Sub DmsTextBox46_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox46.Validating
        ' Field 60 takes one to six digits, or blank.
        Dim strEngine As String = dms.get_data("ebay", 60) ' Engine
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strEngine) = False And strEngine.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Engine size must be an integer between 0 and 999999")
        End If
    End Sub

    Private Sub DmsTextBox45_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox45.Validating
        ' Power (field 61) takes at most three digits, so "1000" cancels.
        Dim strEngine As String = dms.get_data("ebay", 61) ' Power
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,3}$")
        If r7.IsMatch(strEngine) = False And strEngine.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Power must be an integer between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox32_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox32.Validating
        'Consumer Price
        Dim validBuyItNow As Boolean = False
        ' Consumer price (field 70) uses the above-zero Double rule; "0.01" passes, "0" cancels.
        Dim strBuyItNow As String = dms.get_data("ebay", 70)
        Try
            Dim d As Double = Convert.ToDouble(strBuyItNow)
            If d <= 0.0 And strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        Catch ex As Exception
            If strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        End Try
        If validBuyItNow = True Then
            ValidationMsg("Consumer Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub

    Private Sub DmsTextBox29_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox29.Validating
        Dim strVatPer As String = dms.get_data("ebay", 72) ' VAT% 
        Dim vatFail As Boolean = False
        Dim d2 As Double
        ' VAT for field 72: Decimal parse, empty allowed, anything above 35 rejected.
        Try
            d2 = Convert.ToDouble(Convert.ToDecimal(strVatPer))
        Catch ex As Exception
            vatFail = True
        End Try
        If (vatFail = True Or d2 > 35) And strVatPer.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("VAT Percent must to be a number less than 35")
        End If
    End Sub

    Private Sub DmsTextBox19_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox19.Validating
        'Best offer
        Dim validBestoffer As Boolean = False
        ' Best offer for field 73 is read from slot 2, as in the other best-offer handlers.
        Dim strBestOffer As String = dms.get_data("ebay", 73, 2)
        Try
            Dim d As Double = Convert.ToDouble(strBestOffer)
            If d <= 0.0 And strBestOffer <> "" Then
                validBestoffer = True
            End If
        Catch ex As Exception
            If strBestOffer <> "" Then
                validBestoffer = True
            End If
        End Try
        If validBestoffer = True Then
            ValidationMsg("Best Offer Auto Decline Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub
    Private Sub DmsTextBox50_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox50.Validating
        'Trade
        Dim validTradePrice As Boolean = False
        ' Trade price (field 74) follows the same rule as the consumer price: blank or a number
        ' above zero.
        Dim strTradePrice As String = dms.get_data("ebay", 74)
        Try
            Dim d As Double = Convert.ToDouble(strTradePrice)
            If d <= 0.0 And strTradePrice <> "" Then
                validTradePrice = True
            End If
        Catch ex As Exception
            If strTradePrice <> "" Then
                validTradePrice = True
            End If
        End Try
        If validTradePrice = True Then
            ValidationMsg("Trade Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Gross vehicle weight here (field 76) is digits only, up to seven, so "1500.5" is rejected.
    ''' Field 161 in ValidatePopulatedMotorhome uses a Decimal check capped at 999 instead.
    ''' </summary>
    Private Sub DmsTextBox55_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox55.Validating
        Dim strGross As String = dms.get_data("ebay", 76) 'gross vehicle weight
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,7}$")
        If r7.IsMatch(strGross) = False And strGross.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Gross Vehicle Weight must be an integer between 0 and 9999999")
        End If
    End Sub

    Private Sub DmsTextBox53_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox53.Validating
        ' Field 77 is checked as an integer of up to seven digits, while field 78 below uses a
        ' Decimal range.
        Dim strHeight As String = dms.get_data("ebay", 77) 'loading space height
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,7}$")
        If r7.IsMatch(strHeight) = False And strHeight.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Loading Space Height must be an integer between 0 and 9999999")
        End If
    End Sub

    Private Sub DmsTextBox52_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox52.Validating
        Dim strHeight As String = dms.get_data("ebay", 78) 'loading space height
        Dim heightFail As Boolean = False
        Dim d3 As Double
        ' Field 78 accepts 0 to 999 inclusive with decimals: "999" passes and "999.5" cancels.
        Try
            d3 = Convert.ToDouble(Convert.ToDecimal(strHeight))
        Catch ex As Exception
            heightFail = True
        End Try
        If (heightFail = True Or d3 > 999 Or d3 < 0.0) And strHeight.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Loading Space Height must be between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox54_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox54.Validating
        Dim strHeight As String = dms.get_data("ebay", 79) 'loading space length
        Dim heightFail As Boolean = False
        Dim d3 As Double
        ' Loading space length (field 79) uses the same 0 to 999 Decimal window.
        Try
            d3 = Convert.ToDouble(Convert.ToDecimal(strHeight))
        Catch ex As Exception
            heightFail = True
        End Try
        If (heightFail = True Or d3 > 999 Or d3 < 0.0) And strHeight.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Loading Space Length must be between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox59_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox59.Validating
        Dim strHeight As String = dms.get_data("ebay", 80) 'Loading space width
        Dim heightFail As Boolean = False
        Dim d3 As Double
        ' Loading space width (field 80) uses the same 0 to 999 Decimal window.
        Try
            d3 = Convert.ToDouble(Convert.ToDecimal(strHeight))
        Catch ex As Exception
            heightFail = True
        End Try
        If (heightFail = True Or d3 > 999 Or d3 < 0.0) And strHeight.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Loading Space Width must be between 0 and 999")
        End If
    End Sub

    Private Sub DmsTextBox58_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox58.Validating
        ' Field 83 takes one to six digits; the message refers to tanker capacity.
        Dim strInsuranceGroup As String = dms.get_data("ebay", 83) 'tanker capacity - used to be insurance group
        Dim r9 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r9.IsMatch(strInsuranceGroup) = False And strInsuranceGroup.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Tanker Capacity must be an integer between 0 and 999999")
        End If
    End Sub

    Private Sub DmsTextBox63_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox63.Validating
        Dim strInsuranceGroup As String = dms.get_data("ebay", 84) 'Total height 
        Dim heightFail As Boolean = False
        Dim d3 As Double
        ' Field 84 accepts any Decimal from 0 to 999; "-5" and "1000" cancel.
        Try
            d3 = Convert.ToDouble(Convert.ToDecimal(strInsuranceGroup))
        Catch ex As Exception
            heightFail = True
        End Try
        If (heightFail = True Or d3 > 999 Or d3 < 0.0) And strInsuranceGroup.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Total Height must be between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox61_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox61.Validating
        Dim strInsuranceGroup As String = dms.get_data("ebay", 85) 'Total width 
        Dim heightFail As Boolean = False
        Dim d3 As Double
        ' Field 85 applies the same 0 to 999 Decimal window as field 84.
        Try
            d3 = Convert.ToDouble(Convert.ToDecimal(strInsuranceGroup))
        Catch ex As Exception
            heightFail = True
        End Try
        If (heightFail = True Or d3 > 999 Or d3 < 0.0) And strInsuranceGroup.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Total Width must be between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox23_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox23.Validating
        Dim strVRM As String = dms.get_data("ebay", 87) ' Emmissions Co2
        Dim vrmFail As Boolean = False
        Dim d5 As Double
        ' CO2 on field 87 accepts decimals from 0 to 999, so "120.5" passes here but would fail
        ' the digit-only rule on field 45.
        Try
            d5 = Convert.ToDouble(Convert.ToDecimal(strVRM))
        Catch ex As Exception
            vrmFail = True
        End Try
        If (vrmFail = True Or d5 > 999 Or d5 < 0.0) And strVRM.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Emissions CO2 must be between 0 and 999")
        End If
    End Sub

    Private Sub DmsTextBox20_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox20.Validating
        Dim strConsump As String = dms.get_data("ebay", 89) ' Consumption mpg combined
        Dim conFail As Boolean = False
        Dim d13 As Double
        ' Fields 89, 90 and 91 share the 0 to 999.9 consumption window used for fields 47 to 49.
        Try
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            conFail = True
        End Try
        If (conFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Combined must be between 0 and 999.9")
        End If
    End Sub
    Private Sub DmsTextBox8_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox8.Validating
        Dim strConsump As String = dms.get_data("ebay", 90)
        Dim conFail As Boolean = False
        Dim d13 As Double
        ' Field 90: blank, or a Decimal between 0 and 999.9.
        Try
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            conFail = True
        End Try
        If (conFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Urban must be between 0 and 999.9")
        End If
    End Sub
    Private Sub DmsTextBox9_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox9.Validating
        Dim strConsump As String = dms.get_data("ebay", 91) 'Consumption Mpg Exta Urban
        Dim conFail As Boolean = False
        Dim d13 As Double
        ' Field 91: blank, or a Decimal between 0 and 999.9.
        Try
            d13 = Convert.ToDouble(Convert.ToDecimal(strConsump))
        Catch ex As Exception
            conFail = True
        End Try
        If (conFail = True Or d13 > 999.9 Or d13 < 0.0) And strConsump.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Consumption Mpg Exta Urban must be between 999.9")
        End If
    End Sub

    '***********************************************************************trailer
    Private Sub DmsTextBox101_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox101.Validating
        ' Model year for field 126 is mandatory and must be exactly four digits.
        Dim strYear As String = dms.get_data("ebay", 126) ' Year Text
        Dim r As New System.Text.RegularExpressions.Regex("^\d{4}$")
        If r.IsMatch(strYear) = False Then
            e.Cancel = True
            ValidationMsg("Model Year is required in format : YYYY")
        End If
    End Sub
    Private Sub DmsTextBox68_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox68.Validating
        ' Field 103 takes one to six digits, or blank.
        Dim strMileage As String = dms.get_data("ebay", 103) ' Mileage circus
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strMileage) = False And strMileage.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Mileage must be an integer between 0 and 999999")
        End If
    End Sub
    Private Sub DmsTextBox73_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox73.Validating
        ' Field 104 takes one to six digits, or blank.
        Dim strEngine As String = dms.get_data("ebay", 104) ' Engine circus
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,6}$")
        If r7.IsMatch(strEngine) = False And strEngine.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Engine size must be an integer between 0 and 999999")
        End If
    End Sub
    Private Sub DmsTextBox72_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox72.Validating
        ' Field 105 takes at most three digits, or blank.
        Dim strDisp As String = dms.get_data("ebay", 105) ' Power
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,3}$")
        If r7.IsMatch(strDisp) = False And strDisp.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("Power must be an integer between 0 and 999")
        End If
    End Sub
    Private Sub DmsTextBox70_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox70.Validating
        Dim strLen As String = dms.get_data("ebay", 110) ' Cable Length
        Dim r7 As New System.Text.RegularExpressions.Regex("^\d{1,3}$")
        ' Field 110 takes up to three digits. "0" and "00" are listed explicitly because the regex
        ' alone would accept them. A blank field passes, because the first clause needs a
        ' non-empty value and the other two need a zero.
        If (r7.IsMatch(strLen) = False And strLen.Equals("") = False) Or strLen.Equals("0") Or strLen.Equals("00") Then
            e.Cancel = True
            ValidationMsg("Power must be an integer between 1 and 999")
        End If
    End Sub
    Private Sub DmsTextBox66_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox66.Validating
        'Consumer Price
        Dim validBuyItNow As Boolean = False
        ' Consumer price for field 114: blank, or a number above zero; "-1" and "abc" cancel.
        Dim strBuyItNow As String = dms.get_data("ebay", 114)
        Try
            Dim d As Double = Convert.ToDouble(strBuyItNow)
            If d <= 0.0 And strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        Catch ex As Exception
            If strBuyItNow <> "" Then
                validBuyItNow = True
            End If
        End Try
        If validBuyItNow = True Then
            ValidationMsg("Consumer Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub
    Private Sub DmsTextBox65_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox65.Validating
        Dim strVatPer As String = dms.get_data("ebay", 116) ' VAT% 
        Dim vatFail As Boolean = False
        Dim d2 As Double
        ' VAT for field 116: blank, or a Decimal no greater than 35.
        Try
            d2 = Convert.ToDouble(Convert.ToDecimal(strVatPer))
        Catch ex As Exception
            vatFail = True
        End Try
        If (vatFail = True Or d2 > 35) And strVatPer.Equals("") = False Then
            e.Cancel = True
            ValidationMsg("VAT Percent must to be a number less than 35")
        End If
    End Sub


    Private Sub DmsTextBox56_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DmsTextBox56.Validating
        Dim validBestOffer As Boolean = False
        ' Best offer for field 117, slot 2: blank, or a Double above zero.
        Dim strBestOffer As String = dms.get_data("ebay", 117, 2)
        Try
            Dim d As Double = Convert.ToDouble(strBestOffer)
            If d <= 0.0 And strBestOffer <> "" Then
                validBestOffer = True
            End If
        Catch ex As Exception
            If strBestOffer <> "" Then
                validBestOffer = True
            End If
        End Try
        If validBestOffer = True Then
            ValidationMsg("Best Offer Auto Decline Price must be greater than 0")
            e.Cancel = True
        End If
    End Sub


#End Region

End Class
