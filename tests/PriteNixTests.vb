Imports Microsoft.Win32
Imports Xunit

Public Class PriteNixTests

    Private Const DriverKey As String = "Silicon Laboratories, Inc.\Silicon Laboratories Driver Installations\VCP CP210x Cardinal\SBBUCOMM&10C4&83C4"

    ''' <summary>Records an install as the installer would, then runs PriteNix's check of it.</summary>
    Private Shared Function CheckInstall(ByVal installDirectory As String) As String
        For Each root As String In {"SOFTWARE\", "SOFTWARE\Wow6432Node\"}
            Registry.LocalMachine.CreateSubKey(root & DriverKey).SetValue("InstallDirectory", installDirectory)
        Next
        Ui.AnswerWith(DialogResult.OK)
        Dim form As New PriteNix.frmMain()
        GetType(PriteNix.frmMain).GetMethod("DidInstall", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, Nothing)
        form.Dispose()
        Return Ui.Texts.Single()
    End Function

    <Fact>
    Public Sub DidInstallReportsSuccessOrWarns()
        Assert.Equal("USB drivers have successfully installed", CheckInstall("-SB_install"))
        Assert.StartsWith("There may be an issue with the USB driver install.", CheckInstall("C:\Other"))
    End Sub

End Class
