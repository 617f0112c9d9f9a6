Imports System.IO

''' <summary>
''' Hands part files to SB3, the DranoRex control software, and looks up scanned part numbers.
''' </summary>
Module modSB3

    ''' <summary>The barcode list, in the "Barcode_Loc"/"txtBarCodeLoc" folder: a part a line, with clsScan's six fields in their order.</summary>
    Public Const BarcodeFile As String = "Barcodes.csv"

    ''' <summary>
    ''' The line that SB3 is started with, in the form that frmsbStartMethods builds:
    ''' "file,,open+1,,close,display", display 3 being sent as 9.
    ''' </summary>
    Public Function SbCommandLine(ByVal file As String, ByVal openMethod As Integer, ByVal closeMethod As Integer, ByVal displayMethod As Integer) As String
        If displayMethod = 3 Then displayMethod = 9
        Return file & ",," & (openMethod + 1) & ",," & closeMethod & "," & displayMethod
    End Function

    ''' <summary>Starts SB3 from the folder that its install recorded (uAppPath), or says that it was not found.</summary>
    Public Sub StartSB3(ByVal commandLine As String)
        Dim exeName As String = GetSetting("DranoRex", "UserData", "uAppPath", "") & "/SB3.EXE"
        If FileIO.FileSystem.FileExists(exeName) Then
            Shell(exeName & " " & commandLine, AppWinStyle.MinimizedFocus, False)
        Else
            MessageBox.Show("SB3 was not found " & exeName)
        End If
    End Sub

    ''' <summary>The row of the barcode list that holds the part number, or Nothing.</summary>
    Public Function FindPart(ByVal partNumber As String) As clsScan
        For Each v As String() In ReadCsv(Path.Combine(XMLReadSetting("Barcode_Loc", "txtBarCodeLoc", Application.CommonAppDataPath, "", ""), BarcodeFile))
            If v(0) = partNumber Then
                Return New clsScan With {.Part_Number = v(0), .File_Location = v(1), .File_Description = v(2),
                                         .SB_Open = v(3), .Sb_Close = v(4), .Sb_Display = v(5)}
            End If
        Next
        Return Nothing
    End Function

End Module
