''' <summary>
''' Plain record of six public string fields with no logic; callers read and set them directly.
''' </summary>
Public Class clsScan
    Public Part_Number As String
    Public File_Location As String
    Public File_Description As String
    Public SB_Open As String
    Public Sb_Close As String
    Public Sb_Display As String
End Class
