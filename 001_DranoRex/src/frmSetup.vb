Imports System.IO

Public Class frmSetup

    ''' <summary>
    ''' Stays False until the end of frmSetup_Load. SaveForms and cboWorkBook_SelectedIndexChanged
    ''' check it, so handlers that fire while controls are filled during loading neither rewrite the
    ''' forms file nor reload buttons.
    ''' </summary>
    Private isLoaded As Boolean = False

    ''' <summary>
    ''' On closing, the storage option and the non-empty path and account fields are saved;
    ''' placement is written separately when the form is disposed.
    ''' </summary>
    Private Sub frmSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveConfigSettings()
    End Sub

    Private Sub frmSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting these check boxes raises their CheckedChanged handlers when the value changes,
        ' and those handlers write the Setup settings again. chkAutoA's handler may also call
        ' SaveForms, which returns at once because isLoaded is still False.
        chkTest.Checked = isSetUp
        chkAutoA.Checked = cForm.isAutoArrange
        ' Val turns the stored text into a number. The third argument, cForm's position moved 100
        ' down and 200 right, is passed as the default. Only Top and Left are restored here; the
        ' width is set to a fixed 898 further down.
        Me.Top = Val(XMLReadSetting("Placments", Me.Name & "_Top", cForm.Top + 100, "", ""))
        Me.Left = Val(XMLReadSetting("Placments", Me.Name & "_Left", cForm.Left + 200, "", ""))

        chkUseScript.Checked = XMLReadSetting("Scripting", "UseScript", 0, "", "")
        ' Only the file name is shown; the full path stays in the Scripting/ScriptFile setting.
        ' Setting the text also fires txtScriptName_TextChanged.
        txtScriptName.Text = Path.GetFileName(XMLReadSetting("Scripting", "ScriptFile", "", "", ""))

        ' Txt_KeyUp takes no parameters, so these lines rely on Visual Basic's relaxed delegate
        ' conversion. Each key release or status change re-applies every button field to
        ' cForm.btn.
        AddHandler txtAction.KeyUp, AddressOf Txt_KeyUp
        AddHandler TxtCaption.KeyUp, AddressOf Txt_KeyUp
        AddHandler txtHeight.KeyUp, AddressOf Txt_KeyUp
        AddHandler txtLeft.KeyUp, AddressOf Txt_KeyUp
        AddHandler txtTop.KeyUp, AddressOf Txt_KeyUp
        AddHandler txtWidth.KeyUp, AddressOf Txt_KeyUp
        AddHandler txtbtnPicture.KeyUp, AddressOf Txt_KeyUp
        AddHandler cboSBstatus.SelectedIndexChanged, AddressOf Txt_KeyUp
        ' Each text change counts toward the threshold in Txt_Changed for marking the button
        ' dirty.
        AddHandler txtAction.TextChanged, AddressOf Txt_Changed
        AddHandler TxtCaption.TextChanged, AddressOf Txt_Changed
        AddHandler txtHeight.TextChanged, AddressOf Txt_Changed
        AddHandler txtLeft.TextChanged, AddressOf Txt_Changed
        AddHandler txtTop.TextChanged, AddressOf Txt_Changed
        AddHandler txtWidth.TextChanged, AddressOf Txt_Changed
        AddHandler txtbtnPicture.TextChanged, AddressOf Txt_Changed

        AddHandler txtformCaption.KeyUp, AddressOf TxtForm_KeyUp
        AddHandler txtformCaption.TextChanged, AddressOf TxtForm_Changed

        ' These are wired to Click rather than CheckedChanged, so only a user click, plus the
        ' direct calls in SetConfigFile, resizes the group and stores the option.
        AddHandler optProgramData.Click, AddressOf SetConfigFile_CheckedChanged
        AddHandler optCustom.Click, AddressOf SetConfigFile_CheckedChanged
        AddHandler optGoogle.Click, AddressOf SetConfigFile_CheckedChanged

        ' Index layout: 0 is "none", 1 to 12 are Input 1 to 12, and 13 to 24 are Output 1 to 12.
        ' The raw SelectedIndex becomes DisplaySBStatus, so "Output 3" is 15.
        cboSBstatus.Items.Add("none")
        For i As Integer = 1 To 12
            cboSBstatus.Items.Add("Input " & i)
        Next
        For i As Integer = 1 To 12
            cboSBstatus.Items.Add("Output " & i)
        Next

        ' The panels are moved into GroupBox2 so that the Location set in
        ' SetConfigFile_CheckedChanged is relative to the group box. This must happen before
        ' SetConfigFile positions them.
        GroupBox2.Controls.Add(panGoogle)
        GroupBox2.Controls.Add(panSetCustom)

        SetConfigFile()

        ' The item order matches the FormBorderStyle enumeration values 0 to 6, so
        ' cboFromBorderStyle_SelectedIndexChanged can assign SelectedIndex directly; for example,
        ' "Sizable" is index 4.
        cboFromBorderStyle.Items.Add("None")
        cboFromBorderStyle.Items.Add("FixedSingle")
        cboFromBorderStyle.Items.Add("Fixed3D")
        cboFromBorderStyle.Items.Add("FixedDialog")
        cboFromBorderStyle.Items.Add("Sizable")
        cboFromBorderStyle.Items.Add("FixedToolWindow")
        cboFromBorderStyle.Items.Add("SizableToolWindow")

        Me.Width = 898
        load_Tool_Tips()

        ' Set last, so everything triggered during loading still sees the form as not loaded.
        isLoaded = True

    End Sub

    Private Sub frmSetup_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Width and Height are stored as well, although Load reads back only Top and Left.
        XMLWriteSettings("Placments", Me.Name & "_Top", Me.Top, "", "")
        XMLWriteSettings("Placments", Me.Name & "_Left", Me.Left, "", "")
        XMLWriteSettings("Placments", Me.Name & "_Width", Me.Width, "", "")
        XMLWriteSettings("Placments", Me.Name & "_Height", Me.Height, "", "")

        Console.WriteLine(txtScriptName.Text)

    End Sub

#Region "form key events"

    Private Sub frmSetup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub

#End Region

#Region "Subs"

    ''' <summary>
    ''' Delays of 1 ms make tips appear almost at once, and ShowAlways shows them even when the form
    ''' is inactive.
    ''' </summary>
    Private Sub load_Tool_Tips()
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1
        ToolTip1.ReshowDelay = 1
        ToolTip1.ShowAlways = True
        ToolTip1.SetToolTip(btnCreate, "Select SBP files to link to a button(s).  Multiple files can be selected ")
        ToolTip1.SetToolTip(TxtCaption, "The text displayed on the button ")
        ToolTip1.SetToolTip(txtLeft, "Set left side of button")
        ToolTip1.SetToolTip(txtTop, "Set top postion of button")
        ToolTip1.SetToolTip(txtHeight, "Set height of button")
        ToolTip1.SetToolTip(txtWidth, "Set width of button")
        ToolTip1.SetToolTip(txtAction, "Set the file to run when button is clicked")
        ToolTip1.SetToolTip(chkAutoA, "If checked the buttons are auto sized to fit the form")
        ToolTip1.SetToolTip(chkTest, "If checked the setup form will not open on next start.  When button is clicked Sb3 will open and run the linked file")
        ToolTip1.SetToolTip(btnRemove, "Remove selected button from form")
        ToolTip1.SetToolTip(Button2, "Set option to how DranoRexs Control software starts the file")
        ToolTip1.SetToolTip(btnNewForm, "Creates a new form to place buttons on")
        ToolTip1.SetToolTip(cboFromBorderStyle, "Sets the forms border style")
        ToolTip1.SetToolTip(txtformCaption, "Sets the Caption of the selected form")
        ToolTip1.SetToolTip(btnRemoveForm, "Deletes the selected form and all buttons on the form")
        ToolTip1.SetToolTip(optProgramData, "Save button config file to the program data folder (" & Application.CommonAppDataPath & ")")
        ToolTip1.SetToolTip(optCustom, "Save button config file to a custom loactaion.  Defalut(" & Application.CommonAppDataPath & ")")
        ToolTip1.SetToolTip(optGoogle, "Save button config file to a Google documents spread sheet.")
    End Sub

    ''' <summary>
    ''' The option is read as text. For "0" and "1" it checks the matching button, runs the layout
    ''' handler directly and writes the same value back; "2" or any other value checks nothing.
    ''' </summary>
    Private Sub SetConfigFile()
        Dim Op As String = XMLReadSetting("Button_Config", "Option", 0, "", "")
        Select Case Op
            Case "0" 'programdata
                optProgramData.Checked = True
                SetConfigFile_CheckedChanged(optProgramData, New EventArgs)
                XMLWriteSettings("Button_Config", "Option", 0, "", "")
            Case "1" 'custom
                optCustom.Checked = True
                SetConfigFile_CheckedChanged(optCustom, New EventArgs)
                XMLWriteSettings("Button_Config", "Option", 1, "", "")
            Case "2" 'google docs
        End Select

        ' These boxes are filled after the Select, so a SaveConfigSettings call from the handler
        ' above sees their earlier contents. Setting txtCustomConfig here fires its TextChanged
        ' handler, which saves again.
        txtCustomConfig.Text = XMLReadSetting("Button_config", "txtCustomConfig", Application.CommonAppDataPath, "", "")
        txtGuserName.Text = XMLReadSetting("Button_config", "txtGuserName", "", "", "")
        txtGPassword.Text = XMLReadSetting("Button_config", "txtGPassword", "", "", "")
        txtBarCodeLoc.Text = XMLReadSetting("Barcode_Loc", "txtBarCodeLoc", Application.CommonAppDataPath, "", "")
    End Sub

    ''' <summary>
    ''' Called on closing, on option clicks and on several TextChanged events.
    ''' </summary>
    Public Sub SaveConfigSettings()
        ' Op stays "-1" when no radio button is checked. The comparison below converts it to a
        ' number, so -1 > -1 is False and the stored option is left as it was.
        Dim Op As String = "-1"
        If optProgramData.Checked = True Then
            Op = 0
        ElseIf optCustom.Checked = True Then
            Op = 1
        ElseIf optGoogle.Checked = True Then
            Op = 2
        End If
        If Op > -1 Then XMLWriteSettings("Button_Config", "Option", Op, "", "")

        ' A string compared with > "" is True for any non-empty text, so blank boxes never clear a
        ' stored value.
        If txtCustomConfig.Text > "" Then XMLWriteSettings("Button_config", "txtCustomConfig", txtCustomConfig.Text, "", "")
        If txtGuserName.Text > "" Then XMLWriteSettings("Button_config", "txtGuserName", txtGuserName.Text, "", "")
        If txtGPassword.Text > "" Then XMLWriteSettings("Button_config", "txtGPassword", txtGPassword.Text, "", "")
        If cboSpreadSheet.Text > "" Then XMLWriteSettings("Button_config", "txtSpreadSheet", cboSpreadSheet.Text, "", "")
        If cboWorkBook.Text > "" Then XMLWriteSettings("Button_config", "txtWorkBook", cboWorkBook.Text, "", "")
        If txtBarCodeLoc.Text > "" Then XMLWriteSettings("Barcode_Loc", "txtBarCodeLoc", txtBarCodeLoc.Text, "", "")


    End Sub


    ''' <summary>
    ''' CheckState is written as its enum number: 0 for unchecked, 1 for checked.
    ''' </summary>
    Private Sub chkTest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTest.CheckedChanged
        isSetUp = chkTest.Checked
        XMLWriteSettings("Setup", "Run", chkTest.CheckState, "", "")
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' And evaluates both sides, and both must hold, so an empty list or a btnIndex of -1 makes
        ' the click do nothing.
        If cForm.arrbtn.Count > 0 And cForm.btnIndex >= 0 Then
            Dim index As Integer = cForm.btnIndex
            cForm.arrbtn.RemoveAt(index)
            cForm.btn.Dispose()
            ' After this, a second click does nothing until btnIndex is set again.
            cForm.btnIndex = -1
        End If
    End Sub


    ''' <summary>
    ''' Caption may be blank, but height, width, action, left and top must all be non-empty, or
    ''' nothing is applied.
    ''' </summary>
    Private Sub Txt_KeyUp()
        If txtHeight.Text = "" Then Exit Sub
        If txtWidth.Text = "" Then Exit Sub
        If txtAction.Text = "" Then Exit Sub
        If txtLeft.Text = "" Then Exit Sub
        If txtTop.Text = "" Then Exit Sub

        Try
            cForm.btn.Text = TxtCaption.Text
            ' The text is converted implicitly to Integer. Non-numeric input throws, and the outer
            ' Catch ends the update silently; for example, a height of "abc" keeps the new caption
            ' but changes nothing after it.
            cForm.btn.Height = txtHeight.Text
            cForm.btn.Width = txtWidth.Text
            cForm.btn.SbFileToStart = txtAction.Text
            cForm.btn.Left = txtLeft.Text
            cForm.btn.Top = txtTop.Text
            cForm.btn.DisplaySBStatus = cboSBstatus.SelectedIndex
            Try
                cForm.btn.BackgroundImageLayout = ImageLayout.Zoom
                ' The old image is disposed before the new one loads. If loading fails, for
                ' instance with a blank or missing path, the button is left with no background
                ' image.
                If cForm.btn.BackgroundImage IsNot Nothing Then cForm.btn.BackgroundImage.Dispose()
                cForm.btn.BackgroundImage = Image.FromFile(txtbtnPicture.Text)
            Catch ex As Exception
                cForm.btn.BackgroundImage = Nothing
            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Counts TextChanged events from the button edit boxes.
    ''' </summary>
    Dim c As Integer
    ''' <summary>
    ''' The first six changes are ignored. Once c passes 6 it is held at 6, so the seventh change
    ''' and every one after it set isButtonDirty: c goes 6 to 7, the flag is set, and c returns to
    ''' 6.
    ''' </summary>
    Private Sub Txt_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        c += 1
        If c > 6 Then
            cForm.isButtonDirty = True
            c = 6
        End If
    End Sub

    ''' <summary>
    ''' A blank caption is skipped. Otherwise the caption goes to cForm, all open button forms are
    ''' saved, and any failure is shown to the user.
    ''' </summary>
    Private Sub TxtForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If txtformCaption.Text = "" Then Exit Sub
        Try
            cForm.Text = txtformCaption.Text
            SaveForms()
        Catch ex As Exception
            MessageBox.Show("The forms could not be saved: " & ex.Message)

        End Try
    End Sub

    Private Sub TxtForm_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Stores the choice, auto-sizes cForm's buttons when it is switched on, and saves the forms
    ''' list unless cForm.FromButtonForm is True.
    ''' </summary>
    Private Sub chkAutoA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutoA.CheckedChanged
        cForm.isAutoArrange = chkAutoA.Checked
        XMLWriteSettings("Setup", "AutoArrange", chkAutoA.CheckState, "", "")
        If cForm.isAutoArrange = True Then cForm.AutoSizeButtons()
        If cForm.FromButtonForm = False Then SaveForms()
    End Sub

    ''' <summary>
    ''' None becomes Sizable; any other style becomes None.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If cForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
            cForm.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Else
            cForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim fileNames As String() 'array for multi-selected file names
        Dim fileName As String
        Dim i As Integer
        Dim dlg As New System.Windows.Forms.OpenFileDialog()
        With dlg
            .Title = "Import email List"
            .Filter = "DranoRex Part Files (*.sbp)|*.sbp|DranoRex Custom Files (*.sbc)|*.sbc|All Files (*.*)|*.*"
            .InitialDirectory = "C:\SbParts"
            .FileName = ""
            .Multiselect = True 'ALLOw mutli-selection of files
            .ShowDialog()

            ' ShowDialog's result is not checked; an empty FileName after the dialog closes is
            ' what ends the sub when nothing was picked.
            If Len(.FileName) = 0 Then
                fileName = ""
                Exit Sub
            Else
                fileNames = .FileNames
            End If
        End With

        ' Without auto-arrange, each button is offset by 20 from the previous one in the first two
        ' AddButton arguments: 40,40, then 60,60, then 80,80.
        Dim n As Integer = 40
        Dim w As Integer = 40

        For i = 0 To fileNames.Length - 1
            ' The caption is the name without folder or extension, so C:\SbParts\Mixer.sbp gives
            ' Mixer.
            fileName = Path.GetFileNameWithoutExtension(fileNames(i))
            If chkAutoA.CheckState = CheckState.Checked Then
                ' With auto-arrange, every button is added at 40,40, and AutoSizeButtons lays them
                ' out after the loop.
                cForm.AddButton(40, 40, fileName, 40, 40, fileNames(i), 1, 0, 0, txtbtnPicture.Text, cboSBstatus.SelectedIndex)
            Else
                cForm.AddButton(n, w, fileName, 40, 40, fileNames(i), 1, 0, 0, txtbtnPicture.Text, cboSBstatus.SelectedIndex)
                n = n + 20
                w = w + 20
            End If
        Next

        If chkAutoA.CheckState = CheckState.Checked Then cForm.AutoSizeButtons()
    End Sub

    ''' <summary>
    ''' Shows the panel for the clicked option, sizes GroupBox2 and the form to fit, and stores the
    ''' option number. The case is chosen by comparing the sender's Name.
    ''' </summary>
    Private Sub SetConfigFile_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim rb As RadioButton = CType(sender, RadioButton)
        ' The size (5, 42) becomes the point (5, 42), the spot inside GroupBox2 where the visible
        ' panel is placed.
        Dim ss As New Size(5, 159 - 117)
        Dim ptOpCustom As New Point(ss)
        Dim option_value As String
        option_value = 0
        Select Case rb.Name
            Case optProgramData.Name
                panSetCustom.Visible = False
                panGoogle.Visible = False
                ' Group heights are 72 with no panel, 98 with the custom-folder panel and 215 with
                ' the Google panel.
                GroupBox2.Height = 72
                option_value = 0
            Case optCustom.Name
                panSetCustom.Visible = True
                panGoogle.Visible = False
                panSetCustom.Location = ptOpCustom
                GroupBox2.Height = 98
                option_value = 1
            Case optGoogle.Name
                panGoogle.Visible = True
                panSetCustom.Visible = False
                panGoogle.Location = ptOpCustom
                GroupBox2.Height = 215
                option_value = 2
        End Select
        XMLWriteSettings("Button_Config", "Option", option_value, "", "")
        Console.WriteLine(XMLReadSetting("Button_Config", "Option", option_value, "", ""))
        ' The form ends 45 pixels below the group; a group at top 300 with the custom panel gives
        ' 300 + 98 + 45 = 443.
        Me.Height = GroupBox2.Top + GroupBox2.Height + 45

        ' This also rewrites the option from whichever radio button is checked.
        SaveConfigSettings()

    End Sub

    Private Sub cboWorkBook_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWorkBook.SelectedIndexChanged
        ' Ignored during loading. Afterwards, the sheet and workbook names are stored before
        ' cForm.LoadButtons runs, so the stored values match the current selection.
        If isLoaded = True Then
            If cboSpreadSheet.Text > "" Then XMLWriteSettings("Button_config", "txtSpreadSheet", cboSpreadSheet.Text, "", "")
            If cboWorkBook.Text > "" Then XMLWriteSettings("Button_config", "txtWorkBook", cboWorkBook.Text, "", "")
            cForm.LoadButtons()
        End If
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fbd As New FolderBrowserDialog
        ' Cancel leaves the path unchanged. A new path fires txtCustomConfig_TextChanged, which
        ' saves it.
        If fbd.ShowDialog() = DialogResult.Cancel Then Exit Sub
        txtCustomConfig.Text = fbd.SelectedPath
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmsbStartMethods.ShowDialog()
    End Sub

    Private Sub cboFromBorderStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFromBorderStyle.SelectedIndexChanged
        ' Relies on the item order set in Load matching the enum.
        cForm.FormBorderStyle = cboFromBorderStyle.SelectedIndex
        If cForm.FromButtonForm = False Then SaveForms()
    End Sub

    Private Sub btnNewForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewForm.Click
        ' cForm's buttons are saved before a new frmMain is created.
        cForm.SaveButtons()
        Dim f As New frmMain

        Dim FormList1 As New List(Of String)
        Dim i As Integer = 0
        For Each a In My.Application.OpenForms
            If a.Name.Substring(0, 6) = "Button" And a.Visible = True Then
                FormList1.Add(a.Name)
            End If
        Next

        Dim BtnFound As Boolean = False
        Dim BName As String = ""
        Dim n As Integer
        ' Tries Button1 to Button1000 and takes the first name not in the list; with Button1 and
        ' Button3 open, it picks Button2. If all 1000 are taken, BName stays empty.
        For n = 1 To 1000
            For i = 0 To FormList1.Count - 1
                If FormList1(i) = "Button" & n Then
                    BtnFound = True
                    Exit For
                End If
            Next
            If BtnFound = False Then
                BName = "Button" & n
                Exit For
            End If
            BtnFound = False
        Next

        ' The button file is the form name plus .csv, for example Button2.csv.
        f.ButtonFile = BName & ".csv"
        f.Name = BName
        f.Text = BName
        f.Show()

        ' Runs after Show so the new, visible form is included in the saved list.
        SaveForms()

    End Sub

    Private Sub btnRemoveForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveForm.Click
        ' The form is hidden rather than closed, so SaveForms, which counts only visible Button
        ' forms, drops it from the list.
        cForm.Visible = False
        FormCount -= 1
        Dim csvFile As String = Application.CommonAppDataPath & "/" & cForm.Name & ".csv"
        If File.Exists(csvFile) Then
            File.Delete(csvFile)
        End If

        Dim op As String = XMLReadSetting("Button_Config", "Option", 0, "", "")
        Select Case op
            Case "0" 'programdata
            Case "1" 'custom
            Case "2" 'google docs
        End Select
        SaveForms()
    End Sub

    Public Sub SaveForms()
        ' Returns at once until loading has finished.
        If isLoaded = False Then Exit Sub
        Dim f As frmMain
        Dim fromNames As String = ""

        ' Deleting the file first means hidden or closed forms leave no stale section behind.
        If File.Exists(formsINI) Then File.Delete(formsINI)

        Dim n As Integer
        For Each f1 As Form In My.Application.OpenForms
            ' Each visible form whose name starts with Button gets a section named after it. The
            ' section holds placement, the auto-arrange flag, the border style as its enum number
            ' and the caption; the cast to frmMain gives access to isAutoArrange.
            If f1.Name.Substring(0, 6) = "Button" And f1.Visible = True Then
                n += 1
                f = CType(f1, frmMain)
                fromNames = fromNames & f1.Name & "|"
                XMLWriteSettings(f1.Name, "Top", f1.Top, formsINI, "")
                XMLWriteSettings(f1.Name, "Left", f1.Left, formsINI, "")
                XMLWriteSettings(f1.Name, "Width", f1.Width, formsINI, "")
                XMLWriteSettings(f1.Name, "Height", f1.Height, formsINI, "")
                XMLWriteSettings(f1.Name, "AutoA", f.isAutoArrange, formsINI, "")
                XMLWriteSettings(f1.Name, "Style", f1.FormBorderStyle, formsINI, "")
                XMLWriteSettings(f1.Name, "Caption", f1.Text, formsINI, "")
            End If
        Next
        ' Names are joined with a trailing bar, e.g. "Button1|Button2|", and NumberOf is then 2.
        ' Both go to the default settings file, not formsINI.
        XMLWriteSettings("Button_config", "FromNames", fromNames, "", "")
        XMLWriteSettings("Button_config", "NumberOf", n, "", "")

        Dim op As String = XMLReadSetting("Button_Config", "Option", 0, "", "")
        Select Case op
            Case "0" 'programdata
            Case "1" 'custom
            Case "2" 'google docs
        End Select

   
    End Sub

    ''' <summary>
    ''' Every edit, including a path set by the browse button, is saved immediately.
    ''' </summary>
    Private Sub txtCustomConfig_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomConfig.TextChanged
        SaveConfigSettings()
    End Sub

    Private Sub btnGetPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPicture.Click
        Dim dlg As New OpenFileDialog
        If dlg.ShowDialog() = DialogResult.Cancel Then Exit Sub
        txtbtnPicture.Text = dlg.FileName
        cForm.btn.DisplayPicture = dlg.FileName
        ' Called directly because picking a file raises no KeyUp. It still applies nothing if any
        ' required box is blank.
        Txt_KeyUp()
    End Sub

    Private Sub btnBrowseScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseScript.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "VB Script (*.vbs)|*.vbs|All files (*.*)|*.*"
        If dlg.ShowDialog() = DialogResult.Cancel Then Exit Sub
        ' The box shows only the file name while the full path is stored.
        txtScriptName.Text = Path.GetFileName(dlg.FileName)
        XMLWriteSettings("Scripting", "ScriptFile", dlg.FileName, "", "")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveConfigSettings()
    End Sub

    Private Sub txtScriptName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtScriptName.TextChanged
        SaveConfigSettings()
    End Sub

    Private Sub chkUseScript_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseScript.CheckedChanged
        ' Stored as 0 or 1, which Load reads back into the check box.
        Select Case chkUseScript.Checked
            Case False : XMLWriteSettings("Scripting", "UseScript", 0, "", "")
            Case True : XMLWriteSettings("Scripting", "UseScript", 1, "", "")
        End Select
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim fbd As New FolderBrowserDialog
        If fbd.ShowDialog() = DialogResult.Cancel Then Exit Sub
        ' Only the box is updated here; SaveConfigSettings writes the folder the next time it
        ' runs, for example on closing.
        txtBarCodeLoc.Text = fbd.SelectedPath
    End Sub

#End Region

End Class
