Imports System.Windows.Forms
<System.Drawing.ToolboxBitmap("C:\Users\Quavivo.P\Documents\Mine\Code\LimitChars\MyText\MyText\MyTextBox.bmp")> Public Class MyTextBox

    Inherits System.Windows.Forms.TextBox

    Private _allowedContent As AllowedContentTypes = AllowedContentTypes.Any
    Private Property AutoScaleMode As System.Windows.Forms.AutoScaleMode

    Public Event InvalidKeystroke(ByVal sender As Object, ByVal e As RestrictedTextBoxEventArgs)

    Private _customCharacters As String
    <System.ComponentModel.Description("Valid list of characters the control can contain, used when allowed content types is set to custom")> _
    Public Property CustomCharacters() As String
        Get
            Return _customCharacters
        End Get
        Set(ByVal value As String)
            _customCharacters = value
        End Set
    End Property


    Private _AllowOnce As String
    <System.ComponentModel.Description("Valid list of characters the control can contain, used when allowed content types is set to custom")> _
    Public Property AllowOnce() As String
        Get
            Return _AllowOnce
        End Get
        Set(ByVal value As String)
            _AllowOnce = value
        End Set
    End Property

    ''' <summary>
    ''' Combined values are unions of bits: Alphanumeric 3 = 1|2, PunctuatedAlphabetic 5 = 1|4, Any
    ''' 31 = 1|2|4|8|16. Any does not include AllowCustom or DenyCustom.
    ''' </summary>
    <System.Flags()> Enum AllowedContentTypes As Integer
        ''' <summary>The class user can only enter alphabetic characters a-z</summary>
        Alphabetic = 1
        ''' <summary>The class user can only enter numbers 0-9</summary>
        Numeric = 2
        ''' <summary>The class user can only enter alphabetic and numeric characters</summary>
        Alphanumeric = 3
        ''' <summary>The class user can only enter punctuation characters</summary>
        Punctuation = 4
        ''' <summary>The class user can enter both punctuation and alphabetical characters</summary>
        PunctuatedAlphabetic = 5
        ''' <summary>The class user can enter 'separator' characters (such as space)</summary>
        Separators = 8
        ''' <summary>The class user can enter symbol characters</summary>
        Symbols = 16
        ''' <summary>The class user can enter any character</summary>
        Any = 31
        ''' <summary>The class user can enter any characters which are also in the custom characters list</summary>
        AllowCustom = 32
        ''' <summary>The class user can enter any characters which are not in the custom characters list</summary>
        DenyCustom = 64
    End Enum

    <System.ComponentModel.DefaultValue(GetType(AllowedContentTypes), "Any")> _
    <System.ComponentModel.Description("Defines the type of content the control can contain")> _
    <System.ComponentModel.Category("Behavior")> _
    Public Property AllowedContent() As AllowedContentTypes
        Get
            Return _allowedContent
        End Get
        Set(ByVal value As AllowedContentTypes)
            _allowedContent = value
        End Set
    End Property
#Region "Validation"
    Protected Sub OnInvalidKeystroke(ByVal e As RestrictedTextBoxEventArgs)
        RaiseEvent InvalidKeystroke(Me, e)
    End Sub

    Private Sub RestrictedTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) _
        Handles Me.KeyPress

        Dim textBox As System.Windows.Forms.TextBox
        textBox = CType(sender, System.Windows.Forms.TextBox)

        Dim alltext As String = textBox.Text

        ' The selection is about to be replaced by the typed key, so its characters are removed
        ' before AllowOnce counts them.
        If textBox.SelectionLength > 0 Then
            alltext = alltext.Remove(textBox.SelectionStart, textBox.SelectionLength)

        End If

        ' Control keys such as backspace always pass, so editing stays possible whatever the flags
        ' are.
        If Char.IsControl(e.KeyChar) Then
            'do nothing, its a control key
        Else
            If ValidateCharacter(e.KeyChar, alltext) Then
                'its ok
                Return
            Else
                ' The flags in force at this moment are copied into the event arguments.
                OnInvalidKeystroke(New RestrictedTextBoxEventArgs(e.KeyChar, _allowedContent))
                ' Marking the key handled keeps the rejected character out of the box.
                e.Handled = True
            End If
        End If



    End Sub



#End Region

