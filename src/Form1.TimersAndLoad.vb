' Runs the main form's start-up, applies its two dark colour schemes, drives the memory-slot
' settings panel and the profile load and delete buttons, and holds three timers that wait for the
' DJ application to close. The click handlers copy the combo box text into the shared
' name_proffile field, and the timer ticks later use that field to build the path
' HomeFolder\<profiles folder>\<name>.sdm. Each timer tick asks the first running instance among
' four process names to close and then sleeps. A later tick that finds none of them running does
' that timer's file work. Timer1 installs a profile as settings.xml and relaunches, Timer2 only
' relaunches, Timer3 saves settings.xml as a profile, and Timer1 and Timer2 end this program after
' relaunching.
Imports System.Runtime.CompilerServices
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Security.Permissions


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variable"

#End Region
#Region "Controls"
#End Region
#Region "SKIN"
    ''' <summary>
    ''' Paints the dark scheme with the accent colour (45,137,234). The menu and settings panels
    ''' share (31,32,33) and the container uses (45,46,47). The accent panels and each flat button's
    ''' pressed colour take the accent, so skin_DarkII differs mainly in that accent and in the
    ''' bara_panel and Panel_Presets colours.
    ''' </summary>
    Public Sub skin_Dark()

        bara_panel.BackColor = Color.DimGray

        ' The exit button keeps its own red press and hover colours in both dark schemes, whatever
        ' the accent is.
        btnExit.FlatAppearance.MouseDownBackColor = Color.FromArgb(140, 0, 0)
        btnExit.FlatAppearance.MouseOverBackColor = Color.FromArgb(172, 47, 55)
        PanelMenu.BackColor = Color.FromArgb(31, 32, 33)
        PanelSet.BackColor = Color.FromArgb(31, 32, 33)
        PanelContenedor.BackColor = Color.FromArgb(45, 46, 47)
        Panel2.BackColor = Color.FromArgb(45, 137, 234)
        Panel3.BackColor = Color.FromArgb(45, 137, 234)
        Panel4.BackColor = Color.FromArgb(45, 137, 234)
        Panel5.BackColor = Color.FromArgb(45, 137, 234)
        Panel6.BackColor = Color.FromArgb(45, 137, 234)
        Panel10.BackColor = Color.FromArgb(45, 137, 234)
        BTN_Open_Vdj.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        BTN_Colors.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        BTN_CREATE.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        BTN_LOAD.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        BTN_DELETE.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        btn_skin1.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        btn_skin2.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        Add_but.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        Cancel.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        BTN_Colors.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        Clear_Mem_but.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        Panel_Presets.BackColor = Color.FromArgb(87, 87, 87)
        memory1.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        memory2.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        memory3.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        memory4.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        memory5.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)

        ' Marks the chosen scheme among the three skin buttons: here btn_skin2 is SteelBlue and
        ' the other two are white, while skin_DarkII highlights btn_skin3 instead. After either
        ' dark scheme, exactly one of the three is SteelBlue.
        btn_skin1.ForeColor = Color.White
        btn_skin3.ForeColor = Color.White
        btn_skin2.ForeColor = Color.SteelBlue
        btn_skin1.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        btn_skin2.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)
        btn_skin3.FlatAppearance.MouseDownBackColor = Color.FromArgb(45, 137, 234)

    End Sub
    ''' <summary>
    ''' Uses the same assignments as skin_Dark but with the accent (13,82,105), bara_panel at
    ''' (54,56,58) instead of DimGray, and Panel_Presets at (47,48,51).
    ''' </summary>
    Public Sub skin_DarkII()

        bara_panel.BackColor = Color.FromArgb(54, 56, 58)

        btnExit.FlatAppearance.MouseDownBackColor = Color.FromArgb(140, 0, 0)
        btnExit.FlatAppearance.MouseOverBackColor = Color.FromArgb(172, 47, 55)
        PanelMenu.BackColor = Color.FromArgb(31, 32, 33)
        PanelSet.BackColor = Color.FromArgb(31, 32, 33)
        PanelContenedor.BackColor = Color.FromArgb(45, 46, 47)
        Panel2.BackColor = Color.FromArgb(13, 82, 105)
        Panel3.BackColor = Color.FromArgb(13, 82, 105)
        Panel4.BackColor = Color.FromArgb(13, 82, 105)
        Panel5.BackColor = Color.FromArgb(13, 82, 105)
        Panel6.BackColor = Color.FromArgb(13, 82, 105)
        Panel10.BackColor = Color.FromArgb(13, 82, 105)
        BTN_Open_Vdj.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        BTN_Colors.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        BTN_CREATE.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        BTN_LOAD.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        BTN_DELETE.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        Add_but.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        Cancel.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        BTN_Colors.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        Clear_Mem_but.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        Panel_Presets.BackColor = Color.FromArgb(47, 48, 51)
        memory1.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        memory2.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        memory3.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        memory4.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        memory5.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)

        btn_skin1.ForeColor = Color.White
        btn_skin2.ForeColor = Color.White
        btn_skin3.ForeColor = Color.SteelBlue
        btn_skin1.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        btn_skin2.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)
        btn_skin3.FlatAppearance.MouseDownBackColor = Color.FromArgb(13, 82, 105)

    End Sub
