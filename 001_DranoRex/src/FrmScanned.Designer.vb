<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScanned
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
        Me.lbl_PartNumber = New System.Windows.Forms.Label()
        Me.lblFileLoc = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_PartNumber
        '
        Me.lbl_PartNumber.AutoSize = True
        Me.lbl_PartNumber.Location = New System.Drawing.Point(56, 26)
        Me.lbl_PartNumber.Name = "lbl_PartNumber"
        Me.lbl_PartNumber.Size = New System.Drawing.Size(88, 17)
        Me.lbl_PartNumber.TabIndex = 0
        Me.lbl_PartNumber.Text = "Part Number"
        '
        'lblFileLoc
        '
        Me.lblFileLoc.AutoSize = True
        Me.lblFileLoc.Location = New System.Drawing.Point(56, 56)
        Me.lblFileLoc.Name = "lblFileLoc"
        Me.lblFileLoc.Size = New System.Drawing.Size(53, 17)
        Me.lblFileLoc.TabIndex = 1
        Me.lblFileLoc.Text = "FileLoc"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(56, 83)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(79, 17)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Description"
        '
        'FrmScanned
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 141)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblFileLoc)
        Me.Controls.Add(Me.lbl_PartNumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmScanned"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "File_Running"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_PartNumber As System.Windows.Forms.Label
    Friend WithEvents lblFileLoc As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
End Class
