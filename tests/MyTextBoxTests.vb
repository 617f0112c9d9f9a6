Imports System.Reflection
Imports WindowsControlLibrary1
Imports Xunit

Public Class MyTextBoxTests

    Private Shared Function NewBox(ByVal allowed As MyTextBox.AllowedContentTypes, Optional ByVal text As String = "") As MyTextBox
        Dim box As New MyTextBox()
        ' AllowedContent is set before Text so that the starting text is judged by the flags under
        ' test.
        box.AllowedContent = allowed
        box.Text = text
        Return box
    End Function

    ''' <summary>Types one character as the control receives it; True when the box let it in.</summary>
    Private Shared Function Type(ByVal box As MyTextBox, ByVal c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        ' OnKeyPress is protected, so it is reached by reflection on Control. The invoke still
        ' dispatches virtually to MyTextBox's override, and a refusal shows up as e.Handled set to
        ' True.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
        Return Not e.Handled
    End Function

    <Fact>
    Public Sub RefusedKeystrokeIsKeptOutAndReportedWithTheFlagsInForce()
        Dim box = NewBox(MyTextBox.AllowedContentTypes.Numeric)
        Dim reported As RestrictedTextBoxEventArgs = Nothing
        ' The handler keeps the most recent event args, so reported stays Nothing until a
        ' keystroke is refused.
        AddHandler box.InvalidKeystroke, Sub(s, e) reported = e

        Assert.True(Type(box, "7"c))
        Assert.Null(reported)
        ' ChrW(8) is backspace; it gets in under Numeric, so control characters are not filtered
        ' out.
        Assert.True(Type(box, ChrW(8)))

        Assert.False(Type(box, "a"c))
        Assert.Equal("a"c, reported.InvalidCharacter)
        Assert.Equal(MyTextBox.AllowedContentTypes.Numeric, reported.AllowedContent)
    End Sub

    <Fact>
    Public Sub TextThatFailsIsIgnored()
        Dim box = NewBox(MyTextBox.AllowedContentTypes.Numeric, "12")
        ' An assignment with any failing character is dropped whole, so the text stays "12" rather
        ' than becoming a filtered "12".
        box.Text = "12a"
        Assert.Equal("12", box.Text)
        box.Text = "345"
        Assert.Equal("345", box.Text)
    End Sub

    <Fact>
    Public Sub AllowOnceCountsTheTypedCharacter()
        Dim box = NewBox(MyTextBox.AllowedContentTypes.Numeric, "15")
        box.AllowOnce = "."
        ' "15" holds no ".", so the typed one is the first and is let in; once the text is "1.5",
        ' a second "." is refused.
        Assert.True(Type(box, "."c))
        box.Text = "1.5"
        Assert.False(Type(box, "."c))
        ' A selection is replaced by the key, so its "." no longer counts.
        box.Select(1, 1)
        ' Select(1, 1) covers the "." at index 1 of "1.5", so only "15" is left to count and the
        ' key is accepted.
        Assert.True(Type(box, "."c))
    End Sub

    <Fact>
    Public Sub CustomListsAllowOrDeny()
        Dim allow = NewBox(MyTextBox.AllowedContentTypes.AllowCustom)
        allow.CustomCharacters = "xyz"
        Assert.True(Type(allow, "x"c))
        Assert.False(Type(allow, "a"c))

        ' With the same list, DenyCustom inverts AllowCustom: only the listed characters are
        ' refused.
        Dim deny = NewBox(MyTextBox.AllowedContentTypes.DenyCustom)
        deny.CustomCharacters = "xyz"
        Assert.False(Type(deny, "x"c))
        Assert.True(Type(deny, "a"c))
    End Sub

    ''' <summary>Records whether a WM_PASTE that the box received went on to the base control.</summary>
    Private Class PasteProbe
        Inherits MyTextBox
        Public Passed As Boolean

        Public Sub SendPaste()
            ' Passed is cleared before each send so that a result from an earlier paste cannot
            ' carry over.
            Passed = False
            ' Reading Handle creates the window if it does not exist yet. 770 is WM_PASTE.
            Dim m = Message.Create(Handle, 770, IntPtr.Zero, IntPtr.Zero)
            ' WndProc is called directly, so the message passes through MyTextBox's handling and
            ' reaches DefWndProc only if it is passed on to the base control.
            WndProc(m)
        End Sub

        Protected Overrides Sub DefWndProc(ByRef m As Message)
            If m.Msg = 770 Then Passed = True
            MyBase.DefWndProc(m)
        End Sub
    End Class

    <Fact>
    Public Sub PasteOfFailingClipboardTextIsRefused()
        Dim box As New PasteProbe()
        box.AllowedContent = MyTextBox.AllowedContentTypes.Numeric
        Clipboard.SetText("ab")
        box.SendPaste()
        Assert.False(box.Passed)
        Clipboard.SetText("42")
        box.SendPaste()
        Assert.True(box.Passed)
        ' Dispose releases the window handle that SendPaste created.
        box.Dispose()
    End Sub

End Class