#End Region
#Region "TIMER"

#Region "Timer1"
    ''' <summary>
    ''' Polls until the DJ application is gone, then swaps in the selected profile and relaunches.
    ''' Each tick closes at most one instance: the first match in the order of the four names gets
    ''' CloseMainWindow, which only requests a close, and the 2-second sleep gives it time to exit
    ''' before the next tick checks again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' GetProcessesByName takes names without the .exe extension and returns an empty array
        ' when nothing matches, so Length > 0 is the test for a running instance.
        Dim virtualdj As Process() = Process.GetProcessesByName("virtualdj8")
        Dim virtualdj_beta As Process() = Process.GetProcessesByName("virtualdj8 beta")
        Dim virtualdj_old As Process() = Process.GetProcessesByName("virtualdj")
        Dim virtualdj_old_beta As Process() = Process.GetProcessesByName("virtualdj beta")

        If virtualdj.Length > 0 Then

            virtualdj(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)

        ElseIf virtualdj_beta.Length > 0 Then

            virtualdj_beta(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)

        ElseIf virtualdj_old.Length > 0 Then

            virtualdj_old(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)

        ElseIf virtualdj_old_beta.Length > 0 Then

            virtualdj_old_beta(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        Else

            ' Reached only on a tick where none of the four names is running. read_settings_xml
            ' runs before settings.xml is replaced and wride_settings_xml runs after it, and that
            ' order is kept around the copy.
            read_settings_xml()

            System.Threading.Thread.Sleep(500)

            ' My.Computer.FileSystem.CopyFile without an overwrite flag throws when the target
            ' exists, so the old settings.xml is deleted first. For example, name_proffile =
            ' "Club" copies HomeFolder\<profiles folder>\Club.sdm to HomeFolder\settings.xml.
            If My.Computer.FileSystem.FileExists(HomeFolder & "\settings.xml") Then
                My.Computer.FileSystem.DeleteFile(HomeFolder & "\settings.xml")
            End If
            My.Computer.FileSystem.CopyFile(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm", HomeFolder & "\settings.xml")

            System.Threading.Thread.Sleep(500)
            wride_settings_xml()
            ' The timer is stopped before relaunching so no further tick repeats the swap, and End
            ' then terminates this program at once.
            Timer1.Stop()
            open_vdj_exe()
            End
        End If
    End Sub

#End Region
#Region "Timer2"
    ''' <summary>
    ''' Runs the same wait-and-close loop as Timer1_Tick, but once nothing is running it only
    ''' relaunches and exits, leaving settings.xml untouched.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Dim virtualdj As Process() = Process.GetProcessesByName("virtualdj8")
        Dim virtualdj_beta As Process() = Process.GetProcessesByName("virtualdj8 beta")
        Dim virtualdj_old As Process() = Process.GetProcessesByName("virtualdj")
        Dim virtualdj_old_beta As Process() = Process.GetProcessesByName("virtualdj beta")

        If virtualdj.Length > 0 Then
            virtualdj(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        ElseIf virtualdj_beta.Length > 0 Then
            virtualdj_beta(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        ElseIf virtualdj_old.Length > 0 Then
            virtualdj_old(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        ElseIf virtualdj_old_beta.Length > 0 Then
            virtualdj_old_beta(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)

        Else

            System.Threading.Thread.Sleep(500)
            Timer2.Stop()
            open_vdj_exe()
            End
        End If
    End Sub
#End Region
#Region "Timer3"
    ''' <summary>
    ''' Runs the same wait loop, but once the application has closed it stores
    ''' HomeFolder\settings.xml as the profile named by name_proffile and keeps this program
    ''' running.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Dim virtualdj As Process() = Process.GetProcessesByName("virtualdj8")
        Dim virtualdj_beta As Process() = Process.GetProcessesByName("virtualdj8 beta")
        Dim virtualdj_old As Process() = Process.GetProcessesByName("virtualdj")
        Dim virtualdj_old_beta As Process() = Process.GetProcessesByName("virtualdj beta")

        If virtualdj.Length > 0 Then
            virtualdj(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        ElseIf virtualdj_beta.Length > 0 Then
            virtualdj_beta(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        ElseIf virtualdj_old.Length > 0 Then
            virtualdj_old(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        ElseIf virtualdj_old_beta.Length > 0 Then
            virtualdj_old_beta(0).CloseMainWindow()
            System.Threading.Thread.Sleep(2000)
        Else

            System.Threading.Thread.Sleep(500)
            ' Stopped before any prompt, so each start of Timer3 leads to at most one save
            ' attempt.
            Timer3.Stop()

            If My.Computer.FileSystem.FileExists(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm") Then

                ' MessageBox.Show returns a DialogResult that is stored as a MsgBoxResult. The
                ' comparisons below work because Yes and No have the same numeric values, 6 and 7,
                ' in both enums.
                Dim result As MsgBoxResult = MessageBox.Show("This profile already exists!" & vbNewLine & vbNewLine & "Profile update?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

                ' An existing profile is replaced only when the user answers Yes and settings.xml
                ' exists. If the answer is Yes but settings.xml is missing, nothing changes and no
                ' message appears.
                If result = MsgBoxResult.Yes AndAlso My.Computer.FileSystem.FileExists(HomeFolder & "\settings.xml") Then

                    My.Computer.FileSystem.DeleteFile(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm")

                    ' The old profile is deleted first because CopyFile does not overwrite by
                    ' default.
                    My.Computer.FileSystem.CopyFile(HomeFolder & "\settings.xml", HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm")

                    MsgBox("Profile update!", MsgBoxStyle.Information)
                    COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                    COMPO_BOX_NAME_PROFF.Select()

                End If

                If result = MsgBoxResult.No Then
                    COMPO_BOX_NAME_PROFF.Select()
                End If


            Else

                ' A new profile needs settings.xml to exist, and without it this branch does
                ' nothing. get_proffiles is called only on this path, after a new file has been
                ' added.
                If My.Computer.FileSystem.FileExists(HomeFolder & "\settings.xml") Then

                    My.Computer.FileSystem.CopyFile(HomeFolder & "\settings.xml", HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm")

                    MsgBox("new profile was saved!", MsgBoxStyle.Information)
                    get_proffiles()
                    COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                    COMPO_BOX_NAME_PROFF.Select()

                End If

            End If
        End If
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' The start-up order matters. The executable names are detected first because the install
    ''' checks and the beta checkbox build paths from them. Stored settings are upgraded before the
    ''' memory settings are read, and the skin is applied after them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ''''''''''vdj-beta vdj64-beta \ vdj vdj64''''''''''''
        If My.Computer.FileSystem.FileExists(RunFolder & "\virtualdj.exe") Then vdj_EXE = "virtualdj"
        ' Later lines overwrite earlier ones. So when both the plain and the 8-suffixed
        ' executables sit in RunFolder, vdj_EXE ends up as the 8-suffixed name. The beta names and
        ' the RunFolder64 variables follow the same rule.
        If My.Computer.FileSystem.FileExists(RunFolder & "\virtualdj8.exe") Then vdj_EXE = "virtualdj8"
        If My.Computer.FileSystem.FileExists(RunFolder & "\virtualdj beta.exe") Then vdjbeta_EXE = "virtualdj beta"
        If My.Computer.FileSystem.FileExists(RunFolder & "\virtualdj8 beta.exe") Then vdjbeta_EXE = "virtualdj8 beta"

        If My.Computer.FileSystem.FileExists(RunFolder64 & "\virtualdj.exe") Then vdj64_EXE = "virtualdj"
        If My.Computer.FileSystem.FileExists(RunFolder64 & "\virtualdj8.exe") Then vdj64_EXE = "virtualdj8"
        If My.Computer.FileSystem.FileExists(RunFolder64 & "\virtualdj beta.exe") Then vdj64beta_EXE = "virtualdj beta"
        If My.Computer.FileSystem.FileExists(RunFolder64 & "\virtualdj8 beta.exe") Then vdj64beta_EXE = "virtualdj8 beta"

        ''''''''''ELENXOS GIA NA TROEI TO PROGRAMMA 32-64 bit''''''''''''''''''
        If Not (My.Computer.FileSystem.DirectoryExists(RunFolder) Or My.Computer.FileSystem.DirectoryExists(RunFolder64)) Then
            ' Either RunFolder or RunFolder64 is enough; the program stops here only when neither
            ' directory exists.
            MsgBox("VirtualDJ installation folder not found", MsgBoxStyle.Exclamation)
            End
        End If

        ' The executable must exist under the name picked above in at least one of the two
        ' folders, otherwise the program shows a message and ends.
        If Not (My.Computer.FileSystem.FileExists(RunFolder & "\" & vdj_EXE & ".exe") Or My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64_EXE & ".exe")) Then
            MsgBox("Virtual DJ program not found ", MsgBoxStyle.Exclamation)
            End
        End If

        ''''''''''''ELENXOS GIA TON FAKELLO NA TROEI TOTE DHMIOURGHSE TON''''''''''''
        If My.Computer.FileSystem.DirectoryExists(HomeFolder & "\Profiles by selbeto") Then
        Else
            ' Created on first run so that the profile copy, load and delete paths have a folder
            ' to work in.
            My.Computer.FileSystem.CreateDirectory(HomeFolder & "\" & "Profiles by selbeto")
        End If

        ''''''''''Dhmiourgia title me emfanish toy version program''''''''''''
        Me.Text = "VDJ 8 Profiles By ValvoTec" & " " & "v" & My.Application.Info.Version.ToString
        Title.Text = "VDJ 8 Profiles By ValvoTec" & " " & "v" & My.Application.Info.Version.ToString

        ''''''''''''elegxos an ipirxan Upgrade Apo tin proigoymeni version kai kanei ta simfona an xreiastei'''''''''''''
        If New Version(My.Settings.SettingsVersion) < My.Application.Info.Version Then
            My.Settings.Upgrade()
            My.Settings.SettingsVersion = My.Application.Info.Version.ToString()
            My.Settings.Save()
            create_memo_xml()
            read_memo_seting_xml()
        Else
            create_memo_xml()
            read_memo_seting_xml()
        End If

        ' dimiourgia kai epanaforá vsewn apo to ."xml".
        skin_color()
        read_memo_seting_xml()

        get_proffiles()
        ' Sets the placeholder "Select Profile", which BTN_LOAD_Click and BTN_DELETE_Click reject
        ' just like an empty name.
        COMPO_BOX_NAME_PROFF.Text = "Select Profile"
        COMPO_BOX_NAME_PROFF.Select()
        button_MEMORY()

        ''''''''''''''''' ftiaxnei to skin About''''''''''''''''''''''''''
        If My.Settings.skin_color = "Dark" Then
            skin_Dark()
        ElseIf My.Settings.skin_color = "DarkII" Then
            skin_DarkII()
        Else
            skin_Default()
        End If
        ' X11 has no zero-width windows, so Mono widens the closed skin box to 1 when its handle is made,
        ' and BTN_Colors_Click opens it only from 0.
        SkinGroupBox.Width = 0

        ''''''''''''''''' elegxos otan iparxei ton fakelo vdj beta gia na emfanistei to checkbox(beta) ''''''''''''''''''''''
        If My.Computer.FileSystem.FileExists(RunFolder & "\" & vdjbeta_EXE & ".exe") Or My.Computer.FileSystem.FileExists(RunFolder64 & "\" & vdj64beta_EXE & ".exe") Then
            ' The beta checkbox appears, already checked, only when a beta executable is found in
            ' either folder. Plesio grows from 35 to 50 pixels high to make room for it.
            CheckBox_open_beta.Visible = True
            CheckBox_open_beta.Checked = True
            Plesio.Size = New Size(125, 50)
        Else
            CheckBox_open_beta.Visible = False
            Plesio.Size = New Size(125, 35)
        End If

        ''''''''''''''''''''' ELEGXOS TO PATHMA APO TO TO ENA PANEL PRO TO ALLO PANEL ''''''''''''''''
        gread_mainii_panel()

    End Sub
#Region "Panel PRO"
    ''' <summary>
    ''' Handles PanelSet_II.Paint, so it runs again on every repaint and keeps the memory panel in
    ''' step with the settings. koumpi values 1 to 4 pick the slots buttonA to buttonD. Any other
    ''' value, such as 0 or 9, is forced to 5 and uses buttonE.
    ''' </summary>
    Private Sub Set_Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelSet_II.Paint
        If My.Settings.koumpi = 1 Then
            Label7.Text = "Set Memory 1"
            ' An empty slot hides Clear_Mem_but and Panel5 and lifts Cancel and Panel4 to y = 150.
            ' A stored slot shows them and moves Cancel and Panel4 down to y = 206, 56 pixels
            ' lower. Cancel sits at x = 1 and Panel4 at x = 0.
            If My.Settings.buttonA = "" Then
                Clear_Mem_but.Visible = False
                Panel5.Visible = False
                Cancel.Location = New System.Drawing.Point(1, 150)
                Panel4.Location = New System.Drawing.Point(0, 150)
            Else
                Clear_Mem_but.Visible = True
                Panel5.Visible = True
                Cancel.Location = New System.Drawing.Point(1, 206)
                Panel4.Location = New System.Drawing.Point(0, 206)
            End If
        ElseIf My.Settings.koumpi = 2 Then
            Label7.Text = "Set Memory 2"
            If My.Settings.buttonB = "" Then
                Clear_Mem_but.Visible = False
                Panel5.Visible = False
                Cancel.Location = New System.Drawing.Point(1, 150)
                Panel4.Location = New System.Drawing.Point(0, 150)
            Else
                Clear_Mem_but.Visible = True
                Panel5.Visible = True
                Cancel.Location = New System.Drawing.Point(1, 206)
                Panel4.Location = New System.Drawing.Point(0, 206)
            End If
        ElseIf My.Settings.koumpi = 3 Then
            Label7.Text = "Set Memory 3"
            If My.Settings.buttonC = "" Then
                Clear_Mem_but.Visible = False
                Panel5.Visible = False
                Cancel.Location = New System.Drawing.Point(1, 150)
                Panel4.Location = New System.Drawing.Point(0, 150)
            Else
                Clear_Mem_but.Visible = True
                Panel5.Visible = True
                Cancel.Location = New System.Drawing.Point(1, 206)
                Panel4.Location = New System.Drawing.Point(0, 206)
            End If
        ElseIf My.Settings.koumpi = 4 Then
            Label7.Text = "Set Memory 4"
            If My.Settings.buttonD = "" Then
                Clear_Mem_but.Visible = False
                Panel5.Visible = False
                Cancel.Location = New System.Drawing.Point(1, 150)
                Panel4.Location = New System.Drawing.Point(0, 150)
            Else
                Clear_Mem_but.Visible = True
                Panel5.Visible = True
                Cancel.Location = New System.Drawing.Point(1, 206)
                Panel4.Location = New System.Drawing.Point(0, 206)
            End If
        Else
            ' Writing 5 back normalises koumpi so that later reads match the slot shown; nothing
            ' is saved here.
            My.Settings.koumpi = 5
            Label7.Text = "Set Memory 5"
            If My.Settings.buttonE = "" Then
                Clear_Mem_but.Visible = False
                Panel5.Visible = False
                Cancel.Location = New System.Drawing.Point(1, 150)
                Panel4.Location = New System.Drawing.Point(0, 150)
            Else
                Clear_Mem_but.Visible = True
                Panel5.Visible = True
                Cancel.Location = New System.Drawing.Point(1, 206)
                Panel4.Location = New System.Drawing.Point(0, 206)
            End If
        End If
    End Sub
#End Region
#Region "BTN_DELETE"
    ''' <summary>
    ''' Deletes the profile file named in the combo box after confirmation. name_proffile is taken
    ''' from whatever text the box holds on each click.
    ''' </summary>
    Private Sub BTN_DELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_DELETE.Click

        name_proffile = COMPO_BOX_NAME_PROFF.Text

        ' An empty box and the placeholder "Select Profile" both count as no selection; only the
        ' empty case puts the placeholder text back.
        If name_proffile = "" Then
            MsgBox("profile is not selected!", MsgBoxStyle.Critical)
            COMPO_BOX_NAME_PROFF.Text = "Select Profile"
            COMPO_BOX_NAME_PROFF.Select()

        ElseIf name_proffile = "Select Profile" Then
            MsgBox("profile is not selected!", MsgBoxStyle.Critical)
            COMPO_BOX_NAME_PROFF.Select()

        Else

            If My.Computer.FileSystem.FileExists(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm") Then

                Dim result As MsgBoxResult = MessageBox.Show("Deleted " & name_proffile & " profile?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

                If result = MsgBoxResult.Yes Then

                    My.Computer.FileSystem.DeleteFile(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm")
                    ' button_MEMORY runs before the list is reloaded, and then the placeholder
                    ' text replaces the deleted name in the box.
                    button_MEMORY()
                    get_proffiles()
                    COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                    MsgBox("Deleted Profile!", MsgBoxStyle.Information)
                End If

                If result = MsgBoxResult.No Then

                End If

            Else
                ' A name with no file behind it gets the list rebuilt with get_proffiles and the
                ' box reset to the placeholder.
                MsgBox("Profile Not Exist!", MsgBoxStyle.Critical)
                get_proffiles()
                COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                COMPO_BOX_NAME_PROFF.Select()
            End If

        End If

    End Sub
#End Region
#Region "BTN_LOAD"
    ''' <summary>
    ''' Validates the name the same way as BTN_DELETE_Click, but does not reset the box on an empty
    ''' name. It hands off to Check_vdj only when the profile file exists, and name_proffile keeps
    ''' the name for Timer1_Tick and Timer3_Tick to read.
    ''' </summary>
    Private Sub BTN_LOAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_LOAD.Click

        name_proffile = COMPO_BOX_NAME_PROFF.Text
        If name_proffile = "" Then
            MsgBox("profile is not selected!", MsgBoxStyle.Critical)
            COMPO_BOX_NAME_PROFF.Select()

        ElseIf name_proffile = "Select Profile" Then
            MsgBox("profile is not selected!", MsgBoxStyle.Critical)
            COMPO_BOX_NAME_PROFF.Select()


        Else
            ' A missing file exits early after the list is rebuilt, so Check_vdj is reached only
            ' for an existing profile file.
            If Not My.Computer.FileSystem.FileExists(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm") Then
                MsgBox("This Profile Not Exist!", MsgBoxStyle.Critical)
                get_proffiles()
                COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                COMPO_BOX_NAME_PROFF.Select()
                Exit Sub
            End If
            If My.Computer.FileSystem.FileExists(HomeFolder & "\" & "Profiles by selbeto" & "\" & name_proffile & ".sdm") Then
                Check_vdj()
            Else

            End If
        End If

    End Sub
#End Region

End Class
