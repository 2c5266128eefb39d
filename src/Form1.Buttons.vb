' Handles the main form's buttons and timers for saving, updating and recalling profile files,
' each of which is a copy of settings.xml kept as a .sdm file under HomeFolder's "Profiles by
' selbeto" folder. Creating or updating a profile is refused while any of four virtualdj process
' names is running; the user can instead agree to start Timer3. Five memory buttons each hold one
' profile name in My.Settings, and My.Settings.koumpi records which slot (1 to 5) the shared
' editor is working on. Add_but and Clear_Mem_but read koumpi, so it must be set first by a memory
' button's MouseDown or Click handler. The rest slides panels, drags the borderless window, hosts
' child forms and starts or exits the program.
Imports System.Security.Permissions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the name from COMPO_BOX_NAME_PROFF into the shared name_proffile field. The process
    ''' names are checked in order and the first running one wins, though all four branches act the
    ''' same. Only when none is running does any file get written.
    ''' </summary>
    Private Sub BTN_CREATE_Click(sender As Object, e As EventArgs) Handles BTN_CREATE.Click
        name_proffile = COMPO_BOX_NAME_PROFF.Text
        Dim vdj8maim() As Process = Process.GetProcessesByName("virtualdj8")
        Dim vdj8beta() As Process = Process.GetProcessesByName("virtualdj8 beta")
        Dim vdjmain() As Process = Process.GetProcessesByName("virtualdj")
        Dim vdjbeta() As Process = Process.GetProcessesByName("virtualdj beta")

        If vdj8maim.Length > 0 Then
            ' An empty name only refocuses the box, while the "Select Profile" placeholder is also
            ' cleared from the box so the user can type over it.
            If name_proffile = "" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Select Profile" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Empty" Then
                MsgBox("the profile may not have this name!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            Else
                Dim Result As MsgBoxResult = MessageBox.Show("the profile cannot be created or upgraded why virtualdj is open!" + vbCrLf + vbCrLf + "You want to quit the virtualdj to created or upgraded the profile?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                ' Yes only starts Timer3 and nothing is written here; a later save has to be
                ' requested again.
                If Result = MsgBoxResult.Yes Then
                    Timer3.Start()
                Else
                    MsgBox("the profile cannot be created or upgraded!", MsgBoxStyle.Critical)
                End If
            End If
        ElseIf vdj8beta.Length > 0 Then
            If name_proffile = "" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Select Profile" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Empty" Then
                MsgBox("the profile may not have this name!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            Else
                Dim Result As MsgBoxResult = MessageBox.Show("the profile cannot be created or upgraded why virtualdj is open!" + vbCrLf + vbCrLf + "You want to quit the virtualdj to created or upgraded the profile?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If Result = MsgBoxResult.Yes Then
                    Timer3.Start()
                Else
                    MsgBox("the profile cannot be created or upgraded!", MsgBoxStyle.Critical)
                End If
            End If
        ElseIf vdjmain.Length > 0 Then
            If name_proffile = "" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Select Profile" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Empty" Then
                MsgBox("the profile may not have this name!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            Else
                Dim Result As MsgBoxResult = MessageBox.Show("the profile cannot be created or upgraded why virtualdj is open!" + vbCrLf + vbCrLf + "You want to quit the virtualdj to created or upgraded the profile?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If Result = MsgBoxResult.Yes Then
                    Timer3.Start()
                Else
                    MsgBox("the profile cannot be created or upgraded!", MsgBoxStyle.Critical)
                End If
            End If
        ElseIf vdjbeta.Length > 0 Then
            If name_proffile = "" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Select Profile" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Empty" Then
                MsgBox("the profile may not have this name!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            Else
                Dim Result As MsgBoxResult = MessageBox.Show("the profile cannot be created or upgraded why virtualdj is open!" + vbCrLf + vbCrLf + "You want to quit the virtualdj to created or upgraded the profile?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If Result = MsgBoxResult.Yes Then
                    Timer3.Start()
                Else
                    MsgBox("the profile cannot be created or upgraded!", MsgBoxStyle.Critical)
                End If
            End If
        Else
            ' No virtualdj process is running, so the same name checks are followed by the file
            ' work. For example, the name "Club" maps to HomeFolder\Profiles by selbeto\Club.sdm.
            If name_proffile = "" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Select Profile" Then
                MsgBox("profile is not selected!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf name_proffile = "Empty" Then
                MsgBox("the profile may not have this name!", MsgBoxStyle.Critical)
                COMPO_BOX_NAME_PROFF.Text = ""
                COMPO_BOX_NAME_PROFF.Select()
            ElseIf My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm") Then
                Dim Result As MsgBoxResult = MessageBox.Show("This profile already exists!" + vbCrLf + vbCrLf + "Profile update?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If Result = MsgBoxResult.Yes AndAlso My.Computer.FileSystem.FileExists(HomeFolder & "\settings.xml") Then
                    ' The old file is deleted first because CopyFile without an overwrite flag
                    ' fails when the target exists.
                    My.Computer.FileSystem.DeleteFile(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm")
                    My.Computer.FileSystem.CopyFile(HomeFolder & "\settings.xml", HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm")
                    MsgBox("Profile update!", MsgBoxStyle.Information)
                    ' The list is not reloaded after an update because the name is already in it;
                    ' only the box is reset to its placeholder.
                    COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                    COMPO_BOX_NAME_PROFF.Select()
                End If
                If Result = MsgBoxResult.No Then
                    COMPO_BOX_NAME_PROFF.Select()
                End If
            ElseIf My.Computer.FileSystem.FileExists(HomeFolder & "\settings.xml") Then
                My.Computer.FileSystem.CopyFile(HomeFolder & "\settings.xml", HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm")
                MsgBox("new profile was saved!", MsgBoxStyle.Information)
                ' get_proffiles is called after a new save so the fresh name can be picked from
                ' the box.
                get_proffiles()
                COMPO_BOX_NAME_PROFF.Text = "Select Profile"
                COMPO_BOX_NAME_PROFF.Select()
            End If
        End If
    End Sub
#Region "PRESETS"
#Region "SETTINGS PRESETS"
    ''' <summary>
    ''' A mouse button other than the left one opens the slot editor for slot 1. It records the slot
    ''' in koumpi and prefills COMPO_BOX_NAME_PROFF2 with the stored name, if there is one.
    ''' </summary>
    Private Sub memory1_MouseDown(sender As Object, e As MouseEventArgs) Handles memory1.MouseDown
        If e.Button = MouseButtons.Left Then
        Else
            My.Settings.koumpi = 1
            Menus_split()
            get_proffiles2()
            If My.Settings.buttonA = "" Then
            Else
                COMPO_BOX_NAME_PROFF2.Text = My.Settings.buttonA
            End If
        End If
    End Sub
    ''' <summary>
    ''' A Windows Forms Button raises Click only for the left button. An empty slot opens the editor
    ''' for slot 1; a filled one loads its name into name_proffile and hands over to Check_vdj.
    ''' </summary>
    Private Sub memory1_Click(sender As Object, e As EventArgs) Handles memory1.Click
        If My.Settings.buttonA = "" Then
            My.Settings.koumpi = 1
            get_proffiles2()
            Menus_split()
        Else
            name_proffile = My.Settings.buttonA
            Check_vdj()
        End If
    End Sub
    ''' <summary>
    ''' Same as memory1_MouseDown, but for slot 2 and buttonB.
    ''' </summary>
    Private Sub memory2_MouseDown(sender As Object, e As MouseEventArgs) Handles memory2.MouseDown
        If e.Button = MouseButtons.Left Then
        Else
            My.Settings.koumpi = 2
            Menus_split()
            get_proffiles2()
            If My.Settings.buttonB = "" Then
            Else
                COMPO_BOX_NAME_PROFF2.Text = My.Settings.buttonB
            End If


        End If
    End Sub
    ''' <summary>
    ''' Same as memory1_Click, but for slot 2 and buttonB.
    ''' </summary>
    Private Sub memory2_Click(sender As Object, e As EventArgs) Handles memory2.Click
        If My.Settings.buttonB = "" Then
            My.Settings.koumpi = 2
            get_proffiles2()
            Menus_split()
        Else
            name_proffile = My.Settings.buttonB

            Check_vdj()


        End If
    End Sub

    ''' <summary>
    ''' Same as memory1_MouseDown, but for slot 3 and buttonC.
    ''' </summary>
    Private Sub memory3_MouseDown(sender As Object, e As MouseEventArgs) Handles memory3.MouseDown
        If e.Button = MouseButtons.Left Then
        Else
            My.Settings.koumpi = 3
            Menus_split()
            get_proffiles2()
            If My.Settings.buttonC = "" Then
            Else
                COMPO_BOX_NAME_PROFF2.Text = My.Settings.buttonC
            End If

        End If

    End Sub
    ''' <summary>
    ''' Same as memory1_Click, but for slot 3 and buttonC; here Menus_split runs before
    ''' get_proffiles2.
    ''' </summary>
    Private Sub memory3_Click(sender As Object, e As EventArgs) Handles memory3.Click
        If My.Settings.buttonC = "" Then
            My.Settings.koumpi = 3
            Menus_split()
            get_proffiles2()

        Else
            name_proffile = My.Settings.buttonC
            Check_vdj()

        End If
    End Sub
    ''' <summary>
    ''' Same as memory1_MouseDown, but for slot 4 and buttonD.
    ''' </summary>
    Private Sub memory4_MouseDown(sender As Object, e As MouseEventArgs) Handles memory4.MouseDown
        If e.Button = MouseButtons.Left Then
        Else
            My.Settings.koumpi = 4
            Menus_split()
            get_proffiles2()
            If My.Settings.buttonD = "" Then
            Else
                COMPO_BOX_NAME_PROFF2.Text = My.Settings.buttonD
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same as memory1_Click, but for slot 4 and buttonD.
    ''' </summary>
    Private Sub memory4_Click(sender As Object, e As EventArgs) Handles memory4.Click
        If My.Settings.buttonD = "" Then
            My.Settings.koumpi = 4
            Menus_split()
            get_proffiles2()
        Else
            name_proffile = My.Settings.buttonD
            Check_vdj()
        End If
    End Sub
    ''' <summary>
    ''' Same as memory1_MouseDown, but for slot 5 and buttonE.
    ''' </summary>
    Private Sub memory5_MouseDown(sender As Object, e As MouseEventArgs) Handles memory5.MouseDown

        If e.Button = MouseButtons.Left Then
        Else
            My.Settings.koumpi = 5
            Menus_split()
            get_proffiles2()
            If My.Settings.buttonE = "" Then
            Else
                COMPO_BOX_NAME_PROFF2.Text = My.Settings.buttonE
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same as memory1_Click, but for slot 5 and buttonE.
    ''' </summary>
    Private Sub memory5_Click(sender As Object, e As EventArgs) Handles memory5.Click
        If My.Settings.buttonE = "" Then
            My.Settings.koumpi = 5
            Menus_split()
            get_proffiles2()
        Else
            name_proffile = My.Settings.buttonE
            Check_vdj()
        End If
    End Sub
    Private Sub Cansel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Menus_split()

    End Sub
    ''' <summary>
    ''' Stores the name typed or picked in COMPO_BOX_NAME_PROFF2 into the slot that koumpi points
    ''' at. A name is accepted only if its .sdm file exists, so a slot never refers to a missing
    ''' profile at the time it is set.
    ''' </summary>
    Private Sub Add_but_Click_1(sender As Object, e As EventArgs) Handles Add_but.Click

        name_proffile = COMPO_BOX_NAME_PROFF2.Text
        If name_proffile = "" Then
            MsgBox("profile is not selected!", MsgBoxStyle.Critical)
            COMPO_BOX_NAME_PROFF2.Select()
        ElseIf name_proffile = "Select Profile" Then
            MsgBox("profile is not selected!", MsgBoxStyle.Critical)
            COMPO_BOX_NAME_PROFF2.Select()
        ElseIf My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm") = False Then
            MsgBox("This Profile Not Exist!", MsgBoxStyle.Critical)
            get_proffiles2()
        ElseIf My.Computer.FileSystem.FileExists(HomeFolder & "\Profiles by selbeto\" & name_proffile & ".sdm") Then
            ' If koumpi is outside 1 to 5, no slot changes, but the settings are still saved and
            ' the panels still refresh.
            If My.Settings.koumpi = 1 Then
                My.Settings.buttonA = COMPO_BOX_NAME_PROFF2.Text
                memory1.Text = My.Settings.buttonA
            ElseIf My.Settings.koumpi = 2 Then
                My.Settings.buttonB = COMPO_BOX_NAME_PROFF2.Text
                memory2.Text = My.Settings.buttonB
            ElseIf My.Settings.koumpi = 3 Then
                My.Settings.buttonC = COMPO_BOX_NAME_PROFF2.Text
                memory3.Text = My.Settings.buttonC
            ElseIf My.Settings.koumpi = 4 Then
                My.Settings.buttonD = COMPO_BOX_NAME_PROFF2.Text
                memory4.Text = My.Settings.buttonD
            ElseIf My.Settings.koumpi = 5 Then
                My.Settings.buttonE = COMPO_BOX_NAME_PROFF2.Text
                memory5.Text = My.Settings.buttonE
            End If
            ' Saving right away makes the slot survive a restart. The three calls after it then
            ' refresh the panel, the button captions and the memo settings XML from these
            ' settings.
            My.Settings.Save()

            gread_mainii_panel()
            button_MEMORY()
            wrid_memo_seting_xml()
            Menus_split()
        Else

        End If

    End Sub
    ''' <summary>
    ''' Clears the slot that koumpi points at, both in My.Settings and on its button caption. It
    ''' then saves and refreshes in the same order as Add_but, but leaves the editor open with an
    ''' empty box.
    ''' </summary>
    Private Sub Clear_Mem_but_Click_1(sender As Object, e As EventArgs) Handles Clear_Mem_but.Click
        If My.Settings.koumpi = 1 Then
            My.Settings.buttonA = ""
            memory1.Text = My.Settings.buttonA
        ElseIf My.Settings.koumpi = 2 Then
            My.Settings.buttonB = ""
            memory2.Text = My.Settings.buttonB
        ElseIf My.Settings.koumpi = 3 Then
            My.Settings.buttonC = ""
            memory3.Text = My.Settings.buttonC
        ElseIf My.Settings.koumpi = 4 Then
            My.Settings.buttonD = ""
            memory4.Text = My.Settings.buttonD
        ElseIf My.Settings.koumpi = 5 Then
            My.Settings.buttonE = ""
            memory5.Text = My.Settings.buttonE
        End If
        My.Settings.Save()
        COMPO_BOX_NAME_PROFF2.Text = ""
        COMPO_BOX_NAME_PROFF2.Select()


        gread_mainii_panel()
        button_MEMORY()
        wrid_memo_seting_xml()

    End Sub
