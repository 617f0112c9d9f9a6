Imports System.Reflection

' The programs' forms and settings are shared, so the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the windows' messages while a test waits, answers the message boxes and file dialogs that
''' the programs show, and keeps the message boxes' texts.
''' </summary>
Friend Module Ui

    Public ReadOnly Texts As New List(Of String)
    Private _answer As DialogResult
    Private _clock As Timer

    ''' <summary>From now on, on this thread, each message box or file dialog is answered with the given button.</summary>
    Public Sub AnswerWith(ByVal button As DialogResult)
        Texts.Clear()
        _answer = button
        If _clock IsNot Nothing Then _clock.Dispose()
        _clock = New Timer()
        _clock.Interval = 50
        AddHandler _clock.Tick, AddressOf Answer
        _clock.Start()
    End Sub

    ''' <summary>Runs the windows' messages until the condition holds, five seconds at most.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do Until condition() OrElse watch.ElapsedMilliseconds > 5000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.Modal Then
                If f.GetType().Name = "MessageBoxForm" Then Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = _answer
                Exit For
            End If
        Next
    End Sub

End Module
