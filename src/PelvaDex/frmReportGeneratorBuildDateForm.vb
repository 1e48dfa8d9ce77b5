''' <summary>
''' Collects a from/to pair for one date field of a report: Load prepares a "tmp" record through
''' dms.CreateRecordOnly, and DateFrom, DateTo and NoDate read fields 1, 2 and 4 of it. Clicking
''' btnOk raises Add with the form itself so the listener can read FieldNo and the dates from it.
''' Setting RunTime switches the button caption between "Next" and "Ok" and shows or hides
''' DmsCheckBox1.
''' </summary>
Public Class frmReportGeneratorBuildDateForm

    Public Event Add(ByVal form As frmReportGeneratorBuildDateForm)

    Private Sub frmMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        dms.CreateRecordOnly("tmp")

    End Sub

    ''' <summary>
    ''' No Try wraps RaiseEvent here, so an exception thrown by an Add handler leaves this click
    ''' handler.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        RaiseEvent Add(Me)


    End Sub
    ''' <summary>
    ''' The getter returns Label1's text with the suffix included, so setting "Order date" reads
    ''' back "Order date From".
    ''' </summary>
    Public Property Label() As String
        Get
            Label = Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value & " From"
            Label2.Text = value & " To"

        End Set
    End Property
    Private _FieldNo As Integer
    Public Property FieldNo() As Integer
        Get
            FieldNo = _FieldNo

        End Get
        Set(ByVal value As Integer)
            _FieldNo = value

        End Set
    End Property
    ''' <summary>
    ''' Returned as raw strings from the record; no date parsing happens here.
    ''' </summary>
    Public ReadOnly Property DateFrom() As String
        Get
            DateFrom = dms.data("tmp", 1, 0, 0)
        End Get
    End Property
    Public ReadOnly Property DateTo() As String
        Get
            DateTo = dms.data("tmp", 2, 0, 0)

        End Get

    End Property
    Dim _RunTime As Boolean
    Public Property RunTime() As Boolean
        Get
            RunTime = _RunTime

        End Get
        Set(ByVal value As Boolean)
            _RunTime = value
            If _RunTime = True Then
                btnOk.Text = "Next"
                DmsCheckBox1.Visible = False
            Else
                btnOk.Text = "Ok"
                DmsCheckBox1.Visible = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' Field 4 goes through dms.datanumeric, and CInt rounds half to even, so a stored 2.5 reads
    ''' back as 2.
    ''' </summary>
    Public Property NoDate() As Integer
        Get
            NoDate = CInt(dms.datanumeric("tmp", 4, 0, 0))

        End Get
        Set(ByVal value As Integer)
            dms.datanumeric("tmp", 4, 0, 0) = value

        End Set
    End Property

End Class
