' Manages profile files for an external program's settings.xml, along with the window controls
' around them. Profiles are .sdm files in a subfolder of HomeFolder. Check_vdj applies the
' selected profile in three steps: read_settings_xml reads the current settings.xml into
' My.Settings, the file is replaced with a copy of the profile, and wride_settings_xml writes
' those saved values back, so the keys named in both methods survive a profile switch. HomeFolder,
' RunFolder, RunFolder64, the executable-name fields and name_proffile are shared form state that
' these methods read but never set. The other methods fill the profile combo boxes and memory
' buttons, launch the executable chosen by the radio buttons, and set layout and colors.
Imports System.IO
Imports System.Xml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Read and Wride settings"

    ''' <summary>
    ''' Copies the text of twelve named elements from HomeFolder\settings.xml into the matching
    ''' *_xml user settings, then persists them. GetElementsByTagName searches the whole document,
    ''' so if a tag appears twice the last one's text wins. A tag that is absent leaves its setting
    ''' at its previous value. XmlDocument.Load throws if the file is missing or not well-formed,
    ''' and it does so before any setting is changed.
    ''' </summary>
    Sub read_settings_xml() 'READ XML

        Dim xml As New XmlDocument

        xml.Load(HomeFolder & "\settings.xml")

        For Each node As XmlNode In xml.GetElementsByTagName("lastSelectedFolder")

            My.Settings.lastSelectedFolder_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("lastTrackListDate")

            My.Settings.lastTrackListDate_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("rootFoldersLocation")

            My.Settings.rootFoldersLocation_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("settingPage")

            My.Settings.settingPage_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("sideView")

            My.Settings.sideView_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("internalPluginLocations")

            My.Settings.internalPluginLocations_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("pluginBanks")

            My.Settings.pluginBanks_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("browserSort")

            My.Settings.browserSort_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("browserColumns")

            My.Settings.browserColumns_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("browserGridColumns")

            My.Settings.browserGridColumns_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("quickFilters")

            My.Settings.quickFilters_xml = node.InnerText

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("colorRules")

            My.Settings.colorRules_xml = node.InnerText

        Next

        ' Saving here keeps the captured values in the stored user settings, not only in memory,
        ' before Check_vdj deletes the file they came from.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Writes the values held in the *_xml settings into the current settings.xml, which in
    ''' Check_vdj is the freshly copied profile, then saves the file in place. Only elements already
    ''' present in the file are changed; these loops never add a missing tag.
    ''' CreateNode_settings_xml is called before the file is loaded.
    ''' </summary>
    Sub wride_settings_xml() 'WRIDE XML

        CreateNode_settings_xml()

        Dim xml As New XmlDocument

        xml.Load(HomeFolder & "\settings.xml")

        ' The element text is compared with the number 5308 through implicit conversion, so text
        ' that is not numeric makes the comparison throw. The value can only be raised, never
        ' lowered: "5200" becomes "5308", while "6000" is left as it is.
        For Each node As XmlNode In xml.GetElementsByTagName("lastUsedBuild")

            If node.InnerText < 5308 Then

                node.InnerText = 5308

            End If

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("lastSelectedFolder")

            node.InnerText = My.Settings.lastSelectedFolder_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("lastTrackListDate")

            node.InnerText = My.Settings.lastTrackListDate_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("rootFoldersLocation")

            node.InnerText = My.Settings.rootFoldersLocation_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("settingPage")

            node.InnerText = My.Settings.settingPage_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("sideView")

            node.InnerText = My.Settings.sideView_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("internalPluginLocations")

            node.InnerText = My.Settings.internalPluginLocations_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("pluginBanks")

            node.InnerText = My.Settings.pluginBanks_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("browserSort")

            node.InnerText = My.Settings.browserSort_xml

        Next

        ' The two column layouts are copied back only when Checkbox1 is ticked. Otherwise the
        ' browserColumns and browserGridColumns values that came with the profile file stay in
        ' place.
        If Checkbox1.Checked = True Then

            For Each node As XmlNode In xml.GetElementsByTagName("browserColumns")

                node.InnerText = My.Settings.browserColumns_xml

            Next
            For Each node As XmlNode In xml.GetElementsByTagName("browserGridColumns")

                node.InnerText = My.Settings.browserGridColumns_xml

            Next

        End If
        For Each node As XmlNode In xml.GetElementsByTagName("quickFilters")

            node.InnerText = My.Settings.quickFilters_xml

        Next

        For Each node As XmlNode In xml.GetElementsByTagName("colorRules")

            node.InnerText = My.Settings.colorRules_xml

        Next

        ' Overwrites settings.xml with the edited document; read_settings_xml, by contrast, never
        ' changes the file.
        xml.Save(HomeFolder & "\settings.xml")

    End Sub

#End Region


    ''' <summary>
    ''' Refills COMPO_BOX_NAME_PROFF with the base names of the .sdm files directly in the profiles
    ''' folder; for example, "Club.sdm" is listed as "Club". Subfolders are not searched. Clearing
    ''' first stops repeated calls from duplicating entries. GetFiles throws if the folder does not
    ''' exist.
    ''' </summary>
    Sub get_proffiles()

        COMPO_BOX_NAME_PROFF.Items.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(HomeFolder & "\Profiles by selbeto", FileIO.SearchOption.SearchTopLevelOnly, "*.sdm")

            COMPO_BOX_NAME_PROFF.Items.Add(Path.GetFileNameWithoutExtension(foundFile))

        Next

    End Sub

    ''' <summary>
    ''' Builds the same listing for COMPO_BOX_NAME_PROFF2, then shows the "Select Profile"
    ''' placeholder and gives the box focus. The same text is what Check_vdj treats as "no profile
    ''' chosen" when it appears on COMPO_BOX_NAME_PROFF.
    ''' </summary>
    Sub get_proffiles2()

        COMPO_BOX_NAME_PROFF2.Items.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(HomeFolder & "\Profiles by selbeto", FileIO.SearchOption.SearchTopLevelOnly, "*.sdm")

            COMPO_BOX_NAME_PROFF2.Items.Add(Path.GetFileNameWithoutExtension(foundFile))


        Next
        COMPO_BOX_NAME_PROFF2.Text = "Select Profile"
        COMPO_BOX_NAME_PROFF2.Select()

    End Sub

    ''' <summary>
    ''' Checks each of the five stored slot names, buttonA to buttonE, against a file in the
    ''' profiles folder named slot name plus ".sdm". When the file exists, the button shows the name
    ''' in white. Otherwise the slot setting is cleared to an empty string and the button shows
    ''' "Memory is Empty" in dark gray, so a deleted profile empties its slot the next time this
    ''' runs. The cleared settings are not saved here.
    ''' </summary>
    Sub button_MEMORY()

        If My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" + My.Settings.buttonA & ".sdm") = True Then

            memory1.Text = My.Settings.buttonA
            memory1.ForeColor = Color.White

        Else

            My.Settings.buttonA = ""
            memory1.Text = "Memory is Empty"
            memory1.ForeColor = Color.DarkGray

        End If
        If My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" + My.Settings.buttonB & ".sdm") = True Then

            memory2.Text = My.Settings.buttonB
            memory2.ForeColor = Color.White

        Else

            My.Settings.buttonB = ""
            memory2.Text = "Memory is Empty"
            memory2.ForeColor = Color.DarkGray

        End If
        If My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" + My.Settings.buttonC & ".sdm") = True Then

            memory3.Text = My.Settings.buttonC
            memory3.ForeColor = Color.White
        Else

            My.Settings.buttonC = ""
            memory3.Text = "Memory is Empty"
            memory3.ForeColor = Color.DarkGray

        End If
        If My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" + My.Settings.buttonD & ".sdm") = True Then

            memory4.Text = My.Settings.buttonD
            memory4.ForeColor = Color.White

        Else

            My.Settings.buttonD = ""
            memory4.Text = "Memory is Empty"
            memory4.ForeColor = Color.DarkGray

        End If

        If My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" + My.Settings.buttonE & ".sdm") = True Then

            memory5.Text = My.Settings.buttonE
            memory5.ForeColor = Color.White

        Else

            My.Settings.buttonE = ""
            memory5.Text = "Memory is Empty"
            memory5.ForeColor = Color.DarkGray


        End If

    End Sub

    ''' <summary>
    ''' Starts one executable chosen by CheckBox_open_beta and the two radio buttons. With beta
    ''' ticked, it tries the beta build of the chosen bitness first, then the beta build of the
    ''' other bitness, then the non-beta build of the chosen bitness, showing a message before each
    ''' fallback. Without beta, it starts only the chosen non-beta build or shows a not-found
    ''' message. Paths are built as folder &amp; "\" &amp; name &amp; ".exe", so the *_EXE fields
    ''' hold names without the extension.
    ''' </summary>
    Sub open_vdj_exe()

        If CheckBox_open_beta.Checked = True Then


            If RadioButtonvdj32.Checked = True Then

                If My.Computer.FileSystem.FileExists(RunFolder & "\" & vdjbeta_EXE & ".exe") Then

                    Process.Start(RunFolder & "\" & vdjbeta_EXE & ".exe")


                Else

                    If My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64beta_EXE & ".exe") Then


                        MsgBox("virtualdj8 beta.exe program not found!" & vbCrLf & vbCrLf & "but was found and will be opened the virtualdj8_64 program ", MsgBoxStyle.Exclamation)

                        Process.Start(RunFolder64 & "\" & vdj64beta_EXE & ".exe")

                    Else

                        MsgBox("virtualdj8 beta.exe program not found!" & vbCrLf & vbCrLf & "and will open the virtualdj8 program ", MsgBoxStyle.Exclamation)

                        ' This last fallback is started without a FileExists check.
                        Process.Start(RunFolder & "\" & vdj_EXE & ".exe")

                    End If

                End If

            End If


            If RadioButtonvdj64.Checked = True Then

                If My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64beta_EXE & ".exe") Then

                    Process.Start(RunFolder64 & "\" & vdj64beta_EXE & ".exe")

                Else

                    If My.Computer.FileSystem.FileExists(RunFolder & "\" & vdjbeta_EXE & ".exe") Then

                        MsgBox("virtualdj64 beta.exe program not found!" & vbCrLf & vbCrLf & "but was found and will be opened the virtualdj8 beta program ", MsgBoxStyle.Exclamation)

                        Process.Start(RunFolder & "\" & vdjbeta_EXE & ".exe")

                    Else

                        MsgBox("virtualdj 64 beta.exe program not found!" & vbCrLf & vbCrLf & "and will open the virtualdj 64 program ", MsgBoxStyle.Exclamation)

                        Process.Start(RunFolder64 & "\" & vdj64_EXE & ".exe")

                    End If

                End If

            End If


        Else

            '-----openvdj----

            If RadioButtonvdj32.Checked = True Then


                If My.Computer.FileSystem.FileExists(RunFolder & "\" & vdj_EXE & ".exe") Then

                    Process.Start(RunFolder & "\" & vdj_EXE & ".exe")

                Else

                    MsgBox("virtualdj8.exe program not found!", MsgBoxStyle.Exclamation)

                End If

            End If

            If RadioButtonvdj64.Checked = True Then


                If My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64_EXE & ".exe") Then

                    Process.Start(RunFolder64 & "\" & vdj64_EXE & ".exe")


                Else


                    MsgBox("virtualdj 64.exe program not found!", MsgBoxStyle.Exclamation)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Applies the selected profile only when none of the four program process names is running.
    ''' The names are checked in order, and the first match shows a restart prompt: Yes starts
    ''' Timer1 and nothing else happens here, while No does nothing. When none is running, the
    ''' profile is applied and the user may launch the program; launching ends this application with
    ''' End.
    ''' </summary>
    Sub Check_vdj()


        Dim vdj8 = Process.GetProcessesByName("virtualdj8")
        Dim vdj8_beta = Process.GetProcessesByName("virtualdj8 beta")

        Dim vdj As Process() = System.Diagnostics.Process.GetProcessesByName("virtualdj")
        Dim vdj_beta = Process.GetProcessesByName("virtualdj beta")


        If vdj8.Length > 0 Then

            Dim result As MsgBoxResult
            result = MessageBox.Show("The Virtual Dj is open! " & vbCrLf & vbCrLf & "To apply the settings, need to Restart the Virtual dj" & vbCrLf & vbCrLf & "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)

            If result = vbYes Then

                Timer1.Start()

            End If

            If result = vbNo Then


            End If


        ElseIf vdj8_beta.Length > 0 Then

            Dim result As MsgBoxResult
            result = MessageBox.Show("The Virtual Dj is open! " & vbCrLf & vbCrLf & "To apply the settings, need to Restart the Virtual dj" & vbCrLf & vbCrLf & "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)

            If result = vbYes Then

                Timer1.Start()

            End If

            If result = vbNo Then


            End If


        ElseIf vdj.Length > 0 Then

            Dim result As MsgBoxResult
            result = MessageBox.Show("The Virtual Dj is open! " & vbCrLf & vbCrLf & "To apply the settings, need to Restart the Virtual dj" & vbCrLf & vbCrLf & "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)

            If result = vbYes Then

                Timer1.Start()

            End If

            If result = vbNo Then


            End If


        ElseIf vdj_beta.Length > 0 Then

            Dim result As MsgBoxResult
            result = MessageBox.Show("The Virtual Dj is open! " & vbCrLf & vbCrLf & "To apply the settings, need to Restart the Virtual dj" & vbCrLf & vbCrLf & "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)

            If result = vbYes Then

                Timer1.Start()

            End If

            If result = vbNo Then


            End If

        Else


            ' The order matters: the current settings.xml values must be read into My.Settings
            ' before the file is deleted, or wride_settings_xml would write back values left over
            ' from an earlier run.
            Call read_settings_xml()

            If My.Computer.FileSystem.FileExists(HomeFolder & "\settings.xml") Then
                My.Computer.FileSystem.DeleteFile(HomeFolder & "\settings.xml")
            End If
            ' Replaces settings.xml with a copy of the profile named by name_proffile. This
            ' CopyFile overload does not overwrite and throws if the target still exists, which is
            ' why the delete comes first.
            My.Computer.FileSystem.CopyFile(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm", HomeFolder & "\settings.xml") 'COPY AND REPLACE

            ' Writes the preserved values into the copied profile, so the profile supplies
            ' everything except those keys.
            Call wride_settings_xml()

            ' If the placeholder is still shown, the program is launched without asking, and End
            ' then terminates this application at once without raising the form's closing events.
            If COMPO_BOX_NAME_PROFF.Text = "Select Profile" Then

                open_vdj_exe()

                End

            Else

                Dim result As MsgBoxResult
                result = MessageBox.Show("Profile updated!" & vbCrLf & vbCrLf & "Open Virtual Dj 8 ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)

                If result = vbYes Then

                    open_vdj_exe()

                    End

                End If

                ' Declining resets the combo to the placeholder, so the next call to Check_vdj
                ' takes the direct-launch branch.
                If result = vbNo Then


                    COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                    COMPO_BOX_NAME_PROFF.Select()

                End If


            End If


        End If


    End Sub

    ''' <summary>
    ''' Sets up the bitness choice according to which non-beta executables exist. With both present,
    ''' MainII_Panel stays visible and both labels are hidden so the user can pick. With only one
    ''' present, the panel is hidden and the matching label and radio button are set for it. With
    ''' neither present, only the panel is hidden and the radio buttons keep their current state.
    ''' </summary>
    Sub gread_mainii_panel()

        If My.Computer.FileSystem.FileExists(RunFolder & "\" & vdj_EXE & ".exe") = True And My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64_EXE & ".exe") = True Then

            Label8.Visible = False
            Label9.Visible = False

        Else

            MainII_Panel.Visible = False

            If My.Computer.FileSystem.FileExists(RunFolder & "\" & vdj_EXE & ".exe") = True Then

                Label9.Visible = False
                Label8.Visible = True
                RadioButtonvdj32.Checked = True

            End If

            If My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64_EXE & ".exe") = True Then

                Label8.Visible = False
                Label9.Visible = True
                RadioButtonvdj64.Checked = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Acts only when PanelMenu is exactly 220 or exactly 5 wide. At any other width, such as 120,
    ''' the call does nothing and neither Left_Move nor Right_Move is enabled.
    ''' </summary>
    Sub Menus_split()

        If PanelMenu.Width = 220 Then

            Left_Move.Enabled = True

        ElseIf PanelMenu.Width = 5 Then

            Right_Move.Enabled = True

        End If

    End Sub

#Region "skinz colorz"

    ''' <summary>
    ''' Applies one fixed color set to the panels, the flat-button press colors and the skin
    ''' buttons. FromArgb(145, 110, 21) is the press color shared by every flat button set here and
    ''' by the accent panels. btn_skin1 gets SteelBlue text while btn_skin2 and btn_skin3 get white,
    ''' which sets it apart from the other two.
    ''' </summary>
    Sub skin_Default() '--- Skin Navy

        bara_panel.BackColor = Color.Goldenrod

        btnExit.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod
        btnExit.FlatAppearance.MouseOverBackColor = Color.Red


        PanelMenu.BackColor = Color.FromArgb(37, 46, 59)
        PanelSet.BackColor = Color.FromArgb(37, 46, 59)

        PanelContenedor.BackColor = SystemColors.Control
        Panel2.BackColor = Color.FromArgb(145, 110, 21) ' yellow
        Panel3.BackColor = Color.FromArgb(145, 110, 21) ' yellow 
        Panel4.BackColor = Color.FromArgb(145, 110, 21) ' yellow
        Panel5.BackColor = Color.FromArgb(145, 110, 21) ' yellow
        Panel6.BackColor = Color.FromArgb(145, 110, 21) ' yellow
        Panel10.BackColor = Color.FromArgb(145, 110, 21) ' yellow

        BTN_Open_Vdj.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        BTN_Colors.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        BTN_CREATE.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        BTN_LOAD.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        BTN_DELETE.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        Add_but.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        Cancel.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        BTN_Colors.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        Clear_Mem_but.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        Panel_Presets.BackColor = Color.FromArgb(42, 61, 81)

        memory1.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        memory2.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        memory3.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        memory4.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        memory5.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)

        btn_skin1.ForeColor = Color.SteelBlue
        btn_skin2.ForeColor = Color.White
        btn_skin3.ForeColor = Color.White
        btn_skin1.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        btn_skin2.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)
        btn_skin3.FlatAppearance.MouseDownBackColor = Color.FromArgb(145, 110, 21)

    End Sub

#End Region


End Class
