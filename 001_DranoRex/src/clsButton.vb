''' <summary>
''' A Windows Forms button that can also draw a green status circle and a label for one of twelve
''' inputs or twelve outputs, on top of its normal face. DisplaySBStatus picks which register field
''' to show. On each Paint event the handler reads that field from frmStartUp.SBregRead, chooses a
''' filled or hollow circle, and draws it with the matching label. The state is read only while
''' painting, so callers must set DisplaySBStatus and invalidate the button again whenever the
''' register changes. The other properties only hold values for other code, and nothing in this
''' class reads them.
''' </summary>
Public Class clsButton

    Inherits System.Windows.Forms.Button


    ''' <summary>
    ''' The constructor adds nothing of its own. The base Button constructor still runs, and the
    ''' Paint handler is attached through its Handles clause, not here.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Runs on every repaint and reads the register state only at that moment, so a change shows
    ''' only after the button is invalidated. It draws over the face the button has already painted.
    ''' </summary>
    Private Sub Paint_Button(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' A new font is built on every paint and sized in pixels, so its height does not depend on
        ' the screen's points-to-pixels ratio. Both exit paths below dispose it, so any new early
        ' return must do the same.
        Dim myFont As New System.Drawing.Font("Times New Roman", 20, FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        ' Stock pen shared by the library; it must not be disposed.
        Dim Mycircleoutline As System.Drawing.Pen = System.Drawing.Pens.Green
        ' Circlecolor starts at 0 and Text at Nothing. Each matching case below sets both
        ' together, so the label always matches the field whose value chose the circle.
        Dim statusOffset, Circlecolor As Integer
        ' This local hides the button's own Text property inside this method.
        Dim Text As String
        ' The offset makes status 1 to 12 pick inputs 1 to 12 and 13 to 24 pick outputs 1 to 12.
        ' For example, 5 gives Input 5 and 14 gives Output 2.
        statusOffset = 1

        ' The default of -1 leaves the button with only its normal face.
        If _DisplaySBStatus = -1 Then
            ' The font has to be released here too, because this return skips the Dispose at the
            ' end of the method.
            myFont.Dispose()
            Exit Sub
        End If

        ' Each case compares against an index plus the offset. The highest value that matches is
        ' 23 + 1 = 24, which gives Output 12, while 0 and 25 both fall through to Case Else.
        Select Case _DisplaySBStatus
            ' A register value of 1 gives colour 2, and any other value gives colour 1.
            Case 0 + statusOffset
                ' The register is read through frmStartUp every time, so the button shows whatever
                ' that object holds at paint time and keeps no copy of its own.
                If frmStartUp.SBregRead.Input_1 = 1 Then
                    Circlecolor = 2
                    Text = "Input 1"
                Else
                    Circlecolor = 1
                    Text = "Input 1"
                End If
            Case 1 + statusOffset
                If frmStartUp.SBregRead.Input_2 = 1 Then
                    Circlecolor = 2
                    Text = "Input 2"
                Else
                    Circlecolor = 1
                    Text = "Input 2"
                End If
            Case 2 + statusOffset
                If frmStartUp.SBregRead.Input_3 = 1 Then
                    Circlecolor = 2
                    Text = "Input 3"
                Else
                    Circlecolor = 1
                    Text = "Input 3"
                End If
            Case 3 + statusOffset
                If frmStartUp.SBregRead.Input_4 = 1 Then
                    Circlecolor = 2
                    Text = "Input 4"
                Else
                    Circlecolor = 1
                    Text = "Input 4"
                End If
            Case 4 + statusOffset
                If frmStartUp.SBregRead.input_5 = 1 Then
                    Circlecolor = 2
                    Text = "Input 5"
                Else
                    Circlecolor = 1
                    Text = "Input 5"
                End If
            Case 5 + statusOffset
                If frmStartUp.SBregRead.Input_6 = 1 Then
                    Circlecolor = 2
                    Text = "Input 6"
                Else
                    Circlecolor = 1
                    Text = "Input 6"
                End If
            Case 6 + statusOffset
                If frmStartUp.SBregRead.Input_7 = 1 Then
                    Circlecolor = 2
                    Text = "Input 7"
                Else
                    Circlecolor = 1
                    Text = "Input 7"
                End If
            Case 7 + statusOffset
                If frmStartUp.SBregRead.Input_8 = 1 Then
                    Circlecolor = 2
                    Text = "Input 8"
                Else
                    Circlecolor = 1
                    Text = "Input 8"
                End If
            Case 8 + statusOffset
                If frmStartUp.SBregRead.Input_9 = 1 Then
                    Circlecolor = 2
                    Text = "Input 9"
                Else
                    Circlecolor = 1
                    Text = "Input 9"
                End If
            Case 9 + statusOffset
                If frmStartUp.SBregRead.Input_10 = 1 Then
                    Circlecolor = 2
                    Text = "Input 10"
                Else
                    Circlecolor = 1
                    Text = "Input 10"
                End If
            Case 10 + statusOffset
                If frmStartUp.SBregRead.Input_11 = 1 Then
                    Circlecolor = 2
                    Text = "Input 11"
                Else
                    Circlecolor = 1
                    Text = "Input 11"
                End If
            Case 11 + statusOffset
                If frmStartUp.SBregRead.Input_12 = 1 Then
                    Circlecolor = 2
                    Text = "Input 12"
                Else
                    Circlecolor = 1
                    Text = "Input 12"
                End If
            Case 12 + statusOffset
                ' From here on the cases read the Outputs_ fields, so output n sits at status 12 +
                ' n. For example, 20 selects Output 8.
                If frmStartUp.SBregRead.Outputs_1 = 1 Then
                    Circlecolor = 2
                    Text = "Output 1"
                Else
                    Circlecolor = 1
                    Text = "Output 1"
                End If
            Case 13 + statusOffset
                If frmStartUp.SBregRead.Outputs_2 = 1 Then
                    Circlecolor = 2
                    Text = "Output 2"
                Else
                    Circlecolor = 1
                    Text = "Output 2"
                End If
            Case 14 + statusOffset
                If frmStartUp.SBregRead.Outputs_3 = 1 Then
                    Circlecolor = 2
                    Text = "Output 3"
                Else
                    Circlecolor = 1
                    Text = "Output 3"
                End If
            Case 15 + statusOffset
                If frmStartUp.SBregRead.Outputs_4 = 1 Then
                    Circlecolor = 2
                    Text = "Output 4"
                Else
                    Circlecolor = 1
                    Text = "Output 4"
                End If
            Case 16 + statusOffset
                If frmStartUp.SBregRead.Outputs_5 = 1 Then
                    Circlecolor = 2
                    Text = "Output 5"
                Else
                    Circlecolor = 1
                    Text = "Output 5"
                End If
            Case 17 + statusOffset
                If frmStartUp.SBregRead.Outputs_6 = 1 Then
                    Circlecolor = 2
                    Text = "Output 6"
                Else
                    Circlecolor = 1
                    Text = "Output 6"
                End If
            Case 18 + statusOffset
                If frmStartUp.SBregRead.Outputs_7 = 1 Then
                    Circlecolor = 2
                    Text = "Output 7"
                Else
                    Circlecolor = 1
                    Text = "Output 7"
                End If
            Case 19 + statusOffset
                If frmStartUp.SBregRead.Outputs_8 = 1 Then
                    Circlecolor = 2
                    Text = "Output 8"
                Else
                    Circlecolor = 1
                    Text = "Output 8"
                End If
            Case 20 + statusOffset
                If frmStartUp.SBregRead.Outputs_9 = 1 Then
                    Circlecolor = 2
                    Text = "Output 9"
                Else
                    Circlecolor = 1
                    Text = "Output 9"
                End If
            Case 21 + statusOffset
                If frmStartUp.SBregRead.Outputs_10 = 1 Then
                    Circlecolor = 2
                    Text = "Output 10"
                Else
                    Circlecolor = 1
                    Text = "Output 10"
                End If
            Case 22 + statusOffset
                If frmStartUp.SBregRead.Outputs_11 = 1 Then
                    Circlecolor = 2
                    Text = "Output 11"
                Else
                    Circlecolor = 1
                    Text = "Output 11"
                End If
            Case 23 + statusOffset
                If frmStartUp.SBregRead.Outputs_12 = 1 Then
                    Circlecolor = 2
                    Text = "Output 12"
                Else
                    Circlecolor = 1
                    Text = "Output 12"
                End If
            ' Values outside 1 to 24 leave Circlecolor at 0, so nothing extra is drawn.
            Case Else
        End Select

        ' Colour 1 draws a filled green circle and colour 2 only its green outline. Both are 20
        ' pixels wide at (10, 10), with the label starting at x = 30, just right of the circle.
        If Circlecolor = 1 Then
            ' This branch is reached when the register field is anything but 1, so the cleared
            ' state shows as the solid circle. The circle covers x and y from 10 to 30 pixels.
            e.Graphics.FillEllipse(System.Drawing.Brushes.Green, 10, 10, 20, 20)
            ' The label's top edge lines up with the circle's top at y = 10, and with a 20 pixel
            ' font both fill roughly the same band.
            e.Graphics.DrawString(Text, myFont, System.Drawing.Brushes.Black, 30, 10)
        ElseIf Circlecolor = 2 Then
            ' This branch is reached when the register field equals exactly 1. The stock green pen
            ' draws a one-pixel outline with no fill.
            e.Graphics.DrawEllipse(Mycircleoutline, 10, 10, 20, 20)
            e.Graphics.DrawString(Text, myFont, System.Drawing.Brushes.Black, 30, 10)
        End If
        ' The font is released only after both draw calls have finished with it.
        myFont.Dispose()


    End Sub

    ''' <summary>
    ''' This handler does nothing. The repaint that follows an invalidation raises Paint, and Paint
    ''' is where the status is read and drawn.
    ''' </summary>
    Private Sub Invalidated_Button(sender As Object, e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated

    End Sub

    ''' <summary>
    ''' The settings below are stored as given, with no range or null checks.
    ''' </summary>
    Private _SbStartMethond As Integer
    ''' <summary>
    ''' This value is stored for other code to read, and nothing in this class uses it.
    ''' </summary>
    Property SbStartMethond() As Integer
        Get
            Return _SbStartMethond
        End Get
        Set(ByVal Value As Integer)
            _SbStartMethond = Value
        End Set
    End Property

    Private _SbClosetMethond As Integer
    ''' <summary>
    ''' Like the property above, this value is only held, and drawing never looks at it.
    ''' </summary>
    Property SbClosetMethond() As Integer
        Get
            Return _SbClosetMethond
        End Get
        Set(ByVal Value As Integer)
            _SbClosetMethond = Value
        End Set
    End Property

    Private _SbDisplaytMethond As Integer
    ''' <summary>
    ''' This value is held without effect on this button. Paint depends on DisplaySBStatus, not on
    ''' this setting.
    ''' </summary>
    Property SbDisplaytMethond() As Integer
        Get
            Return _SbDisplaytMethond
        End Get
        Set(ByVal Value As Integer)
            _SbDisplaytMethond = Value
        End Set
    End Property

    Private _SbFileToStart As String
    ''' <summary>
    ''' A string held as given. This class neither opens it nor checks it.
    ''' </summary>
    Property SbFileToStart() As String
        Get
            Return _SbFileToStart
        End Get
        Set(ByVal Value As String)
            _SbFileToStart = Value
        End Set
    End Property

    Private _DisplayPicture As String
    ''' <summary>
    ''' This string is only stored. Paint draws nothing from it, so setting it alone changes nothing
    ''' on screen.
    ''' </summary>
    Property DisplayPicture() As String
        Get
            Return _DisplayPicture
        End Get
        Set(ByVal Value As String)
            _DisplayPicture = Value
        End Set
    End Property


    ''' <summary>
    ''' -1 means no status circle or label is drawn.
    ''' </summary>
    Private _DisplaySBStatus As Integer = -1


    ''' <summary>
    ''' Setting this does not repaint the button; call Invalidate to show the new state.
    ''' </summary>
    Property DisplaySBStatus() As Integer
        Get
            Return _DisplaySBStatus
        End Get
        Set(ByVal Value As Integer)
            ' Values other than -1 that fall outside 1 to 24 are accepted here and draw nothing.
            ' The early return in Paint is taken only for exactly -1.
            _DisplaySBStatus = Value
        End Set
    End Property

End Class
