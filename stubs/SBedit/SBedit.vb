' Stand-in for SBedit, the editor of the DranoRex control software, which can't be had here. It
' opens nothing: it appends the file that it was asked to open to SBedit.log beside it.
Module SBedit

    Sub Main(ByVal args() As String)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SBedit.log"), String.Join(" ", args) & Environment.NewLine)
    End Sub

End Module
