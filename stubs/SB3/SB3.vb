' Stand-in for SB3, the DranoRex control software (a CNC machine controller), which can't be had
' here. It runs no part file: it appends the command line it was started with to SB3.log beside it,
' and records its own folder as uAppPath in the "DranoRex" / "UserData" settings, as the installed
' program does, so that the programs that start it find it.
Module SB3

    Sub Main(ByVal args() As String)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)
        IO.File.AppendAllText(IO.Path.Combine(folder, "SB3.log"), String.Join(" ", args) & Environment.NewLine)
        SaveSetting("DranoRex", "UserData", "uAppPath", folder)
    End Sub

End Module
