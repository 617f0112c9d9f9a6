Imports System.IO

''' <summary>
''' A form of buttons, each starting a part file in SB3. Its name ("Button1", "Button2"...) names
''' its button file.
''' </summary>
Public Class frmMain

    ''' <summary>The file of this form's buttons, "ButtonN.csv", in the folder that the setup window chooses.</summary>
    Public ButtonFile As String
    Public arrbtn As New List(Of clsButton)
    ''' <summary>The index of the selected button in arrbtn, -1 for none.</summary>
    Public btnIndex As Integer = -1
    Public btn As clsButton
    Public isAutoArrange As Boolean
    Public isButtonDirty As Boolean
    ''' <summary>True while this form fills the setup window's controls, so that their handlers don't save.</summary>
    Public FromButtonForm As Boolean

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormCount += 1
    End Sub

    ''' <summary>
    ''' The form that is activated becomes the one that the setup window works on. Shown does the
    ''' same where no window manager reports the activation of a new form.
    ''' </summary>
    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        cForm = Me
        Dim setup As frmSetup = OpenSetup()
        If setup Is Nothing Then Exit Sub
        FromButtonForm = True
        setup.txtformCaption.Text = Text
        setup.cboFromBorderStyle.SelectedIndex = FormBorderStyle
        setup.chkAutoA.Checked = isAutoArrange
        FromButtonForm = False
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If isAutoArrange Then AutoSizeButtons()
    End Sub

    ''' <summary>The setup window when it is open, else Nothing.</summary>
    Private Shared Function OpenSetup() As frmSetup
        Return Application.OpenForms.OfType(Of frmSetup)().FirstOrDefault()
    End Function

    Public Sub AddButton(ByVal left As Integer, ByVal top As Integer, ByVal caption As String, ByVal height As Integer, ByVal width As Integer,
                         ByVal fileToStart As String, ByVal openMethod As Integer, ByVal closeMethod As Integer, ByVal displayMethod As Integer,
                         ByVal picture As String, ByVal status As Integer)
        Dim b As New clsButton()
        b.Left = left
        b.Top = top
        b.Text = caption
        b.Height = height
        b.Width = width
        b.SbFileToStart = fileToStart
        b.SbStartMethond = openMethod
        b.SbClosetMethond = closeMethod
        b.SbDisplaytMethond = displayMethod
        b.DisplayPicture = picture
        b.DisplaySBStatus = status
        If picture > "" Then
            Try
                b.BackgroundImageLayout = ImageLayout.Zoom
                b.BackgroundImage = Image.FromFile(picture)
            Catch ex As Exception
                b.BackgroundImage = Nothing
            End Try
        End If
        AddHandler b.Click, AddressOf Button_Click
        arrbtn.Add(b)
        Controls.Add(b)
        btn = b
        btnIndex = arrbtn.Count - 1
    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim b As clsButton = CType(sender, clsButton)
        If isSetUp Then
            StartSB3(SbCommandLine(b.SbFileToStart, b.SbStartMethond, b.SbClosetMethond, b.SbDisplaytMethond))
        Else
            SelectButton(b)
        End If
    End Sub

    ''' <summary>Makes the button the one that the setup window works on, and shows its values there.</summary>
    Private Sub SelectButton(ByVal b As clsButton)
        cForm = Me
        btn = b
        btnIndex = arrbtn.IndexOf(b)
        Dim setup As frmSetup = OpenSetup()
        If setup Is Nothing Then Exit Sub
        FromButtonForm = True
        setup.TxtCaption.Text = b.Text
        setup.txtHeight.Text = b.Height
        setup.txtWidth.Text = b.Width
        setup.txtLeft.Text = b.Left
        setup.txtTop.Text = b.Top
        setup.txtAction.Text = b.SbFileToStart
        setup.txtbtnPicture.Text = b.DisplayPicture
        setup.cboSBstatus.SelectedIndex = b.DisplaySBStatus
        FromButtonForm = False
    End Sub

    ''' <summary>Lays the buttons out in a grid that fills the form.</summary>
    Public Sub AutoSizeButtons()
        If arrbtn.Count = 0 Then Exit Sub
        Dim columns As Integer = CInt(Math.Ceiling(Math.Sqrt(arrbtn.Count)))
        Dim rows As Integer = CInt(Math.Ceiling(arrbtn.Count / columns))
        Dim w As Integer = ClientSize.Width \ columns
        Dim h As Integer = ClientSize.Height \ rows
        For i As Integer = 0 To arrbtn.Count - 1
            arrbtn(i).SetBounds((i Mod columns) * w, (i \ columns) * h, w, h)
        Next
    End Sub

    ''' <summary>The folder of the button files: "Button_Config"/"Option" 1 is the custom folder, else the program data.</summary>
    Private Shared Function ButtonFolder() As String
        If XMLReadSetting("Button_Config", "Option", 0, "", "") = "1" Then
            Return XMLReadSetting("Button_config", "txtCustomConfig", Application.CommonAppDataPath, "", "")
        End If
        Return Application.CommonAppDataPath
    End Function

    ''' <summary>Writes every button, with its eleven values, a line each to the button file.</summary>
    Public Sub SaveButtons()
        Using writer As New StreamWriter(Path.Combine(ButtonFolder(), ButtonFile))
            For Each b As clsButton In arrbtn
                Dim values As Object() = {b.Left, b.Top, b.Text, b.Height, b.Width, b.SbFileToStart, b.SbStartMethond,
                                          b.SbClosetMethond, b.SbDisplaytMethond, b.DisplayPicture, b.DisplaySBStatus}
                writer.WriteLine(String.Join(",", values.Select(Function(v) """" & CStr(v).Replace("""", """""") & """")))
            Next
        End Using
        isButtonDirty = False
    End Sub

    ''' <summary>Replaces the buttons with those of the button file, when there is one.</summary>
    Public Sub LoadButtons()
        For Each b As clsButton In arrbtn
            b.Dispose()
        Next
        arrbtn.Clear()
        btn = Nothing
        btnIndex = -1
        For Each v As String() In ReadCsv(Path.Combine(ButtonFolder(), ButtonFile))
            AddButton(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10))
        Next
    End Sub

End Class
