' Hosts a quote page in an embedded browser and captures the form data that page posts back to a
' local HTTP listener. Construction loads branch settings (the listener prefix and an HTML file
' path) and copies the passed enquiry into the "Enquiry" record. Load fetches HTML for that
' enquiry, writes it to the file, points the browser at it and starts the listener. Posted bodies
' arrive on a background thread, are kept in quoteResponseFormat and are applied on the UI thread,
' filling value positions of field 118. The combo box chooses which quote position the bound text
' boxes show.
Imports System
Imports DorleVo
Imports PrideRel
Imports System.Net
Imports System.Threading

Public Class frmCodeweaver

    ''' <summary>
    ''' directory is a full file path, not a folder: startBrowser writes the HTML to it.
    ''' quoteResponseFormat is written on the listener thread and read on the UI thread.
    ''' </summary>
    Dim directory, quoteResponseFormat, branch As String
    Public listener As HttpListener
    Dim address As String
    Private _enquiryNo As String
    Public enquiry As DynamicArray

    ''' <summary>
    ''' Stays False until the first posted quote is applied; populateFromRequest turns it into the
    ''' 0/1 flag in 118,21.
    ''' </summary>
    Dim hasRunOnce As Boolean = False
    Public Sub New(enquiry As DynamicArray, branch As String, _enquiryNo As String)
        setUp()
        InitializeComponent()
        dms.CreateRecordOnly("Enquiry")
        dms.set_record("Enquiry", enquiry)

        Me.branch = branch
        Me._enquiryNo = _enquiryNo

    End Sub

    Private Sub setUp()
        Me._enquiryNo = _enquiryNo
        dms.CreateRecordOnly("param")
        dms.set_data("param", 1, 0, 0, dmsuser.BranchNo)
        dms.CreateRecordOnly("settings")
        dms.set_record("settings", dms.CallProg("WIN.CODEWEAVER.SETTINGS.GET", dms.get_record("param")))

        ' Settings field 4 is the HttpListener prefix, which HttpListener requires to end with a
        ' slash.
        address = dms.get_data("settings", 4, 0, 0)

        directory = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), dms.get_data("settings", 5, 0, 0), dms.get_data("settings", 6, 0, 0), dms.get_data("settings", 7, 0, 0))


    End Sub

    Private Sub frmCodeweaver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        startBrowser()
        populateComboBox()
        Try
            ' 118,14 holds a 1-based quote number, so "2" selects combo index 1; a non-numeric or
            ' out-of-range value throws and is swallowed.
            If dms.get_data("Enquiry", 118, 14, 0) <> "" Then
                ComboBox1.SelectedIndex = CInt(dms.get_data("Enquiry", 118, 14, 0)) - 1
            Else
                ComboBox1.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub populateComboBox()
        ' Existing items are replaced by position, and Items.Item throws for a position not yet
        ' present, so new ones are added; items beyond the new count stay.
        For t = 1 To dms.get_Dcount("Enquiry", 118, 4)
            Try
                ComboBox1.Items.Item(t - 1) = dms.get_data("Enquiry", 118, 4, t)
            Catch ex As Exception
                ComboBox1.Items.Add(dms.get_data("Enquiry", 118, 4, t))
            End Try

        Next
    End Sub


    Private Sub startListener()
        listener = New HttpListener()
        ' Registering the same prefix twice fails, so the old listener must be closed before this
        ' runs again.
        listener.Prefixes.Add(address)
        listener.Start()

        ' Start listening for requests
        listenerThread = New System.Threading.Thread(AddressOf Me.HandleRequests)
        listenerThread.Start()


    End Sub

    Private Sub HandleRequests()
        ' One accept is pending at a time; the next is posted only after the previous completes,
        ' and closing the listener ends the loop.
        While listener.IsListening
            ' Use BeginGetContext with a callback to handle incoming requests
            Dim result As IAsyncResult = listener.BeginGetContext(AddressOf ListenerCallBack, listener)
            ' Wait for the request to be processed before handling the next request
            result.AsyncWaitHandle.WaitOne()
        End While
    End Sub

    Private Sub ListenerCallBack(ar As IAsyncResult)
        Try


            Dim stateListener As HttpListener = DirectCast(ar.AsyncState, HttpListener)

            ' Call EndGetContext to complete the asynchronous operation.
            Dim context As HttpListenerContext = Me.listener.EndGetContext(ar)
            Dim request As HttpListenerRequest = context.Request


            ' Obtain a response object.
            Dim response As HttpListenerResponse = context.Response

            ' Construct a response.
            Dim responseString As String = "Request received"
            Dim stream = request.InputStream
            Dim encode = request.ContentEncoding
            Dim binaryReader = New System.IO.StreamReader(stream, encode)
            Dim data As String
            data = binaryReader.ReadToEnd()

            quoteResponseFormat = data

            Dim buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(responseString)

            ' Every request gets the same 200 "Request received" reply, whatever it contains.
            response.StatusCode = 200
            response.KeepAlive = False
            response.ContentLength64 = buffer.Length

            ' Write the output to the response stream.
            Dim output As System.IO.Stream = response.OutputStream
            output.Write(buffer, 0, buffer.Length)

            ' Close the output stream.
            response.Close()

            ' Bodies of 120 characters or fewer are acknowledged but ignored. Invoke runs the
            ' update on the UI thread and rethrows its exceptions here, where they are swallowed
            ' and populateComboBox is skipped.
            If quoteResponseFormat.Length > 120 Then
                Me.Invoke(New System.Action(Sub()
                                         populateFromRequest()
                                         populateComboBox()
                                     End Sub))

            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub populateFromRequest()

        Dim strarr() As String
        ' The body is form-urlencoded; %5D%5B is the encoded "][", so each key ends in "][Name]".
        strarr = Split(quoteResponseFormat, "&")

        If hasRunOnce = True Then
            dms.set_data("Enquiry", 118, 21, 0, "1")
        Else
            dms.set_data("Enquiry", 118, 21, 0, "0")
        End If
        hasRunOnce = True
        For x = 0 To strarr.Length - 1
            ' The character at position 15 is the quote's index digit: Convert.ToInt32 on a Char
            ' gives its code, so "2" gives 50 - 48 = 2, stored at value position 3. Only indexes
            ' 0-9 fit, and a pair shorter than 16 characters throws.
            Dim datanum = Convert.ToInt32(strarr(x)(15))
            datanum = datanum - 48
            ' fields(1) is the text after the first "=", stored still percent-encoded.
            Dim fields() As String = Split(strarr(x), "=")
            If strarr(x).Contains("%5D%5BBalance%5D") Then
                ' Each key maps to a fixed sub-position of 118 (Balance 1 through CashPrice 23);
                ' pairs matching no key are skipped.
                dms.set_datamr2("Enquiry", 118, 1, datanum + 1, fields(1)) 'Balance
            ElseIf strarr(x).Contains("%5D%5BAnnualMileage%5D") Then
                dms.set_data("Enquiry", 118, 2, datanum + 1, fields(1)) 'Annual Mileage
            ElseIf strarr(x).Contains("%5D%5BRegularPayment%5D") Then
                dms.set_datamr2("Enquiry", 118, 3, datanum + 1, fields(1)) 'Monthly Payment
            ElseIf strarr(x).Contains("%5D%5BKey%5D") Then
                dms.set_data("Enquiry", 118, 4, datanum + 1, fields(1)) 'Type
            ElseIf strarr(x).Contains("%5D%5BTerm%5D") Then
                dms.set_data("Enquiry", 118, 5, datanum + 1, fields(1)) 'Term
            ElseIf strarr(x).Contains("%5D%5BDeposit%5D") Then
                dms.set_datamr2("Enquiry", 118, 6, datanum + 1, fields(1)) 'Deposit
            ElseIf strarr(x).Contains("%5D%5BAmountOfCredit%5D") Then
                dms.set_datamr2("Enquiry", 118, 7, datanum + 1, fields(1)) 'Amount of Credit
            ElseIf strarr(x).Contains("%5D%5BTotalAmountPayable%5D") Then
                dms.set_datamr2("Enquiry", 118, 8, datanum + 1, fields(1)) 'Total Payable
            ElseIf strarr(x).Contains("%5D%5BApr%5D") Then
                dms.set_data("Enquiry", 118, 9, datanum + 1, fields(1)) 'Representative Apr
            ElseIf strarr(x).Contains("%5D%5BRateOfInterest%5D") Then
                dms.set_data("Enquiry", 118, 10, datanum + 1, fields(1)) 'Interest Rate
            ElseIf strarr(x).Contains("%5D%5BFinalPayment%5D") Then
                dms.set_datamr2("Enquiry", 118, 11, datanum + 1, fields(1)) 'Final Payment
            ElseIf strarr(x).Contains("%5D%5BRegistrationFee%5D") Then
                dms.set_datamr2("Enquiry", 118, 12, datanum + 1, fields(1)) 'Registration Fee
            ElseIf strarr(x).Contains("%5D%5BQuoteReference%5D") Then
                dms.set_data("Enquiry", 118, 13, datanum + 1, fields(1)) 'Quote Reference
            ElseIf strarr(x).Contains("%5D%5BTotalChargeForCredit%5D") Then
                dms.set_data("Enquiry", 118, 20, datanum + 1, fields(1)) 'Total Interest Payable
            ElseIf strarr(x).Contains("%5D%5BCashPrice%5D") Then
                dms.set_datamr2("Enquiry", 118, 23, datanum + 1, fields(1)) 'Cash Price
            End If


        Next
        ' Refreshing bound controls makes the posted quote show immediately.
        enquiry = dms.get_record("Enquiry")
        dms.RefreshControls()
    End Sub

    Private Sub frmCodeweaver_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the listener is what makes IsListening false.
        listenerThread.Abort()
        listener.Close()

    End Sub

    Public listenerThread As System.Threading.Thread

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged, DmsCheckBox2.CheckedChanged, DmsCheckBox3.CheckedChanged, consentCheckbox.CheckedChanged
    End Sub

    Private Function checkCheckBox()
        Return DmsCheckBox1.Checked And DmsCheckBox2.Checked And DmsCheckBox3.Checked And consentCheckbox.Checked
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Combo indexes are 0-based while quote positions are 1-based.
        Dim selectedIndex = ComboBox1.SelectedIndex + 1

        DmsTextBox28.Svmc = selectedIndex
        DmsTextBox1.Svmc = selectedIndex
        DmsTextBox29.Svmc = selectedIndex
        DmsTextBox31.Svmc = selectedIndex
        DmsTextBox32.Svmc = selectedIndex
        DmsTextBox35.Svmc = selectedIndex
        DmsTextBox36.Svmc = selectedIndex
        DmsTextBox34.Svmc = selectedIndex
        DmsTextBox30.Svmc = selectedIndex
        DmsTextBox33.Svmc = selectedIndex
        DmsTextBox40.Svmc = selectedIndex
        DmsTextBox41.Svmc = selectedIndex
        DmsTextBox39.Svmc = selectedIndex
        DmsTextBox37.Svmc = selectedIndex

        ' Saved so Load reselects this quote next time.
        dms.set_data("Enquiry", 118, 14, 0, selectedIndex)


        enquiry = dms.get_record("Enquiry")

    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        ' Reloads the page; the old listener is closed first so startBrowser can bind the same
        ' prefix again.
        listenerThread.Abort()
        listener.Close()
        startBrowser()
        populateComboBox()
    End Sub

    Private Sub DmsLabel9_Click(sender As Object, e As EventArgs) Handles DmsLabel9.Click

    End Sub

    Private Sub DmsTextBox35_DmsUpdated() Handles DmsTextBox35.DmsUpdated

    End Sub

    Private Async Sub startBrowser()


        ' As an Async Sub, the caller resumes at the first Await, so Load fills the combo before
        ' the HTML is written.
        startListener()
        dms.CreateRecordOnly("param")
        dms.CreateRecordOnly("response")
        dms.set_data("param", 1, 0, 0, _enquiryNo)
        Dim test = Await dms.CallProgAsync("WIN.WORKS.GET.HTML.CODEWEAVERS", dms.get_record("Enquiry"))

        dms.set_record("response", test)

        Dim data = dms.get_data("response", 1, 0, 0)

        ' The file is overwritten each time, and its folder must already exist.
        Dim write As System.IO.StreamWriter = New System.IO.StreamWriter(directory)
        write.Write(data)
        write.Close()
        write.Dispose()

        ' Path.Combine with one element returns it unchanged.
        DmsWebBrowser1.Url = System.IO.Path.Combine({directory})

    End Sub

    ''' <summary>
    ''' Sends the latest posted body to the proposal program and keeps its reply in "resp".
    ''' </summary>
    Private Async Sub prepopulateCustomer()
        dms.CreateRecordOnly("param")
        dms.CreateRecordOnly("resp")
        dms.set_data("param", 1, 0, 0, quoteResponseFormat) 'inputs

        Dim test = Await dms.CallProgAsync("WIN.FINACE.PREPOPULATEPROPOSAL", dms.get_record("param"))

        dms.set_record("resp", test)

    End Sub

    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Async Sub DmsButton1_Click_1(sender As Object, e As EventArgs)
    End Sub

End Class
