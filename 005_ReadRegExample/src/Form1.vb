' Shows on a form the values exposed by a ReadReg.ReadReg object and sends typed commands back
' through it. On load the form attaches one handler to each of six change events and then sets
' Timer_Enable. After that, each handler runs when its event is raised and re-reads the matching
' properties of the shared SbRegread instance into labels or text boxes. The handlers receive no
' event data, so every update pulls the current values from the object rather than from arguments.
' Apart from enabling the timer, the command button is the only place the form passes data into
' the object: it sends a comma-joined string to Send_Command.
Imports ReadReg

Public Class Form1

    ''' <summary>
    ''' A single instance created with the form; every handler and the command button read from or
    ''' write to this same object.
    ''' </summary>
    Private SbRegread As New ReadReg.ReadReg


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each event gets its own handler, so a change in one group refreshes only that group's
        ' controls and leaves the other groups untouched.
        AddHandler SbRegread.Inputs_Changed, AddressOf Inputs_Changed 'Use the event handler
        AddHandler SbRegread.Outputs_Changed, AddressOf Output_Changed 'Use the event handler
        AddHandler SbRegread.Status_Changed, AddressOf Status_Changed 'Use the event handler
        AddHandler SbRegread.Location_Changed, AddressOf Location_changed 'Use the event handler
        AddHandler SbRegread.Analog1_Changed, AddressOf Analog1_chaged 'use the event Handler
        AddHandler SbRegread.Analog2_Changed, AddressOf Analog2_chaged 'use the event Handler

        ' Handlers are attached before the timer is enabled, so any event raised as a result
        ' already has a listener; reversing the order could let early changes go undisplayed.
        SbRegread.Timer_Enable = True


    End Sub

    ''' <summary>
    ''' The value is assigned straight to Text, so whatever Analog1 holds is shown through VB's
    ''' implicit conversion to String.
    ''' </summary>
    Private Sub Analog1_chaged()
        'Display Analog1
        txtAnalog1.Text = SbRegread.Analog1
    End Sub

    Private Sub Analog2_chaged()
        'Display Analog2
        TxtAnalog2.Text = SbRegread.Analog2
    End Sub

    ''' <summary>
    ''' A value of 1 is shown as OFF and any other value as ON, which is the reverse of the outputs.
    ''' For example, Input_3 = 1 gives "Input Switch 3 (OFF)" and Input_3 = 0 gives "Input Switch 3
    ''' (ON)". All twelve inputs are rewritten on every event, even if only one changed.
    ''' </summary>
    Private Sub Inputs_Changed()
        'Display the inputs

        If SbRegread.Input_1 = 1 Then
            lblInput1.Text = "Input Switch 1 (OFF)"
        Else
            lblInput1.Text = "Input Switch 1 (ON)"
        End If

        If SbRegread.Input_2 = 1 Then
            lblInput2.Text = "Input Switch 2 (OFF)"
        Else
            lblInput2.Text = "Input Switch 2 (ON)"
        End If

        If SbRegread.Input_3 = 1 Then
            lblInput3.Text = "Input Switch 3 (OFF)"
        Else
            lblInput3.Text = "Input Switch 3 (ON)"
        End If

        If SbRegread.Input_4 = 1 Then
            lblInput4.Text = "Input Switch 4 (OFF)"
        Else
            lblInput4.Text = "Input Switch 4 (ON)"
        End If

        If SbRegread.input_5 = 1 Then
            lblInput5.Text = "Input Switch 5 (OFF)"
        Else
            lblInput5.Text = "Input Switch 5 (ON)"
        End If

        If SbRegread.Input_6 = 1 Then
            lblInput6.Text = "Input Switch 6 (OFF)"
        Else
            lblInput6.Text = "Input Switch 6 (ON)"
        End If

        If SbRegread.Input_7 = 1 Then
            lblInput7.Text = "Input Switch 7 (OFF)"
        Else
            lblInput7.Text = "Input Switch 7 (ON)"
        End If

        If SbRegread.Input_8 = 1 Then
            lblInput8.Text = "Input Switch 8 (OFF)"
        Else
            lblInput8.Text = "Input Switch 8 (ON)"
        End If

        If SbRegread.Input_9 = 1 Then
            lblInput9.Text = "Input Switch 9 (OFF)"
        Else
            lblInput9.Text = "Input Switch 9 (ON)"
        End If

        If SbRegread.Input_10 = 1 Then
            lblInput10.Text = "Input Switch 10 (OFF)"
        Else
            lblInput10.Text = "Input Switch 10 (ON)"
        End If

        If SbRegread.Input_11 = 1 Then
            lblInput11.Text = "Input Switch 11 (OFF)"
        Else
            lblInput11.Text = "Input Switch 11 (ON)"
        End If

        If SbRegread.Input_12 = 1 Then
            lblInput12.Text = "Input Switch 12 (OFF)"
        Else
            lblInput12.Text = "Input Switch 12 (ON)"
        End If

    End Sub

    ''' <summary>
    ''' Here 1 is shown as ON and anything else as OFF. For example, Outputs_5 = 1 gives "Output
    ''' Switch 5 (ON)" and 0 gives "(OFF)". All twelve labels are refreshed together.
    ''' </summary>
    Private Sub Output_Changed()
        'Display the outputs
        If SbRegread.Outputs_1 = 1 Then
            lblOutput1.Text = "Output Switch 1 (ON)"
        Else
            lblOutput1.Text = "Output Switch 1 (OFF)"
        End If

        If SbRegread.Outputs_2 = 1 Then
            lblOutput2.Text = "Output Switch 2 (ON)"
        Else
            lblOutput2.Text = "Output Switch 2 (OFF)"
        End If

        If SbRegread.Outputs_3 = 1 Then
            lblOutput3.Text = "Output Switch 3 (ON)"
        Else
            lblOutput3.Text = "Output Switch 3 (OFF)"
        End If

        If SbRegread.Outputs_4 = 1 Then
            lblOutput4.Text = "Output Switch 4 (ON)"
        Else
            lblOutput4.Text = "Output Switch 4 (OFF)"
        End If

        If SbRegread.Outputs_5 = 1 Then
            lblOutput5.Text = "Output Switch 5 (ON)"
        Else
            lblOutput5.Text = "Output Switch 5 (OFF)"
        End If

        If SbRegread.Outputs_6 = 1 Then
            lblOutput6.Text = "Output Switch 6 (ON)"
        Else
            lblOutput6.Text = "Output Switch 6 (OFF)"
        End If

        If SbRegread.Outputs_7 = 1 Then
            lblOutput7.Text = "Output Switch 7 (ON)"
        Else
            lblOutput7.Text = "Output Switch 7 (OFF)"
        End If

        If SbRegread.Outputs_8 = 1 Then
            lblOutput8.Text = "Output Switch 8 (ON)"
        Else
            lblOutput8.Text = "Output Switch 8 (OFF)"
        End If

        If SbRegread.Outputs_9 = 1 Then
            lblOutput9.Text = "Output Switch 9 (ON)"
        Else
            lblOutput9.Text = "Output Switch 9 (OFF)"
        End If

        If SbRegread.Outputs_10 = 1 Then
            lblOutput10.Text = "Output Switch 10 (ON)"
        Else
            lblOutput10.Text = "Output Switch 10 (OFF)"
        End If

        If SbRegread.Outputs_11 = 1 Then
            lblOutput11.Text = "Output Switch 11 (ON)"
        Else
            lblOutput11.Text = "Output Switch 11 (OFF)"
        End If

        If SbRegread.Outputs_12 = 1 Then
            lblOutput12.Text = "Output Switch 12 (ON)"
        Else
            lblOutput12.Text = "Output Switch 12 (OFF)"
        End If

    End Sub


    ''' <summary>
    ''' Each of the six Boolean status flags picks one of two fixed texts; False, and any value not
    ''' equal to True, takes the second text.
    ''' </summary>
    Private Sub Status_Changed()
        'Display the Status

        If SbRegread.STatus_File_Running = True Then
            lblFileRunning.Text = "File is running"
        Else
            lblFileRunning.Text = "File is Not running"
        End If

        If SbRegread.STatus_Mode = True Then
            lblPreviewMove.Text = "DranoRex is in Preview"
        Else
            lblPreviewMove.Text = "DranoRex is in Move Cut"
        End If

        If SbRegread.STatus_KeyPad = True Then
            lblKeyBoard.Text = "KeyPad Opened"
        Else
            lblKeyBoard.Text = "Keypad Closed"
        End If

        If SbRegread.STatus_PauseInFile = True Then
            lblPauseInFile.Text = "Paused In File"
        Else
            lblPauseInFile.Text = "Not Paused"
        End If

        If SbRegread.STatus_StopInFile = True Then
            lblStopInFile.Text = "Stop In File"
        Else
            lblStopInFile.Text = "Not stopped in File"
        End If

        If SbRegread.STatus_In_Stack = True Then
            lblStackRunning.Text = "Stack is Running"
        Else
            lblStackRunning.Text = "Stack is Not Running"
        End If

    End Sub

    ''' <summary>
    ''' The six location values fill the X, Y, Z, A, B and C boxes in order, so Location1 goes to X
    ''' and Location6 goes to C.
    ''' </summary>
    Private Sub Location_changed()
        'display the location
        txtLocX.Text = SbRegread.Location1
        txtLocY.Text = SbRegread.Location2
        txtLocZ.Text = SbRegread.Location3
        txtLocA.Text = SbRegread.Location4
        txtLocB.Text = SbRegread.Location5
        txtLocC.Text = SbRegread.Location6

    End Sub

    Private Sub cmdSendCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendCommand.Click

        ' The two boxes are joined with a comma and no trimming or checking. For example, "AB" and
        ' "2.5" become "AB,2.5", and an empty parameter still leaves a trailing comma, as in
        ' "AB,".
        SbRegread.Send_Command(txtTwoLetter.Text + "," + txtParameter.Text)

    End Sub

End Class
