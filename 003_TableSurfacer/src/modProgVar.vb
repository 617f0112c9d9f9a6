' Shares the save path, cancel flag and program folder between modUtils routines.
Option Explicit On

Module modProgVar

    Public SAveTo As String
    Public CAncelled As Short
    ''' <summary>
    ''' FindPath reads this from settings, and SendShell adds the program's subpath.
    ''' </summary>
    Public PAthString As String
End Module
