Imports Table_Surfacer
Imports Xunit

Public Class TableSurfacerTests

    ''' <summary>
    ''' Form is the default frmSurfacer instance. MakeSurfacerFile, CheckOverlap and the other
    ''' module routines read and write its controls, so each test changes the state that the next
    ''' test sees.
    ''' </summary>
    Private ReadOnly Form As frmSurfacer = Table_Surfacer.My.MyProject.Forms.frmSurfacer

    Private Function MakeFile(ByVal corner As RadioButton, ByVal direction As RadioButton) As String
        Form.txtXSize.Text = "96"
        Form.txtYSize.Text = "48"
        Form.txtBitDiameter.Text = "1.25"
        Form.txtOverlap.Text = "15"
        Form.Depthtxt.Text = "-0.03"
        corner.Checked = True
        direction.Checked = True
        ' GetTempFileName creates an empty file. MakeSurfacerFile writes to the path in SAveTo,
        ' and the file is read back and then deleted.
        modProgVar.SAveTo = IO.Path.GetTempFileName()
        MakeSurfacerFile()
        Dim text = IO.File.ReadAllText(modProgVar.SAveTo)
        IO.File.Delete(modProgVar.SAveTo)
        Return text
    End Function

    <Fact>
    Public Sub SurfacingFileHoldsTheValuesCornerAndDirection()
        Dim text = MakeFile(Form.optCorner4, Form.optClockwise)
        Assert.Contains("' This surfacing file is for a tabletop that's 96 long and...48", text)
        Assert.Contains("' starts cutting with the bit at the 0,0 point on the table", text)
        Assert.Contains(" VC,1.25,,,,, 15" & vbCrLf, text)
        ' Corner 4 with clockwise gives "1, 4" in the CR line. Corner 2 with counter-clockwise
        ' gives "-1, 2". The sign follows the direction and the number follows the corner.
        Assert.Contains(" CR,96, 48, T, 1, 4,-0.03,1,2,1" & vbCrLf, text)

        text = MakeFile(Form.optCorner2, Form.optCounter)
        Assert.Contains("' starts cutting with the bit at the 96,48 point on the table", text)
        Assert.Contains(" CR,96, 48, T, -1, 2,-0.03,1,2,1" & vbCrLf, text)

        ' A locale with a decimal comma writes the same commands.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' de-DE uses a decimal comma. The file still holds "1.25" and "-0.03", so the numbers are
        ' written without regard to the current culture. The culture is restored in Finally even
        ' if MakeFile throws.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            text = MakeFile(Form.optCorner4, Form.optClockwise)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Contains(" VC,1.25,,,,, 15" & vbCrLf, text)
        Assert.Contains(" CR,96, 48, T, 1, 4,-0.03,1,2,1" & vbCrLf, text)
    End Sub

    <Fact>
    Public Sub CancelledSaveDialogChoosesNoFile()
        Ui.AnswerWith(DialogResult.Cancel)
        getFileOpen()
        ' A cancelled dialog sets CAncelled to the Short value -1.
        Assert.Equal(-1S, modProgVar.CAncelled)
    End Sub

    <Fact>
    Public Sub CheckOverlapDropsThePercentSignAndResetsOutOfRangeValues()
        Form.txtOverlap.Text = "50%"
        CheckOverlap()
        Assert.Equal("50", Form.txtOverlap.Text)

        ' Both out-of-range values show a message box and are reset to 10. Because AnswerWith
        ' cleared Texts, the count of two means one box per bad value, recorded in order.
        Ui.AnswerWith(DialogResult.OK)
        Form.txtOverlap.Text = "150"
        CheckOverlap()
        Assert.Equal("10", Form.txtOverlap.Text)
        Form.txtOverlap.Text = "-5"
        CheckOverlap()
        Assert.Equal("10", Form.txtOverlap.Text)
        Assert.Equal(2, Ui.Texts.Count)
        Assert.StartsWith("The overlap value can't be more than 99%", Ui.Texts(0))
        Assert.StartsWith("The overlap value must be at least 0", Ui.Texts(1))
    End Sub

    <Fact>
    Public Sub FindPathTakesTheFolderAboveTheControlSoftware()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "CNC")
        ' The stored path is "DranoRex 3" inside a CNC folder. FindPath keeps only the parent
        ' folder, so PAthString becomes the CNC folder.
        SaveSetting("DranoRex", "UserData", "uAppPath", IO.Path.Combine(folder, "DranoRex 3"))
        FindPath()
        Assert.Equal(folder, modProgVar.PAthString)
    End Sub

End Class
