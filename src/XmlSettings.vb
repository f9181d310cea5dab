' Keeps user preferences (window size and state, tooltips, update checks, export options) and
' persists them as an XML file, by default under the user's application data folder. Every
' property setter raises a changed flag that a successful Save clears and Load resets. Save hands
' the object to XmlSerializer, which, because the class implements IXmlSerializable, calls
' WriteXml to write one element per public writable property as text from the type's
' TypeConverter. Load writes defaults first if no file exists, then deserializes a fresh instance
' that replaces the caller's reference; ReadXml maps each element back to the property of the same
' name. Failures are shown in a message box and reported through a False return.
Imports System.ComponentModel

<Serializable()> _
Public Class XmlSettings
    Implements System.Xml.Serialization.IXmlSerializable

    ''' <summary>
    ''' Path is ApplicationData, then a folder named after the company, then the product name plus
    ''' ".xml".
    ''' </summary>
    Private _FilePath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & System.IO.Path.DirectorySeparatorChar & Application.CompanyName & System.IO.Path.DirectorySeparatorChar & Application.ProductName & ".xml"

    ''' <summary>
    ''' Unsaved-edit flag; every setter and SetFilePath set it, Save clears it only after a
    ''' successful write, and Load clears it after replacing the instance.
    ''' </summary>
    Private _Changed As Boolean = False

    ''' <summary>
    ''' No initializer, so this is Size.Empty (0, 0) until set or loaded.
    ''' </summary>
    Private _WindowSize As Size
    Private _WindowState As FormWindowState = FormWindowState.Normal
    Private _InfoTooltips As Boolean = True
    Private _CheckForUpdates As Boolean = True
    ''' <summary>
    ''' Starts empty rather than Nothing, so WriteXml still writes the element.
    ''' </summary>
    Private _IgnoreUpdateVersions As String = String.Empty

    Private _ExportSystemInformation As Boolean = True
    Private _ExportBenchmarkSettings As Boolean = True
    Private _ExportEmptyFields As Boolean = False

    '------------------------------------------------------------------------------------------------------------------------
    Public Sub New()
        _FilePath = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & System.IO.Path.DirectorySeparatorChar & Application.CompanyName & System.IO.Path.DirectorySeparatorChar & Application.ProductName & ".xml"
    End Sub
    '------------------------------------------------------------------------------------------------------------------------
    Public Sub New(ByVal strFilePath As String)
        ' Taken as given; Save creates the containing folder if it is missing.
        _FilePath = strFilePath
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Public ReadOnly Property Changed() As Boolean
        Get
            Return _Changed
        End Get
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property WindowSize() As Size
        Get
            Return _WindowSize
        End Get
        Set(ByVal Value As Size)
            _WindowSize = Value
            ' Marked changed even when the new value equals the old one, because no comparison is
            ' made.
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property WindowState() As FormWindowState
        Get
            Return _WindowState
        End Get
        Set(ByVal Value As FormWindowState)
            _WindowState = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property InfoTooltips() As Boolean
        Get
            Return _InfoTooltips
        End Get
        Set(ByVal Value As Boolean)
            _InfoTooltips = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property IgnoreUpdateVersions() As String
        Get
            Return _IgnoreUpdateVersions
        End Get
        Set(ByVal Value As String)
            _IgnoreUpdateVersions = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property CheckForUpdates() As Boolean
        Get
            Return _CheckForUpdates
        End Get
        Set(ByVal Value As Boolean)
            _CheckForUpdates = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property ExportSystemInformation() As Boolean
        Get
            Return _ExportSystemInformation
        End Get
        Set(ByVal Value As Boolean)
            _ExportSystemInformation = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property ExportBenchmarkSettings() As Boolean
        Get
            Return _ExportBenchmarkSettings
        End Get
        Set(ByVal Value As Boolean)
            _ExportBenchmarkSettings = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Property ExportEmptyFields() As Boolean
        Get
            Return _ExportEmptyFields
        End Get
        Set(ByVal Value As Boolean)
            _ExportEmptyFields = Value
            _Changed = True
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------------------------
    Public Sub SetChanged(ByVal bChanged As Boolean)
        ' Lets Load clear the flag after SetFilePath and the property setters run by ReadXml have
        ' set it.
        _Changed = bChanged
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Public Function GetFilePath() As String
        Return _FilePath
    End Function

    '------------------------------------------------------------------------------------------------------------------------
    Public Sub SetFilePath(ByVal strNewPath As String)
        _FilePath = strNewPath
        ' Raising the flag here is why Load must call SetChanged(False) afterwards.
        _Changed = True
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Public Function Save() As Boolean
        ' Declared outside Try so the Finally block can close it.
        Dim oWriter As System.IO.StreamWriter = Nothing

        Try
            ' CreateDirectory also builds any missing parent folders.
            If Not System.IO.Directory.Exists(System.IO.Path.GetDirectoryName(_FilePath)) Then
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(_FilePath))
            End If

            ' False overwrites an existing file instead of appending to it.
            oWriter = New System.IO.StreamWriter(_FilePath, False)

            ' Serialize object
            Dim xSer As New System.Xml.Serialization.XmlSerializer(Me.GetType())
            ' The serializer writes a root element named after the class and calls WriteXml for
            ' its content.
            xSer.Serialize(oWriter, Me)

            ' Reached only if serialization did not throw, so a failed save leaves the flag set.
            _Changed = False

            Return True
        Catch oException As Exception
            ' No Return runs on this path, so the function returns the default value False once
            ' Finally has closed the writer.
            MsgBox("An error occured while saving settings file: " & oException.Message, MsgBoxStyle.Critical)
        Finally
            If Not IsNothing(oWriter) Then
                ' Closing flushes buffered text to disk, and doing it in Finally releases the file
                ' even after an error.
                oWriter.Close()
            End If
        End Try
    End Function

    '------------------------------------------------------------------------------------------------------------------------
    Public Shared Function Load(ByRef Settings As XmlSettings) As Boolean
        ' Load Settings
        If Not System.IO.File.Exists(Settings.GetFilePath()) Then
            ' A missing file is first created from the current values, usually the defaults, so
            ' the read below has something to parse; if that save fails, Settings is left
            ' untouched.
            If Not Settings.Save Then
                Return False
            End If
        End If

        ' Declared outside Try so Finally can close it.
        Dim oReader As System.IO.StreamReader = Nothing

        Try
            oReader = New System.IO.StreamReader(Settings.GetFilePath())

            ' Deserialize object
            Dim xSer As New System.Xml.Serialization.XmlSerializer(Settings.GetType())
            ' ByRef replaces the caller's instance. XmlSerializer builds it with the
            ' parameterless constructor. _FilePath is not a property and is not stored in the
            ' file, so the new instance is given the path it was loaded from.
            Dim strFilePath As String = Settings.GetFilePath()
            Settings = CType(xSer.Deserialize(oReader), XmlSettings)
            Settings.SetFilePath(strFilePath)
            ' Needed because SetFilePath, and each setter called during ReadXml, marked the fresh
            ' instance as changed.
            Settings.SetChanged(False)

            Return True
        Catch oException As Exception
            ' If Deserialize threw, the assignment never happened, so the caller keeps its
            ' original instance and gets False.
            MsgBox("An error occured while loading settings file: " & oException.Message, MsgBoxStyle.Critical)
        Finally
            If Not IsNothing(oReader) Then
                oReader.Close()
            End If
        End Try
    End Function

    '------------------------------------------------------------------------------------------------------------------------
    Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
        ' Get the first Node
        If reader.MoveToContent = Xml.XmlNodeType.None Then Exit Sub

        ' Consumes the root element's start tag so the loop starts at the first property element.
        reader.ReadStartElement()

        ' Loop through all Property tags
        Dim strName As String = String.Empty
        Dim strValue As String = String.Empty

        ' Runs to the end of the input rather than stopping at the root's end tag; that end tag
        ' and any other non-element nodes go through the Else branch one Read at a time.
        Do While reader.EOF = False
            ' IsStartElement first moves past whitespace and comments to the next content node.
            If reader.IsStartElement Then
                ' Read Property name and value
                Try
                    ' Must match a public property name exactly, because GetProperty below matches
                    ' case-sensitively.
                    strName = reader.Name
                    ' The reader already unescapes entities. The Replace also turns any
                    ' literal "&lt;" text into "<". This call advances past the element.
                    strValue = reader.ReadElementContentAsString.Replace("&lt;", "<")
                Catch oException As Exception
                    ' An element whose content cannot be read as text, such as one with child
                    ' elements, is stepped into by one node, and its children are then visited as
                    ' their own elements.
                    reader.Read()
                    Continue Do
                End Try

                ' Set the property value
                Try
                    ' Unknown element names return Nothing and are ignored; a read-only property
                    ' such as Changed would make SetValue throw and reach the message box below.
                    Dim pProperty As System.Reflection.PropertyInfo = GetType(XmlSettings).GetProperty(strName)

                    If Not IsNothing(pProperty) AndAlso pProperty.MemberType = System.Reflection.MemberTypes.Property Then
                        ' Set the value for the property
                        pProperty.SetValue(Me, TypeDescriptor.GetConverter(pProperty.PropertyType).ConvertFromString(strValue), Nothing)
                    End If
                Catch oException As Exception
                    ' A value the converter rejects, for example "abc" for a Boolean, is reported
                    ' with its property name, the property keeps its current value, and the loop
                    ' continues with the next element.
                    MsgBox("An error occured while reading settings file: Property Name: " & strName & vbNewLine & oException.Message, MsgBoxStyle.Critical)
                End Try
            Else
                ' ReadElementContentAsString already advanced past each element, so this branch
                ' only steps over end tags and stray text.
                reader.Read()
            End If
        Loop
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
        ' Includes the read-only Changed property, which the checks below filter out.
        Dim aryProperties As System.Reflection.PropertyInfo() = GetType(XmlSettings).GetProperties(System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance)

        For lCounter As Integer = 0 To aryProperties.Length - 1
            Dim pProperty As System.Reflection.PropertyInfo = aryProperties(lCounter)

            If pProperty.MemberType <> System.Reflection.MemberTypes.Property Then Continue For
            ' Skips Changed, which has no setter and so could not be restored by ReadXml.
            If Not pProperty.CanWrite Then Continue For
            ' A property set to Nothing, such as IgnoreUpdateVersions, gets no element, so a later
            ' load leaves that property at its default.
            If IsNothing(pProperty.GetValue(Me, Nothing)) Then Continue For

            ' Create Element with Property Name
            writer.WriteElementString(pProperty.Name, TypeDescriptor.GetConverter(pProperty.PropertyType).ConvertToString(pProperty.GetValue(Me, Nothing)))
        Next
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
        ' Returning Nothing is the usual implementation, and the serializer does not rely on it.
        Return Nothing
    End Function
End Class
