''' <summary>
''' A touch keypad that edits one text field in a clsDmsData store, addressed by RecordName, Amc,
''' Vmc and a last index of 0. Each label click adds the label's text to that field, or drops its
''' last character when the text is "BACK". The very first click clears the field before anything
''' else is checked, and _clicked records that it has happened. Editing then needs a data source, a
''' non-empty RecordName and a nonzero Amc.
''' </summary>
Public Class DmsTouchPad
    Implements IDmsControl
    Dim m_dmscontrol As clsDmsData
    Dim _RecordName As String

    Dim _Amc As Integer
    Dim _vmc As Integer
    Dim _clicked As Boolean = False

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub
    <ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_dmscontrol
        End Get
        Set(value As clsDmsData)
            ' A Nothing value is ignored, so an existing data source cannot be cleared through
            ' this property.
            If IsNothing(value) Then
            Else
                m_dmscontrol = value
            End If
        End Set
    End Property

    Public Property RecordName As String
        Get
            Try
                Return _RecordName

            Catch ex As Exception
                clsDmsData.LogError("DmsTouchPad_RecordName - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(value As String)
            Try
                _RecordName = value
            Catch ex As Exception
                clsDmsData.LogError("DmsTouchPad_RecordName - Error: " & ex.Message)

            End Try
        End Set
    End Property

    Public Property Amc As Integer
        Get
            Try
                Return _Amc

            Catch ex As Exception
                clsDmsData.LogError("DmsTouchPad_Amc - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(value As Integer)
            Try
                _Amc = value
            Catch ex As Exception
                clsDmsData.LogError("DmsTouchPad_Amc - Error: " & ex.Message)

            End Try
        End Set
    End Property
    Public Property Vmc As Integer
        Get
            Try
                Return _vmc

            Catch ex As Exception
                clsDmsData.LogError("DmsTouchPad_Vmc - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(value As Integer)
            _vmc = value

        End Set

    End Property

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click, Label8.Click, Label7.Click, Label6.Click, Label5.Click, Label4.Click, Label3.Click, Label2.Click, Label16.Click, Label15.Click, Label10.Click, Label9.Click
        If IsNothing(m_dmscontrol) Then Exit Sub
        ' _clicked is never reset in this class, so only the first click on a control instance
        ' clears the stored field; later clicks build on its current text.
        If Not _clicked Then
            Me.m_dmscontrol.data(_RecordName, _Amc, _vmc, 0) = ""
        End If
        _clicked = True
        Try
            If IsNothing(m_dmscontrol) Then Exit Sub
            If _RecordName = "" Then Exit Sub
            ' For an Integer, comparing with Nothing means comparing with 0, so an Amc of 0 stops
            ' all editing.
            If _Amc = Nothing Then Exit Sub
            If sender.text = "BACK" Then
                Try
                    ' For example, "123" becomes "12". On an empty field, Length - 1 is -1 and
                    ' Remove throws; the empty Catch leaves the field unchanged.
                    Me.m_dmscontrol.data(_RecordName, _Amc, _vmc, 0) = m_dmscontrol.data(_RecordName, _Amc, _vmc, 0).Remove(m_dmscontrol.data(_RecordName, _Amc, _vmc, 0).Length - 1, 1)
                Catch
                End Try

            Else
                ' For example, a field holding "12" and a label with the text "3" gives "123".
                Me.m_dmscontrol.data(_RecordName, _Amc, _vmc, 0) = m_dmscontrol.data(_RecordName, _Amc, _vmc, 0) & sender.text
            End If


        Catch ex As Exception
            clsDmsData.LogError("DmsTouchPad_Label1_Click - Error: " & ex.Message)

        End Try
    End Sub
End Class
