' Keeps two XML files under the VirtualDJ home folder, read from the registry, in step with the
' application. A small memo file under Profiles by selbeto holds five button values and a skin
' color. create_memo_xml writes that file once with empty elements and then fills it from
' My.Settings through wrid_memo_seting_xml. read_memo_seting_xml copies the file back into
' My.Settings, and skin_color adds the skin_color element when it is absent.
' CreateNode_settings_xml patches a profile's .sdm settings file by appending any missing empty
' elements. Every path is built from HomeFolder.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'EXTERN FUNCTION
    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    ''' <summary>
    ''' These are Win32 imports; the % suffix types wMsg, wParam and lParam as Integer.
    ''' </summary>
    Private Declare Sub SendMessage Lib "user32.DLL" (ByVal hWnd As IntPtr, ByVal wMsg%, ByVal wParam%, ByVal lParam%)

    '  //////////////////// регистрация путей  ///////////////////////////

    Dim HomeFolder As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VirtualDJ", "HomeFolder", True)
    Dim RunFolder As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VirtualDJ", "RunFolder", True)
    Dim RunFolder64 As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VirtualDJ", "RunFolder64", True)

    ''' <summary>
    ''' Base name of the profile whose .sdm file CreateNode_settings_xml edits, and it must be set
    ''' before that call. For example, "Club" gives HomeFolder\Profiles by selbeto\Club.sdm.
    ''' </summary>
    Dim name_proffile As String
    Dim vdj_EXE As String
    Dim vdjbeta_EXE As String
    Dim vdj64_EXE As String
    Dim vdj64beta_EXE As String

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs only when the memo file is missing, so an existing file is never overwritten. The
    ''' Profiles by selbeto folder must already exist, because XmlWriter.Create does not create
    ''' directories.
    ''' </summary>
    Public Sub create_memo_xml()
        If (File.Exists(HomeFolder & "\Profiles by selbeto\memo") = False) Then
            Dim xws As New XmlWriterSettings()
            xws.Indent = True
            Dim memo As XmlWriter = XmlWriter.Create(HomeFolder & "\Profiles by selbeto\memo", xws)

            With memo
                .WriteStartDocument()

                .WriteComment("XML Memory Data.")
                .WriteStartElement("Memory")

                .WriteStartElement("buttonA")
                .WriteString("")
                .WriteEndElement()

                .WriteStartElement("buttonB")
                .WriteString("")
                .WriteEndElement()

                .WriteStartElement("buttonC")
                .WriteString("")
                .WriteEndElement()

                .WriteStartElement("buttonD")
                .WriteString("")
                .WriteEndElement()

                .WriteStartElement("buttonE")
                .WriteString("")
                .WriteEndElement()

                .WriteStartElement("skin_color")
                .WriteString("")
                .WriteEndElement()

                .WriteEndElement()

                .WriteEndDocument()

                ' Close flushes and releases the file before wrid_memo_seting_xml loads it from
                ' disk. Calling that method before Close would read an incomplete or locked file.
                .Close()

                ' Fills the freshly written empty elements with the current My.Settings values, so
                ' a new memo file starts as a copy of the settings.
                wrid_memo_seting_xml()

            End With
        End If
    End Sub

    ''' <summary>
    ''' Copies each memo element's text into the matching setting, then saves the settings. If a tag
    ''' occurs more than once, the last one wins. A tag that is absent leaves its setting unchanged,
    ''' and a missing memo file makes Load throw.
    ''' </summary>
    Public Sub read_memo_seting_xml()
        Dim doc As New XmlDocument
        doc.Load(HomeFolder & "\Profiles by selbeto\memo")

        For Each nodeElement As XmlNode In doc.GetElementsByTagName("buttonA")
            My.Settings.buttonA = nodeElement.InnerText
        Next
        For Each nodeElement1 As XmlNode In doc.GetElementsByTagName("buttonB")
            My.Settings.buttonB = nodeElement1.InnerText
        Next
        For Each nodeElement2 As XmlNode In doc.GetElementsByTagName("buttonC")
            My.Settings.buttonC = nodeElement2.InnerText
        Next
        For Each nodeElement3 As XmlNode In doc.GetElementsByTagName("buttonD")
            My.Settings.buttonD = nodeElement3.InnerText
        Next
        For Each nodeElement11 As XmlNode In doc.GetElementsByTagName("buttonE")
            My.Settings.buttonE = nodeElement11.InnerText
        Next
        For Each nodeElement12 As XmlNode In doc.GetElementsByTagName("skin_color")
            My.Settings.skin_color = nodeElement12.InnerText
        Next

        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Mirror of read_memo_seting_xml: overwrites every matching element's text with the current
    ''' setting and saves the file back.
    ''' </summary>
    Public Sub wrid_memo_seting_xml()
        Dim doc As New XmlDocument
        doc.Load(HomeFolder & "\Profiles by selbeto\memo")

        ' buttonE is the only element this method creates when absent. It is appended under the
        ' /Memory root so the later loop has a node to fill, which requires the root to be named
        ' Memory. A missing skin_color is left to skin_color().
        If (doc.GetElementsByTagName("buttonE").Count = 0) Then
            Dim memoNode = doc.SelectSingleNode("/Memory")
            Dim newOldCard = doc.CreateNode(XmlNodeType.Element, "buttonE", "")
            memoNode.AppendChild(newOldCard)

        End If

        For Each nodeElement12 As XmlNode In doc.GetElementsByTagName("skin_color")
            nodeElement12.InnerText = My.Settings.skin_color
        Next
        For Each nodeElement As XmlNode In doc.GetElementsByTagName("buttonA")
            nodeElement.InnerText = My.Settings.buttonA
        Next
        For Each nodeElement1 As XmlNode In doc.GetElementsByTagName("buttonB")
            nodeElement1.InnerText = My.Settings.buttonB
        Next
        For Each nodeElement2 As XmlNode In doc.GetElementsByTagName("buttonC")
            nodeElement2.InnerText = My.Settings.buttonC
        Next
        For Each nodeElement3 As XmlNode In doc.GetElementsByTagName("buttonD")
            nodeElement3.InnerText = My.Settings.buttonD
        Next
        For Each nodeElement11 As XmlNode In doc.GetElementsByTagName("buttonE")
            nodeElement11.InnerText = My.Settings.buttonE
        Next

        doc.Save(HomeFolder & "\Profiles by selbeto\memo")
    End Sub

    ''' <summary>
    ''' Ensures the memo has a skin_color element directly under its root, appending one filled from
    ''' My.Settings.skin_color when absent. An existing element's value is not touched, and the file
    ''' is saved in both cases.
    ''' </summary>
    Public Sub skin_color()
        Dim doc As New XmlDocument
        doc.Load(HomeFolder & "\Profiles by selbeto\memo")
        Dim skin_colorNode = doc.SelectSingleNode("/Memory/skin_color")
        If skin_colorNode Is Nothing Then
            Dim rootElement As XmlElement
            Dim element11 As XmlElement
            ' DocumentElement is used instead of the /Memory path, so the append works whatever
            ' the root is named.
            rootElement = doc.DocumentElement
            element11 = doc.CreateElement("skin_color")
            rootElement.AppendChild(element11)

            For Each nodeElement12 As XmlNode In doc.GetElementsByTagName("skin_color")
                nodeElement12.InnerText = My.Settings.skin_color
            Next
        End If
        doc.Save(HomeFolder & "\Profiles by selbeto\memo")
    End Sub


    ''' <summary>
    ''' Adds empty placeholder elements that the profile's .sdm file lacks, each under a fixed
    ''' parent: options for settingPage, audio for the two plugin entries and browser for the rest.
    ''' Presence is tested with GetElementsByTagName, which searches the whole document, so a tag
    ''' found under any parent counts as present. Running the method again adds nothing new.
    ''' </summary>
    Public Sub CreateNode_settings_xml()
        Dim doc As New XmlDocument
        doc.Load(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm")
        If (doc.GetElementsByTagName("rootFoldersLocation").Count = 0) Then

            ' Each new element goes at the end of its parent, and this step requires
            ' /settings/browser to exist.
            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newlistfolder = doc.CreateNode(XmlNodeType.Element, "rootFoldersLocation", "")
            browser.AppendChild(newlistfolder)

        End If
        If (doc.GetElementsByTagName("settingPage").Count = 0) Then

            Dim setingpage = doc.SelectSingleNode("/settings/options")
            Dim newsetingpage = doc.CreateNode(XmlNodeType.Element, "settingPage", "")
            setingpage.AppendChild(newsetingpage)

        End If
        If (doc.GetElementsByTagName("sideView").Count = 0) Then

            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newsideView = doc.CreateNode(XmlNodeType.Element, "sideView", "")
            browser.AppendChild(newsideView)

        End If
        If (doc.GetElementsByTagName("internalPluginLocations").Count = 0) Then

            Dim audio = doc.SelectSingleNode("/settings/audio")
            Dim newinternalPluginLocations = doc.CreateNode(XmlNodeType.Element, "internalPluginLocations", "")
            audio.AppendChild(newinternalPluginLocations)

        End If
        If (doc.GetElementsByTagName("pluginBanks").Count = 0) Then

            Dim audio = doc.SelectSingleNode("/settings/audio")
            Dim newaudio = doc.CreateNode(XmlNodeType.Element, "pluginBanks", "")
            audio.AppendChild(newaudio)

        End If
        If (doc.GetElementsByTagName("browserSort").Count = 0) Then

            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newbrowserSort = doc.CreateNode(XmlNodeType.Element, "browserSort", "")
            browser.AppendChild(newbrowserSort)

        End If
        If (doc.GetElementsByTagName("browserColumns").Count = 0) Then

            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newbrowserColumns = doc.CreateNode(XmlNodeType.Element, "browserColumns", "")
            browser.AppendChild(newbrowserColumns)

        End If
        If (doc.GetElementsByTagName("browserGridColumns").Count = 0) Then

            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newbrowserGridColumns = doc.CreateNode(XmlNodeType.Element, "browserGridColumns", "")
            browser.AppendChild(newbrowserGridColumns)

        End If
        If (doc.GetElementsByTagName("quickFilters").Count = 0) Then

            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newbrowserquickFilters = doc.CreateNode(XmlNodeType.Element, "quickFilters", "")
            browser.AppendChild(newbrowserquickFilters)

        End If

        If (doc.GetElementsByTagName("colorRules").Count = 0) Then

            Dim browser = doc.SelectSingleNode("/settings/browser")
            Dim newbrowserquickcolorRules = doc.CreateNode(XmlNodeType.Element, "colorRules", "")
            browser.AppendChild(newbrowserquickcolorRules)

        End If

        ' Saves over the same file it loaded, so the additions persist for the profile.
        doc.Save(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm")
    End Sub


End Class
