Option Explicit On

Imports Microsoft.VisualBasic
Module modUtils
    Private pathpositon As Integer

    ''' <summary>
    ''' Shows the save dialog until the user accepts a new name or agrees to overwrite.
    ''' </summary>
    Public Sub getFileOpen() ' the sub that generates the dialog box and obtains the path location for the files
        Dim result As Integer
        ' Stays 1 on a normal return and becomes -1 when the dialog is cancelled or an error reaches catchres.
        CAncelled = 1 'a ruse to figure out if the user cancelled the Dialog window.
        On Error GoTo catchres
Trynewfile:
        frmSurfacer.comdlgGetNameSave.Title = "Select a name for your surfacing file"
        frmSurfacer.comdlgGetNameSave.Filter = " DranoRex (*.sbp)|*.sbp"
        frmSurfacer.comdlgGetNameSave.InitialDirectory = "C:\sbparts"
        frmSurfacer.comdlgGetNameSave.FileName = "surface_top"
        If frmSurfacer.comdlgGetNameSave.ShowDialog() = DialogResult.Cancel Then GoTo catchres
        SAveTo = frmSurfacer.comdlgGetNameSave.FileName
        Dim fileex As String
        ' Dir returns an empty string when nothing matches, so any other result means the file
        ' already exists.
        fileex = Dir(SAveTo)
        If fileex <> "" Then 'if file apparently already exists ask if the user wants to overwrite it with this data.
            result = MsgBox("File name already exist...do you still want to use it", MsgBoxStyle.YesNo, "File exists!")
            If result = vbNo Then
                ' Answering No reopens the dialog with the default name again.
                GoTo Trynewfile
            End If
        End If

        Exit Sub

catchres:
        CAncelled = -1
    End Sub

    Public Sub MakeSurfacerFile()
        Dim tablex As Single, tabley As Single
        Dim bitsize As Single, overlap As Single
        Dim startx As Single, starty As Single
        Dim clockwise As Short, cutdepth As Double
        Dim startcorner As Short

        ' Val turns text with no leading number into 0, so an empty box writes 0 into the part
        ' file.
        tablex = Val(frmSurfacer.txtXSize.Text)
        tabley = Val(frmSurfacer.txtYSize.Text)
        bitsize = Val(frmSurfacer.txtBitDiameter.Text)
        overlap = Val(frmSurfacer.txtOverlap.Text)
        cutdepth = Val(frmSurfacer.Depthtxt.Text)

        If frmSurfacer.optCorner1.Checked = True Then
            startcorner = 1

        ElseIf frmSurfacer.optCorner2.Checked = True Then
            startcorner = 2

        ElseIf frmSurfacer.optCorner3.Checked = True Then
            startcorner = 3

        Else
            startcorner = 4

        End If

        If frmSurfacer.optClockwise.Checked = True Then
            clockwise = +1
        Else
            clockwise = -1
        End If

        'open a file to the SbParts directory
        FileOpen(1, SAveTo, OpenMode.Output)

        'here we actually put all the commands into the file. I have commented it briefly.

        ' *********** read this *****************
        PrintLine(1, "' File Created By Table Surfacer Virtual Tool")
        PrintLine(1, "' Copyright 2004 by Alex Carter and DranoRex Tools, Inc.  All rights reserved.")
        PrintLine(1, "' Updated 2008 by Sam Rivera to Plunge from Zero ")
        PrintLine(1, "' ")
        PrintLine(1, "' ********** WARNING!!! ********** WARNING!!! *********** WARNING!!! **********")
        PrintLine(1, "' ")
        PrintLine(1, "' User takes responsibility for the effects and outcomes of the use of this program.")
        PrintLine(1, "' Test run this program in Preview Mode and with air cutting above material to make")
        PrintLine(1, "' sure you are satisfied that it is doing what you expect it to do.")
        PrintLine(1, "' ")
        PrintLine(1, "' ********** WARNING!!! ********** WARNING!!! *********** WARNING!!! **********")
        PrintLine(1, "' ")
        PrintLine(1, "' This surfacing file is for a tabletop that's " & tablex & " long and..." & tabley)
        PrintLine(1, "' and is cut with a " & bitsize & " bit with a " & overlap & " bit overlap and...")
        PrintLine(1, "' ")
        Select Case startcorner

            Case 4
                PrintLine(1, "' starts cutting with the bit at the 0,0 point on the table")

            Case 1
                PrintLine(1, "' starts cutting with the bit at the 0," & tabley & " point on the table")

            Case 2
                PrintLine(1, "' starts cutting with the bit at the " & tablex & "," & tabley & " point on the table")

            Case 3
                PrintLine(1, "' starts cutting with the bit at the " & tablex & ",0 point on the table")

        End Select
        PrintLine(1, "' ")
        ' instructions to the user.
        PrintLine(1, "' Move to the starting corner, zero the X and Y axis there (Z2), and then zero the Z-axis (ZZ) at or little below the table surface.")
        PrintLine(1, "' Next, turn the router on, and cut a diagonal pass across the table surface")
        PrintLine(1, "' to make sure that there are no low spots that are uncut.")
        PrintLine(1, "' Return to the correct start corner, adjust the cut depth as necessary, and then run this file.")
        PrintLine(1, "' ")
        ' When the control reports mode 1, execution jumps straight to Runfile and skips the
        ' zeroing prompt.
        PrintLine(1, "&Modenow = %(22) ")
        PrintLine(1, "If &Modenow = 1 THEN GOSUB Runfile ")
        PrintLine(1, "' ")
        PrintLine(1, " INPUT ""Have you Zeroed Your Cutter to the machine bed?  If so type (Y)."" &ready")
        ' Any answer but Y goes to Runc2, which pauses and ends without cutting.
        PrintLine(1, " IF &ready <> Y then Goto Runc2 ")
        PrintLine(1, " Runfile:")
        PrintLine(1, " MZ,1")
        PrintLine(1, " M3,0,0,1") 'moves Z to 0,then gets the job running
        PrintLine(1, " SO,1,1") 'turns the spindle on
        PrintLine(1, " Pause 2") 'wait two seconds to let it come up to speed if necessary.
        PrintLine(1, " VC," & bitsize.ToString(Globalization.CultureInfo.InvariantCulture) & ",,,,, " & overlap.ToString(Globalization.CultureInfo.InvariantCulture))
        ' The corner code (1 to 4) and the direction (+1 or -1) come from the option buttons
        ' above. The numbers take a decimal point whatever the machine's locale.
        PrintLine(1, " CR," & tablex.ToString(Globalization.CultureInfo.InvariantCulture) & ", " & tabley.ToString(Globalization.CultureInfo.InvariantCulture) & ", T, " & clockwise & ", " & startcorner & "," & cutdepth.ToString(Globalization.CultureInfo.InvariantCulture) & ",1,2,1")
        PrintLine(1, " SO,1,0") 'turn off the spindle
        ' Without this END, the run would fall through into the Runc2 block after cutting.
        PrintLine(1, " END") 'end the file
        PrintLine(1, "' ")
        PrintLine(1, "Runc2: ")
        PrintLine(1, "'Click OK to exit and Then use the C2 routine to zero the cutter to the machine bed, You can then run the Surfacing file from the location you saved it to. ")
        PrintLine(1, "Pause ")
        PrintLine(1, "END ")
        PrintLine(1, "' ")
        'close the file
        FileClose(1)
    End Sub

    Public Sub SendShell()
        Dim cmdLine As String

        ' The program path is quoted because the folder name contains a space.
        cmdLine = Chr(34) & PAthString & "/DranoRex 3/SB3.EXE" & Chr(34) & " " & SAveTo & ",,5,,0,0"
        ' Wait=False returns at once.
        Shell(cmdLine, AppWinStyle.MinimizedFocus, False)

    End Sub

    ''' <summary>
    ''' Removes a trailing %, then resets values outside 0 to 99 to 10.
    ''' </summary>
    Public Sub CheckOverlap()
        Dim num As Single
        Dim instr As String
        Dim slen As Short
        instr = frmSurfacer.txtOverlap.Text
        slen = Len(instr)
        If Right(instr, 1) = "%" Then
            ' Only one trailing % is removed, so "50%" becomes "50".
            instr = Left(instr, slen - 1)
            frmSurfacer.txtOverlap.Text = instr
        End If
        ' Text that is not a number gives 0, which passes both range checks.
        num = Val(instr)
        If num < 0 Then 'less than zero?
            MsgBox("The overlap value must be at least 0...setting to the default value of 10%", MsgBoxStyle.OkOnly, "Overlap Percentage error")
            frmSurfacer.txtOverlap.Text = "10"
            num = 10
            Exit Sub
        End If
        If num > 99 Then 'greater than 99?
            MsgBox("The overlap value can't be more than 99%...setting to the default value of 10%", MsgBoxStyle.OkOnly, "Overlap Percentage error")
            frmSurfacer.txtOverlap.Text = "10"
            num = 10
        End If
    End Sub

    Public Sub FindPath()
        PAthString = GetSetting("DranoRex", "UserData", "uAppPath", "")

        ' SendShell appends "/DranoRex 3/SB3.EXE" itself, so this folder is removed from the stored
        ' path.
        PAthString = PAthString.Replace(IO.Path.DirectorySeparatorChar & "DranoRex 3", "")

    End Sub
End Module
