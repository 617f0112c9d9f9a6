Imports System.Reflection

''' <summary>
''' Answers the message boxes that the programs show while a test runs, and keeps their texts.
''' </summary>
Friend Module MessageBoxes

    Public ReadOnly Texts As New List(Of String)
    Private _answer As DialogResult

    ''' <summary>From now on, on this thread, each message box is answered with the given button.</summary>
    Public Sub AnswerWith(ByVal button As DialogResult)
        Texts.Clear()
        _answer = button
        Dim clock As New Timer()
        clock.Interval = 50
        AddHandler clock.Tick, AddressOf Answer
        clock.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" Then
                Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = _answer
                Exit For
            End If
        Next
    End Sub

End Module
