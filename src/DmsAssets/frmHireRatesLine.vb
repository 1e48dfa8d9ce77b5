''' <summary>
''' Edits one line of a rate table: the constructor puts the given record string into a "RateTable"
''' record and gives each listed text box the line number, and RatesRecord reads or replaces that
''' record's string.
''' </summary>
Public Class frmHireRatesLine

    Public Sub New(ByVal RatesRecord As String, ByVal LineNo As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("RateTable")
        dms.record("RateTable").StringVal = RatesRecord

        ' Every listed box gets the same LineNo.
        DmsTextBox1.Vmc = LineNo
        DmsTextBox11.Vmc = LineNo
        DmsTextBox13.Vmc = LineNo
        DmsTextBox2.Vmc = LineNo
        DmsTextBox3.Vmc = LineNo
        DmsTextBox4.Vmc = LineNo
        DmsTextBox5.Vmc = LineNo
        DmsTextBox6.Vmc = LineNo
        DmsTextBox7.Vmc = LineNo

    End Sub

    Public Property RatesRecord() As String
        Get
            Return dms.record("RateTable").StringVal
        End Get
        Set(ByVal Value As String)
            dms.record("RateTable").StringVal = Value
        End Set
    End Property

    Private Sub frmHireRatesLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Save only closes the form and writes nothing itself.
        Me.Close()
    End Sub

End Class
