Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' This is the QM mappable - and QM-bindable - replacement to DmsDateEditTablet
''' </summary>
Public Class DmsDateEditTablet
    Implements IDmsControl

    Private WithEvents DmsControl As clsDmsData

    Public Event DmsUpdated()

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Identifies the QM Answer Id that is read and written to.
    ''' </summary>
    ''' <returns>QM Answer Id</returns>
    ''' <remarks>This property is the main way to identify the QM field to be read and written</remarks>
    <Browsable(True)>
    Public Property RecordName As String
    ''' <summary>
    ''' Identifies the QM Answer Element Id that is read and written to.
    ''' </summary>
    ''' <returns>QM Answer Element Id amc (aka. aeiid)</returns>
    ''' <remarks>Identifies a single element of a grid style Question</remarks>
    <Browsable(True)> Public Property Amc As Integer

    ''' <summary>
    ''' Identifies the QM Answer Element Property Id that is read and written to.
    ''' </summary>
    ''' <returns>QM Answer Element Property Id vmc (aka. epid)</returns>
    ''' <remarks>Not needed for DmsSflEdit</remarks>
    <Browsable(True)> Public Property Vmc As Integer

    ''' <summary>
    ''' Identifies a property of a specific element of a multi-valued grid style Question
    ''' </summary>
    ''' <returns>Index of the current instance</returns>
    ''' <remarks>QM Answer Element Property instance, epiv (aka. svmc)</remarks>
    <Browsable(True)> Public Property Svmc As Integer

    <Browsable(False)> Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return DmsControl
        End Get
        Set(value As clsDmsData)
            ' Nothing is ignored, so once set the data source cannot be cleared this way.
            If Not IsNothing(value) Then
                DmsControl = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Transfers the QM-formatted data the the control's display field
    ''' </summary>
    ''' <returns>a date formatted as dd/MM/yyyy</returns>
    ''' <remarks>When in run mode, date should be in text format (days from 31-Dec-1967)</remarks>
    <Browsable(False)> Public Property QmData As String
        Get
            ' At design time the getter returns Nothing.
            If Not DesignMode Then
                If IsNothing(DmsControl) Then Return String.Empty
                Dim Data = String.Empty
                ' A missing, empty or non-numeric stored value comes back as an empty string.
                If Not String.IsNullOrEmpty(DmsControl.data(RecordName, Amc, Vmc, Svmc)) AndAlso IsNumeric(DmsControl.data(RecordName, Amc, Vmc, Svmc)) Then
                    Data = DmsControl.data(RecordName, Amc, Vmc, Svmc)
                    ' The stored value counts days from 31 December 1967, so "1" shows as
                    ' 01/01/1968 and "366" as 31/12/1968.
                    Dim date1 = New DateTime("1967", "12", 31).AddDays(CInt(Data))
                    Data = Format(date1.Day, "00") & "/" & Format(date1.Month, "00") & "/" & date1.Year.ToString
                End If
                Return Data
            End If
        End Get
        Set(value As String)
            If Not String.IsNullOrEmpty(value) Then
                Dim oDate As Date

                ' A bare number up to 31 is taken as a day in the current month and year, and
                ' "3.4" becomes day 3 of month 4 in the current year.
                If IsNumeric(value) AndAlso CType(value, Integer) <= 31 Then
                    If value.IndexOf(".") > 0 Then
                        value = value.Split(".")(0) & "/" & value.Split(".")(1) & "/" & Now.Year
                    Else
                        value = value & "/" & Now.Month & "/" & Now.Year
                    End If
                End If

                Dim mm As TimeSpan
                Try
                    ' The text is read in the current culture's date order.
                    oDate = CType(value, Date).Date
                    mm = oDate.Subtract(New Date("1967", "12", 31))
                    ' 01/01/1968 at midnight stores as 1.
                    value = mm.TotalDays
                Catch ex As Exception
                    oDate = CType(value, Date)
                    mm = oDate.Subtract(Date.Today.Date)
                    value = mm.TotalDays
                End Try

                DmsControl.data(RecordName, Amc, Vmc, Svmc) = value
                ' Raised only after a non-empty value has been stored.
                RaiseEvent DmsUpdated()
            End If
        End Set
    End Property

    Private Sub UpdateQmData()
        ' The date passes through its string form and is parsed again by the setter.
        QmData = DmsDateEdit1.DateTime
    End Sub

    Private Sub UpdateText()

        If IsNumeric(DmsControl.data(RecordName, Amc, Vmc, Svmc)) Then
            ' The getter always formats as dd/MM/yyyy, which matches this exact parse.
            Dim tmp As Date = DateTime.ParseExact(QmData, "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            DmsDateEdit1.DateTime = tmp
        End If

    End Sub

    Private Sub DmsControl_RefreshData() Handles DmsControl.RefreshData
        RefreshText()
    End Sub

    Private Sub RefreshText()
        ' RefreshData may arrive off the UI thread, and Invoke waits until UpdateText has run
        ' there.
        If Me.InvokeRequired Then
            Dim d As New MethodInvoker(AddressOf UpdateText)
            Me.Invoke(d)
        Else
            UpdateText()
        End If
    End Sub

#Region "Magic Widget Controls"

    Private Sub DmsDateEdit1_GotFocus(sender As Object, e As EventArgs) Handles DmsDateEdit1.GotFocus
        If DmsDateEdit1.Enabled Then
            DmsDateEdit1.BackColor = Color.LightYellow
        End If
    End Sub

    Private Sub DmsDateEdit1_Leave(sender As Object, e As EventArgs) Handles DmsDateEdit1.Leave
        DmsDateEdit1.BackColor = Color.White
    End Sub

    Private Sub DmsDateEdit1_Validating(sender As Object, e As EventArgs) Handles DmsDateEdit1.Validating
        ' Unmodified edits store nothing and raise no DmsUpdated.
        If DmsDateEdit1.IsModified Then
            UpdateQmData()
        End If
    End Sub
#End Region

End Class
