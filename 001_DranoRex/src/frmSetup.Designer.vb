<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboSBstatus = New System.Windows.Forms.ComboBox()
        Me.btnGetPicture = New System.Windows.Forms.Button()
        Me.txtbtnPicture = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtWidth = New WindowsControlLibrary1.MyTextBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.txtHeight = New WindowsControlLibrary1.MyTextBox()
        Me.txtTop = New WindowsControlLibrary1.MyTextBox()
        Me.txtLeft = New WindowsControlLibrary1.MyTextBox()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.chkAutoA = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkTest = New System.Windows.Forms.CheckBox()
        Me.txtAction = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCaption = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optCustom = New System.Windows.Forms.RadioButton()
        Me.optGoogle = New System.Windows.Forms.RadioButton()
        Me.optProgramData = New System.Windows.Forms.RadioButton()
        Me.panSetCustom = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtCustomConfig = New System.Windows.Forms.TextBox()
        Me.panGoogle = New System.Windows.Forms.Panel()
        Me.btnGetSpreadSheets = New System.Windows.Forms.Button()
        Me.cboWorkBook = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboSpreadSheet = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtGPassword = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtGuserName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnRemoveForm = New System.Windows.Forms.Button()
        Me.txtformCaption = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnNewForm = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboFromBorderStyle = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnBrowseScript = New System.Windows.Forms.Button()
        Me.txtScriptName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkUseScript = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtBarCodeLoc = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.panSetCustom.SuspendLayout()
        Me.panGoogle.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.cboSBstatus)
        Me.GroupBox1.Controls.Add(Me.btnGetPicture)
        Me.GroupBox1.Controls.Add(Me.txtbtnPicture)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.txtWidth)
        Me.GroupBox1.Controls.Add(Me.btnRemove)
        Me.GroupBox1.Controls.Add(Me.txtHeight)
        Me.GroupBox1.Controls.Add(Me.txtTop)
        Me.GroupBox1.Controls.Add(Me.txtLeft)
        Me.GroupBox1.Controls.Add(Me.btnCreate)
        Me.GroupBox1.Controls.Add(Me.chkAutoA)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.chkTest)
        Me.GroupBox1.Controls.Add(Me.txtAction)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtCaption)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(439, 367)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Button info"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(39, 220)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 17)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Display SB status"
        '
        'cboSBstatus
        '
        Me.cboSBstatus.FormattingEnabled = True
        Me.cboSBstatus.Location = New System.Drawing.Point(165, 217)
        Me.cboSBstatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cboSBstatus.Name = "cboSBstatus"
        Me.cboSBstatus.Size = New System.Drawing.Size(233, 24)
        Me.cboSBstatus.TabIndex = 26
        '
        'btnGetPicture
        '
        Me.btnGetPicture.Location = New System.Drawing.Point(300, 185)
        Me.btnGetPicture.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGetPicture.Name = "btnGetPicture"
        Me.btnGetPicture.Size = New System.Drawing.Size(101, 25)
        Me.btnGetPicture.TabIndex = 25
        Me.btnGetPicture.Text = "Browse"
        Me.btnGetPicture.UseVisualStyleBackColor = True
        '
        'txtbtnPicture
        '
        Me.txtbtnPicture.Location = New System.Drawing.Point(101, 186)
        Me.txtbtnPicture.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbtnPicture.Name = "txtbtnPicture"
        Me.txtbtnPicture.Size = New System.Drawing.Size(177, 22)
        Me.txtbtnPicture.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(39, 194)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 17)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Picture"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(96, 326)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(317, 33)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Set How DranoRex Starts"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtWidth
        '
        Me.txtWidth.AllowedContent = WindowsControlLibrary1.MyTextBox.AllowedContentTypes.Numeric
        Me.txtWidth.AllowOnce = Nothing
        Me.txtWidth.CustomCharacters = Nothing
        Me.txtWidth.Location = New System.Drawing.Point(288, 124)
        Me.txtWidth.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(113, 22)
        Me.txtWidth.TabIndex = 20
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(96, 290)
        Me.btnRemove.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(317, 28)
        Me.btnRemove.TabIndex = 9
        Me.btnRemove.Text = "Remove selected button"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'txtHeight
        '
        Me.txtHeight.AllowedContent = WindowsControlLibrary1.MyTextBox.AllowedContentTypes.Numeric
        Me.txtHeight.AllowOnce = Nothing
        Me.txtHeight.CustomCharacters = Nothing
        Me.txtHeight.Location = New System.Drawing.Point(101, 124)
        Me.txtHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(105, 22)
        Me.txtHeight.TabIndex = 19
        '
        'txtTop
        '
        Me.txtTop.AllowedContent = WindowsControlLibrary1.MyTextBox.AllowedContentTypes.Numeric
        Me.txtTop.AllowOnce = Nothing
        Me.txtTop.CustomCharacters = Nothing
        Me.txtTop.Location = New System.Drawing.Point(288, 92)
        Me.txtTop.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTop.Name = "txtTop"
        Me.txtTop.Size = New System.Drawing.Size(115, 22)
        Me.txtTop.TabIndex = 18
        '
        'txtLeft
        '
        Me.txtLeft.AllowedContent = WindowsControlLibrary1.MyTextBox.AllowedContentTypes.Numeric
        Me.txtLeft.AllowOnce = Nothing
        Me.txtLeft.CustomCharacters = Nothing
        Me.txtLeft.Location = New System.Drawing.Point(101, 95)
        Me.txtLeft.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.Size = New System.Drawing.Size(105, 22)
        Me.txtLeft.TabIndex = 17
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(96, 21)
        Me.btnCreate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(317, 32)
        Me.btnCreate.TabIndex = 16
        Me.btnCreate.Text = "Create buttons"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'chkAutoA
        '
        Me.chkAutoA.AutoSize = True
        Me.chkAutoA.Location = New System.Drawing.Point(101, 262)
        Me.chkAutoA.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAutoA.Name = "chkAutoA"
        Me.chkAutoA.Size = New System.Drawing.Size(114, 21)
        Me.chkAutoA.TabIndex = 14
        Me.chkAutoA.Text = "Auto Arrange"
        Me.chkAutoA.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(233, 96)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Top"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(39, 96)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Left"
        '
        'chkTest
        '
        Me.chkTest.AutoSize = True
        Me.chkTest.Location = New System.Drawing.Point(235, 262)
        Me.chkTest.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTest.Name = "chkTest"
        Me.chkTest.Size = New System.Drawing.Size(162, 21)
        Me.chkTest.TabIndex = 9
        Me.chkTest.Text = "Set Production Mode"
        Me.chkTest.UseVisualStyleBackColor = True
        '
        'txtAction
        '
        Me.txtAction.Location = New System.Drawing.Point(101, 154)
        Me.txtAction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Size = New System.Drawing.Size(300, 22)
        Me.txtAction.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 162)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Action"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(233, 128)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Width"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 128)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Height"
        '
        'TxtCaption
        '
        Me.TxtCaption.Location = New System.Drawing.Point(104, 62)
        Me.TxtCaption.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCaption.Name = "TxtCaption"
        Me.TxtCaption.Size = New System.Drawing.Size(300, 22)
        Me.TxtCaption.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 65)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caption"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optCustom)
        Me.GroupBox2.Controls.Add(Me.optGoogle)
        Me.GroupBox2.Controls.Add(Me.optProgramData)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 378)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(439, 123)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Settings file location"
        '
        'optCustom
        '
        Me.optCustom.AutoSize = True
        Me.optCustom.Location = New System.Drawing.Point(136, 23)
        Me.optCustom.Margin = New System.Windows.Forms.Padding(4)
        Me.optCustom.Name = "optCustom"
        Me.optCustom.Size = New System.Drawing.Size(159, 21)
        Me.optCustom.TabIndex = 2
        Me.optCustom.TabStop = True
        Me.optCustom.Text = "Set Custom Location"
        Me.optCustom.UseVisualStyleBackColor = True
        '
        'optGoogle
        '
        Me.optGoogle.AutoSize = True
        Me.optGoogle.Location = New System.Drawing.Point(308, 23)
        Me.optGoogle.Margin = New System.Windows.Forms.Padding(4)
        Me.optGoogle.Name = "optGoogle"
        Me.optGoogle.Size = New System.Drawing.Size(111, 21)
        Me.optGoogle.TabIndex = 1
        Me.optGoogle.TabStop = True
        Me.optGoogle.Text = "Google Docs"
        Me.optGoogle.UseVisualStyleBackColor = True
        Me.optGoogle.Visible = False
        '
        'optProgramData
        '
        Me.optProgramData.AutoSize = True
        Me.optProgramData.Location = New System.Drawing.Point(8, 23)
        Me.optProgramData.Margin = New System.Windows.Forms.Padding(4)
        Me.optProgramData.Name = "optProgramData"
        Me.optProgramData.Size = New System.Drawing.Size(117, 21)
        Me.optProgramData.TabIndex = 0
        Me.optProgramData.TabStop = True
        Me.optProgramData.Text = "Program Data"
        Me.optProgramData.UseVisualStyleBackColor = True
        '
        'panSetCustom
        '
        Me.panSetCustom.Controls.Add(Me.Button1)
        Me.panSetCustom.Controls.Add(Me.txtCustomConfig)
        Me.panSetCustom.Location = New System.Drawing.Point(475, 401)
        Me.panSetCustom.Margin = New System.Windows.Forms.Padding(4)
        Me.panSetCustom.Name = "panSetCustom"
        Me.panSetCustom.Size = New System.Drawing.Size(416, 40)
        Me.panSetCustom.TabIndex = 11
        Me.panSetCustom.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(308, 5)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 25)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Browse"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtCustomConfig
        '
        Me.txtCustomConfig.Location = New System.Drawing.Point(9, 5)
        Me.txtCustomConfig.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCustomConfig.Name = "txtCustomConfig"
        Me.txtCustomConfig.Size = New System.Drawing.Size(289, 22)
        Me.txtCustomConfig.TabIndex = 5
        '
        'panGoogle
        '
        Me.panGoogle.Controls.Add(Me.btnGetSpreadSheets)
        Me.panGoogle.Controls.Add(Me.cboWorkBook)
        Me.panGoogle.Controls.Add(Me.Label10)
        Me.panGoogle.Controls.Add(Me.cboSpreadSheet)
        Me.panGoogle.Controls.Add(Me.Label9)
        Me.panGoogle.Controls.Add(Me.txtGPassword)
        Me.panGoogle.Controls.Add(Me.Label8)
        Me.panGoogle.Controls.Add(Me.txtGuserName)
        Me.panGoogle.Controls.Add(Me.Label7)
        Me.panGoogle.Location = New System.Drawing.Point(475, 490)
        Me.panGoogle.Margin = New System.Windows.Forms.Padding(4)
        Me.panGoogle.Name = "panGoogle"
        Me.panGoogle.Size = New System.Drawing.Size(416, 182)
        Me.panGoogle.TabIndex = 11
        '
        'btnGetSpreadSheets
        '
        Me.btnGetSpreadSheets.Location = New System.Drawing.Point(160, 75)
        Me.btnGetSpreadSheets.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGetSpreadSheets.Name = "btnGetSpreadSheets"
        Me.btnGetSpreadSheets.Size = New System.Drawing.Size(245, 25)
        Me.btnGetSpreadSheets.TabIndex = 9
        Me.btnGetSpreadSheets.Text = "Get Google spread sheets"
        Me.btnGetSpreadSheets.UseVisualStyleBackColor = True
        '
        'cboWorkBook
        '
        Me.cboWorkBook.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWorkBook.FormattingEnabled = True
        Me.cboWorkBook.Location = New System.Drawing.Point(156, 140)
        Me.cboWorkBook.Margin = New System.Windows.Forms.Padding(4)
        Me.cboWorkBook.Name = "cboWorkBook"
        Me.cboWorkBook.Size = New System.Drawing.Size(255, 24)
        Me.cboWorkBook.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 144)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 17)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "WorkBook Name"
        '
        'cboSpreadSheet
        '
        Me.cboSpreadSheet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSpreadSheet.FormattingEnabled = True
        Me.cboSpreadSheet.Location = New System.Drawing.Point(156, 107)
        Me.cboSpreadSheet.Margin = New System.Windows.Forms.Padding(4)
        Me.cboSpreadSheet.Name = "cboSpreadSheet"
        Me.cboSpreadSheet.Size = New System.Drawing.Size(255, 24)
        Me.cboSpreadSheet.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 46)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 17)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Password"
        '
        'txtGPassword
        '
        Me.txtGPassword.Location = New System.Drawing.Point(156, 42)
        Me.txtGPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGPassword.Name = "txtGPassword"
        Me.txtGPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtGPassword.Size = New System.Drawing.Size(255, 22)
        Me.txtGPassword.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 14)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 17)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "User Name"
        '
        'txtGuserName
        '
        Me.txtGuserName.Location = New System.Drawing.Point(156, 10)
        Me.txtGuserName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGuserName.Name = "txtGuserName"
        Me.txtGuserName.Size = New System.Drawing.Size(255, 22)
        Me.txtGuserName.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 111)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Spread Sheet Name"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnRemoveForm)
        Me.GroupBox3.Controls.Add(Me.txtformCaption)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.btnNewForm)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.cboFromBorderStyle)
        Me.GroupBox3.Location = New System.Drawing.Point(455, 4)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(424, 178)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "From info"
        '
        'btnRemoveForm
        '
        Me.btnRemoveForm.Location = New System.Drawing.Point(129, 124)
        Me.btnRemoveForm.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRemoveForm.Name = "btnRemoveForm"
        Me.btnRemoveForm.Size = New System.Drawing.Size(256, 32)
        Me.btnRemoveForm.TabIndex = 5
        Me.btnRemoveForm.Text = "Remove Form"
        Me.btnRemoveForm.UseVisualStyleBackColor = True
        '
        'txtformCaption
        '
        Me.txtformCaption.Location = New System.Drawing.Point(129, 92)
        Me.txtformCaption.Margin = New System.Windows.Forms.Padding(4)
        Me.txtformCaption.Name = "txtformCaption"
        Me.txtformCaption.Size = New System.Drawing.Size(255, 22)
        Me.txtformCaption.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(36, 96)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 17)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Caption"
        '
        'btnNewForm
        '
        Me.btnNewForm.Location = New System.Drawing.Point(129, 21)
        Me.btnNewForm.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNewForm.Name = "btnNewForm"
        Me.btnNewForm.Size = New System.Drawing.Size(256, 32)
        Me.btnNewForm.TabIndex = 2
        Me.btnNewForm.Text = "Create new form"
        Me.btnNewForm.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(35, 64)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Form style"
        '
        'cboFromBorderStyle
        '
        Me.cboFromBorderStyle.FormattingEnabled = True
        Me.cboFromBorderStyle.Location = New System.Drawing.Point(129, 60)
        Me.cboFromBorderStyle.Margin = New System.Windows.Forms.Padding(4)
        Me.cboFromBorderStyle.Name = "cboFromBorderStyle"
        Me.cboFromBorderStyle.Size = New System.Drawing.Size(255, 24)
        Me.cboFromBorderStyle.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.txtBarCodeLoc)
        Me.GroupBox4.Controls.Add(Me.btnBrowseScript)
        Me.GroupBox4.Controls.Add(Me.txtScriptName)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.chkUseScript)
        Me.GroupBox4.Location = New System.Drawing.Point(457, 190)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(424, 181)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Scripting"
        '
        'btnBrowseScript
        '
        Me.btnBrowseScript.Location = New System.Drawing.Point(317, 66)
        Me.btnBrowseScript.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBrowseScript.Name = "btnBrowseScript"
        Me.btnBrowseScript.Size = New System.Drawing.Size(99, 25)
        Me.btnBrowseScript.TabIndex = 8
        Me.btnBrowseScript.Text = "Browse"
        Me.btnBrowseScript.UseVisualStyleBackColor = True
        '
        'txtScriptName
        '
        Me.txtScriptName.Enabled = False
        Me.txtScriptName.Location = New System.Drawing.Point(17, 68)
        Me.txtScriptName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtScriptName.Name = "txtScriptName"
        Me.txtScriptName.Size = New System.Drawing.Size(299, 22)
        Me.txtScriptName.TabIndex = 7
        Me.txtScriptName.Text = "C:\Users\jdoe\Documents\DranoRex\VBnet\Buttons2\Buttons\Buttons\bin\Needed\TestScr" & _
    "ipt.vbs"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 48)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(164, 17)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Script name and location"
        '
        'chkUseScript
        '
        Me.chkUseScript.AutoSize = True
        Me.chkUseScript.Location = New System.Drawing.Point(17, 23)
        Me.chkUseScript.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseScript.Name = "chkUseScript"
        Me.chkUseScript.Size = New System.Drawing.Size(114, 21)
        Me.chkUseScript.TabIndex = 0
        Me.chkUseScript.Text = "Use Scripting"
        Me.chkUseScript.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(475, 376)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(281, 22)
        Me.TextBox1.TabIndex = 14
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(315, 131)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 25)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Browse"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtBarCodeLoc
        '
        Me.txtBarCodeLoc.Location = New System.Drawing.Point(16, 131)
        Me.txtBarCodeLoc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBarCodeLoc.Name = "txtBarCodeLoc"
        Me.txtBarCodeLoc.Size = New System.Drawing.Size(289, 22)
        Me.txtBarCodeLoc.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 110)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 17)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Barcode List"
        '
        'frmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 658)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.panSetCustom)
        Me.Controls.Add(Me.panGoogle)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "frmSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.panSetCustom.ResumeLayout(False)
        Me.panSetCustom.PerformLayout()
        Me.panGoogle.ResumeLayout(False)
        Me.panGoogle.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCaption As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAction As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkTest As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents chkAutoA As System.Windows.Forms.CheckBox
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtLeft As WindowsControlLibrary1.MyTextBox
    Friend WithEvents txtWidth As WindowsControlLibrary1.MyTextBox
    Friend WithEvents txtHeight As WindowsControlLibrary1.MyTextBox
    Friend WithEvents txtTop As WindowsControlLibrary1.MyTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optCustom As System.Windows.Forms.RadioButton
    Friend WithEvents optGoogle As System.Windows.Forms.RadioButton
    Friend WithEvents optProgramData As System.Windows.Forms.RadioButton
    Friend WithEvents panSetCustom As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtCustomConfig As System.Windows.Forms.TextBox
    Friend WithEvents panGoogle As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtGPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtGuserName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboSpreadSheet As System.Windows.Forms.ComboBox
    Friend WithEvents btnGetSpreadSheets As System.Windows.Forms.Button
    Friend WithEvents cboWorkBook As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboFromBorderStyle As System.Windows.Forms.ComboBox
    Friend WithEvents btnNewForm As System.Windows.Forms.Button
    Friend WithEvents btnRemoveForm As System.Windows.Forms.Button
    Friend WithEvents txtformCaption As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtbtnPicture As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnGetPicture As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseScript As System.Windows.Forms.Button
    Friend WithEvents txtScriptName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkUseScript As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboSBstatus As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label16 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents txtBarCodeLoc As TextBox
End Class
