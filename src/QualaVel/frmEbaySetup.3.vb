' Checks and tidies the advert fields of the eBay setup form. CheckManditoryFieldsOk collects the
' labels of empty required fields, common ones from the "data" group and type-specific ones from
' the "ebay" group, and shows them in one validation message. ValidatePopulated picks a routine
' for the type held in _Type. Each routine blanks any "ebay" value that breaks its format or range
' rule, rather than reporting it. A blanked year, mileage or price is empty, so if the mandatory
' check runs after ValidatePopulated it reports that value as missing.
Imports DmsObjects
Imports DmsObjects.clsJsonParseObj
Imports JalriTo
Imports System.Text

Partial Public Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The advert types of _Type, numbered as RefreshType sets them from the type chosen.
    ''' </summary>
    Private Enum VehicleType
        Car = 1
        Commercial = 2
        Motorcycle = 3
        Motorhome = 4
    End Enum

    ''' <summary>
    ''' Returns True when every required field for TypeNumber is non-empty. Otherwise it shows one
    ''' message listing the missing labels, one per line, and returns False. With no As clause the
    ''' result is a Boolean held as Object. A TypeNumber outside 1 to 4 matches no case, so only the
    ''' common fields and Title are checked.
    ''' </summary>
    Private Function CheckManditoryFieldsOk(TypeNumber As Integer)

        Try
            Dim FieldArrayNames As New List(Of String)
            If dms.data("data", 1) = "" Then FieldArrayNames.Add("Vehicle Type")   'data 1 - Vehicle Type
            If dms.data("data", 2) = "" Then FieldArrayNames.Add("Make")     ' data 2   Make
            ' Motorhomes skip the Model check and instead require Model Name at ebay index 131
            ' further down.
            If TypeNumber <> VehicleType.Motorhome Then
                If dms.data("data", 3) = "" Then FieldArrayNames.Add("Model")    ' data 3   Model
            End If
            If dms.data("ebay", 2) = "" Then FieldArrayNames.Add("Title")

            ' Each case reads its own type's indexes, so the same label sits at different places:
            ' Model Year is ebay 25, 57, 126 or 136 for types 1 to 4. Cars have no Consumer Price
            ' requirement here, while the other three types do.
            Select Case TypeNumber
                Case VehicleType.Car
                    If dms.data("ebay", 21) = "" Then FieldArrayNames.Add("Type")
                    If dms.data("ebay", 25) = "" Then FieldArrayNames.Add("Model Year")
                    If dms.data("ebay", 27) = "" Then FieldArrayNames.Add("Mileage")

                Case VehicleType.Commercial
                    If dms.data("ebay", 50) = "" Then FieldArrayNames.Add("Sub Catagory")
                    If dms.data("ebay", 57) = "" Then FieldArrayNames.Add("Model Year")
                    If dms.data("ebay", 59) = "" Then FieldArrayNames.Add("Mileage")
                    If dms.data("ebay", 70) = "" Then FieldArrayNames.Add("Consumer Price")

                Case VehicleType.Motorcycle
                    If dms.data("ebay", 99) = "" Then FieldArrayNames.Add("Type")
                    If dms.data("ebay", 126) = "" Then FieldArrayNames.Add("Model Year")
                    If dms.data("ebay", 103) = "" Then FieldArrayNames.Add("Mileage")
                    If dms.data("ebay", 114) = "" Then FieldArrayNames.Add("Consumer Price")

                Case VehicleType.Motorhome 'motor home
                    If dms.data("ebay", 131) = "" Then FieldArrayNames.Add("Model Name")
                    If dms.data("ebay", 134) = "" Then FieldArrayNames.Add("Sub Type")
                    If dms.data("ebay", 136) = "" Then FieldArrayNames.Add("Model Year")
                    If dms.data("ebay", 138) = "" Then FieldArrayNames.Add("Mileage")
                    If dms.data("ebay", 147) = "" Then FieldArrayNames.Add("Consumer Price")

            End Select

            ' The join is built before the count test. For missing "Make" and "Title" it gives two
            ' lines under the heading, and for an empty list it gives an empty string that is
            ' never shown.
            Dim ErrorText As String = String.Join(Environment.NewLine, FieldArrayNames)

            If FieldArrayNames.Count > 0 Then
                ValidationMsg("These fields are mandatory :" & Environment.NewLine & ErrorText)
                Return False
            End If

            Return True
        Catch ex As Exception
            ' If any read or the message call throws, the result is True only when TypeNumber is
            ' 0, and False for every real vehicle type.
            Return TypeNumber = 0
        End Try
    End Function

    ''' <summary>
    ''' Runs only the routine matching _Type. Any other value, including 0, leaves every field
    ''' untouched.
    ''' </summary>
    Private Sub ValidatePopulated()
        Select Case _Type
            Case VehicleType.Car
                ValidatePopulatedCar()

            Case VehicleType.Commercial
                ValidatePopulatedCommercial()

            Case VehicleType.Motorcycle
                ValidatePopulatedMotorcycle()

            Case VehicleType.Motorhome
                ValidatePopulatedMotorhome()

        End Select
    End Sub


    ''' <summary>
    ''' Each block reads one car field and writes "" back when the value breaks its rule. Only the
    ''' year block also blanks an empty value, and every other block keeps empty as it is. Nothing
    ''' is reported, so the user learns of a rejected value only through a later mandatory check or
    ''' the blank field.
    ''' </summary>
    Private Sub ValidatePopulatedCar()
        Dim dataString As String = ""

        dataString = dms.data("ebay", 25)
        Dim regex1 As New Text.RegularExpressions.Regex("^\d{4}$")
        ' The year must be exactly four digits, and there is no empty guard: "2019" is kept, while
        ' "19" or "2019a" becomes "". An empty year stays empty.
        If regex1.IsMatch(dataString) = False Then
            dms.data("ebay", 25) = ""
        End If


        dataString = dms.data("ebay", 27)
        ' One to six digits, so "123456" is kept while "1234567", "12,000" and "-5" are cleared.
        ' The empty-string test keeps a blank mileage blank.
        Dim regex2 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex2.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 27) = ""
        End If

        dataString = dms.data("ebay", 28)
        Dim regex3 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex3.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 28) = ""
        End If

        dataString = dms.data("ebay", 29)
        Dim regex4 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex4.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 29) = ""
        End If

        ' Positive-number rule: check1 is set when the value parses to 0 or less, or when it fails
        ' to parse at all. "0" and "-3" are cleared, and "abc" throws and is cleared. "" also
        ' throws FormatException, but the guard in the Catch keeps it.
        Dim check1 As Boolean = False

        dataString = dms.data("ebay", 39)

        Try

            Dim num1 As Double = Convert.ToDouble(dataString)
            If num1 <= 0 And dataString <> "" Then
                check1 = True
            End If

        Catch
            If dataString <> "" Then
                check1 = True
            End If
        End Try

        If check1 = True Then
            dms.data("ebay", 39) = ""
        End If

        Dim check2 As Boolean = False

        ' Read and written with the extra argument 2. It follows the same positive-number rule as
        ' index 39.
        dataString = dms.data("ebay", 42, 2)

        Try

            Dim num2 As Double = Convert.ToDouble(dataString)
            If num2 <= 0 And dataString <> "" Then
                check2 = True
            End If

        Catch
            If dataString <> "" Then
                check2 = True
            End If
        End Try

        If check2 = True Then
            dms.data("ebay", 42, 2) = ""
        End If


        dataString = dms.data("ebay", 41)
        Dim check0 As Boolean = False
        Dim fs0 As Double
        Try
            ' Parsing goes through Decimal first, so text Decimal cannot read counts as a failure
            ' even if Double could read it. fs0 stays 0 after a failure, but check0 alone then
            ' decides.
            fs0 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check0 = True
        End Try
        ' Upper bound only: "35" is kept, "35.5" is cleared, and "-2" is kept because there is no
        ' lower limit.
        If (check0 = True Or fs0 > 35) And dataString.Equals("") = False Then
            dms.data("ebay", 41) = ""
        End If


        dataString = dms.data("ebay", 45)
        ' At most three digits, so "999" is the largest value kept.
        Dim regex6 As New Text.RegularExpressions.Regex("^\d{1,3}$")
        If regex6.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 45) = ""
        End If


        dataString = dms.data("ebay", 47)
        Dim check3 As Boolean = False
        Dim fs3 As Double
        Try
            fs3 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check3 = True
        End Try
        ' Inclusive range 0 to 999.9: "999.9" and "0" are kept, while "1000" and "-0.1" are
        ' cleared. Indexes 48 and 49 below use the same rule.
        If (check3 = True Or fs3 > 999.9 Or fs3 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 47) = ""
        End If

        dataString = dms.data("ebay", 48)
        Dim check4 As Boolean = False
        Dim fs4 As Double
        Try
            fs4 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check4 = True
        End Try
        If (check4 = True Or fs4 > 999.9 Or fs4 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 48) = ""
        End If

        dataString = dms.data("ebay", 49)
        Dim check5 As Boolean = False
        Dim fs5 As Double
        Try
            fs5 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check5 = True
        End Try
        If (check5 = True Or fs5 > 999.9 Or fs5 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 49) = ""
        End If


    End Sub

    ''' <summary>
    ''' Commercial fields get the same kinds of rules as cars: a four-digit year, digit-only counts,
    ''' positive amounts and capped decimals. The indexes and some bounds differ.
    ''' </summary>
    Private Sub ValidatePopulatedCommercial()
        Dim dataString As String = ""

        ' As with cars, a year that is not exactly four digits is blanked, and an empty year stays
        ' empty.
        dataString = dms.data("ebay", 57)
        Dim regex11 As New Text.RegularExpressions.Regex("^\d{4}$")
        If regex11.IsMatch(dataString) = False Then
            dms.data("ebay", 57) = ""
        End If

        dataString = dms.data("ebay", 59)
        Dim regex12 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex12.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 59) = ""
        End If

        dataString = dms.data("ebay", 60)
        Dim regex13 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex13.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 60) = ""
        End If

        dataString = dms.data("ebay", 61)
        ' One to three digits, matching the car rule at index 45.
        Dim regex14 As New Text.RegularExpressions.Regex("^\d{1,3}$")
        If regex14.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 61) = ""
        End If

        Dim check1 As Boolean = False

        dataString = dms.data("ebay", 70)
        Try

            Dim num1 As Double = Convert.ToDouble(dataString)
            If num1 <= 0 And dataString <> "" Then
                check1 = True
            End If

        Catch
            If dataString <> "" Then
                check1 = True
            End If
        End Try

        If check1 = True Then
            dms.data("ebay", 70) = ""
        End If


        dataString = dms.data("ebay", 72)
        Dim check0 As Boolean = False
        Dim fs0 As Double
        Try
            fs0 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check0 = True
        End Try
        ' Same 35 cap as car index 41, with no lower limit.
        If (check0 = True Or fs0 > 35) And dataString.Equals("") = False Then
            dms.data("ebay", 72) = ""
        End If

        Dim check2 As Boolean = False

        ' Uses the extra argument 2, like car index 42, and keeps only values above 0.
        dataString = dms.data("ebay", 73, 2)

        Try

            Dim num2 As Double = Convert.ToDouble(dataString)
            If num2 <= 0 And dataString <> "" Then
                check2 = True
            End If

        Catch
            If dataString <> "" Then
                check2 = True
            End If
        End Try

        If check2 = True Then
            dms.data("ebay", 73, 2) = ""
        End If


        Dim check3 As Boolean = False

        ' Same positive-number rule again: parse failure or a value of 0 or less clears a
        ' non-empty entry.
        dataString = dms.data("ebay", 74)

        Try

            Dim num3 As Double = Convert.ToDouble(dataString)
            If num3 <= 0 And dataString <> "" Then
                check3 = True
            End If

        Catch
            If dataString <> "" Then
                check3 = True
            End If
        End Try

        If check3 = True Then
            dms.data("ebay", 74) = ""
        End If


        dataString = dms.data("ebay", 76)
        ' Up to seven digits here and at index 77, so 9999999 is the largest kept.
        Dim regex17 As New Text.RegularExpressions.Regex("^\d{1,7}$")
        If regex17.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 76) = ""
        End If


        dataString = dms.data("ebay", 77)
        Dim regex18 As New Text.RegularExpressions.Regex("^\d{1,7}$")
        If regex18.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 77) = ""
        End If


        dataString = dms.data("ebay", 78)
        Dim check4 As Boolean = False
        Dim fs6 As Double
        Try
            fs6 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check4 = True
        End Try
        ' Indexes 78, 79, 80, 84, 85 and 87 are capped at 999 with no lower bound: "999.5" is
        ' cleared, but "-10" is kept. This differs from the 0 to 999.9 range used at 89 to 91.
        If (check4 = True Or fs6 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 78) = ""
        End If


        dataString = dms.data("ebay", 79)
        Dim check5 As Boolean = False
        Dim fs7 As Double
        Try
            fs7 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check5 = True
        End Try
        If (check5 = True Or fs7 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 79) = ""
        End If


        dataString = dms.data("ebay", 80)
        Dim check6 As Boolean = False
        Dim fs1 As Double
        Try
            fs1 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check6 = True
        End Try
        If (check6 = True Or fs1 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 80) = ""
        End If


        dataString = dms.data("ebay", 83)
        ' Six digits at most, the same rule as the mileage fields.
        Dim regexa As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regexa.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 83) = ""
        End If

        dataString = dms.data("ebay", 84)
        Dim check7 As Boolean = False
        Dim fs2 As Double
        Try
            fs2 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check7 = True
        End Try
        If (check7 = True Or fs2 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 84) = ""
        End If

        dataString = dms.data("ebay", 85)
        Dim check8 As Boolean = False
        Dim fs3 As Double
        Try
            fs3 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check8 = True
        End Try
        If (check8 = True Or fs3 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 85) = ""
        End If


        dataString = dms.data("ebay", 87)
        Dim check9 As Boolean = False
        Dim fs4 As Double
        Try
            fs4 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check9 = True
        End Try
        If (check9 = True Or fs4 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 87) = ""
        End If


        dataString = dms.data("ebay", 89)
        Dim check10 As Boolean = False
        Dim fs5 As Double
        Try
            fs5 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check10 = True
        End Try

        ' Indexes 89, 90 and 91 use the closed range 0 to 999.9, the same as car indexes 47 to 49.
        If (check10 = True Or fs5 > 999.9 Or fs5 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 89) = ""
        End If

        dataString = dms.data("ebay", 90)
        Dim check11 As Boolean = False
        Dim fs6b As Double
        Try
            fs6b = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check11 = True
        End Try
        If (check11 = True Or fs6b > 999.9 Or fs6b < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 90) = ""
        End If

        dataString = dms.data("ebay", 91)
        Dim check12 As Boolean = False
        Dim fs7b As Double
        Try
            fs7b = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check12 = True
        End Try
        If (check12 = True Or fs7b > 999.9 Or fs7b < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 91) = ""
        End If


    End Sub

    ''' <summary>
    ''' Motorcycle fields follow the car pattern with their own indexes. Index 110 adds an extra
    ''' rule that rejects zero.
    ''' </summary>
    Private Sub ValidatePopulatedMotorcycle()
        Dim dataString As String = ""

        dataString = dms.data("ebay", 126)
        Dim regex21 As New Text.RegularExpressions.Regex("^\d{4}$")
        ' Exactly four digits again, with no empty guard, matching the other types' year checks.
        If regex21.IsMatch(dataString) = False Then
            dms.data("ebay", 126) = ""
        End If

        dataString = dms.data("ebay", 103)
        Dim regex22 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex22.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 103) = ""
        End If

        dataString = dms.data("ebay", 104)
        Dim regex23 As New Text.RegularExpressions.Regex("^\d{1,6}$")
        If regex23.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 104) = ""
        End If

        dataString = dms.data("ebay", 105)
        ' Three digits at most.
        Dim regex24 As New Text.RegularExpressions.Regex("^\d{1,3}$")
        If regex24.IsMatch(dataString) = False And dataString.Equals("") = False Then
            dms.data("ebay", 105) = ""
        End If

        dataString = dms.data("ebay", 110)
        Dim regex25 As New Text.RegularExpressions.Regex("^\d{1,3}$")
        ' And binds tighter than Or, so the condition reads (fails pattern And non-empty) Or "0"
        ' Or "00". "0" and "00" are cleared even though they match the pattern, while "000"
        ' matches and is not listed, so it is kept.
        If regex25.IsMatch(dataString) = False And dataString.Equals("") = False Or dataString.Equals("0") Or dataString.Equals("00") Then
            dms.data("ebay", 110) = ""
        End If

        Dim check1 As Boolean = False

        ' This index is listed as the motorcycle Consumer Price in the mandatory check. A
        ' non-positive or unparsable price is blanked, so it then counts as missing there.
        dataString = dms.data("ebay", 114)

        Try

            Dim num1 As Double = Convert.ToDouble(dataString)
            If num1 <= 0 And dataString <> "" Then
                check1 = True
            End If

        Catch
            If dataString <> "" Then
                check1 = True
            End If
        End Try

        If check1 = True Then
            dms.data("ebay", 114) = ""
        End If

        dataString = dms.data("ebay", 116)
        Dim check0 As Boolean = False
        Dim fs0 As Double
        Try
            fs0 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check0 = True
        End Try
        ' Same 35 cap without a lower limit as the car and commercial equivalents.
        If (check0 = True Or fs0 > 35) And dataString.Equals("") = False Then
            dms.data("ebay", 116) = ""
        End If


        Dim check2 As Boolean = False

        ' Uses the extra argument 2 and follows the positive-number rule, as car 42 and commercial
        ' 73 do.
        dataString = dms.data("ebay", 117, 2)

        Try

            Dim num2 As Double = Convert.ToDouble(dataString)
            If num2 <= 0 And dataString <> "" Then
                check2 = True
            End If

        Catch
            If dataString <> "" Then
                check2 = True
            End If
        End Try

        If check2 = True Then
            dms.data("ebay", 117, 2) = ""
        End If

        dataString = dms.data("ebay", 121)
        Dim check3 As Boolean = False
        Dim fs3 As Double
        Try
            fs3 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check3 = True
        End Try
        ' Capped at 999 only, so negative values survive.
        If (check3 = True Or fs3 > 999) And dataString.Equals("") = False Then
            dms.data("ebay", 121) = ""
        End If

        dataString = dms.data("ebay", 123)
        Dim check4 As Boolean = False
        Dim fs4 As Double
        Try
            fs4 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check4 = True
        End Try
        ' Indexes 123, 124 and 125 share the closed range 0 to 999.9. For example, "120.5" is kept
        ' and "1000" is cleared.
        If (check4 = True Or fs4 > 999.9 Or fs4 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 123) = ""
        End If

        dataString = dms.data("ebay", 124)
        Dim check5 As Boolean = False
        Dim fs5 As Double
        Try
            fs5 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check5 = True
        End Try
        If (check5 = True Or fs5 > 999.9 Or fs5 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 124) = ""
        End If


        dataString = dms.data("ebay", 125)
        Dim check6 As Boolean = False
        Dim fs6 As Double
        Try
            fs6 = Convert.ToDouble(Convert.ToDecimal(dataString))
        Catch
            check6 = True
        End Try
        If (check6 = True Or fs6 > 999.9 Or fs6 < 0) And dataString.Equals("") = False Then
            dms.data("ebay", 125) = ""
        End If


    End Sub
End Class
