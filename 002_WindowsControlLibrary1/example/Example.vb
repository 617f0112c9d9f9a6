''' <summary>
''' Example of the library: a MyTextBox that takes numbers and one ".", and writes each refused
''' keystroke (the character and the flags in force) to the console.
''' </summary>
Module Example

    Sub Main()
        Dim box As New WindowsControlLibrary1.MyTextBox()
        box.AllowedContent = WindowsControlLibrary1.MyTextBox.AllowedContentTypes.Numeric
        box.AllowOnce = "."
        AddHandler box.InvalidKeystroke, AddressOf Refused

        Dim form As New Form()
        form.Text = "MyTextBox example"
        form.Controls.Add(box)
        Application.Run(form)
    End Sub

    Private Sub Refused(ByVal sender As Object, ByVal e As WindowsControlLibrary1.RestrictedTextBoxEventArgs)
        Console.WriteLine("Refused '" & e.InvalidCharacter & "' (allowed: " & e.AllowedContent.ToString() & ")")
    End Sub

End Module
