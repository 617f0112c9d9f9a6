' Collects the table size, bit diameter, overlap and cut depth for a surfacing job, restoring them
' from saved settings on load and saving them back when the form closes. The Done button is the
' only route to output. It may first warn about a large overlap, then asks for confirmation. After
' that it calls getFileOpen and checks CAncelled. Only if the file step was not cancelled does it
' call MakeSurfacerFile and then SendShell. Edits to the overlap box are checked by CheckOverlap
' through a one-shot timer rather than inside the TextChanged handler.
Option Strict Off
Option Explicit On
Friend Class frmSurfacer
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each No answer or cancelled file choice exits before MakeSurfacerFile, so nothing is written
	''' unless every prompt is accepted.
	''' </summary>
	Private Sub cmdDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDone.Click
        Dim result As Integer

        ' Val reads the leading number and ignores the rest, so "45mm" gives 45 and triggers the
        ' warning, while "abc" gives 0 and does not.
        If (Val(txtOverlap.Text)) > 40 Then
            result = MsgBox("It's going to take an AWFULLY long time to flatten your table top with that big of an overlap! Are you SURE that's what you want", MsgBoxStyle.YesNo, "Awfully large overlap!")

            ' Returning focus to the overlap box lets the user correct the value and press Done
            ' again.
            If result = MsgBoxResult.No Then
                txtOverlap.Focus()
                Exit Sub
            End If
        End If

        result = MsgBox("Next you'll select a name for your flattening file and run it in preview. Are you ready?", MsgBoxStyle.YesNo, "Creat file?")

        If result = MsgBoxResult.Yes Then
            Call getFileOpen()

            ' getFileOpen must run first because CAncelled is read right after it; a negative
            ' value stops before any file is made.
            If CAncelled < 0 Then
                result = MsgBox("You must select a file name...please try again", MsgBoxStyle.OkOnly, "Try Again")
                Exit Sub
            End If

            ' The file must be made before SendShell runs, since both follow the same successful
            ' name choice.
            Call MakeSurfacerFile()

            Call SendShell()

        Else
            MsgBox("Please try again", MsgBoxStyle.OkOnly, "Not ready yet")
        End If

    End Sub

    Private Sub cmdInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInfo.Click
        Dim mycommand As String

        ' The FAQ path comes from the application's own folder, so the text file must sit beside
        ' the executable.
        mycommand = PAthString & "/DranoRex 3/SBedit.EXE " & My.Application.Info.DirectoryPath & "/surfacerFAQ.txt"

        Shell(mycommand, AppWinStyle.MaximizedFocus)

    End Sub


    Private Sub frmSurfacer_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    Private Sub frmSurfacer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' FindPath is called before the settings are read, and each GetSetting falls back to its
        ' last argument when no value was saved, giving a 96 by 48 table on first run.
        Call FindPath()
        txtXSize.Text = GetSetting("dranorex\Virtual Tools\Surfacer", "Main", "TableX", "96")
        txtYSize.Text = GetSetting("dranorex\Virtual Tools\Surfacer", "Main", "TableY", "48")

        txtBitDiameter.Text = GetSetting("dranorex\Virtual Tools\Surfacer", "Main", "Bit_Diameter", "1.25")

        txtOverlap.Text = GetSetting("dranorex\Virtual Tools\Surfacer", "Main", "OverLap", "15")

        Depthtxt.Text = GetSetting("dranorex\Virtual Tools\Surfacer", "Main", "Depth", "-.03")
    End Sub

    Private Sub frmSurfacer_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub tmrOverlap_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrOverlap.Tick
        ' The timer disables itself, so several edits made before one tick lead to a single
        ' CheckOverlap call.
        tmrOverlap.Enabled = False
        Call CheckOverlap()
    End Sub

    Private Sub txtBitDiameter_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBitDiameter.Enter
        ' Selecting the whole contents on entry lets typing replace the old value instead of
        ' appending to it.
        txtBitDiameter.SelectionStart = 0
        txtBitDiameter.SelectionLength = Len(txtBitDiameter.Text)
    End Sub

    Private Sub txtOverlap_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOverlap.TextChanged
        ' Checking is deferred to the timer tick rather than done on every keystroke.
        tmrOverlap.Enabled = True
    End Sub

    Private Sub Depthtxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Depthtxt.Enter
        Depthtxt.SelectionStart = 0
        Depthtxt.SelectionLength = Len(Depthtxt.Text)
    End Sub

    Private Sub txtOverlap_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOverlap.Enter
        txtOverlap.SelectionStart = 0
        txtOverlap.SelectionLength = Len(txtOverlap.Text)
    End Sub

    Private Sub txtXSize_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXSize.Enter
        txtXSize.SelectionStart = 0
        txtXSize.SelectionLength = Len(txtXSize.Text)
    End Sub

    Private Sub txtYSize_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYSize.Enter
        txtYSize.SelectionStart = 0
        txtYSize.SelectionLength = Len(txtYSize.Text)
    End Sub

    Private Sub frmSurfacer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Values are saved as raw text under the same keys Load reads, so whatever is typed, valid
        ' or not, comes back next time.
        SaveSetting("dranorex\Virtual Tools\Surfacer", "Main", "TableX", txtXSize.Text)
        SaveSetting("dranorex\Virtual Tools\Surfacer", "Main", "TableY", txtYSize.Text)
        SaveSetting("dranorex\Virtual Tools\Surfacer", "Main", "Bit_Diameter", txtBitDiameter.Text)
        SaveSetting("dranorex\Virtual Tools\Surfacer", "Main", "OverLap", txtOverlap.Text)
        SaveSetting("dranorex\Virtual Tools\Surfacer", "Main", "Depth", Depthtxt.Text)
    End Sub
End Class
