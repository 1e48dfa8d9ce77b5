''' <summary>
''' Lets the user choose branches from a checked list. On load it calls the server program
''' WIN.BRANCH.INFO.GET, builds branch entries from the result and ticks those already named in
''' SelectedBranches, so that property must be set before the form loads. If loading throws, the
''' form is marked as failed. The OK button then rewrites SelectedBranches from the ticked rows,
''' while the Cancel button only sets HasCancelled.
''' </summary>
Public Class frmBranchSelect
    Inherits TalvoTia.frmDmsBase

    Private Class BranchData
        Private ReadOnly _number As String = String.Empty
        Private ReadOnly _name As String = String.Empty

        ''' <summary>
        ''' Expects the branch number at index 0 and the name at index 1.
        ''' </summary>
        Public Sub New(BranchData As String())
            _number = BranchData(0)
            _name = BranchData(1)
        End Sub

        Public ReadOnly Property Number As String
            Get
                Return _number
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property
    End Class

    Private _selectedBranches As String
    Private _brList As ArrayList
    Private _cancelled As Boolean = False
    ''' <summary>
    ''' Set by any exception during loading and read by the OK handler.
    ''' </summary>
    Private _loadFailed As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Property SelectedBranches As String
        Get
            Return _selectedBranches
        End Get
        Set(value As String)
            _selectedBranches = value
        End Set
    End Property

    Private Sub frmBranchSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call GetBranchesFromServer()
    End Sub

    Private Sub GetBranchesFromServer()
        Dim BranchData As String()
        Dim response As String = ""
        Dim i As Integer
        Dim count As Integer

        Try

            dms.CreateRecordOnly("pars")
            dms.CreateRecordOnly("res")
            dms.data("pars", 1, 0, 0) = "dummy"

            dms.record("res") = dms.CallProg("WIN.BRANCH.INFO.GET", dms.Record("pars"))

            _brList = New ArrayList

            ' First get the list of branches on the server
            count = dms.Dcount("res", 1)

            ' Value i of field 1 is paired with value i of field 2, so a count of 3 yields three
            ' entries and a count of 0 leaves the list empty.
            For i = 1 To count
                BranchData = {dms.data("res", 1, i, 0), dms.data("res", 2, i, 0)}
                _brList.Add(New BranchData(BranchData))
            Next

            lvwBranches.Items.Clear()

            For Each br As BranchData In _brList
                Dim itmX As New ListViewItem
                itmX.Text = br.Number
                itmX.SubItems.Add(br.Name)

                ' SelectedBranches holds numbers separated by the value mark; if it is Nothing,
                ' Split throws and the load is marked failed.
                For Each Item As String In _selectedBranches.Split(clsDmsData.VM)
                    If Item = br.Number Then
                        itmX.Checked = True
                        Exit For
                    End If
                Next

                lvwBranches.Items.Add(itmX)
            Next
        Catch ex As Exception
            _loadFailed = True
            WriteDiagnostics("frmBranchSelect.vb_GetBranchesFromServer - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        ' Cancel leaves SelectedBranches unchanged; callers check HasCancelled instead.
        _cancelled = True
        Me.Close()
    End Sub

    Public ReadOnly Property HasCancelled As Boolean
        Get
            Return _cancelled
        End Get
    End Property

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            ' If the list did not load fully, keep the value that was set.
            If _loadFailed Then
                Me.Close()
                Return
            End If
            ' Rebuilt from scratch so unticked rows drop out; ticking rows 01 and 03 gives 01,
            ' value mark, 03, with no leading separator.
            _selectedBranches = String.Empty
            For Each itm As ListViewItem In lvwBranches.Items
                If itm.Checked Then
                    If _selectedBranches <> String.Empty Then
                        _selectedBranches &= clsDmsData.VM
                    End If
                    _selectedBranches &= itm.Text
                End If
            Next
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmBranchSelect.vb_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
