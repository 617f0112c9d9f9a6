''' <summary>
''' The main form: it re-creates the saved button forms, reads the controller's state for their
''' status circles, and takes the part numbers that a barcode scanner types.
''' </summary>
Public Class frmStartUp

    Public SBregRead As ReadReg.ReadReg

    Private Sub frmStartUp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The setting comes back as text and is converted to Boolean: the default "0" gives False,
        ' and the "1" that XMLWriteSettings stores for CheckState.Checked gives True.
        isSetUp = XMLReadSetting("Setup", "Run", 0, "", "")

        ' The handlers are attached before the timer starts, because the first read raises every
        ' event and the buttons should paint the state it finds.
        SBregRead = New ReadReg.ReadReg
        AddHandler SBregRead.Inputs_Changed, AddressOf SBStatus_Changed
        AddHandler SBregRead.Outputs_Changed, AddressOf SBStatus_Changed
        SBregRead.Timer_Enable = True

        ' FromNames is a "|"-separated list of form names; when nothing is saved, one form named
        ' Button1 is created.
        Dim fromNames As String = XMLReadSetting("Button_config", "FromNames", "", "", "")
        If fromNames = "" Then fromNames = "Button1|"
        Dim first As frmMain = Nothing
        For Each name As String In fromNames.Split("|"c)
            ' Empty entries, such as the one after a trailing "|", are skipped.
            If name = "" Then Continue For
            Dim f As New frmMain
            f.Name = name
            f.ButtonFile = name & ".csv"
            ' Manual placement lets the saved Top and Left take effect; each default is the form's
            ' current value, so an unsaved key leaves the form as it is.
            f.StartPosition = FormStartPosition.Manual
            f.Top = XMLReadSetting(name, "Top", f.Top, formsINI, "")
            f.Left = XMLReadSetting(name, "Left", f.Left, formsINI, "")
            f.Width = XMLReadSetting(name, "Width", f.Width, formsINI, "")
            f.Height = XMLReadSetting(name, "Height", f.Height, formsINI, "")
            f.isAutoArrange = XMLReadSetting(name, "AutoA", False, formsINI, "")
            f.FormBorderStyle = XMLReadSetting(name, "Style", CInt(f.FormBorderStyle), formsINI, "")
            f.Text = XMLReadSetting(name, "Caption", name, formsINI, "")
            ' The buttons are loaded from "name.csv" before Show, so an auto-arranged form lays
            ' out its full set on its first resize.
            f.LoadButtons()
            f.Show()
            If first Is Nothing Then first = f
        Next
        ' Show activates each form in turn, and Activated sets cForm to that form, so cForm ends
        ' on the last form shown; this line sets it back to the first.
        cForm = first

        ' The setup window opens only in development mode.
        If Not isSetUp Then frmSetup.Show()
    End Sub

    Private Sub frmStartUp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The setup window saves each button form's placement to formsINI before it closes.
        If Application.OpenForms.OfType(Of frmSetup)().Any() Then
            frmSetup.SaveForms()
            frmSetup.Close()
        End If
        ' Only forms that are still visible write their buttons to their files.
        For Each f As frmMain In Application.OpenForms.OfType(Of frmMain)().Where(Function(form) form.Visible).ToList()
            f.SaveButtons()
        Next
    End Sub

    ''' <summary>The buttons read the state when they paint, so a change repaints those of the open button forms.</summary>
    Private Sub SBStatus_Changed()
        ' Every open button form's buttons are invalidated, so each repaints with the new state.
        For Each f As frmMain In Application.OpenForms.OfType(Of frmMain)()
            For Each b As clsButton In f.arrbtn
                b.Invalidate()
            Next
        Next
    End Sub

    ''' <summary>A scanner types a part number and Enter: the part's file runs in SB3.</summary>
    Private Sub txtScan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScan.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        ' Suppressing the key stops Enter from reaching the box.
        e.SuppressKeyPress = True
        Dim partNumber As String = txtScan.Text.Trim()
        ' The box is cleared before the lookup, so the next scan starts empty even when this one
        ' is refused.
        txtScan.Clear()
        If partNumber = "" Then Exit Sub

        Dim part As clsScan = FindPart(partNumber)
        If part Is Nothing Then
            MessageBox.Show("Part number " & partNumber & " is not in the barcode list " & BarcodeFile)
            Exit Sub
        End If
        ' For P100 with open 1, close 0 and display 3, the scanned-part window shows its three
        ' fields and SB3 receives "/parts/a.sbp,,2,,0,9".
        FrmScanned.lbl_PartNumber.Text = part.Part_Number
        FrmScanned.lblFileLoc.Text = part.File_Location
        FrmScanned.lblDescription.Text = part.File_Description
        FrmScanned.Show()
        StartSB3(SbCommandLine(part.File_Location, part.SB_Open, part.Sb_Close, part.Sb_Display))
    End Sub

End Class
