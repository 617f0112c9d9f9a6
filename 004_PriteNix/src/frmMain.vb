' Runs a USB driver installer at startup, waits for it to exit, then reads the registry to tell
' the user whether the driver install went through. The form is hidden on load and disposed
' afterwards, so Start must finish before DidInstall checks the result.
Imports Microsoft.Win32
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        Start()

        DidInstall()

        Me.Dispose()
    End Sub
    Private Sub Start()
        Try
            Dim PSI As New ProcessStartInfo(Application.StartupPath & "/DranoRexControllerInstaller.exe")
            PSI.Arguments = "-SB_install"
            PSI.WindowStyle = ProcessWindowStyle.Normal
            ' On Vista and later, the "runas" verb asks the user for elevation through UAC; on
            ' older versions the installer runs with the current rights.
            If System.Environment.OSVersion.Version.Major >= 6 Then
                ' Windows Vista or higher
                PSI.Verb = "runas"
            End If

            Dim PC As Process = Process.Start(PSI)
            ' Polls once a second, and DoEvents keeps the message loop running while it waits.
            While Not PC.HasExited
                Me.UseWaitCursor = True
                System.Threading.Thread.Sleep(1000)
                Application.DoEvents()
            End While
            PC.Dispose()


        Catch ex As Exception

        End Try
    End Sub
    Private Sub DidInstall()
        Try
            Dim Key32 As RegistryKey
            ' These stay Nothing when a key is missing, and VB treats Nothing = "" as True. For
            ' example, a 64-bit machine with only the Wow6432Node entry counts as a success.
            Dim KeyValue1 As String
            Dim KeyValue2 As String

            Key32 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Silicon Laboratories, Inc.\Silicon Laboratories Driver Installations\VCP CP210x Cardinal\SBBUCOMM&10C4&83C4")

            ' A missing key makes OpenSubKey return Nothing; its value then stays empty.
            If Key32 IsNot Nothing Then
                KeyValue1 = Key32.GetValue("InstallDirectory", "")
                Key32.Close()
            End If
            Key32 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Silicon Laboratories, Inc.\Silicon Laboratories Driver Installations\VCP CP210x Cardinal\SBBUCOMM&10C4&83C4")

            ' 32-bit Windows has no Wow6432Node key.
            If Key32 IsNot Nothing Then
                KeyValue2 = Key32.GetValue("InstallDirectory", "")
                Key32.Close()
            End If

            ' The install recorded its install directory in the one view or the other.
            If KeyValue1 = "" And KeyValue2 = "" Then
                MessageBox.Show("There may be an issue with the USB driver install." & vbCrLf & _
                                "A PDF document will open to explain the issue you may have.")

                ' The PDF opens in whatever viewer the shell has associated with that file type.
                Process.Start(Application.StartupPath & "/DranoRex USB Connection.pdf")
            Else
                MessageBox.Show("USB drivers have successfully installed")
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
