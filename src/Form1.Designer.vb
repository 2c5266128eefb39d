Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.bara_panel = New System.Windows.Forms.Panel()
        Me.Title = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.PanelColorsMenu = New System.Windows.Forms.Panel()
        Me.SkinGroupBox = New System.Windows.Forms.GroupBox()
        Me.btn_skin1 = New System.Windows.Forms.Button()
        Me.btn_skin2 = New System.Windows.Forms.Button()
        Me.btn_skin3 = New System.Windows.Forms.Button()
        Me.BTN_Colors = New System.Windows.Forms.Button()
        Me.BTN_Open_Vdj = New System.Windows.Forms.Button()
        Me.Plesio = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_open_beta = New System.Windows.Forms.CheckBox()
        Me.MainII_Panel = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonvdj32 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonvdj64 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BTN_DELETE = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BTN_LOAD = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.BTN_CREATE = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.memory5 = New System.Windows.Forms.Button()
        Me.memory4 = New System.Windows.Forms.Button()
        Me.memory2 = New System.Windows.Forms.Button()
        Me.memory3 = New System.Windows.Forms.Button()
        Me.memory1 = New System.Windows.Forms.Button()
        Me.Left_Move = New System.Windows.Forms.Timer(Me.components)
        Me.Right_Move = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.COMPO_BOX_NAME_PROFF2 = New System.Windows.Forms.ComboBox()
        Me.COMPO_BOX_NAME_PROFF = New System.Windows.Forms.ComboBox()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Clear_Mem_but = New System.Windows.Forms.Button()
        Me.Add_but = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelSet_II = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelSet = New System.Windows.Forms.Panel()
        Me.Logo = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PanelContenedor = New System.Windows.Forms.Panel()
        Me.Panel_Presets = New System.Windows.Forms.Panel()
        Me.Main_Panel = New System.Windows.Forms.Panel()
        Me.OpenSkinGroupBox = New System.Windows.Forms.Timer(Me.components)
        Me.CloseSkinGroupBox = New System.Windows.Forms.Timer(Me.components)
        Me.bara_panel.SuspendLayout()
        Me.PanelMenu.SuspendLayout()
        Me.PanelColorsMenu.SuspendLayout()
        Me.SkinGroupBox.SuspendLayout()
        Me.Plesio.SuspendLayout()
        Me.MainII_Panel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelSet_II.SuspendLayout()
        Me.PanelSet.SuspendLayout()
        Me.PanelContenedor.SuspendLayout()
        Me.Panel_Presets.SuspendLayout()
        Me.Main_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'bara_panel
        '
        Me.bara_panel.BackColor = System.Drawing.Color.Goldenrod
        Me.bara_panel.Controls.Add(Me.Title)
        Me.bara_panel.Controls.Add(Me.btnExit)
        Me.bara_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.bara_panel.Location = New System.Drawing.Point(0, 0)
        Me.bara_panel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bara_panel.Name = "bara_panel"
        Me.bara_panel.Size = New System.Drawing.Size(807, 62)
        Me.bara_panel.TabIndex = 0
        '
        'Title
        '
        Me.Title.AutoSize = True
        Me.Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Title.ForeColor = System.Drawing.Color.White
        Me.Title.Location = New System.Drawing.Point(22, 15)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(54, 25)
        Me.Title.TabIndex = 5
        Me.Title.Text = "Title"
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(746, 0)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 62)
        Me.btnExit.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnExit, "Exit")
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'PanelMenu
        '
        Me.PanelMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.PanelMenu.Controls.Add(Me.PanelColorsMenu)
        Me.PanelMenu.Controls.Add(Me.BTN_Open_Vdj)
        Me.PanelMenu.Controls.Add(Me.Plesio)
        Me.PanelMenu.Controls.Add(Me.MainII_Panel)
        Me.PanelMenu.Controls.Add(Me.Panel3)
        Me.PanelMenu.Controls.Add(Me.BTN_DELETE)
        Me.PanelMenu.Controls.Add(Me.Panel2)
        Me.PanelMenu.Controls.Add(Me.BTN_LOAD)
        Me.PanelMenu.Controls.Add(Me.Panel10)
        Me.PanelMenu.Controls.Add(Me.BTN_CREATE)
        Me.PanelMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelMenu.Location = New System.Drawing.Point(0, 62)
        Me.PanelMenu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(330, 678)
        Me.PanelMenu.TabIndex = 1
        '
        'PanelColorsMenu
        '
        Me.PanelColorsMenu.Controls.Add(Me.SkinGroupBox)
        Me.PanelColorsMenu.Controls.Add(Me.BTN_Colors)
        Me.PanelColorsMenu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelColorsMenu.Location = New System.Drawing.Point(0, 522)
        Me.PanelColorsMenu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelColorsMenu.Name = "PanelColorsMenu"
        Me.PanelColorsMenu.Size = New System.Drawing.Size(330, 49)
        Me.PanelColorsMenu.TabIndex = 33
        '
        'SkinGroupBox
        '
        Me.SkinGroupBox.Controls.Add(Me.btn_skin1)
        Me.SkinGroupBox.Controls.Add(Me.btn_skin2)
        Me.SkinGroupBox.Controls.Add(Me.btn_skin3)
        Me.SkinGroupBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.SkinGroupBox.Location = New System.Drawing.Point(33, 0)
        Me.SkinGroupBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SkinGroupBox.Name = "SkinGroupBox"
        Me.SkinGroupBox.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SkinGroupBox.Size = New System.Drawing.Size(0, 49)
        Me.SkinGroupBox.TabIndex = 30
        Me.SkinGroupBox.TabStop = False
        '
        'btn_skin1
        '
        Me.btn_skin1.FlatAppearance.BorderSize = 0
        Me.btn_skin1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btn_skin1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btn_skin1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_skin1.ForeColor = System.Drawing.Color.White
        Me.btn_skin1.Location = New System.Drawing.Point(8, 11)
        Me.btn_skin1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn_skin1.Name = "btn_skin1"
        Me.btn_skin1.Size = New System.Drawing.Size(74, 35)
        Me.btn_skin1.TabIndex = 30
        Me.btn_skin1.Text = "Default"
        Me.btn_skin1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_skin1.UseVisualStyleBackColor = True
        '
        'btn_skin2
        '
        Me.btn_skin2.FlatAppearance.BorderSize = 0
        Me.btn_skin2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btn_skin2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btn_skin2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_skin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.btn_skin2.ForeColor = System.Drawing.Color.White
        Me.btn_skin2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_skin2.Location = New System.Drawing.Point(99, 11)
        Me.btn_skin2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn_skin2.Name = "btn_skin2"
        Me.btn_skin2.Size = New System.Drawing.Size(74, 35)
        Me.btn_skin2.TabIndex = 31
        Me.btn_skin2.Text = "Dark"
        Me.btn_skin2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_skin2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_skin2.UseVisualStyleBackColor = True
        '
        'btn_skin3
        '
        Me.btn_skin3.FlatAppearance.BorderSize = 0
        Me.btn_skin3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btn_skin3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.btn_skin3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_skin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.btn_skin3.ForeColor = System.Drawing.Color.White
        Me.btn_skin3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_skin3.Location = New System.Drawing.Point(186, 11)
        Me.btn_skin3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn_skin3.Name = "btn_skin3"
        Me.btn_skin3.Size = New System.Drawing.Size(74, 35)
        Me.btn_skin3.TabIndex = 32
        Me.btn_skin3.Text = "DarkII"
        Me.btn_skin3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_skin3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_skin3.UseVisualStyleBackColor = True
        '
        'BTN_Colors
        '
        Me.BTN_Colors.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Colors.FlatAppearance.BorderSize = 0
        Me.BTN_Colors.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.BTN_Colors.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BTN_Colors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Colors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Colors.ForeColor = System.Drawing.Color.White
        Me.BTN_Colors.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Colors.Location = New System.Drawing.Point(0, 0)
        Me.BTN_Colors.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BTN_Colors.Name = "BTN_Colors"
        Me.BTN_Colors.Size = New System.Drawing.Size(33, 49)
        Me.BTN_Colors.TabIndex = 29
        Me.BTN_Colors.Text = ">"
        Me.BTN_Colors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Colors.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BTN_Colors, "Select Colors")
        Me.BTN_Colors.UseVisualStyleBackColor = True
        '
        'BTN_Open_Vdj
        '
        Me.BTN_Open_Vdj.FlatAppearance.BorderSize = 0
        Me.BTN_Open_Vdj.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.BTN_Open_Vdj.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BTN_Open_Vdj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Open_Vdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Open_Vdj.ForeColor = System.Drawing.Color.White
        Me.BTN_Open_Vdj.Image = My.Resources.Resources.LOGO_6_fw
        Me.BTN_Open_Vdj.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Open_Vdj.Location = New System.Drawing.Point(0, 22)
        Me.BTN_Open_Vdj.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BTN_Open_Vdj.Name = "BTN_Open_Vdj"
        Me.BTN_Open_Vdj.Size = New System.Drawing.Size(330, 95)
        Me.BTN_Open_Vdj.TabIndex = 28
        Me.BTN_Open_Vdj.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.BTN_Open_Vdj, "Start of Virtualdjj" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not load a new profile")
        Me.BTN_Open_Vdj.UseVisualStyleBackColor = True
        '
        'Plesio
        '
        Me.Plesio.Controls.Add(Me.CheckBox1)
        Me.Plesio.Controls.Add(Me.CheckBox_open_beta)
        Me.Plesio.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Plesio.Location = New System.Drawing.Point(0, 571)
        Me.Plesio.Name = "Plesio"
        Me.Plesio.Size = New System.Drawing.Size(330, 72)
        Me.Plesio.TabIndex = 19
        Me.Plesio.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.CheckBox1.Location = New System.Drawing.Point(62, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(183, 24)
        Me.CheckBox1.TabIndex = 18
        Me.CheckBox1.Text = "Rem. Brow. Columns"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "remember browser Columns")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox_open_beta
        '
        Me.CheckBox_open_beta.AutoSize = True
        Me.CheckBox_open_beta.ForeColor = System.Drawing.Color.SteelBlue
        Me.CheckBox_open_beta.Location = New System.Drawing.Point(62, 43)
        Me.CheckBox_open_beta.Name = "CheckBox_open_beta"
        Me.CheckBox_open_beta.Size = New System.Drawing.Size(170, 24)
        Me.CheckBox_open_beta.TabIndex = 16
        Me.CheckBox_open_beta.Text = "Open Beta Version"
        Me.CheckBox_open_beta.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_open_beta, "Checked If You Want To Open a Beta Version")
        Me.CheckBox_open_beta.UseVisualStyleBackColor = True
        Me.CheckBox_open_beta.Visible = False
        '
        'MainII_Panel
        '
        Me.MainII_Panel.Controls.Add(Me.GroupBox2)
        Me.MainII_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainII_Panel.Location = New System.Drawing.Point(0, 643)
        Me.MainII_Panel.Name = "MainII_Panel"
        Me.MainII_Panel.Size = New System.Drawing.Size(330, 35)
        Me.MainII_Panel.TabIndex = 27
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonvdj32)
        Me.GroupBox2.Controls.Add(Me.RadioButtonvdj64)
        Me.GroupBox2.Location = New System.Drawing.Point(0, -12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 49)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        '
        'RadioButtonvdj32
        '
        Me.RadioButtonvdj32.AutoSize = True
        Me.RadioButtonvdj32.ForeColor = System.Drawing.Color.SteelBlue
        Me.RadioButtonvdj32.Location = New System.Drawing.Point(196, 18)
        Me.RadioButtonvdj32.Name = "RadioButtonvdj32"
        Me.RadioButtonvdj32.Size = New System.Drawing.Size(101, 24)
        Me.RadioButtonvdj32.TabIndex = 17
        Me.RadioButtonvdj32.Text = "VDJ- 32b"
        Me.RadioButtonvdj32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonvdj32, "Select If You Want To Open" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the VirtualDj 32b Version")
        Me.RadioButtonvdj32.UseVisualStyleBackColor = True
        '
        'RadioButtonvdj64
        '
        Me.RadioButtonvdj64.AutoSize = True
        Me.RadioButtonvdj64.Checked = True
        Me.RadioButtonvdj64.ForeColor = System.Drawing.Color.SteelBlue
        Me.RadioButtonvdj64.Location = New System.Drawing.Point(16, 18)
        Me.RadioButtonvdj64.Name = "RadioButtonvdj64"
        Me.RadioButtonvdj64.Size = New System.Drawing.Size(101, 24)
        Me.RadioButtonvdj64.TabIndex = 18
        Me.RadioButtonvdj64.TabStop = True
        Me.RadioButtonvdj64.Text = "VDJ- 64b"
        Me.RadioButtonvdj64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonvdj64, "Select If You Want To Open" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the VirtualDj 64b Version")
        Me.RadioButtonvdj64.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(0, 317)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(8, 77)
        Me.Panel3.TabIndex = 5
        '
        'BTN_DELETE
        '
        Me.BTN_DELETE.FlatAppearance.BorderSize = 0
        Me.BTN_DELETE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.BTN_DELETE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BTN_DELETE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_DELETE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_DELETE.ForeColor = System.Drawing.Color.White
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_DELETE.Location = New System.Drawing.Point(0, 317)
        Me.BTN_DELETE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.Size = New System.Drawing.Size(330, 77)
        Me.BTN_DELETE.TabIndex = 4
        Me.BTN_DELETE.Text = "Delete Profile"
        Me.BTN_DELETE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_DELETE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BTN_DELETE, "Delete the Selected Profile ")
        Me.BTN_DELETE.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(0, 231)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(8, 77)
        Me.Panel2.TabIndex = 3
        '
        'BTN_LOAD
        '
        Me.BTN_LOAD.FlatAppearance.BorderSize = 0
        Me.BTN_LOAD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.BTN_LOAD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BTN_LOAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_LOAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_LOAD.ForeColor = System.Drawing.Color.White
        Me.BTN_LOAD.Image = CType(resources.GetObject("BTN_LOAD.Image"), System.Drawing.Image)
        Me.BTN_LOAD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_LOAD.Location = New System.Drawing.Point(0, 231)
        Me.BTN_LOAD.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BTN_LOAD.Name = "BTN_LOAD"
        Me.BTN_LOAD.Size = New System.Drawing.Size(330, 77)
        Me.BTN_LOAD.TabIndex = 2
        Me.BTN_LOAD.Text = "Load Profile"
        Me.BTN_LOAD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_LOAD.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BTN_LOAD, "Loads the Selected Profile ")
        Me.BTN_LOAD.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Panel10.Location = New System.Drawing.Point(2, 145)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(8, 77)
        Me.Panel10.TabIndex = 1
        '
        'BTN_CREATE
        '
        Me.BTN_CREATE.FlatAppearance.BorderSize = 0
        Me.BTN_CREATE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.BTN_CREATE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BTN_CREATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_CREATE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_CREATE.ForeColor = System.Drawing.Color.White
        Me.BTN_CREATE.Image = CType(resources.GetObject("BTN_CREATE.Image"), System.Drawing.Image)
        Me.BTN_CREATE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_CREATE.Location = New System.Drawing.Point(0, 145)
        Me.BTN_CREATE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BTN_CREATE.Name = "BTN_CREATE"
        Me.BTN_CREATE.Size = New System.Drawing.Size(332, 77)
        Me.BTN_CREATE.TabIndex = 0
        Me.BTN_CREATE.Text = "Create - Update  Profile"
        Me.BTN_CREATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_CREATE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BTN_CREATE, "Create or Update the Selected Profile")
        Me.BTN_CREATE.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.memory5)
        Me.GroupBox1.Controls.Add(Me.memory4)
        Me.GroupBox1.Controls.Add(Me.memory2)
        Me.GroupBox1.Controls.Add(Me.memory3)
        Me.GroupBox1.Controls.Add(Me.memory1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(339, 469)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PreSets"
        '
        'memory5
        '
        Me.memory5.BackColor = System.Drawing.Color.Transparent
        Me.memory5.FlatAppearance.BorderSize = 0
        Me.memory5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.memory5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.memory5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.memory5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memory5.ForeColor = System.Drawing.Color.White
        Me.memory5.Image = My.Resources.Resources.memo_fw
        Me.memory5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.memory5.Location = New System.Drawing.Point(3, 375)
        Me.memory5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.memory5.Name = "memory5"
        Me.memory5.Size = New System.Drawing.Size(333, 77)
        Me.memory5.TabIndex = 33
        Me.memory5.Text = "memory 5"
        Me.memory5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.memory5, "Loading Profile that is in Memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Οpens Virtualdj " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" &
        "t Click: to Set a Profile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.memory5.UseVisualStyleBackColor = False
        '
        'memory4
        '
        Me.memory4.BackColor = System.Drawing.Color.Transparent
        Me.memory4.FlatAppearance.BorderSize = 0
        Me.memory4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.memory4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.memory4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.memory4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memory4.ForeColor = System.Drawing.Color.White
        Me.memory4.Image = My.Resources.Resources.memo_fw
        Me.memory4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.memory4.Location = New System.Drawing.Point(3, 289)
        Me.memory4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.memory4.Name = "memory4"
        Me.memory4.Size = New System.Drawing.Size(333, 77)
        Me.memory4.TabIndex = 32
        Me.memory4.Text = "memory 4"
        Me.memory4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.memory4, "Loading Profile that is in Memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Οpens Virtualdj " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" &
        "t Click: to Set a Profile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.memory4.UseVisualStyleBackColor = False
        '
        'memory2
        '
        Me.memory2.BackColor = System.Drawing.Color.Transparent
        Me.memory2.FlatAppearance.BorderSize = 0
        Me.memory2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.memory2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.memory2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.memory2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memory2.ForeColor = System.Drawing.Color.White
        Me.memory2.Image = My.Resources.Resources.memo_fw
        Me.memory2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.memory2.Location = New System.Drawing.Point(3, 117)
        Me.memory2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.memory2.Name = "memory2"
        Me.memory2.Size = New System.Drawing.Size(333, 77)
        Me.memory2.TabIndex = 30
        Me.memory2.Text = "memory 2"
        Me.memory2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.memory2, "Loading Profile that is in Memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Οpens Virtualdj " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" &
        "t Click: to Set a Profile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.memory2.UseVisualStyleBackColor = False
        '
        'memory3
        '
        Me.memory3.BackColor = System.Drawing.Color.Transparent
        Me.memory3.FlatAppearance.BorderSize = 0
        Me.memory3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.memory3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.memory3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.memory3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memory3.ForeColor = System.Drawing.Color.White
        Me.memory3.Image = My.Resources.Resources.memo_fw
        Me.memory3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.memory3.Location = New System.Drawing.Point(3, 203)
        Me.memory3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.memory3.Name = "memory3"
        Me.memory3.Size = New System.Drawing.Size(333, 77)
        Me.memory3.TabIndex = 29
        Me.memory3.Text = "memory 3"
        Me.memory3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.memory3, "Loading Profile that is in Memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Οpens Virtualdj " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" &
        "t Click: to Set a Profile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.memory3.UseVisualStyleBackColor = False
        '
        'memory1
        '
        Me.memory1.BackColor = System.Drawing.Color.Transparent
        Me.memory1.FlatAppearance.BorderSize = 0
        Me.memory1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.memory1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.memory1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.memory1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memory1.ForeColor = System.Drawing.Color.White
        Me.memory1.Image = My.Resources.Resources.memo_fw
        Me.memory1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.memory1.Location = New System.Drawing.Point(3, 31)
        Me.memory1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.memory1.Name = "memory1"
        Me.memory1.Size = New System.Drawing.Size(333, 77)
        Me.memory1.TabIndex = 28
        Me.memory1.Text = "memory 1"
        Me.memory1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.memory1, "Loading Profile that is in Memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Οpens Virtualdj " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" &
        "t Click: to Set a Profile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.memory1.UseVisualStyleBackColor = False
        '
        'Left_Move
        '
        Me.Left_Move.Interval = 15
        '
        'Right_Move
        '
        Me.Right_Move.Interval = 15
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.ReshowDelay = 100
        '
        'COMPO_BOX_NAME_PROFF2
        '
        Me.COMPO_BOX_NAME_PROFF2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.COMPO_BOX_NAME_PROFF2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMPO_BOX_NAME_PROFF2.FormattingEnabled = True
        Me.COMPO_BOX_NAME_PROFF2.Location = New System.Drawing.Point(10, 26)
        Me.COMPO_BOX_NAME_PROFF2.Name = "COMPO_BOX_NAME_PROFF2"
        Me.COMPO_BOX_NAME_PROFF2.Size = New System.Drawing.Size(402, 28)
        Me.COMPO_BOX_NAME_PROFF2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.COMPO_BOX_NAME_PROFF2, "Select profile")
        '
        'COMPO_BOX_NAME_PROFF
        '
        Me.COMPO_BOX_NAME_PROFF.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.COMPO_BOX_NAME_PROFF.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMPO_BOX_NAME_PROFF.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.COMPO_BOX_NAME_PROFF.FormattingEnabled = True
        Me.COMPO_BOX_NAME_PROFF.Location = New System.Drawing.Point(10, 26)
        Me.COMPO_BOX_NAME_PROFF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.COMPO_BOX_NAME_PROFF.Name = "COMPO_BOX_NAME_PROFF"
        Me.COMPO_BOX_NAME_PROFF.Size = New System.Drawing.Size(402, 28)
        Me.COMPO_BOX_NAME_PROFF.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.COMPO_BOX_NAME_PROFF, "Write or Select a Profile ")
        '
        'Cancel
        '
        Me.Cancel.FlatAppearance.BorderSize = 0
        Me.Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.ForeColor = System.Drawing.Color.White
        Me.Cancel.Image = CType(resources.GetObject("Cancel.Image"), System.Drawing.Image)
        Me.Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancel.Location = New System.Drawing.Point(2, 317)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(330, 77)
        Me.Cancel.TabIndex = 4
        Me.Cancel.Text = "Cancel"
        Me.Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Cancel, "Cancel")
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'Clear_Mem_but
        '
        Me.Clear_Mem_but.FlatAppearance.BorderSize = 0
        Me.Clear_Mem_but.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Clear_Mem_but.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Clear_Mem_but.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clear_Mem_but.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_Mem_but.ForeColor = System.Drawing.Color.White
        Me.Clear_Mem_but.Image = CType(resources.GetObject("Clear_Mem_but.Image"), System.Drawing.Image)
        Me.Clear_Mem_but.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Clear_Mem_but.Location = New System.Drawing.Point(2, 231)
        Me.Clear_Mem_but.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Clear_Mem_but.Name = "Clear_Mem_but"
        Me.Clear_Mem_but.Size = New System.Drawing.Size(330, 77)
        Me.Clear_Mem_but.TabIndex = 2
        Me.Clear_Mem_but.Text = "Clear Memory"
        Me.Clear_Mem_but.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Clear_Mem_but.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Clear_Mem_but, "Clear Memory")
        Me.Clear_Mem_but.UseVisualStyleBackColor = True
        '
        'Add_but
        '
        Me.Add_but.FlatAppearance.BorderSize = 0
        Me.Add_but.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Add_but.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Add_but.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add_but.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add_but.ForeColor = System.Drawing.Color.White
        Me.Add_but.Image = CType(resources.GetObject("Add_but.Image"), System.Drawing.Image)
        Me.Add_but.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Add_but.Location = New System.Drawing.Point(4, 145)
        Me.Add_but.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Add_but.Name = "Add_but"
        Me.Add_but.Size = New System.Drawing.Size(332, 77)
        Me.Add_but.TabIndex = 0
        Me.Add_but.Text = "Add"
        Me.Add_but.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Add_but.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Add_but, "Add one Profile to the Memory")
        Me.Add_but.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(393, 651)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "VDJ-64b"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(393, 651)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 20)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "VDJ- 32b"
        '
        'PanelSet_II
        '
        Me.PanelSet_II.Controls.Add(Me.Label7)
        Me.PanelSet_II.Controls.Add(Me.COMPO_BOX_NAME_PROFF2)
        Me.PanelSet_II.Location = New System.Drawing.Point(26, 29)
        Me.PanelSet_II.Name = "PanelSet_II"
        Me.PanelSet_II.Size = New System.Drawing.Size(424, 65)
        Me.PanelSet_II.TabIndex = 26
        Me.PanelSet_II.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(150, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "memory 1 Set"
        '
        'PanelSet
        '
        Me.PanelSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.PanelSet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelSet.Controls.Add(Me.Logo)
        Me.PanelSet.Controls.Add(Me.Panel4)
        Me.PanelSet.Controls.Add(Me.Cancel)
        Me.PanelSet.Controls.Add(Me.Panel5)
        Me.PanelSet.Controls.Add(Me.Clear_Mem_but)
        Me.PanelSet.Controls.Add(Me.Panel6)
        Me.PanelSet.Controls.Add(Me.Add_but)
        Me.PanelSet.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelSet.Location = New System.Drawing.Point(477, 0)
        Me.PanelSet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelSet.Name = "PanelSet"
        Me.PanelSet.Size = New System.Drawing.Size(0, 678)
        Me.PanelSet.TabIndex = 20
        '
        'Logo
        '
        Me.Logo.FlatAppearance.BorderSize = 0
        Me.Logo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Logo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Logo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Logo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logo.ForeColor = System.Drawing.Color.Transparent
        Me.Logo.Image = My.Resources.Resources.LOGO_6_fw
        Me.Logo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Logo.Location = New System.Drawing.Point(0, 22)
        Me.Logo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(330, 95)
        Me.Logo.TabIndex = 29
        Me.Logo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Logo.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(0, 317)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 77)
        Me.Panel4.TabIndex = 5
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(0, 231)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(8, 77)
        Me.Panel5.TabIndex = 3
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(0, 145)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(8, 77)
        Me.Panel6.TabIndex = 1
        '
        'PanelContenedor
        '
        Me.PanelContenedor.BackColor = System.Drawing.SystemColors.Control
        Me.PanelContenedor.Controls.Add(Me.Panel_Presets)
        Me.PanelContenedor.Controls.Add(Me.Main_Panel)
        Me.PanelContenedor.Controls.Add(Me.PanelSet)
        Me.PanelContenedor.Controls.Add(Me.PanelSet_II)
        Me.PanelContenedor.Controls.Add(Me.Label8)
        Me.PanelContenedor.Controls.Add(Me.Label9)
        Me.PanelContenedor.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelContenedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedor.Location = New System.Drawing.Point(330, 62)
        Me.PanelContenedor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelContenedor.Name = "PanelContenedor"
        Me.PanelContenedor.Size = New System.Drawing.Size(477, 678)
        Me.PanelContenedor.TabIndex = 2
        '
        'Panel_Presets
        '
        Me.Panel_Presets.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Panel_Presets.Controls.Add(Me.GroupBox1)
        Me.Panel_Presets.Location = New System.Drawing.Point(60, 111)
        Me.Panel_Presets.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel_Presets.Name = "Panel_Presets"
        Me.Panel_Presets.Size = New System.Drawing.Size(354, 485)
        Me.Panel_Presets.TabIndex = 0
        '
        'Main_Panel
        '
        Me.Main_Panel.Controls.Add(Me.COMPO_BOX_NAME_PROFF)
        Me.Main_Panel.Location = New System.Drawing.Point(26, 29)
        Me.Main_Panel.Name = "Main_Panel"
        Me.Main_Panel.Size = New System.Drawing.Size(424, 66)
        Me.Main_Panel.TabIndex = 27
        '
        'OpenSkinGroupBox
        '
        Me.OpenSkinGroupBox.Interval = 15
        '
        'CloseSkinGroupBox
        '
        Me.CloseSkinGroupBox.Interval = 15
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(807, 740)
        Me.Controls.Add(Me.PanelContenedor)
        Me.Controls.Add(Me.PanelMenu)
        Me.Controls.Add(Me.bara_panel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.bara_panel.ResumeLayout(False)
        Me.bara_panel.PerformLayout()
        Me.PanelMenu.ResumeLayout(False)
        Me.PanelColorsMenu.ResumeLayout(False)
        Me.SkinGroupBox.ResumeLayout(False)
        Me.Plesio.ResumeLayout(False)
        Me.Plesio.PerformLayout()
        Me.MainII_Panel.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.PanelSet_II.ResumeLayout(False)
        Me.PanelSet_II.PerformLayout()
        Me.PanelSet.ResumeLayout(False)
        Me.PanelContenedor.ResumeLayout(False)
        Me.PanelContenedor.PerformLayout()
        Me.Panel_Presets.ResumeLayout(False)
        Me.Main_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
