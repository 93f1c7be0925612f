' Reads language names, language IDs and per-region label text from the XML file at SettingsFile,
' and can overwrite that file with a database location. SettingsFile must be set first, since
' every method uses that path. Each Get method stores its result in a field, and the caller then
' reads the matching read-only property.
Imports System
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class clsXMLSettings
    Dim _SettingsFile As String
    Public Property SettingsFile() As String
        Set(ByVal value As String)
            _SettingsFile = value
        End Set
        Get
            Return _SettingsFile
        End Get
    End Property


    ''' <summary>
    ''' Names and IDs are filled by separate passes, so they pair by index only when every language
    ''' element has both a name and an id.
    ''' </summary>
    Dim _Languages As New ArrayList
    Dim _LanguageIDs As New ArrayList
    Dim _LabelValue As String

    Public ReadOnly Property Languages() As ArrayList
        Get
            Return _Languages
        End Get
    End Property

    Public ReadOnly Property LanguageIDs() As ArrayList
        Get
            Return _LanguageIDs
        End Get
    End Property

    Public ReadOnly Property LabelValue() As String
        Get
            Return _LabelValue
        End Get
    End Property

    Public Sub GetLanguages()
        If File.Exists(SettingsFile) Then
            Dim myXPathDoc As New XPath.XPathDocument(SettingsFile)
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator
            ' The path is relative to the root, so the root element must be languages; names are
            ' appended, so a second call adds them again.
            Dim myXPathNodeIter As XPath.XPathNodeIterator = myXPathNav.Select("languages/language/name")
            Do While myXPathNodeIter.MoveNext
                _Languages.Add(myXPathNodeIter.Current.Value)
            Loop
        Else
            ' A missing file leaves Languages empty.
            _Languages.Clear()
        End If
    End Sub

    Public Sub GetLanguageIDs()
        If File.Exists(SettingsFile) Then
            Dim myXPathDoc As New XPath.XPathDocument(SettingsFile)
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator
            Dim myXPathNodeIter As XPath.XPathNodeIterator = myXPathNav.Select("languages/language/id")
            Do While myXPathNodeIter.MoveNext
                _LanguageIDs.Add(myXPathNodeIter.Current.Value)
            Loop
        Else
            _LanguageIDs.Clear()
        End If
    End Sub

    ''' <summary>
    ''' The file must exist, because FileMode.Open throws otherwise; with no matching labels node,
    ''' LabelValue keeps its earlier value.
    ''' </summary>
    Public Sub GetLabelValue(ByVal LabelName As String, ByVal RegionID As Integer)
        Dim loc As String = SettingsFile
        Dim fs As New FileStream(loc, FileMode.Open, FileAccess.Read)
        Try
            Dim reader As XmlTextReader
            Dim myXPathDoc As XPath.XPathDocument
            Dim myXPathNavForRead As XPath.XPathNavigator
            Dim myXPathNodeIterRead As XPath.XPathNodeIterator

            reader = New XmlTextReader(fs)
            ' Stops the reader from fetching external resources such as DTDs.
            reader.XmlResolver = Nothing
            myXPathDoc = New XPath.XPathDocument(reader)
            myXPathNavForRead = myXPathDoc.CreateNavigator 'A view of the node set
            myXPathNavForRead.MoveToRoot()
            ' RegionID 2 gives descendant::labels[@id=2], which matches labels elements at any
            ' depth whose id equals 2.
            myXPathNodeIterRead = myXPathNavForRead.Select("descendant::labels[@id=" & RegionID & "]")
            Do While myXPathNodeIterRead.MoveNext 'Iterate through the nodes
                ' With several matches the last one wins; each match needs a LabelName descendant,
                ' since SelectSingleNode returns Nothing otherwise.
                _LabelValue = myXPathNodeIterRead.Current.SelectSingleNode("descendant::" & LabelName).Value
            Loop
        Finally
            ' The file is released even when parsing throws.
            fs.Dispose()
        End Try
    End Sub

    Public Sub WriteDBLoc(ByVal newValue As String, ByVal element As String)
        ' The file is truncated and rewritten as Settings/setting/dbLoc, so any language and label
        ' data in it is gone afterwards.
        Dim writer As New XmlTextWriter(_SettingsFile, System.Text.Encoding.UTF8)
        writer.WriteStartElement("Settings")
        writer.WriteStartElement("setting")
        writer.WriteElementString("dbLoc", newValue)
        writer.WriteEndElement()
        writer.WriteEndElement()
        writer.Close()
    End Sub

End Class