Private Function ValidateCharacter(ByVal c As Char, ByVal alltext As String) As Boolean


        Dim ac As Integer = Convert.ToInt32(_allowedContent)

        ' Each flag is tested as a separate bit, and the first matching rule accepts the
        ' character.
        If (ac And AllowedContentTypes.AllowCustom) > 0 Then
            If _customCharacters.Contains(c) Then
                Return True
            End If
        End If


        If (ac And AllowedContentTypes.DenyCustom) > 0 Then
            If Not _customCharacters.Contains(c) Then
                Return True
            End If
        End If

        ' The AllowOnce check runs after the custom-list checks, so a character accepted by
        ' AllowCustom or DenyCustom is never limited to one occurrence. The typed character is
        ' appended as a preview: with AllowOnce "." and text "1.5", typing "." counts two dots and
        ' is rejected.
        If _AllowOnce > "" Then
            Dim count As Integer
            alltext = alltext & c.ToString() ' add the preview in case something tries preview something out of a limited letter e.g. first char only allowed
            For Each s As Char In _AllowOnce
                For Each m As Char In alltext
                    If m = s Then
                        count += 1
                    End If

                Next
                If count > 1 Then
                    Return False
                Else
                    count = 0
                End If
            Next


            ' A character listed in AllowOnce is accepted even when its category flag is off.
            If _AllowOnce.Contains(c) Then
                Return True
            End If
        End If

        If (ac And AllowedContentTypes.Numeric) > 0 Then
            If Char.IsNumber(c) Then
                Return True
            End If
        End If

        If (ac And AllowedContentTypes.Alphabetic) > 0 Then
            If Char.IsLetter(c) Then
                Return True
            End If
        End If

        If (ac And AllowedContentTypes.Punctuation) > 0 Then
            If Char.IsPunctuation(c) Then
                Return True
            End If
        End If

        If (ac And AllowedContentTypes.Separators) > 0 Then
            If Char.IsSeparator(c) Then
                Return True
            End If
        End If

        If (ac And AllowedContentTypes.Symbols) > 0 Then
            If Char.IsSymbol(c) Then
                Return True
            End If
        End If

        Return False
    End Function

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            ' If the value fails validation, it is ignored without an error and Text keeps its
            ' previous value.
            If ValidateString(value) Then
                MyBase.Text = value
            End If
        End Set
    End Property

    Private Function ValidateString(ByVal data As String) As Boolean
        Dim index As Integer = 0
        For Each c As Char In data
            ' The character being checked is removed before the call because ValidateCharacter
            ' appends it again. For "a.b" at index 1, "ab" is passed and checked as "ab.".
            If Not ValidateCharacter(c, data.Remove(index, 1)) Then
                Return False
            End If
            index += 1
        Next

        Return True
    End Function

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Const WM_PASTE As Integer = &H302

        Select Case m.Msg
            Case WM_PASTE
                ' The paste reaches the base control only when text is present and the whole
                ' clipboard text passes. Otherwise nothing is pasted.
                If Clipboard.GetDataObject().GetDataPresent(DataFormats.Text, True) Then
                    Dim check As String = Clipboard.GetDataObject().GetData(DataFormats.Text, True).ToString()

                    If ValidateString(check) Then
                        MyBase.WndProc(m)
                    End If
                End If
            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub

End Class

''' <summary>
''' These arguments are read-only and describe one rejected keystroke.
''' </summary>
Public Class RestrictedTextBoxEventArgs
    Inherits EventArgs

#Region "Private Properties"
    Private _char As Char
    Private _allowedContent As MyTextBox.AllowedContentTypes
#End Region

#Region "Public Properties"
    ''' <summary>The invalid character which was typed in by the user</summary>
    Public ReadOnly Property InvalidCharacter() As Char
        Get
            Return _char
        End Get
    End Property

    ''' <summary>The AllowedContent flags set on the class at the time when the invalid character was typed</summary>
    Public ReadOnly Property AllowedContent() As MyTextBox.AllowedContentTypes
        Get
            Return _allowedContent
        End Get
    End Property

#End Region

#Region "Constructor"

    ''' <summary>New [RestrictTextBoxEventArgs]</summary>
    ''' <param name="invalidCharacter">The invalid character which was input into the control</param>
    ''' <param name="allowedContent">The AllowedContentTypes flags which were set on the control at the time of input</param>
    Public Sub New(ByVal invalidCharacter As Char, ByVal allowedContent As MyTextBox.AllowedContentTypes)
        _char = invalidCharacter
        _allowedContent = allowedContent
    End Sub
#End Region

End Class
