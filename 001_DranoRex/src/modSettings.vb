Imports System.IO

''' <summary>
''' The state that the forms share, and the program's settings, kept in XML files.
''' </summary>
Module modSettings

    ''' <summary>The button form that the setup window works on.</summary>
    Public cForm As frmMain
    ''' <summary>Production mode: a click on a button runs its file ("Setup"/"Run").</summary>
    Public isSetUp As Boolean
    ''' <summary>The button forms open.</summary>
    Public FormCount As Integer
    ''' <summary>The file where frmSetup.SaveForms keeps each button form's placement, style and caption.</summary>
    Public formsINI As String = Path.Combine(Application.CommonAppDataPath, "Forms.xml")

    ''' <summary>"" names the program's own settings file; any other text is the path of the file.</summary>
    Private Function SettingsFile(ByVal file As String) As String
        If file = "" Then Return Path.Combine(Application.CommonAppDataPath, "Settings.xml")
        Return file
    End Function

    ''' <summary>
    ''' Returns the text stored under the section and key, or the default when there is none. The
    ''' last argument is taken as every caller passes it, and not used.
    ''' </summary>
    Public Function XMLReadSetting(ByVal section As String, ByVal key As String, ByVal defaultValue As Object, ByVal file As String, ByVal x As String) As String
        file = SettingsFile(file)
        If System.IO.File.Exists(file) Then
            Dim sectionElement As XElement = XDocument.Load(file).Root.Element(section)
            If sectionElement IsNot Nothing AndAlso sectionElement.Element(key) IsNot Nothing Then
                Return sectionElement.Element(key).Value
            End If
        End If
        Return CStr(defaultValue)
    End Function

    ''' <summary>
    ''' Stores the value under the section and key, as VB turns it into text (a CheckState as "1",
    ''' a Boolean as "True"). The last argument is taken as every caller passes it, and not used.
    ''' </summary>
    Public Sub XMLWriteSettings(ByVal section As String, ByVal key As String, ByVal value As Object, ByVal file As String, ByVal x As String)
        file = SettingsFile(file)
        Dim doc As XDocument
        If System.IO.File.Exists(file) Then
            doc = XDocument.Load(file)
        Else
            doc = New XDocument(New XElement("Settings"))
        End If
        Dim sectionElement As XElement = doc.Root.Element(section)
        If sectionElement Is Nothing Then
            sectionElement = New XElement(section)
            doc.Root.Add(sectionElement)
        End If
        sectionElement.SetElementValue(key, CStr(value))
        doc.Save(file)
    End Sub

    ''' <summary>The rows of a comma-separated file, fields in quotes where they hold a comma; none when there is no file.</summary>
    Public Function ReadCsv(ByVal file As String) As List(Of String())
        Dim rows As New List(Of String())
        If Not System.IO.File.Exists(file) Then Return rows
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(file)
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            While Not parser.EndOfData
                rows.Add(parser.ReadFields())
            End While
        End Using
        Return rows
    End Function

End Module
