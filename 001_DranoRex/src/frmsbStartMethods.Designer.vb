<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsbStartMethods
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
        Me.gbOpenMethod = New System.Windows.Forms.GroupBox()
        Me.optOpenMethod_5 = New System.Windows.Forms.RadioButton()
        Me.optOpenMethod_4 = New System.Windows.Forms.RadioButton()
        Me.optOpenMethod_3 = New System.Windows.Forms.RadioButton()
        Me.optOpenMethod_2 = New System.Windows.Forms.RadioButton()
        Me.optOpenMethod_1 = New System.Windows.Forms.RadioButton()
        Me.optOpenMethod_0 = New System.Windows.Forms.RadioButton()
        Me.gbCloseMethod = New System.Windows.Forms.GroupBox()
        Me.optCloseMethod_2 = New System.Windows.Forms.RadioButton()
        Me.optCloseMethod_1 = New System.Windows.Forms.RadioButton()
        Me.optCloseMethod_0 = New System.Windows.Forms.RadioButton()
        Me.gbDisplayMethod = New System.Windows.Forms.GroupBox()
        Me.optDisplayMethod_3 = New System.Windows.Forms.RadioButton()
        Me.optDisplayMethod_2 = New System.Windows.Forms.RadioButton()
        Me.optDisplayMethod_1 = New System.Windows.Forms.RadioButton()
        Me.optDisplayMethod_0 = New System.Windows.Forms.RadioButton()
        Me.txtTestCommandLine = New System.Windows.Forms.TextBox()
        Me.btnTestShell = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.gbOpenMethod.SuspendLayout()
        Me.gbCloseMethod.SuspendLayout()
        Me.gbDisplayMethod.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbOpenMethod
        '
        Me.gbOpenMethod.Controls.Add(Me.optOpenMethod_5)
        Me.gbOpenMethod.Controls.Add(Me.optOpenMethod_4)
        Me.gbOpenMethod.Controls.Add(Me.optOpenMethod_3)
        Me.gbOpenMethod.Controls.Add(Me.optOpenMethod_2)
        Me.gbOpenMethod.Controls.Add(Me.optOpenMethod_1)
        Me.gbOpenMethod.Controls.Add(Me.optOpenMethod_0)
        Me.gbOpenMethod.Location = New System.Drawing.Point(12, 12)
        Me.gbOpenMethod.Name = "gbOpenMethod"
        Me.gbOpenMethod.Size = New System.Drawing.Size(357, 162)
        Me.gbOpenMethod.TabIndex = 0
        Me.gbOpenMethod.TabStop = False
        Me.gbOpenMethod.Text = "Open Method"
        '
        'optOpenMethod_5
        '
        Me.optOpenMethod_5.AutoSize = True
        Me.optOpenMethod_5.Location = New System.Drawing.Point(17, 134)
        Me.optOpenMethod_5.Name = "optOpenMethod_5"
        Me.optOpenMethod_5.Size = New System.Drawing.Size(177, 17)
        Me.optOpenMethod_5.TabIndex = 5
        Me.optOpenMethod_5.TabStop = True
        Me.optOpenMethod_5.Text = " Only make file current Part File  "
        Me.optOpenMethod_5.UseVisualStyleBackColor = True
        '
        'optOpenMethod_4
        '
        Me.optOpenMethod_4.AutoSize = True
        Me.optOpenMethod_4.Location = New System.Drawing.Point(17, 111)
        Me.optOpenMethod_4.Name = "optOpenMethod_4"
        Me.optOpenMethod_4.Size = New System.Drawing.Size(194, 17)
        Me.optOpenMethod_4.TabIndex = 4
        Me.optOpenMethod_4.TabStop = True
        Me.optOpenMethod_4.Text = "MOVE/PREVIEW; no stop for Fill-In"
        Me.optOpenMethod_4.UseVisualStyleBackColor = True
        '
        'optOpenMethod_3
        '
        Me.optOpenMethod_3.AutoSize = True
        Me.optOpenMethod_3.Location = New System.Drawing.Point(17, 88)
        Me.optOpenMethod_3.Name = "optOpenMethod_3"
        Me.optOpenMethod_3.Size = New System.Drawing.Size(166, 17)
        Me.optOpenMethod_3.TabIndex = 3
        Me.optOpenMethod_3.TabStop = True
        Me.optOpenMethod_3.Text = "MOVE/CUT; no stop for Fill-In"
        Me.optOpenMethod_3.UseVisualStyleBackColor = True
        '
        'optOpenMethod_2
        '
        Me.optOpenMethod_2.AutoSize = True
        Me.optOpenMethod_2.Location = New System.Drawing.Point(19, 65)
        Me.optOpenMethod_2.Name = "optOpenMethod_2"
        Me.optOpenMethod_2.Size = New System.Drawing.Size(132, 17)
        Me.optOpenMethod_2.TabIndex = 2
        Me.optOpenMethod_2.TabStop = True
        Me.optOpenMethod_2.Text = " (currently same as #2)"
        Me.optOpenMethod_2.UseVisualStyleBackColor = True
        '
        'optOpenMethod_1
        '
        Me.optOpenMethod_1.AutoSize = True
        Me.optOpenMethod_1.Location = New System.Drawing.Point(19, 42)
        Me.optOpenMethod_1.Name = "optOpenMethod_1"
        Me.optOpenMethod_1.Size = New System.Drawing.Size(284, 17)
        Me.optOpenMethod_1.TabIndex = 1
        Me.optOpenMethod_1.TabStop = True
        Me.optOpenMethod_1.Text = "MOVE/PREVIEW; with FP Fill-In Opened set to this file"
        Me.optOpenMethod_1.UseVisualStyleBackColor = True
        '
        'optOpenMethod_0
        '
        Me.optOpenMethod_0.AutoSize = True
        Me.optOpenMethod_0.Location = New System.Drawing.Point(19, 19)
        Me.optOpenMethod_0.Name = "optOpenMethod_0"
        Me.optOpenMethod_0.Size = New System.Drawing.Size(312, 17)
        Me.optOpenMethod_0.TabIndex = 0
        Me.optOpenMethod_0.TabStop = True
        Me.optOpenMethod_0.Text = "(default)  =  MOVE/CUT; with FP Fill-In Opened set to this file"
        Me.optOpenMethod_0.UseVisualStyleBackColor = True
        '
        'gbCloseMethod
        '
        Me.gbCloseMethod.Controls.Add(Me.optCloseMethod_2)
        Me.gbCloseMethod.Controls.Add(Me.optCloseMethod_1)
        Me.gbCloseMethod.Controls.Add(Me.optCloseMethod_0)
        Me.gbCloseMethod.Location = New System.Drawing.Point(13, 180)
        Me.gbCloseMethod.Name = "gbCloseMethod"
        Me.gbCloseMethod.Size = New System.Drawing.Size(356, 95)
        Me.gbCloseMethod.TabIndex = 1
        Me.gbCloseMethod.TabStop = False
        Me.gbCloseMethod.Text = "Close Methond"
        '
        'optCloseMethod_2
        '
        Me.optCloseMethod_2.AutoSize = True
        Me.optCloseMethod_2.Location = New System.Drawing.Point(17, 65)
        Me.optCloseMethod_2.Name = "optCloseMethod_2"
        Me.optCloseMethod_2.Size = New System.Drawing.Size(269, 17)
        Me.optCloseMethod_2.TabIndex = 2
        Me.optCloseMethod_2.TabStop = True
        Me.optCloseMethod_2.Text = "Immediate close and exit from DranoRex at end of file"
        Me.optCloseMethod_2.UseVisualStyleBackColor = True
        '
        'optCloseMethod_1
        '
        Me.optCloseMethod_1.AutoSize = True
        Me.optCloseMethod_1.Location = New System.Drawing.Point(16, 42)
        Me.optCloseMethod_1.Name = "optCloseMethod_1"
        Me.optCloseMethod_1.Size = New System.Drawing.Size(214, 17)
        Me.optCloseMethod_1.TabIndex = 1
        Me.optCloseMethod_1.TabStop = True
        Me.optCloseMethod_1.Text = "Close after file, but with confirm question"
        Me.optCloseMethod_1.UseVisualStyleBackColor = True
        '
        'optCloseMethod_0
        '
        Me.optCloseMethod_0.AutoSize = True
        Me.optCloseMethod_0.Location = New System.Drawing.Point(17, 19)
        Me.optCloseMethod_0.Name = "optCloseMethod_0"
        Me.optCloseMethod_0.Size = New System.Drawing.Size(182, 17)
        Me.optCloseMethod_0.TabIndex = 0
        Me.optCloseMethod_0.TabStop = True
        Me.optCloseMethod_0.Text = "No close after running passed file"
        Me.optCloseMethod_0.UseVisualStyleBackColor = True
        '
        'gbDisplayMethod
        '
        Me.gbDisplayMethod.Controls.Add(Me.optDisplayMethod_3)
        Me.gbDisplayMethod.Controls.Add(Me.optDisplayMethod_2)
        Me.gbDisplayMethod.Controls.Add(Me.optDisplayMethod_1)
        Me.gbDisplayMethod.Controls.Add(Me.optDisplayMethod_0)
        Me.gbDisplayMethod.Location = New System.Drawing.Point(13, 281)
        Me.gbDisplayMethod.Name = "gbDisplayMethod"
        Me.gbDisplayMethod.Size = New System.Drawing.Size(356, 130)
        Me.gbDisplayMethod.TabIndex = 2
        Me.gbDisplayMethod.TabStop = False
        Me.gbDisplayMethod.Text = "Display Methond"
        '
        'optDisplayMethod_3
        '
        Me.optDisplayMethod_3.Location = New System.Drawing.Point(17, 88)
        Me.optDisplayMethod_3.Name = "optDisplayMethod_3"
        Me.optDisplayMethod_3.Size = New System.Drawing.Size(311, 30)
        Me.optDisplayMethod_3.TabIndex = 3
        Me.optDisplayMethod_3.TabStop = True
        Me.optDisplayMethod_3.Text = " Force console to always be off (OEM method, no use of SB Command Keys, must read" & _
    " file)"
        Me.optDisplayMethod_3.UseVisualStyleBackColor = True
        '
        'optDisplayMethod_2
        '
        Me.optDisplayMethod_2.AutoSize = True
        Me.optDisplayMethod_2.Location = New System.Drawing.Point(17, 65)
        Me.optDisplayMethod_2.Name = "optDisplayMethod_2"
        Me.optDisplayMethod_2.Size = New System.Drawing.Size(107, 17)
        Me.optDisplayMethod_2.TabIndex = 2
        Me.optDisplayMethod_2.TabStop = True
        Me.optDisplayMethod_2.Text = "Force console off"
        Me.optDisplayMethod_2.UseVisualStyleBackColor = True
        '
        'optDisplayMethod_1
        '
        Me.optDisplayMethod_1.AutoSize = True
        Me.optDisplayMethod_1.Location = New System.Drawing.Point(16, 42)
        Me.optDisplayMethod_1.Name = "optDisplayMethod_1"
        Me.optDisplayMethod_1.Size = New System.Drawing.Size(107, 17)
        Me.optDisplayMethod_1.TabIndex = 1
        Me.optDisplayMethod_1.TabStop = True
        Me.optDisplayMethod_1.Text = "Force console on"
        Me.optDisplayMethod_1.UseVisualStyleBackColor = True
        '
        'optDisplayMethod_0
        '
        Me.optDisplayMethod_0.AutoSize = True
        Me.optDisplayMethod_0.Location = New System.Drawing.Point(17, 19)
        Me.optDisplayMethod_0.Name = "optDisplayMethod_0"
        Me.optDisplayMethod_0.Size = New System.Drawing.Size(180, 17)
        Me.optDisplayMethod_0.TabIndex = 0
        Me.optDisplayMethod_0.TabStop = True
        Me.optDisplayMethod_0.Text = "whatever is current in dranorex.ini"
        Me.optDisplayMethod_0.UseVisualStyleBackColor = True
        '
        'txtTestCommandLine
        '
        Me.txtTestCommandLine.Location = New System.Drawing.Point(13, 418)
        Me.txtTestCommandLine.Name = "txtTestCommandLine"
        Me.txtTestCommandLine.Size = New System.Drawing.Size(355, 20)
        Me.txtTestCommandLine.TabIndex = 3
        '
        'btnTestShell
        '
        Me.btnTestShell.Location = New System.Drawing.Point(15, 441)
        Me.btnTestShell.Name = "btnTestShell"
        Me.btnTestShell.Size = New System.Drawing.Size(352, 25)
        Me.btnTestShell.TabIndex = 4
        Me.btnTestShell.Text = "Test shell to DranoRex with the above as the command line"
        Me.btnTestShell.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(296, 471)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 25)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'frmsbStartMethods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 502)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnTestShell)
        Me.Controls.Add(Me.txtTestCommandLine)
        Me.Controls.Add(Me.gbDisplayMethod)
        Me.Controls.Add(Me.gbCloseMethod)
        Me.Controls.Add(Me.gbOpenMethod)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmsbStartMethods"
        Me.ShowInTaskbar = False
        Me.Text = "DranoRex settings"
        Me.gbOpenMethod.ResumeLayout(False)
        Me.gbOpenMethod.PerformLayout()
        Me.gbCloseMethod.ResumeLayout(False)
        Me.gbCloseMethod.PerformLayout()
        Me.gbDisplayMethod.ResumeLayout(False)
        Me.gbDisplayMethod.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbOpenMethod As System.Windows.Forms.GroupBox
    Friend WithEvents optOpenMethod_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optOpenMethod_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optOpenMethod_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optOpenMethod_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optOpenMethod_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optOpenMethod_0 As System.Windows.Forms.RadioButton
    Friend WithEvents gbCloseMethod As System.Windows.Forms.GroupBox
    Friend WithEvents optCloseMethod_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optCloseMethod_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optCloseMethod_0 As System.Windows.Forms.RadioButton
    Friend WithEvents gbDisplayMethod As System.Windows.Forms.GroupBox
    Friend WithEvents optDisplayMethod_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optDisplayMethod_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optDisplayMethod_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optDisplayMethod_0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtTestCommandLine As System.Windows.Forms.TextBox
    Friend WithEvents btnTestShell As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
