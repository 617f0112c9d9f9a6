Imports Microsoft.Win32

' Stand-in for DranoRexControllerInstaller.exe, the USB driver installer, which can't be had here.
' It installs no driver: it writes its own folder as the value InstallDirectory under the two
' registry keys (HKLM, with and without Wow6432Node) that a finished install leaves and PriteNix
' reads.
Module DranoRexControllerInstaller

    Sub Main(ByVal args() As String)
        For Each root As String In {"SOFTWARE\", "SOFTWARE\Wow6432Node\"}
            Registry.LocalMachine.CreateSubKey(root & "Silicon Laboratories, Inc.\Silicon Laboratories Driver Installations\VCP CP210x Cardinal\SBBUCOMM&10C4&83C4").SetValue("InstallDirectory", AppDomain.CurrentDomain.BaseDirectory)
        Next
    End Sub

End Module
