' Lets the user pick an open, close and display method through three groups of radio buttons,
' starting from the values stored in cForm.btn, and saves the chosen positions back there. On
' load, each group's buttons go into a list whose position matches the button's numeric name
' suffix. Checking a button rewrites one comma-separated field of a test command line, which the
' test button passes to StartSB3. Save writes each group's checked position back to cForm.btn and
' closes the form.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class frmsbStartMethods
    Dim arroptOpenM As ArrayList
    Dim arroptCloseM As ArrayList
    Dim arroptDisplayM As ArrayList

    Private Sub sbStartMethods_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim SbStartMethond As String
        Dim SbClosetMethond As String
        Dim SbDisplaytMethond As String
        Dim oRb As RadioButton

        arroptOpenM = New ArrayList(gbOpenMethod.Controls.Count - 1)
        arroptCloseM = New ArrayList(gbCloseMethod.Controls.Count - 1)
        arroptDisplayM = New ArrayList(gbDisplayMethod.Controls.Count - 1)

        ' fetch all of the RadioButtons in array. 
        For i As Integer = 0 To gbOpenMethod.Controls.Count - 1
            oRb = CType(gbOpenMethod.Controls("optOpenMethod_" & i.ToString), System.Windows.Forms.RadioButton)
            arroptOpenM.Add(oRb)
            AddHandler oRb.CheckedChanged, AddressOf optMethods
        Next
        For i As Integer = 0 To gbCloseMethod.Controls.Count - 1
            oRb = CType(gbCloseMethod.Controls("optCloseMethod_" & i.ToString), System.Windows.Forms.RadioButton)
            arroptCloseM.Add(oRb)
            AddHandler oRb.CheckedChanged, AddressOf optMethods
        Next
        For i As Integer = 0 To gbDisplayMethod.Controls.Count - 1
            oRb = CType(gbDisplayMethod.Controls("optDisplayMethod_" & i.ToString), System.Windows.Forms.RadioButton)
            arroptDisplayM.Add(oRb)
            AddHandler oRb.CheckedChanged, AddressOf optMethods
        Next

        ' Seeds the test line before the stored settings check any buttons, so optMethods has
        ' fields to split and replace.
        txtTestCommandLine.Text = "C:\SbParts\sample_dranorex_logo.sbp,,0,,0,0"

        Try
            SbStartMethond = cForm.btn.SbStartMethond
            SbClosetMethond = cForm.btn.SbClosetMethond
            SbDisplaytMethond = cForm.btn.SbDisplaytMethond

            'need to set the Radio buttons from current settings
            oRb = arroptOpenM.Item(SbStartMethond)
            oRb.Checked = True
            oRb = arroptCloseM.Item(SbClosetMethond)
            oRb.Checked = True
            oRb = arroptDisplayM.Item(SbDisplaytMethond)
            oRb.Checked = True

        Catch
            'Nothing to do
        End Try

    End Sub
    Private Sub optMethods(sender As System.Object, e As System.EventArgs)
        Dim oRb As Control = CType(sender, System.Windows.Forms.Control)
        Dim rbType As String
        Dim n As Integer
        ' Drops the last two characters to get the group prefix, for example "optOpenMethod_0"
        ' becomes "optOpenMethod".
        rbType = Mid(oRb.Name, 1, oRb.Name.Length - 2)

        Dim s As String = Me.txtTestCommandLine.Text
        Dim sp() As String
        sp = s.Split(",")
        Select Case rbType
            Case "optOpenMethod"
                n = arroptOpenM.IndexOf(sender)
                ' The open field is one-based, so the first button writes "1".
                sp(2) = (n + 1).ToString
            Case "optCloseMethod"
                n = arroptCloseM.IndexOf(sender)
                sp(4) = n.ToString
            Case "optDisplayMethod"
                n = arroptDisplayM.IndexOf(sender)
                ' The fourth display button, at index 3, writes "9" rather than "3".
                If n = 3 Then
                    sp(5) = "9"
                Else
                    sp(5) = n.ToString
                End If
        End Select

        Me.txtTestCommandLine.Text = Join(sp, ",")
        Console.WriteLine(rbType & "  " & n.ToString)

    End Sub

    Private Sub btnTestShell_Click(sender As System.Object, e As System.EventArgs) Handles btnTestShell.Click
        StartSB3(Me.txtTestCommandLine.Text)

    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim oRb As RadioButton

        'loop the arrays to see which one is checked
        For i As Integer = 0 To arroptOpenM.Count - 1
            oRb = arroptOpenM.Item(i)
            If oRb.Checked Then
                cForm.btn.SbStartMethond = i
                Exit For
            End If
        Next
        For i As Integer = 0 To arroptCloseM.Count - 1
            oRb = arroptCloseM.Item(i)
            If oRb.Checked Then
                cForm.btn.SbClosetMethond = i
                Exit For
            End If
        Next
        For i As Integer = 0 To arroptDisplayM.Count - 1
            oRb = arroptDisplayM.Item(i)
            If oRb.Checked Then
                cForm.btn.SbDisplaytMethond = i
                Exit For
            End If
        Next
        Me.Close()

    End Sub
End Class
