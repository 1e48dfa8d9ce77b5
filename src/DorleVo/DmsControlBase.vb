''' <summary>
''' Các control cha dùng chung
''' </summary>
Public Class DmsControlBase
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements DorleVo.IDmsControl


#Region " Member Variables and Properties "

    Protected _dmsDataControl As DorleVo.clsDmsData
    Private _DmsRecordName As String

    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property DmsDataControl() As DorleVo.clsDmsData Implements DorleVo.IDmsControl.DmsDataControl
        Set(ByVal value As DorleVo.clsDmsData)
            ' Assigning Nothing is ignored, so a control keeps its last data control once one is
            ' set.
            If Not IsNothing(value) Then
                _dmsDataControl = value
            End If
        End Set
        Get
            Return _dmsDataControl
        End Get
    End Property


    Public Property DmsRecordName() As String
        Set(ByVal value As String)
            _DmsRecordName = value
        End Set
        Get
            Return _DmsRecordName
        End Get
    End Property

#End Region


#Region " Methods "

    Sub New()
        MyBase.New()
        Me.DmsRecordName = String.Empty
    End Sub

    ''' <summary>
    ''' Hands this control's data control to every IDmsControl in its tree, including itself because
    ''' GetAllChildren yields the root; call it after DmsDataControl is set, or the children are
    ''' handed Nothing.
    ''' </summary>
    Public Sub SetDmsControl()
        Dim t As IEnumerator(Of DorleVo.IDmsControl)
        t = DmsControlBase.GetAllChildren(Me).OfType(Of DorleVo.IDmsControl)().GetEnumerator

        Do While t.MoveNext()
            t.Current.DmsDataControl = _dmsDataControl
        Loop

    End Sub

    ''' <summary>
    ''' Walks the tree depth-first with an explicit stack rather than recursion, yielding the root
    ''' first. Because the last child pushed is popped first, a root with children A then B yields
    ''' root, B and B's subtree, then A.
    ''' </summary>
    Public Shared Iterator Function GetAllChildren(ByVal root As Control) As IEnumerable(Of Control)
        Dim stack As New Stack(Of Control)()
        stack.Push(root)
        Do While stack.Any()
            Dim _current = stack.Pop()
            For Each cc As Control In _current.Controls
                stack.Push(cc)
            Next
            Yield _current
        Loop
    End Function

#End Region

End Class
