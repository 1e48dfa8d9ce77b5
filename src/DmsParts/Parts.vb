' Collects the parts module's entry points so the host can open each parts screen with one call.
' Nearly every public member shows a single modal form inside a Using block, so the form is
' disposed as soon as ShowDialog returns; some also wrap the call in Try/Catch and pass the
' message to WriteDiagnostics. The shared routines talk to the back end through clsDmsData: they
' fill a named record, pass it to CallProg with a program name, and read fields from the reply
' record. Two PrintBarCode overloads build raw label-printer command text and send it once through
' DmsRawPrint; the second takes its field layout from the array GetBarcodePars returns.
Imports DorleVo
Imports DmsObjects

Public Class Parts
    Private _disposed As Boolean = False
    ''' <summary>
    ''' Declared without a type, so it is an Object; showPartsSearch writes the chosen part number
    ''' here for the caller to read after the call returns.
    ''' </summary>
    Public partNo = ""
    ''' <summary>
    ''' Threads that Dispose and EnsureDisposed abort; both set the list to Nothing afterwards, so a
    ''' second call of either skips the loop.
    ''' </summary>
    Dim _threads As New ArrayList

    ''' <summary>
    ''' Public so the host can attach a window; DiagnosticMessage writes to it only when it has been
    ''' set.
    ''' </summary>
    Public _diagWindow As DmsDiagnostics

    Private Sub WriteDiagnostics(ex As String)

    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose()
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) below.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' The _disposed flag makes repeat calls do nothing; threads are aborted only when disposing is
    ''' True, which is the path Dispose() takes. Any exception raised while aborting is caught and
    ''' reported, and _disposed is then left False.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        Try


            If Not Me._disposed Then
                If disposing Then
                    If Not IsNothing(_threads) Then
                        For Each thread As Threading.Thread In _threads
                            thread.Abort()
                        Next
                        _threads = Nothing
                    End If
                End If

                ' Note that this is not thread safe.
                Me._disposed = True
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("Parts_Dispose - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Aborts the threads without reading or setting _disposed, so it can run before or after
    ''' Dispose; once either has cleared _threads it does nothing.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try

            If Not IsNothing(_threads) Then
                For Each thread As Threading.Thread In _threads
                    thread.Abort()
                Next
                _threads = Nothing
            End If

        Catch ex As Exception
            WriteDiagnostics("Parts_EnsureDisposed - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub ShowPartsSales()
        ' The sales, quotation and EPOS entry points share this form and constructor argument and
        ' differ only in the property set before ShowDialog.
        Using F As New FrmPartsSales(False)
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsSalesQuotation(ByVal quoteId As String)
        Using F As New FrmPartsSales(False)
            ' Set before ShowDialog, because ShowDialog blocks until the form closes and the value
            ' would be too late afterwards.
            F.QuoteId = quoteId
            F.ShowDialog()
        End Using
    End Sub
    Public Sub ShoweBayImport()
        Try
            Using F As New frmeBayImport
                F.ShowDialog()
            End Using

        Catch ex As Exception
            Me.WriteDiagnostics("Parts_ShowPartsEpos - Error: " & ex.Message)

        End Try

    End Sub

    Public Sub ShowPartsEpos()
        Using F As New FrmPartsSales(False)
            F.Epos = True
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsRecord()
        Using F As New frmViewPart
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowMasterRecord()
        Using F As New frmViewMaster
            F.ShowDialog()
        End Using
    End Sub

    ' View with part no
    Public Shared Sub ViewPart(PartNo As String)
        ' Shared, so a caller can open a part by number without creating a Parts instance.
        Using F As New frmViewPart(PartNo)
            F.ShowDialog()
        End Using
    End Sub

    Public Sub showPartsSearch()
        Dim oDms As New clsDmsData
        oDms.CreateRecordOnly("Part")
        Using PartSearch As New frmSearchPart
            ' Only an OK result updates partNo; cancelling leaves the previous value, not an empty
            ' string.
            If PartSearch.ShowDialog() = Windows.Forms.DialogResult.OK Then
                partNo = PartSearch.PartNo
            End If
        End Using
    End Sub

    Public Sub ShowPartsSurchargeParams()
        Try
            Using F As New frmPartsSurchargeParams()
                F.ShowDialog()
            End Using

        Catch ex As Exception
            Me.WriteDiagnostics("Parts_ShowPartsSurchargeParams - Error: " & ex.Message)

        End Try
    End Sub

    Public Sub CreateSpecialOrder(jobNo As String)
        Using F As New frmCreateSpecialOrder(jobNo)
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsGoodsIn()
        Using F As New frmPartsGoodsIn
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsGoodsInWorks(Optional OrderID As String = "", Optional JobNumber As String = "")
        ' Both arguments default to an empty string and are always passed on to the two-argument
        ' constructor.
        Using F As New frmPartsGoodsIn(OrderID, JobNumber)
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowRetailGoodsIn()
        Using F As New frmRetailGoodsIn
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsReturnOldUnits()
        Using F As New frmPartsReturnOldUnits
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsStockCheck()

        Using F As New frmPartsStockCheck
            F.ShowDialog()
        End Using

    End Sub

    Public Sub ShowPartsRetailStockCheck()

        Using F As New frmPartsStockCheck()
            F.ShowDialog()
        End Using

    End Sub

    Public Sub ShowPartsStockOrder()
        Using F As New frmStockOrderMain
            F.ShowDialog()
        End Using
    End Sub

    Public Sub ShowPartsManagersToolkit()
        Using F As New frmPartsManagersToolkit
            F.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Sends the user's branch number in field 1 of the tmp record to the check program. Field 2 of
    ''' the reply equal to "1" means the sheet is due; any other value returns without printing. The
    ''' same tmp record is then reused to request the stock-take page, whose text is converted to a
    ''' form and printed on the landscape report printer.
    ''' </summary>
    Friend Shared Sub CheckDailyStockCheck()
        Dim oDms As New clsDmsData
        Dim oUser As New User(False)

        'Check if today's already done
        oDms.CreateRecordOnly("tmp")
        oDms.data("tmp", 1, 0, 0) = oUser.BranchNo
        oDms.CreateRecordOnly("Result")
        oDms.record("Result") = oDms.CallProg("WIN.PARTS.CHECK.DAILY.STOCK.CHECK", (oDms.record("tmp")))
        If oDms.data("Result", 2, 0, 0) = "1" Then			' Needs checking
            oDms.PleaseWait("Printing Daily Stock Check Sheet")
            Dim oForm As New EvlaTo.DmsForm
            oForm.SelectLandscapeReportPrinter()
            ' Field 1 is rewritten with the same branch, and field 2 is added so the second
            ' program receives "0" as its start-row value.
            oDms.data("tmp", 1, 0, 0) = oUser.BranchNo
            oDms.data("tmp", 2, 0, 0) = "0"		 ' no start row details
            oDms.CreateRecordOnly("Report")
            oDms.record("Report") = oDms.CallProg("WIN.PARTS.STOCK.TAKE.LIST.PAGE", (oDms.record("tmp")))
            oForm.PrintForm(oForm.ConvertTxtToInvoiceForm(oDms.record("Report").StringVal, oUser.BranchNo))
            oDms.PleaseWaitClear()
        End If
        oUser = Nothing
    End Sub

    Public Sub ShowPartsKitsMaintenance()
        Try
            Using F As New frmPartsKitsMaintenance()
                F.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("Parts_ShowPartsKitsMaintenance - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub ShowAwnings()
        Try
            Using F As New frmAwningsStockList()
                F.ShowDialog()
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("Parts_ShowAwnings - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DiagnosticMessage(ByVal Text As String)

        'Display message in diagnostic window if available
        Try
            If Not IsNothing(_diagWindow) Then
                _diagWindow.ShowMsg(Text)
            End If

        Catch ex As Exception
            WriteDiagnostics("Parts_DiagnosticMessage - Error: " & ex.Message)

        End Try

    End Sub

    Public Sub ShowPartsPriceUpdate()
        Try
            Using F As New frmPartsPriceUpdate()
                F.ShowDialog()
            End Using

        Catch ex As Exception
            Me.WriteDiagnostics("Parts_ShowPartsPriceUpdate - Error: " & ex.Message)

        End Try
    End Sub

    ' call PrintBarCode(PartNo, BarCode, Bin, Price, Qty, Description)
    Public Shared Sub PrintBarCode(PartNo As String, BarCode As String, Bin As String, Price As String, Qty As Integer, Description As String)
        ' Reads the printer model from the registry and builds one command string in that model's
        ' language. Each Case places the barcode and part number at fixed positions, along with a
        ' choice of price, bin or description. A model string that matches no Case prints nothing,
        ' even though the barcode printer has already been selected.
        Dim _lbllen As String = "0350"
        Dim _lblwid As String = "0450"
        Dim d1 As String = "|"
        Dim nl As String = vbCrLf
        Dim x As String = ""
        ' BarCodeModel defaults to SRP770 when the value is absent or the Software\Dms\Setup
        ' key is missing.
        Dim printer As String = "SRP770"
        Using setupKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Dms\Setup")
            If setupKey IsNot Nothing Then printer = setupKey.GetValue("BarCodeModel", "SRP770")
        End Using
        Dim oPrint As New EvlaTo.DmsRawPrint
        oPrint.SelectBarCodePrinter()


        Select Case printer
            Case "SRP700"
                ' This format defines the layout in one brace block and fills it in a second, with
                ' each line ending in "|" and CRLF; Format pads the quantity, so a Qty of 5
                ' becomes "0005".
                x &= "{F01," & _lbllen & "," & _lblwid & ";FORMAT01" & d1 & nl
                x &= "B04,I,000,160,050,8,4,0,100,0" & d1 & nl
                x &= "T01,I,000,0105,050,0101,1,0,0,B,I,1" & d1 & nl	' Godex EZ
                x &= "T02,I,000,035,170,0101,1,0,0,B,I,1" & d1 & nl
                x &= "T03,I,000,080,050,0101,2,0,0,B,I,1" & d1 & nl
                x &= "}" & nl
                x &= "{B01," & Format(Qty, "0000") & ",0,1,1,0,C;BATCH_01" & d1 & nl
                x &= "B04;" & BarCode & d1 & nl
                x &= "T01;" & PartNo & d1 & nl
                x &= "T02;" & Price & d1 & nl
                x &= "T03;" & Bin & d1 & nl
                x &= "}" & nl
                oPrint.SendStringToPrinter(x)

            Case "SRP770"
                ' These two formats end each command with CR alone and insert the values verbatim
                ' between single quotes; the print line for Qty 3 reads "P3,1".
                x = "CB" & vbCr
                x &= "CS3,0" & vbCr
                x &= "SOT" & vbCr
                x &= "SL360,15,G" & vbCr
                x &= "SW280" & vbCr
                x &= "B100,70,9,2,3,80,0,0,1,'" & BarCode & "'" & vbCr
                x &= "T0,40,2,1,1,0,0,N,N,'" & PartNo & "'" & vbCr
                x &= "T0,0,1,1,1,0,0,N,N,'" & Bin & "'" & vbCr
                x &= "T140,0,4,1,1,0,0,N,B,'#" & Price & "'" & vbCr
                x &= "P" & Qty & ",1" & vbCr
                oPrint.SendStringToPrinter(x)

            ' Differs from the previous case in label length and width, and prints Description
            ' where that case printed Bin.
            Case "SRP770/2"
                x = "CB" & vbCr
                x &= "CS3,0" & vbCr
                x &= "SOT" & vbCr							'Sensor On Top
                x &= "SL304,5,G" & vbCr						'SL(length) (depth) G-Transparant M-Black T-Notch
                x &= "SW400" & vbCr							'SW(width)
                x &= "B130,30,9,2,3,80,0,0,1,'" & BarCode & "'" & vbCr
                x &= "T30,120,2,1,1,0,0,N,N,'" & PartNo & "'" & vbCr
                x &= "T30,160,1,1,1,0,0,N,N,'" & Description & "'" & vbCr
                x &= "T170,215,4,1,1,0,0,N,B,'#" & Price & "'" & vbCr
                x &= "P" & Qty & ",1" & vbCr
                oPrint.SendStringToPrinter(x)

            Case "TLP2844"
                ' Commands end with LF; the doubled quotes in the VB literals emit one double
                ' quote each, so every value is sent as a quoted field.
                x = "Q208,019" & vbLf
                x &= "q831" & vbLf
                x &= "rN" & vbLf
                x &= "S4" & vbLf
                x &= "D7" & vbLf
                x &= "ZT" & vbLf
                x &= "JB" & vbLf
                x &= "OD" & vbLf
                x &= "R263,0" & vbLf
                x &= "N" & vbLf
                x &= "A188,172,0,3,1,1,N,""œ" & Price & """" & vbLf
                x &= "A18,7,0,2,1,1,N,""" & Description & """" & vbLf
                x &= "B18,67,0,1,2,6,44,N,""" & BarCode & """" & vbLf
                x &= "A18,113,0,2,1,1,N,""" & PartNo & """" & vbLf
                x &= "P" & Qty & vbLf
                oPrint.SendStringToPrinter(x)

            Case "ZDesigner LP 2844"
                ' Prints only the barcode, description and price, the price preceded by Chr(156)
                ' and a space; the bare "P" line carries no count, so Qty and PartNo are not used
                ' here.
                x = "N" & vbLf
                x &= "B10,5,0,1A,2,10,62,B,""" & BarCode & """" & vbLf
                x &= "A5,110,0,2,1,1,N,""" & Description & """" & vbLf
                x &= "A10,150,0,4,1,1,N,""" & Chr(156) & " " & Price & """" & vbLf
                x &= "P" & vbLf 'Print
                oPrint.SendStringToPrinter(x)

        End Select

    End Sub

    ''' <summary>
    ''' Sends the branch code in field 1 and splits the reply on clsDmsData.AM; the second
    ''' PrintBarCode overload reads elements 0 to 6 as the barcode, part-number, description, price,
    ''' bin and quantity layouts, followed by the currency code.
    ''' </summary>
    Public Shared Function GetBarcodePars(BranchCode As String) As String()
        Dim PROGRAM As String = "WIN.BARCODE.PARAMS"
        Dim oDms As New clsDmsData
        oDms.CreateRecordOnly("tmp")
        oDms.CreateRecordOnly("pars")
        oDms.data("tmp", 1, 0, 0) = BranchCode
        oDms.record("pars") = oDms.CallProg(PROGRAM, oDms.record("tmp"))
        ' An empty reply still splits into a one-element array holding "", so the print routine's
        ' read of Params(1) fails and is reported as invalid params.
        Return oDms.record("pars").StringVal.Split(clsDmsData.AM)
    End Function

    ' call PrintBarCode(PartNo, BarCode, Bin, Price, Qty, Description)
    Public Shared Sub PrintBarCode(PartNo As String, BarCode As String, Bin As String, Price As String, Qty As Integer, Description As String, Params As String(), Optional Diag As DmsDiagnostics = Nothing)
        ' Builds EPL from the layout strings in Params: the barcode, part number, description and
        ' price lines are always sent. The qty and bin lines are added only when Params(5) and
        ' Params(4) are non-empty, and the final P line uses Qty as the count. Every step is
        ' echoed to Diag when one is passed.
        Dim EPL As String
        Dim oPrint As New EvlaTo.DmsRawPrint
        ' Stays as the prefix unless Params(6) parses to a positive integer.
        Dim ts As String = Chr(156)    ' "£" - currency symbol
        Dim cdx As Integer = 0			 ' ?decimal char code for currency symbolat start of price
        Dim BarCodeArgs() As String
        Dim PartNoArgs() As String
        Dim DescArgs() As String
        Dim PriceArgs() As String
        Dim BinLocArgs() As String
        Dim QtyArgs() As String

        If Not IsNothing(Diag) Then
            Diag.ShowMsg(">>> Start Parts.PrintBarCode()...")
            Diag.ShowMsg("PartNo=" & PartNo & "; BarCode=" & BarCode & "; Price=" & Price & "; Desc=" & Description & "; Qty=" & Qty)
        End If

        'Make sure we have something to work with
        If Params IsNot Nothing Then

            'Send to printer that's setup in registry
            If Not IsNothing(Diag) Then Diag.ShowMsg("Selecting Printer...")
            oPrint.SelectBarCodePrinter()

            'Split passed params into it's args
            Try

                ' Each layout is split on Chr(253) and later rejoined with commas, so a layout
                ' "B10" & Chr(253) & "5" & Chr(253) & "0" becomes the line B10,5,0,"<barcode>".
                ' Split never returns Nothing, so these IsNothing checks only depend on Diag.
                BarCodeArgs = Params(0).Split(Chr(253))
                If Not IsNothing(BarCodeArgs) AndAlso Not IsNothing(Diag) Then Diag.ShowMsg("BarCode Args=" & Params(0) & ";")

                PartNoArgs = Params(1).Split(Chr(253))
                If Not IsNothing(PartNoArgs) AndAlso Not IsNothing(Diag) Then Diag.ShowMsg("PartNo Args=" & Params(1) & ";")

                DescArgs = Params(2).Split(Chr(253))
                If Not IsNothing(DescArgs) AndAlso Not IsNothing(Diag) Then Diag.ShowMsg("Description Args=" & Params(2) & ";")

                PriceArgs = Params(3).Split(Chr(253))
                If Not IsNothing(PriceArgs) AndAlso Not IsNothing(Diag) Then Diag.ShowMsg("Price Args=" & Params(3) & ";")

                BinLocArgs = Params(4).Split(Chr(253))
                If Not IsNothing(BinLocArgs) AndAlso Not IsNothing(Diag) Then Diag.ShowMsg("BinLoc Args=" & Params(4) & ";")

                QtyArgs = Params(5).Split(Chr(253))
                If Not IsNothing(QtyArgs) AndAlso Not IsNothing(Diag) Then Diag.ShowMsg("Qty Args=" & Params(5) & ";")

                'Extract the currency characer that's to be inserted in front of the price
                If Params(6).Length <> 0 Then
                    Try
                        ' A value that does not parse is ignored and leaves cdx at 0, which keeps
                        ' the default symbol.
                        cdx = Int32.Parse(Params(6))
                    Catch
                    End Try
                End If
                ' Zero or negative values keep Chr(156).
                If cdx > 0 Then ts = Chr(cdx)
                If Not IsNothing(Diag) Then Diag.ShowMsg("Currency Symbol=" & ts & ";")

                '**Build EPL string using args*
                EPL = "N" & vbLf

                ' Add barcode
                EPL &= String.Join(",", BarCodeArgs) & ",""" & BarCode & """" & vbLf

                ' Add part no
                EPL &= String.Join(",", PartNoArgs) & ",""" & PartNo & """" & vbLf

                ' Add desc
                EPL &= String.Join(",", DescArgs) & ",""" & Description & """" & vbLf

                ' Add price inc leading currency char
                EPL &= String.Join(",", PriceArgs) & ",""" & ts + Price & """" & vbLf

                ' Add qty if required
                If Params(5).Length > 0 Then EPL &= String.Join(",", QtyArgs) & ",""Qty:  " & Qty & """" & vbLf

                ' Add bin if required
                If Params(4).Length > 0 Then EPL &= String.Join(",", BinLocArgs) & ",""Bin:  " & Bin & """" & vbLf

                ' Print command
                EPL &= "P" & Qty & vbLf

                If Not IsNothing(Diag) Then Diag.ShowMsg("EPL Data String=" & EPL)

                'Send to printer
                oPrint.SendStringToPrinter(EPL)

            Catch ex As Exception
                If Not IsNothing(Diag) Then Diag.ShowMsg("Error in Parts.PrintBarCode(): " & ex.Message)
                ' Any failure, including a Params array with fewer than seven elements, is
                ' rethrown as a new Exception whose message starts "Invalid barcode params:"; the
                ' original exception is not attached.
                Throw New Exception("Invalid barcode params: " & ex.Message)
            End Try

        Else
            ' Nothing Params prints nothing and raises nothing; the caller learns of it only
            ' through Diag.
            If Not IsNothing(Diag) Then Diag.ShowMsg("Unable to retrieve EPL commands from FL80, BARCODE.PARAMS")
        End If

        If Not IsNothing(Diag) Then Diag.ShowMsg("<<< End Parts.PrintBarCode()...")

    End Sub

End Class
