<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblInput1 = New System.Windows.Forms.Label()
        Me.cmdSendCommand = New System.Windows.Forms.Button()
        Me.lblOutput8 = New System.Windows.Forms.Label()
        Me.txtParameter = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblInput2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTwoLetter = New System.Windows.Forms.TextBox()
        Me.GroupOutputS = New System.Windows.Forms.GroupBox()
        Me.lblOutput12 = New System.Windows.Forms.Label()
        Me.lblOutput11 = New System.Windows.Forms.Label()
        Me.lblOutput10 = New System.Windows.Forms.Label()
        Me.lblOutput9 = New System.Windows.Forms.Label()
        Me.lblOutput7 = New System.Windows.Forms.Label()
        Me.lblOutput6 = New System.Windows.Forms.Label()
        Me.lblOutput5 = New System.Windows.Forms.Label()
        Me.lblOutput4 = New System.Windows.Forms.Label()
        Me.lblOutput3 = New System.Windows.Forms.Label()
        Me.lblOutput2 = New System.Windows.Forms.Label()
        Me.lblOutput1 = New System.Windows.Forms.Label()
        Me.lblInput3 = New System.Windows.Forms.Label()
        Me.lblPauseInFile = New System.Windows.Forms.Label()
        Me.lblKeyBoard = New System.Windows.Forms.Label()
        Me.lblPreviewMove = New System.Windows.Forms.Label()
        Me.groupStatus = New System.Windows.Forms.GroupBox()
        Me.txtAnalog2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAnalog1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblStackRunning = New System.Windows.Forms.Label()
        Me.lblStopInFile = New System.Windows.Forms.Label()
        Me.lblFileRunning = New System.Windows.Forms.Label()
        Me.lblInput6 = New System.Windows.Forms.Label()
        Me.GroupInputS = New System.Windows.Forms.GroupBox()
        Me.lblInput12 = New System.Windows.Forms.Label()
        Me.lblInput11 = New System.Windows.Forms.Label()
        Me.lblInput10 = New System.Windows.Forms.Label()
        Me.lblInput9 = New System.Windows.Forms.Label()
        Me.lblInput8 = New System.Windows.Forms.Label()
        Me.lblInput7 = New System.Windows.Forms.Label()
        Me.lblInput5 = New System.Windows.Forms.Label()
        Me.lblInput4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtLocC = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLocB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLocA = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLocZ = New System.Windows.Forms.TextBox()
        Me.txtLocY = New System.Windows.Forms.TextBox()
        Me.txtLocX = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupOutputS.SuspendLayout()
        Me.groupStatus.SuspendLayout()
        Me.GroupInputS.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'lblInput1
        '
        Me.lblInput1.AutoSize = True
        Me.lblInput1.Location = New System.Drawing.Point(13, 26)
        Me.lblInput1.Name = "lblInput1"
        Me.lblInput1.Size = New System.Drawing.Size(75, 13)
        Me.lblInput1.TabIndex = 0
        Me.lblInput1.Text = "Input Switch 1"
        '
        'cmdSendCommand
        '
        Me.cmdSendCommand.Location = New System.Drawing.Point(31, 262)
        Me.cmdSendCommand.Name = "cmdSendCommand"
        Me.cmdSendCommand.Size = New System.Drawing.Size(413, 34)
        Me.cmdSendCommand.TabIndex = 23
        Me.cmdSendCommand.Text = "Send Command Below"
        Me.cmdSendCommand.UseVisualStyleBackColor = True
        '
        'lblOutput8
        '
        Me.lblOutput8.AutoSize = True
        Me.lblOutput8.Location = New System.Drawing.Point(13, 134)
        Me.lblOutput8.Name = "lblOutput8"
        Me.lblOutput8.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput8.TabIndex = 7
        Me.lblOutput8.Text = "Output Switch 8"
        '
        'txtParameter
        '
        Me.txtParameter.Location = New System.Drawing.Point(281, 302)
        Me.txtParameter.Name = "txtParameter"
        Me.txtParameter.Size = New System.Drawing.Size(178, 20)
        Me.txtParameter.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(172, 306)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "DranoRex parameter"
        '
        'lblInput2
        '
        Me.lblInput2.AutoSize = True
        Me.lblInput2.Location = New System.Drawing.Point(13, 42)
        Me.lblInput2.Name = "lblInput2"
        Me.lblInput2.Size = New System.Drawing.Size(75, 13)
        Me.lblInput2.TabIndex = 1
        Me.lblInput2.Text = "Input Switch 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 306)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Two Letter Command"
        '
        'txtTwoLetter
        '
        Me.txtTwoLetter.Location = New System.Drawing.Point(123, 303)
        Me.txtTwoLetter.Name = "txtTwoLetter"
        Me.txtTwoLetter.Size = New System.Drawing.Size(48, 20)
        Me.txtTwoLetter.TabIndex = 19
        '
        'GroupOutputS
        '
        Me.GroupOutputS.Controls.Add(Me.lblOutput12)
        Me.GroupOutputS.Controls.Add(Me.lblOutput11)
        Me.GroupOutputS.Controls.Add(Me.lblOutput10)
        Me.GroupOutputS.Controls.Add(Me.lblOutput9)
        Me.GroupOutputS.Controls.Add(Me.lblOutput8)
        Me.GroupOutputS.Controls.Add(Me.lblOutput7)
        Me.GroupOutputS.Controls.Add(Me.lblOutput6)
        Me.GroupOutputS.Controls.Add(Me.lblOutput5)
        Me.GroupOutputS.Controls.Add(Me.lblOutput4)
        Me.GroupOutputS.Controls.Add(Me.lblOutput3)
        Me.GroupOutputS.Controls.Add(Me.lblOutput2)
        Me.GroupOutputS.Controls.Add(Me.lblOutput1)
        Me.GroupOutputS.Location = New System.Drawing.Point(324, 13)
        Me.GroupOutputS.Name = "GroupOutputS"
        Me.GroupOutputS.Size = New System.Drawing.Size(136, 206)
        Me.GroupOutputS.TabIndex = 18
        Me.GroupOutputS.TabStop = False
        Me.GroupOutputS.Text = "Output Switches"
        '
        'lblOutput12
        '
        Me.lblOutput12.AutoSize = True
        Me.lblOutput12.Location = New System.Drawing.Point(13, 186)
        Me.lblOutput12.Name = "lblOutput12"
        Me.lblOutput12.Size = New System.Drawing.Size(89, 13)
        Me.lblOutput12.TabIndex = 11
        Me.lblOutput12.Text = "Output Switch 12"
        '
        'lblOutput11
        '
        Me.lblOutput11.AutoSize = True
        Me.lblOutput11.Location = New System.Drawing.Point(13, 173)
        Me.lblOutput11.Name = "lblOutput11"
        Me.lblOutput11.Size = New System.Drawing.Size(89, 13)
        Me.lblOutput11.TabIndex = 10
        Me.lblOutput11.Text = "Output Switch 11"
        '
        'lblOutput10
        '
        Me.lblOutput10.AutoSize = True
        Me.lblOutput10.Location = New System.Drawing.Point(13, 160)
        Me.lblOutput10.Name = "lblOutput10"
        Me.lblOutput10.Size = New System.Drawing.Size(89, 13)
        Me.lblOutput10.TabIndex = 9
        Me.lblOutput10.Text = "Output Switch 10"
        '
        'lblOutput9
        '
        Me.lblOutput9.AutoSize = True
        Me.lblOutput9.Location = New System.Drawing.Point(13, 147)
        Me.lblOutput9.Name = "lblOutput9"
        Me.lblOutput9.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput9.TabIndex = 8
        Me.lblOutput9.Text = "Output Switch 9"
        '
        'lblOutput7
        '
        Me.lblOutput7.AutoSize = True
        Me.lblOutput7.Location = New System.Drawing.Point(13, 120)
        Me.lblOutput7.Name = "lblOutput7"
        Me.lblOutput7.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput7.TabIndex = 6
        Me.lblOutput7.Text = "Output Switch 7"
        '
        'lblOutput6
        '
        Me.lblOutput6.AutoSize = True
        Me.lblOutput6.Location = New System.Drawing.Point(13, 105)
        Me.lblOutput6.Name = "lblOutput6"
        Me.lblOutput6.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput6.TabIndex = 5
        Me.lblOutput6.Text = "Output Switch 6"
        '
        'lblOutput5
        '
        Me.lblOutput5.AutoSize = True
        Me.lblOutput5.Location = New System.Drawing.Point(13, 90)
        Me.lblOutput5.Name = "lblOutput5"
        Me.lblOutput5.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput5.TabIndex = 4
        Me.lblOutput5.Text = "Output Switch 5"
        '
        'lblOutput4
        '
        Me.lblOutput4.AutoSize = True
        Me.lblOutput4.Location = New System.Drawing.Point(13, 74)
        Me.lblOutput4.Name = "lblOutput4"
        Me.lblOutput4.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput4.TabIndex = 3
        Me.lblOutput4.Text = "Output Switch 4"
        '
        'lblOutput3
        '
        Me.lblOutput3.AutoSize = True
        Me.lblOutput3.Location = New System.Drawing.Point(13, 58)
        Me.lblOutput3.Name = "lblOutput3"
        Me.lblOutput3.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput3.TabIndex = 2
        Me.lblOutput3.Text = "Output Switch 3"
        '
        'lblOutput2
        '
        Me.lblOutput2.AutoSize = True
        Me.lblOutput2.Location = New System.Drawing.Point(13, 42)
        Me.lblOutput2.Name = "lblOutput2"
        Me.lblOutput2.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput2.TabIndex = 1
        Me.lblOutput2.Text = "Output Switch 2"
        '
        'lblOutput1
        '
        Me.lblOutput1.AutoSize = True
        Me.lblOutput1.Location = New System.Drawing.Point(13, 26)
        Me.lblOutput1.Name = "lblOutput1"
        Me.lblOutput1.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput1.TabIndex = 0
        Me.lblOutput1.Text = "Output Switch 1"
        '
        'lblInput3
        '
        Me.lblInput3.AutoSize = True
        Me.lblInput3.Location = New System.Drawing.Point(13, 58)
        Me.lblInput3.Name = "lblInput3"
        Me.lblInput3.Size = New System.Drawing.Size(75, 13)
        Me.lblInput3.TabIndex = 2
        Me.lblInput3.Text = "Input Switch 3"
        '
        'lblPauseInFile
        '
        Me.lblPauseInFile.AutoSize = True
        Me.lblPauseInFile.Location = New System.Drawing.Point(16, 74)
        Me.lblPauseInFile.Name = "lblPauseInFile"
        Me.lblPauseInFile.Size = New System.Drawing.Size(68, 13)
        Me.lblPauseInFile.TabIndex = 4
        Me.lblPauseInFile.Text = "Pause In File"
        '
        'lblKeyBoard
        '
        Me.lblKeyBoard.AutoSize = True
        Me.lblKeyBoard.Location = New System.Drawing.Point(16, 58)
        Me.lblKeyBoard.Name = "lblKeyBoard"
        Me.lblKeyBoard.Size = New System.Drawing.Size(44, 13)
        Me.lblKeyBoard.TabIndex = 3
        Me.lblKeyBoard.Text = "KeyPad"
        '
        'lblPreviewMove
        '
        Me.lblPreviewMove.AutoSize = True
        Me.lblPreviewMove.Location = New System.Drawing.Point(16, 42)
        Me.lblPreviewMove.Name = "lblPreviewMove"
        Me.lblPreviewMove.Size = New System.Drawing.Size(109, 13)
        Me.lblPreviewMove.TabIndex = 2
        Me.lblPreviewMove.Text = "Preview/Move mode "
        '
        'groupStatus
        '
        Me.groupStatus.Controls.Add(Me.txtAnalog2)
        Me.groupStatus.Controls.Add(Me.Label10)
        Me.groupStatus.Controls.Add(Me.txtAnalog1)
        Me.groupStatus.Controls.Add(Me.Label9)
        Me.groupStatus.Controls.Add(Me.lblStackRunning)
        Me.groupStatus.Controls.Add(Me.lblStopInFile)
        Me.groupStatus.Controls.Add(Me.lblPauseInFile)
        Me.groupStatus.Controls.Add(Me.lblKeyBoard)
        Me.groupStatus.Controls.Add(Me.lblPreviewMove)
        Me.groupStatus.Controls.Add(Me.lblFileRunning)
        Me.groupStatus.Location = New System.Drawing.Point(12, 12)
        Me.groupStatus.Name = "groupStatus"
        Me.groupStatus.Size = New System.Drawing.Size(159, 207)
        Me.groupStatus.TabIndex = 16
        Me.groupStatus.TabStop = False
        Me.groupStatus.Text = "Status"
        '
        'txtAnalog2
        '
        Me.txtAnalog2.Location = New System.Drawing.Point(71, 158)
        Me.txtAnalog2.Name = "txtAnalog2"
        Me.txtAnalog2.Size = New System.Drawing.Size(64, 20)
        Me.txtAnalog2.TabIndex = 44
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 161)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Analog2"
        '
        'txtAnalog1
        '
        Me.txtAnalog1.Location = New System.Drawing.Point(71, 132)
        Me.txtAnalog1.Name = "txtAnalog1"
        Me.txtAnalog1.Size = New System.Drawing.Size(64, 20)
        Me.txtAnalog1.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Analog1"
        '
        'lblStackRunning
        '
        Me.lblStackRunning.AutoSize = True
        Me.lblStackRunning.Location = New System.Drawing.Point(16, 106)
        Me.lblStackRunning.Name = "lblStackRunning"
        Me.lblStackRunning.Size = New System.Drawing.Size(89, 13)
        Me.lblStackRunning.TabIndex = 6
        Me.lblStackRunning.Text = "Stack Is Running"
        '
        'lblStopInFile
        '
        Me.lblStopInFile.AutoSize = True
        Me.lblStopInFile.Location = New System.Drawing.Point(16, 90)
        Me.lblStopInFile.Name = "lblStopInFile"
        Me.lblStopInFile.Size = New System.Drawing.Size(60, 13)
        Me.lblStopInFile.TabIndex = 5
        Me.lblStopInFile.Text = "Stop In File"
        '
        'lblFileRunning
        '
        Me.lblFileRunning.AutoSize = True
        Me.lblFileRunning.Location = New System.Drawing.Point(16, 26)
        Me.lblFileRunning.Name = "lblFileRunning"
        Me.lblFileRunning.Size = New System.Drawing.Size(80, 13)
        Me.lblFileRunning.TabIndex = 1
        Me.lblFileRunning.Text = "File Is Running "
        '
        'lblInput6
        '
        Me.lblInput6.AutoSize = True
        Me.lblInput6.Location = New System.Drawing.Point(13, 102)
        Me.lblInput6.Name = "lblInput6"
        Me.lblInput6.Size = New System.Drawing.Size(75, 13)
        Me.lblInput6.TabIndex = 5
        Me.lblInput6.Text = "Input Switch 6"
        '
        'GroupInputS
        '
        Me.GroupInputS.Controls.Add(Me.lblInput12)
        Me.GroupInputS.Controls.Add(Me.lblInput11)
        Me.GroupInputS.Controls.Add(Me.lblInput10)
        Me.GroupInputS.Controls.Add(Me.lblInput9)
        Me.GroupInputS.Controls.Add(Me.lblInput8)
        Me.GroupInputS.Controls.Add(Me.lblInput7)
        Me.GroupInputS.Controls.Add(Me.lblInput6)
        Me.GroupInputS.Controls.Add(Me.lblInput5)
        Me.GroupInputS.Controls.Add(Me.lblInput4)
        Me.GroupInputS.Controls.Add(Me.lblInput3)
        Me.GroupInputS.Controls.Add(Me.lblInput2)
        Me.GroupInputS.Controls.Add(Me.lblInput1)
        Me.GroupInputS.Location = New System.Drawing.Point(182, 12)
        Me.GroupInputS.Name = "GroupInputS"
        Me.GroupInputS.Size = New System.Drawing.Size(136, 207)
        Me.GroupInputS.TabIndex = 17
        Me.GroupInputS.TabStop = False
        Me.GroupInputS.Text = "Input Switches"
        '
        'lblInput12
        '
        Me.lblInput12.AutoSize = True
        Me.lblInput12.Location = New System.Drawing.Point(13, 182)
        Me.lblInput12.Name = "lblInput12"
        Me.lblInput12.Size = New System.Drawing.Size(81, 13)
        Me.lblInput12.TabIndex = 11
        Me.lblInput12.Text = "Input Switch 12"
        '
        'lblInput11
        '
        Me.lblInput11.AutoSize = True
        Me.lblInput11.Location = New System.Drawing.Point(13, 169)
        Me.lblInput11.Name = "lblInput11"
        Me.lblInput11.Size = New System.Drawing.Size(81, 13)
        Me.lblInput11.TabIndex = 10
        Me.lblInput11.Text = "Input Switch 11"
        '
        'lblInput10
        '
        Me.lblInput10.AutoSize = True
        Me.lblInput10.Location = New System.Drawing.Point(13, 156)
        Me.lblInput10.Name = "lblInput10"
        Me.lblInput10.Size = New System.Drawing.Size(81, 13)
        Me.lblInput10.TabIndex = 9
        Me.lblInput10.Text = "Input Switch 10"
        '
        'lblInput9
        '
        Me.lblInput9.AutoSize = True
        Me.lblInput9.Location = New System.Drawing.Point(13, 142)
        Me.lblInput9.Name = "lblInput9"
        Me.lblInput9.Size = New System.Drawing.Size(75, 13)
        Me.lblInput9.TabIndex = 8
        Me.lblInput9.Text = "Input Switch 9"
        '
        'lblInput8
        '
        Me.lblInput8.AutoSize = True
        Me.lblInput8.Location = New System.Drawing.Point(13, 129)
        Me.lblInput8.Name = "lblInput8"
        Me.lblInput8.Size = New System.Drawing.Size(75, 13)
        Me.lblInput8.TabIndex = 7
        Me.lblInput8.Text = "Input Switch 8"
        '
        'lblInput7
        '
        Me.lblInput7.AutoSize = True
        Me.lblInput7.Location = New System.Drawing.Point(13, 116)
        Me.lblInput7.Name = "lblInput7"
        Me.lblInput7.Size = New System.Drawing.Size(75, 13)
        Me.lblInput7.TabIndex = 6
        Me.lblInput7.Text = "Input Switch 7"
        '
        'lblInput5
        '
        Me.lblInput5.AutoSize = True
        Me.lblInput5.Location = New System.Drawing.Point(13, 89)
        Me.lblInput5.Name = "lblInput5"
        Me.lblInput5.Size = New System.Drawing.Size(75, 13)
        Me.lblInput5.TabIndex = 4
        Me.lblInput5.Text = "Input Switch 5"
        '
        'lblInput4
        '
        Me.lblInput4.AutoSize = True
        Me.lblInput4.Location = New System.Drawing.Point(13, 74)
        Me.lblInput4.Name = "lblInput4"
        Me.lblInput4.Size = New System.Drawing.Size(75, 13)
        Me.lblInput4.TabIndex = 3
        Me.lblInput4.Text = "Input Switch 4"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtLocC)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtLocB)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtLocA)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtLocZ)
        Me.GroupBox1.Controls.Add(Me.txtLocY)
        Me.GroupBox1.Controls.Add(Me.txtLocX)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(466, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 206)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location"
        '
        'txtLocC
        '
        Me.txtLocC.Location = New System.Drawing.Point(37, 148)
        Me.txtLocC.Name = "txtLocC"
        Me.txtLocC.Size = New System.Drawing.Size(134, 20)
        Me.txtLocC.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "C"
        '
        'txtLocB
        '
        Me.txtLocB.Location = New System.Drawing.Point(37, 122)
        Me.txtLocB.Name = "txtLocB"
        Me.txtLocB.Size = New System.Drawing.Size(134, 20)
        Me.txtLocB.TabIndex = 38
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "B"
        '
        'txtLocA
        '
        Me.txtLocA.Location = New System.Drawing.Point(37, 96)
        Me.txtLocA.Name = "txtLocA"
        Me.txtLocA.Size = New System.Drawing.Size(134, 20)
        Me.txtLocA.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Y"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "X"
        '
        'txtLocZ
        '
        Me.txtLocZ.Location = New System.Drawing.Point(36, 70)
        Me.txtLocZ.Name = "txtLocZ"
        Me.txtLocZ.Size = New System.Drawing.Size(134, 20)
        Me.txtLocZ.TabIndex = 32
        '
        'txtLocY
        '
        Me.txtLocY.Location = New System.Drawing.Point(35, 44)
        Me.txtLocY.Name = "txtLocY"
        Me.txtLocY.Size = New System.Drawing.Size(135, 20)
        Me.txtLocY.TabIndex = 31
        '
        'txtLocX
        '
        Me.txtLocX.Location = New System.Drawing.Point(34, 18)
        Me.txtLocX.Name = "txtLocX"
        Me.txtLocX.Size = New System.Drawing.Size(137, 20)
        Me.txtLocX.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Z"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 339)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdSendCommand)
        Me.Controls.Add(Me.txtParameter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTwoLetter)
        Me.Controls.Add(Me.GroupOutputS)
        Me.Controls.Add(Me.groupStatus)
        Me.Controls.Add(Me.GroupInputS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Read Reg Example"
        Me.GroupOutputS.ResumeLayout(False)
        Me.GroupOutputS.PerformLayout()
        Me.groupStatus.ResumeLayout(False)
        Me.groupStatus.PerformLayout()
        Me.GroupInputS.ResumeLayout(False)
        Me.GroupInputS.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblInput1 As System.Windows.Forms.Label
    Friend WithEvents cmdSendCommand As System.Windows.Forms.Button
    Friend WithEvents lblOutput8 As System.Windows.Forms.Label
    Friend WithEvents txtParameter As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblInput2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTwoLetter As System.Windows.Forms.TextBox
    Friend WithEvents GroupOutputS As System.Windows.Forms.GroupBox
    Friend WithEvents lblOutput7 As System.Windows.Forms.Label
    Friend WithEvents lblOutput6 As System.Windows.Forms.Label
    Friend WithEvents lblOutput5 As System.Windows.Forms.Label
    Friend WithEvents lblOutput4 As System.Windows.Forms.Label
    Friend WithEvents lblOutput3 As System.Windows.Forms.Label
    Friend WithEvents lblOutput2 As System.Windows.Forms.Label
    Friend WithEvents lblOutput1 As System.Windows.Forms.Label
    Friend WithEvents lblInput3 As System.Windows.Forms.Label
    Friend WithEvents lblPauseInFile As System.Windows.Forms.Label
    Friend WithEvents lblKeyBoard As System.Windows.Forms.Label
    Friend WithEvents lblPreviewMove As System.Windows.Forms.Label
    Friend WithEvents groupStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lblStackRunning As System.Windows.Forms.Label
    Friend WithEvents lblStopInFile As System.Windows.Forms.Label
    Friend WithEvents lblFileRunning As System.Windows.Forms.Label
    Friend WithEvents lblInput6 As System.Windows.Forms.Label
    Friend WithEvents GroupInputS As System.Windows.Forms.GroupBox
    Friend WithEvents lblInput8 As System.Windows.Forms.Label
    Friend WithEvents lblInput7 As System.Windows.Forms.Label
    Friend WithEvents lblInput5 As System.Windows.Forms.Label
    Friend WithEvents lblInput4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLocC As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLocB As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLocA As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLocZ As System.Windows.Forms.TextBox
    Friend WithEvents txtLocY As System.Windows.Forms.TextBox
    Friend WithEvents txtLocX As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblOutput12 As System.Windows.Forms.Label
    Friend WithEvents lblOutput11 As System.Windows.Forms.Label
    Friend WithEvents lblOutput10 As System.Windows.Forms.Label
    Friend WithEvents lblOutput9 As System.Windows.Forms.Label
    Friend WithEvents lblInput12 As System.Windows.Forms.Label
    Friend WithEvents lblInput11 As System.Windows.Forms.Label
    Friend WithEvents lblInput10 As System.Windows.Forms.Label
    Friend WithEvents lblInput9 As System.Windows.Forms.Label
    Friend WithEvents txtAnalog2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAnalog1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
