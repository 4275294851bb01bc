''' <summary>
''' Holds the tool's settings as public module fields with defaults, and saves nine of them to an
''' XML file in the current user's application data folder. SaveSetting writes each field as a child
''' element of one setting root. LoadSetting creates the folder, and a default file if none exists,
''' then reads the children back by position. The element order in SaveSetting must therefore match
''' the indexes read in LoadSetting. After loading, the autostart flag sets the current user's Run
''' registry value.
''' </summary>
Module toolSetting
    Public startWithOSstart As Boolean = True
    Public guiLockOnPlace As Boolean = True
    Public guiOnTopWindows As Boolean = True
    Public toolUseSinhalaFMFont As Boolean = False
    Public toolSuggestListOff As Boolean = False
    Public toolCurrentLanguage As String = "Sinhala"
    Public toolMaxSuggestList As Integer = 9
    Public toolKeysCaptureSpeed As Integer = 5
    Public guiShowSystemTray As Boolean = False
    Public nowWindow As IntPtr
    Public oneItemHeight As Integer = 22


    Public OSName As String = "Widhura Input Tool"
    Public OSweb As String = "http://alvivio.blogspot.com/"
    Public OSwebAdd As String = "http://alvivio.blogspot.com/"
    Public OSPDFhelp As String = My.Application.Info.DirectoryPath & "\Help\InputTool_UserGuide.pdf"
    ''' <summary>
    ''' Written inside quotes to the Run key, so a path with spaces stays one command.
    ''' </summary>
    Public OSPath As String = My.Application.Info.DirectoryPath & "\" & My.Application.Info.AssemblyName & ".exe"
    Public HKEYCU As String = "HKEY_CURRENT_USER\Software\Dorrator Soft Solution\" & OSName


    Public WithEvents WEngReport As New ModelUpload.Uploads

    Public Utility As New ModelUtilitys.Utilitys
    ''' <summary>
    ''' Both SaveSetting and LoadSetting create this folder if it is missing, because the writer and
    ''' the stream below need it to exist.
    ''' </summary>
    Private uADPath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData.ToString & "\wdic"
    Private xmlPaths As String = uADPath & "\WIPTSetting.xml"


    Public Sub SaveSetting()
        If (Not System.IO.Directory.Exists(uADPath)) Then
            System.IO.Directory.CreateDirectory(uADPath)
        End If
        Dim setting As New System.Xml.XmlWriterSettings
        setting.Indent = True
        setting.IndentChars = "    "
        Dim writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(xmlPaths, setting)
        Using (writer)
            writer.WriteStartElement("setting")
            ' Each value is turned into text by implicit conversion, e.g. True becomes "True" and
            ' 9 becomes "9". Only the element's position matters when reading back, not its name.
            writer.WriteElementString("auotostart", startWithOSstart)
            writer.WriteElementString("lockscreen", guiLockOnPlace)
            writer.WriteElementString("ontop", guiOnTopWindows)
            writer.WriteElementString("startlocalfont", toolUseSinhalaFMFont)
            writer.WriteElementString("offSuggestion", toolSuggestListOff)
            writer.WriteElementString("mainLanguage", toolCurrentLanguage)
            writer.WriteElementString("maxSuggest", toolMaxSuggestList)
            writer.WriteElementString("translateSpeed", toolKeysCaptureSpeed)
            writer.WriteElementString("ShowInTray", guiShowSystemTray)
            writer.WriteEndElement()
            writer.Flush()
        End Using
    End Sub
    Public Sub LoadSetting()
        If (Not System.IO.Directory.Exists(uADPath)) Then
            System.IO.Directory.CreateDirectory(uADPath)
        End If

        ' On first run this writes the current defaults, so the stream below always has a file to
        ' open.
        If (Not System.IO.File.Exists(xmlPaths)) Then
            SaveSetting()
        End If

        Dim objXmlStream As System.IO.FileStream = Nothing
        Dim objXmlDocument As System.Xml.XmlDataDocument
        Dim objXmlNodeList As System.Xml.XmlNodeList
        Dim nodCounter As Integer

        objXmlStream = New System.IO.FileStream(xmlPaths, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Try
            objXmlDocument = New System.Xml.XmlDataDocument()
            ' With no resolver, loading does not fetch external resources such as DTDs.
            objXmlDocument.XmlResolver = Nothing
            objXmlDocument.Load(objXmlStream)
            objXmlNodeList = objXmlDocument.GetElementsByTagName("setting")
            ' The loop body runs once, for index 0, so only the first setting element is read.
            For nodCounter = 0 To 0
                ' Indexes 0 to 8 follow SaveSetting's write order, so inserting an element there
                ' shifts every later index. The trimmed text is converted back implicitly; text
                ' that is not a valid Boolean or number throws, and Finally still closes the
                ' stream.
                startWithOSstart = objXmlNodeList.Item(nodCounter).ChildNodes.Item(0).InnerText.Trim()
                guiLockOnPlace = objXmlNodeList.Item(nodCounter).ChildNodes.Item(1).InnerText.Trim()
                guiOnTopWindows = objXmlNodeList.Item(nodCounter).ChildNodes.Item(2).InnerText.Trim()
                toolUseSinhalaFMFont = objXmlNodeList.Item(nodCounter).ChildNodes.Item(3).InnerText.Trim()
                toolSuggestListOff = objXmlNodeList.Item(nodCounter).ChildNodes.Item(4).InnerText.Trim()
                toolCurrentLanguage = objXmlNodeList.Item(nodCounter).ChildNodes.Item(5).InnerText.Trim()
                toolMaxSuggestList = objXmlNodeList.Item(nodCounter).ChildNodes.Item(6).InnerText.Trim()
                toolKeysCaptureSpeed = objXmlNodeList.Item(nodCounter).ChildNodes.Item(7).InnerText.Trim()
                guiShowSystemTray = objXmlNodeList.Item(nodCounter).ChildNodes.Item(8).InnerText.Trim()

            Next
        Finally
            objXmlStream.Close()
        End Try
        If (startWithOSstart) Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", OSName, """" & OSPath & """")
        End If
        ' When autostart is off, the Run value is kept but set to an empty string rather than
        ' deleted.
        If (Not startWithOSstart) Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", OSName, "")
        End If
    End Sub

End Module
