''' <summary>
''' Collects a lookup selection plus two values held in a temporary dms record, and hands them to
''' whoever listens for Add. On load it creates the "tmp" record. Result and Comparison read fields
''' 1 and 2 of that record, and Txt reads the lookup control's selected text. Clicking the button
''' raises Add with the form itself, so the subscriber reads these properties from that instance.
''' LookupFileName and LookupItemName pass straight through to the lookup control.
''' </summary>
Public Class frmReportGeneratorBuildLookupForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal form As frmReportGeneratorBuildLookupForm)

    Private Sub frmMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Result and Comparison both read from this record, so it is created once when the form
        ' loads, before any caller reads them.
        dms.CreateRecordOnly("tmp")
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Passes this instance, so the handler can read Txt, Result and Comparison directly from
        ' it.
        RaiseEvent Add(Me)
    End Sub

    Public Property Label_1() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property

    Public ReadOnly Property Txt() As String
        Get
            Return DmsLookup1.SelectedText
        End Get
    End Property

    Public ReadOnly Property Comparison() As String
        Get
            Return dms.get_data("tmp", 2)
        End Get
    End Property
    Public Property LookupFileName() As String
        Get
            Return DmsLookup1.LookupFileName
        End Get
        Set(ByVal value As String)
            DmsLookup1.LookupFileName = value
        End Set
    End Property


    Public Property LookupItemName() As String
        Get
            Return DmsLookup1.LookupItemName
        End Get
        Set(ByVal value As String)
            DmsLookup1.LookupItemName = value
        End Set
    End Property

    Public ReadOnly Property Result() As String
        Get
            Return dms.get_data("tmp", 1)
        End Get
    End Property

    Public Property RunTime() As Boolean
        Get
            Return _RunTime
        End Get
        Set(ByVal value As Boolean)
            _RunTime = value
            ' RunTime only affects the button caption: True shows "Next" and False shows "Ok".
            If _RunTime Then
                btnAdd.Text = "Next"
            Else
                btnAdd.Text = "Ok"
            End If
        End Set
    End Property
    Private _RunTime As Boolean

    Public Property FieldNo() As Integer
        Get
            Return _FieldNo
        End Get
        Set(ByVal value As Integer)
            _FieldNo = value
        End Set
    End Property
    Private _FieldNo As Integer

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged

    End Sub
End Class
