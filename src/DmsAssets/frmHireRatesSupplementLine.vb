''' <summary>
''' Edits one line of a rate table: the constructor loads the caller's string into a "RateTable"
''' record and sets both text boxes to the line number, and the caller reads the string back through
''' RatesRecord.
''' </summary>
Public Class frmHireRatesSupplementLine

    Public Sub New(ByVal RatesRecord As String, ByVal LineNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("RateTable")
        ' Relies on the record created just above.
        dms.Record("RateTable").StringVal = RatesRecord
        DmsTextBox1.Vmc = LineNo
        DmsTextBox2.Vmc = LineNo

    End Sub

    Public Property RatesRecord() As String
        Get
            RatesRecord = dms.Record("RateTable").StringVal
        End Get
        Set(ByVal Value As String)
            dms.Record("RateTable").StringVal = Value
        End Set
    End Property

    Private Sub frmHireRatesLine_Load(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object,
 ByVal e As System.EventArgs) Handles DmsButton1.Click

        Close()
    End Sub

End Class
