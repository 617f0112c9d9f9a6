' Stand-in for the ReadReg library of the controller's maker, which no package registry serves;
' written from its callers only. It reads the controller's state where the control software SB3
' writes it: the "DranoRex" application settings (GetSetting/SaveSetting), section "Controller",
' one value for each property below, named as the property: Input_1 to Input_12 and Outputs_1 to
' Outputs_12 (1 or 0), the STatus_ flags (True or False, or 1 or 0), Location1 to Location6 and
' Analog1, Analog2 (numbers). A value not written reads as 0. Send_Command writes the command line
' to the value "Command" of the same section, where SB3 reads it. To try it, set a value by hand
' while a program runs, for example with Mono's csharp shell:
'   csharp -r:Microsoft.VisualBasic -e 'Microsoft.VisualBasic.Interaction.SaveSetting("DranoRex", "Controller", "Input_1", "1");'
Public Class ReadReg

    Private Const App As String = "DranoRex"
    Private Const Section As String = "Controller"

    Private WithEvents Clock As New System.Windows.Forms.Timer()
    ' The text of each value at the last read; a value missing here has not been read yet.
    Private ReadOnly Last As New Dictionary(Of String, String)

    Public Event Inputs_Changed()
    Public Event Outputs_Changed()
    Public Event Status_Changed()
    Public Event Location_Changed()
    Public Event Analog1_Changed()
    Public Event Analog2_Changed()

    Public Property Input_1 As Integer
    Public Property Input_2 As Integer
    Public Property Input_3 As Integer
    Public Property Input_4 As Integer
    Public Property Input_5 As Integer
    Public Property Input_6 As Integer
    Public Property Input_7 As Integer
    Public Property Input_8 As Integer
    Public Property Input_9 As Integer
    Public Property Input_10 As Integer
    Public Property Input_11 As Integer
    Public Property Input_12 As Integer
    Public Property Outputs_1 As Integer
    Public Property Outputs_2 As Integer
    Public Property Outputs_3 As Integer
    Public Property Outputs_4 As Integer
    Public Property Outputs_5 As Integer
    Public Property Outputs_6 As Integer
    Public Property Outputs_7 As Integer
    Public Property Outputs_8 As Integer
    Public Property Outputs_9 As Integer
    Public Property Outputs_10 As Integer
    Public Property Outputs_11 As Integer
    Public Property Outputs_12 As Integer
    Public Property STatus_File_Running As Boolean
    Public Property STatus_Mode As Boolean
    Public Property STatus_KeyPad As Boolean
    Public Property STatus_PauseInFile As Boolean
    Public Property STatus_StopInFile As Boolean
    Public Property STatus_In_Stack As Boolean
    Public Property Location1 As Double
    Public Property Location2 As Double
    Public Property Location3 As Double
    Public Property Location4 As Double
    Public Property Location5 As Double
    Public Property Location6 As Double
    Public Property Analog1 As Double
    Public Property Analog2 As Double

    Public Sub New()
        Clock.Interval = 100
    End Sub

    ''' <summary>
    ''' True reads the state every 100 ms, raising each group's event when one of its
    ''' values has changed since the last read (the first read raises them all). False stops.
    ''' </summary>
    Public Property Timer_Enable As Boolean
        Get
            Return Clock.Enabled
        End Get
        Set(ByVal value As Boolean)
            Clock.Enabled = value
        End Set
    End Property

    ''' <summary>Hands a command line, such as "AB,5", to SB3.</summary>
    Public Sub Send_Command(ByVal command As String)
        SaveSetting(App, Section, "Command", command)
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        If Read(Numbered("Input_", 12)) Then RaiseEvent Inputs_Changed()
        If Read(Numbered("Outputs_", 12)) Then RaiseEvent Outputs_Changed()
        If Read("STatus_File_Running", "STatus_Mode", "STatus_KeyPad", "STatus_PauseInFile", "STatus_StopInFile", "STatus_In_Stack") Then RaiseEvent Status_Changed()
        If Read(Numbered("Location", 6)) Then RaiseEvent Location_Changed()
        If Read("Analog1") Then RaiseEvent Analog1_Changed()
        If Read("Analog2") Then RaiseEvent Analog2_Changed()
    End Sub

    Private Shared Function Numbered(ByVal prefix As String, ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) prefix & i).ToArray()
    End Function

    ''' <summary>Reads the named values into their properties; True when one differs from the last read.</summary>
    Private Function Read(ByVal ParamArray names() As String) As Boolean
        Dim changed As Boolean = False
        For Each name As String In names
            Dim value As String = GetSetting(App, Section, name, "0")
            Dim before As String = Nothing
            If Last.TryGetValue(name, before) AndAlso before = value Then Continue For
            Last(name) = value
            CallByName(Me, name, CallType.Let, value)
            changed = True
        Next
        Return changed
    End Function

End Class
