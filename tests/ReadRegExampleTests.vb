Imports ReadReg_Example
Imports Xunit

Public Class ReadRegExampleTests

    <Fact>
    Public Sub ControllerStateReachesTheWindowAndCommandsReachSB3()
        ' The same stored value "1" is shown as OFF for input 1 and as ON for output 1.
        SaveSetting("DranoRex", "Controller", "Input_1", "1")
        SaveSetting("DranoRex", "Controller", "Outputs_1", "1")
        Dim form As New Form1()
        form.Show()
        Try
            ' WaitFor pumps messages for up to five seconds, because the labels only change once
            ' the form has read the stored settings.
            Assert.True(Ui.WaitFor(Function() form.lblInput1.Text = "Input Switch 1 (OFF)"))
            Assert.Equal("Output Switch 1 (ON)", form.lblOutput1.Text)

            ' A setting saved after the form opened still reaches the window, so the form keeps
            ' re-reading them.
            SaveSetting("DranoRex", "Controller", "Location1", "12.5")
            Assert.True(Ui.WaitFor(Function() form.txtLocX.Text = "12.5"))

            form.txtTwoLetter.Text = "AB"
            form.txtParameter.Text = "5"
            form.cmdSendCommand.PerformClick()
            ' Sending a command stores the two-letter code and the parameter, joined by a comma,
            ' in the Command setting.
            Assert.Equal("AB,5", GetSetting("DranoRex", "Controller", "Command"))
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
