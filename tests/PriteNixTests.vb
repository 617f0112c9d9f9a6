Imports Microsoft.Win32
Imports Xunit

Public Class PriteNixTests

    ''' <summary>
    ''' CheckInstall writes and reads this same path under both SOFTWARE and SOFTWARE\Wow6432Node of
    ''' HKEY_LOCAL_MACHINE.
    ''' </summary>
    Private Const DriverKey As String = "Silicon Laboratories, Inc.\Silicon Laboratories Driver Installations\VCP CP210x Cardinal\SBBUCOMM&10C4&83C4"

    ''' <summary>Records an install under the given keys (SOFTWARE, its Wow6432Node, or both), then runs PriteNix's check of it.</summary>
    Private Shared Function CheckInstall(ByVal installDirectory As String, ByVal ParamArray roots() As String) As String
        For Each root As String In {"SOFTWARE\", "SOFTWARE\Wow6432Node\"}
            ' Both roots are cleared first, so each check sees only the keys that this call
            ' writes. False means a missing key is not an error.
            Registry.LocalMachine.DeleteSubKeyTree(root & DriverKey, False)
        Next
        For Each root As String In roots
            ' This writes into HKEY_LOCAL_MACHINE, so the tests need write access to that hive.
            Registry.LocalMachine.CreateSubKey(root & DriverKey).SetValue("InstallDirectory", installDirectory)
        Next
        ' AnswerWith clears the recorded texts and clicks OK on the message box that DidInstall
        ' shows.
        Ui.AnswerWith(DialogResult.OK)
        Dim form As New PriteNix.frmMain()
        GetType(PriteNix.frmMain).GetMethod("DidInstall", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, Nothing)
        form.Dispose()
        ' Single fails unless DidInstall showed exactly one message box.
        Return Ui.Texts.Single()
    End Function

    <Fact>
    Public Sub DidInstallReportsSuccessOrWarns()
        Const Installed As String = "USB drivers have successfully installed"
        Const Folder As String = "C:\Program Files\Silabs\MCU\CP210x"
        Assert.Equal(Installed, CheckInstall(Folder, "SOFTWARE\", "SOFTWARE\Wow6432Node\"))
        ' 32-bit Windows has no Wow6432Node; a 32-bit installer on 64-bit Windows writes only there.
        Assert.Equal(Installed, CheckInstall(Folder, "SOFTWARE\"))
        Assert.Equal(Installed, CheckInstall(Folder, "SOFTWARE\Wow6432Node\"))
        ' With no roots, no key exists, so the check warns instead of reporting success.
        Assert.StartsWith("There may be an issue with the USB driver install.", CheckInstall(""))
    End Sub

End Class