#End Region

    ''' <summary>
    ''' Marking the key as handled throws away every typed character, so the box can only be changed
    ''' by picking from its list or by code.
    ''' </summary>
    Private Sub COMPO_BOX_NAME_PROFF2_KeyPress(sender As Object, e As KeyPressEventArgs)

        e.Handled = True

    End Sub
#End Region

    ''' <summary>
    ''' Uses the same four process names as BTN_CREATE_Click. When one is running, a Yes starts
    ''' Timer2 and a No does nothing.
    ''' </summary>
    Private Sub BTN_Open_Vdj_Click(sender As Object, e As EventArgs) Handles BTN_Open_Vdj.Click
        Dim vdj8maim() As Process = Process.GetProcessesByName("virtualdj8")
        Dim vdj8beta() As Process = Process.GetProcessesByName("virtualdj8 beta")
        Dim vdjmain() As Process = Process.GetProcessesByName("virtualdj")
        Dim vdjbeta() As Process = Process.GetProcessesByName("virtualdj beta")

        If vdj8maim.Length > 0 Then

            Dim Result As MsgBoxResult = MessageBox.Show("The Virtual Dj is open! " + vbCrLf + vbCrLf + "To apply the settings, need to Restart the Virtual dj" + vbCrLf + vbCrLf + "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Result = MsgBoxResult.Yes Then
                Timer2.Start()
            End If

            If Result = MsgBoxResult.No Then


            End If
        ElseIf vdjmain.Length > 0 Then

            Dim Result As MsgBoxResult = MessageBox.Show("The Virtual Dj is open! " + vbCrLf + vbCrLf + "To apply the settings, need to Restart the Virtual dj" + vbCrLf + vbCrLf + "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Result = MsgBoxResult.Yes Then
                Timer2.Start()
            End If

            If Result = MsgBoxResult.No Then


            End If
        ElseIf vdj8beta.Length > 0 Then

            Dim Result As MsgBoxResult = MessageBox.Show("The Virtual Dj is open! " + vbCrLf + vbCrLf + "To apply the settings, need to Restart the Virtual dj" + vbCrLf + vbCrLf + "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Result = MsgBoxResult.Yes Then
                Timer2.Start()
            End If

            If Result = MsgBoxResult.No Then


            End If
        ElseIf vdjbeta.Length > 0 Then

            Dim Result As MsgBoxResult = MessageBox.Show("The Virtual Dj is open! " + vbCrLf + vbCrLf + "To apply the settings, need to Restart the Virtual dj" + vbCrLf + vbCrLf + "To Restart?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Result = MsgBoxResult.Yes Then
                Timer2.Start()
            End If

            If Result = MsgBoxResult.No Then


            End If
        Else
            ' When no virtualdj process is running, it calls open_vdj_exe, and then the VB End
            ' statement ends this program at once, without the normal form closing events.
            open_vdj_exe()
            End
        End If

    End Sub
    ''' <summary>
    ''' Dragging the title panel with the left button moves the window. ReleaseCapture frees the
    ''' mouse, and WM_SYSCOMMAND (&amp;H112) with the move value &amp;HF012 lets Windows do the
    ''' move.
    ''' </summary>
    Private Sub PanelBarraTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles bara_panel.MouseMove
        If e.Button <> MouseButtons.Left Then Exit Sub
        ReleaseCapture()
        SendMessage(Me.Handle, &H112&, &HF012&, 0)
    End Sub
    ''' <summary>
    ''' Shows one form inside PanelContenedor at a time. The argument must be a Form, because
    ''' TryCast gives Nothing for anything else and the next line would then fail.
    ''' </summary>
    Private Sub AbrirFormEnPanel(ByVal Formhijo As Object)
        ' Only the control at index 0 is removed, which is enough while this method is the only
        ' way forms are added.
        If (Me.PanelContenedor.Controls.Count > 0) Then
            Me.PanelContenedor.Controls.RemoveAt(0)
        End If
        Dim fh As Form = TryCast(Formhijo, Form)
        ' A form has to stop being top-level before it can be placed inside another control.
        fh.TopLevel = False
        fh.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        fh.Dock = DockStyle.Fill
        Me.PanelContenedor.Controls.Add(fh)
        Me.PanelContenedor.Tag = fh
        fh.Show()
    End Sub
    ''' <summary>
    ''' Each tick moves 5 pixels from PanelMenu to PanelSet, so their total width stays the same.
    ''' Starting at 220, it takes 43 ticks to reach 5; the next tick stops the timer and switches to
    ''' PanelSet_II.
    ''' </summary>
    Private Sub Left_Move_Tick(sender As Object, e As EventArgs) Handles Left_Move.Tick
        If PanelMenu.Width <= 5 Then
            Left_Move.Enabled = False
            PanelMenu.Visible = False
            Panel_Presets.Visible = False
            PanelSet_II.Visible = True
            Main_Panel.Visible = False


        Else
            PanelMenu.Width = PanelMenu.Width - 5
            PanelSet.Width = PanelSet.Width + 5
        End If

    End Sub
    ''' <summary>
    ''' This reverses Left_Move. The panels are made visible on every growing tick, and the timer
    ''' stops once PanelMenu reaches 220 (for example, 43 ticks starting from 5).
    ''' </summary>
    Private Sub Right_Move_Tick(sender As Object, e As EventArgs) Handles Right_Move.Tick

        If PanelMenu.Width >= 220 Then
            Right_Move.Enabled = False
        Else
            Panel_Presets.Visible = True
            PanelMenu.Visible = True
            PanelSet_II.Visible = False
            Main_Panel.Visible = True
            PanelMenu.Width = PanelMenu.Width + 5
            PanelSet.Width = PanelSet.Width - 5
        End If


    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Application.Exit()

    End Sub
    Private Sub Button1_MouseClick(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            MessageBox.Show("Right button was clicked")
        Else
            MessageBox.Show("Left button was clicked")
        End If
    End Sub
    ''' <summary>
    ''' Only the two end widths start an animation, 175 to close and 0 to open. At any width in
    ''' between, clicks are ignored, so a slide that is already running can't be started twice.
    ''' </summary>
    Private Sub BTN_Colors_Click(sender As Object, e As EventArgs) Handles BTN_Colors.Click
        If SkinGroupBox.Width = 175 Then
            CloseSkinGroupBox.Enabled = True
            BTN_Colors.Text = ">"
        ElseIf SkinGroupBox.Width = 0 Then
            OpenSkinGroupBox.Enabled = True
            BTN_Colors.Text = "<"
        End If
    End Sub
    ''' <summary>
    ''' The skin choice is applied first, then saved to My.Settings and copied into the memo
    ''' settings XML, so it is restored at the next start.
    ''' </summary>
    Private Sub btn_skin1_Click(sender As Object, e As EventArgs) Handles btn_skin1.Click
        skin_Default()
        My.Settings.skin_color = "Default"
        My.Settings.Save()
        wrid_memo_seting_xml()
    End Sub
End Class
