Imports System.IO
Imports System.Reflection
Imports DranoRex
Imports Xunit

Public Class DranoRexTests
    Implements IDisposable

    ''' <summary>SB3's stand-in lies beside the tests and logs each command line that it is started with.</summary>
    Private Shared ReadOnly SB3Log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SB3.log")

    ''' <summary>Removes the files that the program keeps in its data folder.</summary>
    Private Shared Sub DeleteDataFiles()
        For Each name As String In {"Settings.xml", "Forms.xml", "Button1.csv", "Button2.csv", BarcodeFile}
            File.Delete(Path.Combine(Application.CommonAppDataPath, name))
        Next
    End Sub

    ''' <summary>
    ''' Each test starts with no data files, in development mode, with no current form, and with
    ''' uAppPath set to the test folder, so StartSB3 finds SB3.EXE there.
    ''' </summary>
    Public Sub New()
        DeleteDataFiles()
        isSetUp = False
        cForm = Nothing
        SaveSetting("DranoRex", "UserData", "uAppPath", AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection, so forms can leave OpenForms while the loop disposes them.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        DeleteDataFiles()
    End Sub

    ''' <summary>
    ''' The form is set up the way frmStartUp sets each form up, but it is not shown; it becomes
    ''' cForm as the first form would.
    ''' </summary>
    Private Shared Function NewButtonForm(ByVal name As String) As frmMain
        Dim f As New frmMain()
        f.Name = name
        f.ButtonFile = name & ".csv"
        cForm = f
        Return f
    End Function

    ''' <summary>Runs the action and returns the line that SB3 was started with, or Nothing when it was not started.</summary>
    Private Shared Function SB3Receives(ByVal action As Action) As String
        ' The count taken beforehand keeps a line logged by an earlier test from being taken for a
        ' new one.
        Dim before As Integer = If(File.Exists(SB3Log), File.ReadAllLines(SB3Log).Length, 0)
        action()
        ' Shell is called with Wait False, so the line may appear only after StartSB3 returns; if
        ' no new line comes, the result is Nothing.
        If Not Ui.WaitFor(Function() File.Exists(SB3Log) AndAlso File.ReadAllLines(SB3Log).Length > before) Then Return Nothing
        Return File.ReadAllLines(SB3Log).Last()
    End Function

    <Fact>
    Public Sub SettingIsReadBackOrItsDefault()
        ' With no settings file, the default 7 is returned as "7".
        Assert.Equal("7", XMLReadSetting("Section", "Key", 7, "", ""))
        XMLWriteSettings("Section", "Key", CheckState.Checked, "", "")
        XMLWriteSettings("Section", "Other", True, "", "")
        Assert.Equal("1", XMLReadSetting("Section", "Key", 7, "", ""))
        Assert.True(CBool(XMLReadSetting("Section", "Other", False, "", "")))

        ' The temporary file is deleted, so XMLWriteSettings creates a fresh document with a
        ' Settings root.
        Dim formsFile As String = Path.GetTempFileName()
        File.Delete(formsFile)
        XMLWriteSettings("Button1", "Caption", "Cuts", formsFile, "")
        Assert.Equal("Cuts", XMLReadSetting("Button1", "Caption", "", formsFile, ""))
        ' The same section and key in the program's own settings file stay unset, so the two files
        ' are kept apart.
        Assert.Equal("", XMLReadSetting("Button1", "Caption", "", "", ""))
        File.Delete(formsFile)
    End Sub

    <Fact>
    Public Sub ButtonsAreSavedAndLoadedWithAllTheirValues()
        Dim f = NewButtonForm("Button1")
        ' The caption holds a comma and quotes, and the path holds a space; SaveButtons quotes
        ' each value and doubles its quotes, so TextFieldParser reads every value back whole.
        f.AddButton(10, 20, "Cut, ""A""", 30, 40, "/parts/a b.sbp", 2, 1, 3, "", 5)
        f.SaveButtons()

        Dim loaded = NewButtonForm("Button1")
        loaded.LoadButtons()
        Dim b = loaded.arrbtn.Single()
        Assert.Equal({10, 20, 30, 40}, {b.Left, b.Top, b.Height, b.Width})
        Assert.Equal("Cut, ""A""", b.Text)
        Assert.Equal("/parts/a b.sbp", b.SbFileToStart)
        Assert.Equal({2, 1, 3, 5}, {b.SbStartMethond, b.SbClosetMethond, b.SbDisplaytMethond, b.DisplaySBStatus})
        Assert.Equal("", b.DisplayPicture)

        ' Option 1 keeps the button files in the custom folder.
        Dim custom As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dranorex-custom")).FullName
        ' The section names differ in case exactly as ButtonFolder reads them, and XML element
        ' names are case-sensitive.
        XMLWriteSettings("Button_Config", "Option", 1, "", "")
        XMLWriteSettings("Button_config", "txtCustomConfig", custom, "", "")
        f.SaveButtons()
        Assert.True(File.Exists(Path.Combine(custom, "Button1.csv")))
        Directory.Delete(custom, True)
    End Sub

    <Fact>
    Public Sub AutoArrangeFillsTheFormWithAGrid()
        Dim f = NewButtonForm("Button1")
        ' With 3 buttons: columns = Ceiling(Sqrt(3)) = 2, rows = Ceiling(3 / 2) = 2, w = 400 \ 2 =
        ' 200, h = 300 \ 2 = 150, so the third button starts a row at (0, 150).
        f.ClientSize = New Size(400, 300)
        For i As Integer = 1 To 3
            f.AddButton(40, 40, "B" & i, 40, 40, "", 1, 0, 0, "", -1)
        Next
        f.AutoSizeButtons()
        Assert.Equal({New Rectangle(0, 0, 200, 150), New Rectangle(200, 0, 200, 150), New Rectangle(0, 150, 200, 150)},
                     f.arrbtn.Select(Function(b) b.Bounds).ToArray())
    End Sub

    <Fact>
    Public Sub RemoveTakesTheSelectedButton()
        Dim f = NewButtonForm("Button1")
        f.AddButton(0, 0, "A", 40, 40, "", 1, 0, 0, "", -1)
        f.AddButton(0, 0, "B", 40, 40, "", 1, 0, 0, "", -1)
        f.Show()
        Dim setup As New frmSetup()
        setup.Show()
        ' With isSetUp False, the click selects A and fills the open setup window with its values
        ' instead of starting SB3.
        f.arrbtn(0).PerformClick()
        Assert.Equal("A", setup.TxtCaption.Text)
        setup.btnRemove.PerformClick()
        Assert.Equal({"B"}, f.arrbtn.Select(Function(b) b.Text).ToArray())
        Assert.False(f.Controls.Cast(Of Control)().Any(Function(c) c.Text = "A"))
        ' A second click, with no button selected, removes nothing.
        setup.btnRemove.PerformClick()
        Assert.Equal({"B"}, f.arrbtn.Select(Function(b) b.Text).ToArray())
    End Sub

    <Fact>
    Public Sub ScriptChoiceIsSavedAndACancelledBrowseKeepsTheScript()
        NewButtonForm("Button1").Show()
        XMLWriteSettings("Scripting", "ScriptFile", "/scripts/run.vbs", "", "")
        Dim setup As New frmSetup()
        setup.Show()
        setup.chkUseScript.Checked = True
        Assert.Equal("1", XMLReadSetting("Scripting", "UseScript", 0, "", ""))

        ' The browse dialog is answered with Cancel.
        Ui.AnswerWith(DialogResult.Cancel)
        setup.btnBrowseScript.PerformClick()
        Assert.Equal("/scripts/run.vbs", XMLReadSetting("Scripting", "ScriptFile", "", "", ""))
        Assert.Equal("run.vbs", setup.txtScriptName.Text)
    End Sub

    <Fact>
    Public Sub SavedFormsComeBackOnStart()
        ' The name Button2 shows that the start reads the saved form names instead of falling back
        ' to Button1.
        Dim f = NewButtonForm("Button2")
        f.AddButton(0, 0, "A", 40, 40, "", 1, 0, 0, "", -1)
        f.Show()
        f.SetBounds(30, 40, 300, 200)
        f.Text = "Cuts"
        f.FormBorderStyle = FormBorderStyle.FixedSingle
        f.isAutoArrange = True
        f.SaveButtons()
        Dim setup As New frmSetup()
        setup.Show()
        setup.SaveForms()
        ' Both forms are disposed, so the only button form open afterwards is the one that the
        ' start re-creates.
        f.Dispose()
        setup.Dispose()

        ' Production mode keeps frmStartUp from opening the setup window, which the last assertion
        ' checks.
        XMLWriteSettings("Setup", "Run", CheckState.Checked, "", "")
        Dim main As New frmStartUp()
        main.Show()
        Dim restored = Application.OpenForms.OfType(Of frmMain)().Single()
        Assert.Equal("Button2", restored.Name)
        Assert.Equal({"Cuts", "30", "40", "FixedSingle", "True", "A"},
                     {restored.Text, CStr(restored.Left), CStr(restored.Top), restored.FormBorderStyle.ToString(), CStr(restored.isAutoArrange), restored.arrbtn.Single().Text})
        ' The shown form is still cForm after the start sets cForm to its first form.
        Assert.Same(restored, cForm)
        Assert.True(isSetUp)
        Assert.False(Application.OpenForms.OfType(Of frmSetup)().Any())
    End Sub

    <Fact>
    Public Sub ProductionClickStartsSB3WithTheButtonsMethods()
        Dim f = NewButtonForm("Button1")
        f.AddButton(0, 0, "A", 40, 40, "/parts/a.sbp", 0, 2, 3, "", -1)
        f.Show()
        isSetUp = True
        ' Open 0 is sent as 1, close 2 stays 2, and display 3 is sent as 9.
        Assert.Equal("/parts/a.sbp,,1,,2,9", SB3Receives(Sub() f.arrbtn(0).PerformClick()))

        isSetUp = False
        ' In development mode the click starts nothing and only selects the button.
        Assert.Null(SB3Receives(Sub() f.arrbtn(0).PerformClick()))
        Assert.Same(f.arrbtn(0), f.btn)
    End Sub

    ''' <summary>Types the text and Enter into the main form's scan box, as a scanner does.</summary>
    Private Shared Sub Scan(ByVal main As frmStartUp, ByVal text As String)
        main.txtScan.Text = text
        ' OnKeyDown is protected, so it is invoked by reflection; it raises KeyDown, which
        ' txtScan_KeyDown handles.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.txtScan, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub ScannedPartRunsItsFileAndAnUnknownOneIsRefused()
        ' P100's fields are bare; P200's are quoted, because its path holds a comma.
        File.WriteAllText(Path.Combine(Application.CommonAppDataPath, BarcodeFile), "P100,/parts/a.sbp,Top of A,1,0,3" & vbCrLf & """P200"",""/parts/b, c.sbp"",""B"",""0"",""2"",""0""" & vbCrLf)
        Dim main As New frmStartUp()

        Assert.Equal("/parts/a.sbp,,2,,0,9", SB3Receives(Sub() Scan(main, "P100")))
        Dim scanned = DranoRex.My.MyProject.Forms.FrmScanned
        Assert.Equal({"P100", "/parts/a.sbp", "Top of A"}, {scanned.lbl_PartNumber.Text, scanned.lblFileLoc.Text, scanned.lblDescription.Text})
        ' Open 0 is sent as 1, and display 0 stays 0.
        Assert.Equal("/parts/b, c.sbp,,1,,2,0", SB3Receives(Sub() Scan(main, "P200")))

        ' The message box for the unknown part is answered with OK.
        Ui.AnswerWith(DialogResult.OK)
        Assert.Null(SB3Receives(Sub() Scan(main, "P999")))
        Assert.Equal({"Part number P999 is not in the barcode list Barcodes.csv"}, Ui.Texts)
        ' An empty scan shows no message, so the count stays at one.
        Scan(main, "")
        Assert.Single(Ui.Texts)
    End Sub

    <Fact>
    Public Sub StatusChangeRepaintsStatusButtons()
        XMLWriteSettings("Setup", "Run", CheckState.Checked, "", "")
        ' Input_1 starts at 0, so the later change to 1 is a real difference from the first read.
        SaveSetting("DranoRex", "Controller", "Input_1", "0")
        Dim main = DranoRex.My.MyProject.Forms.frmStartUp
        main.Show()
        Dim b = Application.OpenForms.OfType(Of frmMain)().Single()
        ' The button's status value is 1, not the -1 used elsewhere.
        b.AddButton(0, 0, "A", 40, 40, "", 1, 0, 0, "", 1)
        Dim paints As Integer = 0
        AddHandler b.arrbtn(0).Paint, Sub(s, e) paints += 1
        Assert.True(Ui.WaitFor(Function() paints > 0))
        ' After the first paint, the pending messages are handled and the count is reset, so only
        ' a repaint caused by the change is counted.
        Application.DoEvents()
        paints = 0
        ' The timer's next read sees Input_1 changed, raises Inputs_Changed, and SBStatus_Changed
        ' invalidates the button.
        SaveSetting("DranoRex", "Controller", "Input_1", "1")
        Assert.True(Ui.WaitFor(Function() paints > 0))
    End Sub

End Class
