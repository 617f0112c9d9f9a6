<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSurfacer
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdInfo As System.Windows.Forms.Button
    Public WithEvents tmrOverlap As System.Windows.Forms.Timer
    Public comdlgGetNameOpen As System.Windows.Forms.OpenFileDialog
    Public comdlgGetNameSave As System.Windows.Forms.SaveFileDialog
    Public comdlgGetNameFont As System.Windows.Forms.FontDialog
    Public comdlgGetNameColor As System.Windows.Forms.ColorDialog
    Public comdlgGetNamePrint As System.Windows.Forms.PrintDialog
    Public WithEvents cmdDone As System.Windows.Forms.Button
    Public WithEvents txtOverlap As System.Windows.Forms.TextBox
    Public WithEvents txtBitDiameter As System.Windows.Forms.TextBox
    Public WithEvents lblOverlap As System.Windows.Forms.Label
    Public WithEvents lblBitDia As System.Windows.Forms.Label
    Public WithEvents fraBit As System.Windows.Forms.GroupBox
    Public WithEvents txtXSize As System.Windows.Forms.TextBox
    Public WithEvents txtYSize As System.Windows.Forms.TextBox
    Public WithEvents lblYSize As System.Windows.Forms.Label
    Public WithEvents lblXSize As System.Windows.Forms.Label
    Public WithEvents fraTable As System.Windows.Forms.GroupBox
    Public WithEvents optCorner3 As System.Windows.Forms.RadioButton
    Public WithEvents optCorner2 As System.Windows.Forms.RadioButton
    Public WithEvents optCorner1 As System.Windows.Forms.RadioButton
    Public WithEvents optCorner4 As System.Windows.Forms.RadioButton
    Public WithEvents lblCorner3 As System.Windows.Forms.Label
    Public WithEvents lblCorner2 As System.Windows.Forms.Label
    Public WithEvents lblConer4 As System.Windows.Forms.Label
    Public WithEvents lblCorner1 As System.Windows.Forms.Label
    Public WithEvents picTable As System.Windows.Forms.Panel
    Public WithEvents fraCorner As System.Windows.Forms.GroupBox
    Public WithEvents optCounter As System.Windows.Forms.RadioButton
    Public WithEvents optClockwise As System.Windows.Forms.RadioButton
    Public WithEvents fraDirection As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfacer))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblOverlap = New System.Windows.Forms.Label
        Me.Depthtxt = New System.Windows.Forms.TextBox
        Me.cmdInfo = New System.Windows.Forms.Button
        Me.tmrOverlap = New System.Windows.Forms.Timer(Me.components)
        Me.comdlgGetNameOpen = New System.Windows.Forms.OpenFileDialog
        Me.comdlgGetNameSave = New System.Windows.Forms.SaveFileDialog
        Me.comdlgGetNameFont = New System.Windows.Forms.FontDialog
        Me.comdlgGetNameColor = New System.Windows.Forms.ColorDialog
        Me.comdlgGetNamePrint = New System.Windows.Forms.PrintDialog
        Me.cmdDone = New System.Windows.Forms.Button
        Me.fraBit = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtOverlap = New System.Windows.Forms.TextBox
        Me.txtBitDiameter = New System.Windows.Forms.TextBox
        Me.lblBitDia = New System.Windows.Forms.Label
        Me.fraTable = New System.Windows.Forms.GroupBox
        Me.txtXSize = New System.Windows.Forms.TextBox
        Me.txtYSize = New System.Windows.Forms.TextBox
        Me.lblYSize = New System.Windows.Forms.Label
        Me.lblXSize = New System.Windows.Forms.Label
        Me.fraCorner = New System.Windows.Forms.GroupBox
        Me.optCorner3 = New System.Windows.Forms.RadioButton
        Me.optCorner2 = New System.Windows.Forms.RadioButton
        Me.optCorner1 = New System.Windows.Forms.RadioButton
        Me.optCorner4 = New System.Windows.Forms.RadioButton
        Me.picTable = New System.Windows.Forms.Panel
        Me.lblCorner3 = New System.Windows.Forms.Label
        Me.lblCorner2 = New System.Windows.Forms.Label
        Me.lblConer4 = New System.Windows.Forms.Label
        Me.lblCorner1 = New System.Windows.Forms.Label
        Me.fraDirection = New System.Windows.Forms.GroupBox
        Me.optCounter = New System.Windows.Forms.RadioButton
        Me.optClockwise = New System.Windows.Forms.RadioButton
        Me.fraBit.SuspendLayout()
        Me.fraTable.SuspendLayout()
        Me.fraCorner.SuspendLayout()
        Me.picTable.SuspendLayout()
        Me.fraDirection.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblOverlap
        '
        Me.lblOverlap.BackColor = System.Drawing.SystemColors.Control
        Me.lblOverlap.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOverlap.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverlap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOverlap.Location = New System.Drawing.Point(80, 48)
        Me.lblOverlap.Name = "lblOverlap"
        Me.lblOverlap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOverlap.Size = New System.Drawing.Size(121, 17)
        Me.lblOverlap.TabIndex = 19
        Me.lblOverlap.Text = "Bit overlap percentage?"
        Me.ToolTip1.SetToolTip(Me.lblOverlap, "This is the ammount that the passes will overlap on each pass, as a percentage of" & _
                " the bit diameter.")
        '
        'Depthtxt
        '
        Me.Depthtxt.Location = New System.Drawing.Point(164, 26)
        Me.Depthtxt.Name = "Depthtxt"
        Me.Depthtxt.Size = New System.Drawing.Size(44, 20)
        Me.Depthtxt.TabIndex = 20
        Me.Depthtxt.Text = "-0.03"
        Me.ToolTip1.SetToolTip(Me.Depthtxt, "This is the depth of plunge.")
        '
        'cmdInfo
        '
        Me.cmdInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInfo.Image = CType(resources.GetObject("cmdInfo.Image"), System.Drawing.Image)
        Me.cmdInfo.Location = New System.Drawing.Point(32, 400)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInfo.Size = New System.Drawing.Size(41, 41)
        Me.cmdInfo.TabIndex = 24
        Me.cmdInfo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdInfo.UseVisualStyleBackColor = False
        '
        'tmrOverlap
        '
        Me.tmrOverlap.Interval = 2000
        '
        'cmdDone
        '
        Me.cmdDone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDone.Location = New System.Drawing.Point(112, 400)
        Me.cmdDone.Name = "cmdDone"
        Me.cmdDone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDone.Size = New System.Drawing.Size(121, 41)
        Me.cmdDone.TabIndex = 6
        Me.cmdDone.Text = "Make my surfacing file"
        Me.cmdDone.UseVisualStyleBackColor = False
        '
        'fraBit
        '
        Me.fraBit.BackColor = System.Drawing.SystemColors.Control
        Me.fraBit.Controls.Add(Me.Label1)
        Me.fraBit.Controls.Add(Me.Depthtxt)
        Me.fraBit.Controls.Add(Me.txtOverlap)
        Me.fraBit.Controls.Add(Me.txtBitDiameter)
        Me.fraBit.Controls.Add(Me.lblOverlap)
        Me.fraBit.Controls.Add(Me.lblBitDia)
        Me.fraBit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBit.Location = New System.Drawing.Point(8, 88)
        Me.fraBit.Name = "fraBit"
        Me.fraBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBit.Size = New System.Drawing.Size(281, 81)
        Me.fraBit.TabIndex = 17
        Me.fraBit.TabStop = False
        Me.fraBit.Text = "Flattening bit values?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(214, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 14)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Depth?"
        '
        'txtOverlap
        '
        Me.txtOverlap.AcceptsReturn = True
        Me.txtOverlap.BackColor = System.Drawing.SystemColors.Window
        Me.txtOverlap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOverlap.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOverlap.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOverlap.Location = New System.Drawing.Point(8, 48)
        Me.txtOverlap.MaxLength = 0
        Me.txtOverlap.Name = "txtOverlap"
        Me.txtOverlap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOverlap.Size = New System.Drawing.Size(65, 20)
        Me.txtOverlap.TabIndex = 4
        Me.txtOverlap.Text = "15"
        Me.txtOverlap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBitDiameter
        '
        Me.txtBitDiameter.AcceptsReturn = True
        Me.txtBitDiameter.BackColor = System.Drawing.SystemColors.Window
        Me.txtBitDiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBitDiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBitDiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBitDiameter.Location = New System.Drawing.Point(8, 24)
        Me.txtBitDiameter.MaxLength = 0
        Me.txtBitDiameter.Name = "txtBitDiameter"
        Me.txtBitDiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBitDiameter.Size = New System.Drawing.Size(65, 20)
        Me.txtBitDiameter.TabIndex = 3
        Me.txtBitDiameter.Text = "3666"
        Me.txtBitDiameter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBitDia
        '
        Me.lblBitDia.BackColor = System.Drawing.SystemColors.Control
        Me.lblBitDia.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBitDia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitDia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBitDia.Location = New System.Drawing.Point(80, 24)
        Me.lblBitDia.Name = "lblBitDia"
        Me.lblBitDia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBitDia.Size = New System.Drawing.Size(73, 17)
        Me.lblBitDia.TabIndex = 18
        Me.lblBitDia.Text = "Bit diameter?"
        '
        'fraTable
        '
        Me.fraTable.BackColor = System.Drawing.SystemColors.Control
        Me.fraTable.Controls.Add(Me.txtXSize)
        Me.fraTable.Controls.Add(Me.txtYSize)
        Me.fraTable.Controls.Add(Me.lblYSize)
        Me.fraTable.Controls.Add(Me.lblXSize)
        Me.fraTable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTable.Location = New System.Drawing.Point(8, 8)
        Me.fraTable.Name = "fraTable"
        Me.fraTable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTable.Size = New System.Drawing.Size(281, 81)
        Me.fraTable.TabIndex = 14
        Me.fraTable.TabStop = False
        Me.fraTable.Text = "DranoRex table size?"
        '
        'txtXSize
        '
        Me.txtXSize.AcceptsReturn = True
        Me.txtXSize.BackColor = System.Drawing.SystemColors.Window
        Me.txtXSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXSize.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXSize.Location = New System.Drawing.Point(8, 24)
        Me.txtXSize.MaxLength = 0
        Me.txtXSize.Name = "txtXSize"
        Me.txtXSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXSize.Size = New System.Drawing.Size(65, 20)
        Me.txtXSize.TabIndex = 1
        Me.txtXSize.Text = "96"
        Me.txtXSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYSize
        '
        Me.txtYSize.AcceptsReturn = True
        Me.txtYSize.BackColor = System.Drawing.SystemColors.Window
        Me.txtYSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYSize.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYSize.Location = New System.Drawing.Point(8, 48)
        Me.txtYSize.MaxLength = 0
        Me.txtYSize.Name = "txtYSize"
        Me.txtYSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYSize.Size = New System.Drawing.Size(65, 20)
        Me.txtYSize.TabIndex = 2
        Me.txtYSize.Text = "48"
        Me.txtYSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYSize
        '
        Me.lblYSize.BackColor = System.Drawing.SystemColors.Control
        Me.lblYSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYSize.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYSize.Location = New System.Drawing.Point(88, 48)
        Me.lblYSize.Name = "lblYSize"
        Me.lblYSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYSize.Size = New System.Drawing.Size(137, 17)
        Me.lblYSize.TabIndex = 16
        Me.lblYSize.Text = "Table top height (Y-axis)"
        '
        'lblXSize
        '
        Me.lblXSize.BackColor = System.Drawing.SystemColors.Control
        Me.lblXSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblXSize.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXSize.Location = New System.Drawing.Point(88, 24)
        Me.lblXSize.Name = "lblXSize"
        Me.lblXSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXSize.Size = New System.Drawing.Size(137, 17)
        Me.lblXSize.TabIndex = 15
        Me.lblXSize.Text = "Table top length (X-axis)"
        '
        'fraCorner
        '
        Me.fraCorner.BackColor = System.Drawing.SystemColors.Control
        Me.fraCorner.Controls.Add(Me.optCorner3)
        Me.fraCorner.Controls.Add(Me.optCorner2)
        Me.fraCorner.Controls.Add(Me.optCorner1)
        Me.fraCorner.Controls.Add(Me.optCorner4)
        Me.fraCorner.Controls.Add(Me.picTable)
        Me.fraCorner.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCorner.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCorner.Location = New System.Drawing.Point(8, 168)
        Me.fraCorner.Name = "fraCorner"
        Me.fraCorner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCorner.Size = New System.Drawing.Size(281, 177)
        Me.fraCorner.TabIndex = 11
        Me.fraCorner.TabStop = False
        Me.fraCorner.Text = "Which corner is your starting point?"
        '
        'optCorner3
        '
        Me.optCorner3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.optCorner3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCorner3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCorner3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCorner3.Location = New System.Drawing.Point(256, 154)
        Me.optCorner3.Name = "optCorner3"
        Me.optCorner3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCorner3.Size = New System.Drawing.Size(13, 13)
        Me.optCorner3.TabIndex = 13
        Me.optCorner3.Text = "#3"
        Me.optCorner3.UseVisualStyleBackColor = False
        '
        'optCorner2
        '
        Me.optCorner2.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.optCorner2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCorner2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCorner2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCorner2.Location = New System.Drawing.Point(256, 28)
        Me.optCorner2.Name = "optCorner2"
        Me.optCorner2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCorner2.Size = New System.Drawing.Size(13, 13)
        Me.optCorner2.TabIndex = 12
        Me.optCorner2.UseVisualStyleBackColor = False
        '
        'optCorner1
        '
        Me.optCorner1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.optCorner1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCorner1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCorner1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCorner1.Image = CType(resources.GetObject("optCorner1.Image"), System.Drawing.Image)
        Me.optCorner1.Location = New System.Drawing.Point(11, 28)
        Me.optCorner1.Name = "optCorner1"
        Me.optCorner1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCorner1.Size = New System.Drawing.Size(13, 13)
        Me.optCorner1.TabIndex = 9
        Me.optCorner1.UseVisualStyleBackColor = False
        '
        'optCorner4
        '
        Me.optCorner4.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.optCorner4.Checked = True
        Me.optCorner4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCorner4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCorner4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCorner4.Location = New System.Drawing.Point(11, 154)
        Me.optCorner4.Name = "optCorner4"
        Me.optCorner4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCorner4.Size = New System.Drawing.Size(13, 13)
        Me.optCorner4.TabIndex = 8
        Me.optCorner4.TabStop = True
        Me.optCorner4.UseVisualStyleBackColor = False
        '
        'picTable
        '
        Me.picTable.BackColor = System.Drawing.SystemColors.Window
        Me.picTable.BackgroundImage = CType(resources.GetObject("picTable.BackgroundImage"), System.Drawing.Image)
        Me.picTable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTable.Controls.Add(Me.lblCorner3)
        Me.picTable.Controls.Add(Me.lblCorner2)
        Me.picTable.Controls.Add(Me.lblConer4)
        Me.picTable.Controls.Add(Me.lblCorner1)
        Me.picTable.Cursor = System.Windows.Forms.Cursors.Default
        Me.picTable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picTable.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picTable.Location = New System.Drawing.Point(8, 24)
        Me.picTable.Name = "picTable"
        Me.picTable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picTable.Size = New System.Drawing.Size(265, 145)
        Me.picTable.TabIndex = 7
        '
        'lblCorner3
        '
        Me.lblCorner3.BackColor = System.Drawing.Color.Transparent
        Me.lblCorner3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCorner3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorner3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCorner3.Location = New System.Drawing.Point(232, 120)
        Me.lblCorner3.Name = "lblCorner3"
        Me.lblCorner3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCorner3.Size = New System.Drawing.Size(17, 17)
        Me.lblCorner3.TabIndex = 23
        Me.lblCorner3.Text = "#3"
        '
        'lblCorner2
        '
        Me.lblCorner2.BackColor = System.Drawing.Color.Transparent
        Me.lblCorner2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCorner2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorner2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCorner2.Location = New System.Drawing.Point(232, 8)
        Me.lblCorner2.Name = "lblCorner2"
        Me.lblCorner2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCorner2.Size = New System.Drawing.Size(17, 17)
        Me.lblCorner2.TabIndex = 22
        Me.lblCorner2.Text = "#2"
        '
        'lblConer4
        '
        Me.lblConer4.BackColor = System.Drawing.Color.Transparent
        Me.lblConer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConer4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConer4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConer4.Location = New System.Drawing.Point(16, 120)
        Me.lblConer4.Name = "lblConer4"
        Me.lblConer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConer4.Size = New System.Drawing.Size(97, 17)
        Me.lblConer4.TabIndex = 21
        Me.lblConer4.Text = "#4 (recommended)"
        '
        'lblCorner1
        '
        Me.lblCorner1.BackColor = System.Drawing.Color.Transparent
        Me.lblCorner1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCorner1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorner1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCorner1.Location = New System.Drawing.Point(16, 8)
        Me.lblCorner1.Name = "lblCorner1"
        Me.lblCorner1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCorner1.Size = New System.Drawing.Size(25, 17)
        Me.lblCorner1.TabIndex = 20
        Me.lblCorner1.Text = "#1"
        '
        'fraDirection
        '
        Me.fraDirection.BackColor = System.Drawing.SystemColors.Control
        Me.fraDirection.Controls.Add(Me.optCounter)
        Me.fraDirection.Controls.Add(Me.optClockwise)
        Me.fraDirection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDirection.Location = New System.Drawing.Point(8, 344)
        Me.fraDirection.Name = "fraDirection"
        Me.fraDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDirection.Size = New System.Drawing.Size(281, 41)
        Me.fraDirection.TabIndex = 0
        Me.fraDirection.TabStop = False
        Me.fraDirection.Text = "Cutting Direction"
        '
        'optCounter
        '
        Me.optCounter.BackColor = System.Drawing.SystemColors.Control
        Me.optCounter.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCounter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCounter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCounter.Location = New System.Drawing.Point(144, 16)
        Me.optCounter.Name = "optCounter"
        Me.optCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCounter.Size = New System.Drawing.Size(113, 17)
        Me.optCounter.TabIndex = 10
        Me.optCounter.Text = "Counter-clockwise"
        Me.optCounter.UseVisualStyleBackColor = False
        '
        'optClockwise
        '
        Me.optClockwise.BackColor = System.Drawing.SystemColors.Control
        Me.optClockwise.Checked = True
        Me.optClockwise.Cursor = System.Windows.Forms.Cursors.Default
        Me.optClockwise.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optClockwise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optClockwise.Location = New System.Drawing.Point(8, 16)
        Me.optClockwise.Name = "optClockwise"
        Me.optClockwise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optClockwise.Size = New System.Drawing.Size(81, 17)
        Me.optClockwise.TabIndex = 5
        Me.optClockwise.TabStop = True
        Me.optClockwise.Text = "Clockwise"
        Me.optClockwise.UseVisualStyleBackColor = False
        '
        'frmSurfacer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(295, 451)
        Me.Controls.Add(Me.cmdInfo)
        Me.Controls.Add(Me.cmdDone)
        Me.Controls.Add(Me.fraBit)
        Me.Controls.Add(Me.fraTable)
        Me.Controls.Add(Me.fraCorner)
        Me.Controls.Add(Me.fraDirection)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "frmSurfacer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Tabletop Surfacer"
        Me.fraBit.ResumeLayout(False)
        Me.fraBit.PerformLayout()
        Me.fraTable.ResumeLayout(False)
        Me.fraTable.PerformLayout()
        Me.fraCorner.ResumeLayout(False)
        Me.picTable.ResumeLayout(False)
        Me.fraDirection.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Depthtxt As System.Windows.Forms.TextBox
#End Region 
End Class
