Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.RTB_Temp = New System.Windows.Forms.RichTextBox
        Me.TB_HostName = New System.Windows.Forms.TextBox
        Me.Button_WTG = New System.Windows.Forms.Button
        Me.Button_GoodLuck = New System.Windows.Forms.Button
        Me.Button_TYforHosting = New System.Windows.Forms.Button
        Me.GB_WindowSelect = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Button_dapiRefresh = New System.Windows.Forms.Button
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.Button_ExitWindowSelect = New System.Windows.Forms.Button
        Me.Button_Register = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MI_File = New System.Windows.Forms.MenuItem
        Me.MI_Recover = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MI_ReSet = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MI_Exit = New System.Windows.Forms.MenuItem
        Me.MI_View = New System.Windows.Forms.MenuItem
        Me.MI_ViewWindowSelect = New System.Windows.Forms.MenuItem
        Me.MI_AlwaysOnTop = New System.Windows.Forms.MenuItem
        Me.Button_GetGameBoard = New System.Windows.Forms.Button
        Me.GameBoard1 = New System.Windows.Forms.Label
        Me.CM_RightClicker = New System.Windows.Forms.ContextMenu
        Me.GB_Suspects = New System.Windows.Forms.GroupBox
        Me.GameBoard2 = New System.Windows.Forms.Label
        Me.GameBoard3 = New System.Windows.Forms.Label
        Me.GameBoard4 = New System.Windows.Forms.Label
        Me.GameBoard5 = New System.Windows.Forms.Label
        Me.GameBoard6 = New System.Windows.Forms.Label
        Me.GameBoard7 = New System.Windows.Forms.Label
        Me.CB_GameBoard1 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard2 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard3 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard4 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard5 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard6 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard7 = New System.Windows.Forms.CheckBox
        Me.RB_GameBoard7 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard4 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard6 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard5 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard3 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard2 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard1 = New System.Windows.Forms.RadioButton
        Me.GB_Victims = New System.Windows.Forms.GroupBox
        Me.GameBoard8 = New System.Windows.Forms.Label
        Me.GameBoard9 = New System.Windows.Forms.Label
        Me.GameBoard10 = New System.Windows.Forms.Label
        Me.GameBoard11 = New System.Windows.Forms.Label
        Me.GameBoard12 = New System.Windows.Forms.Label
        Me.GameBoard13 = New System.Windows.Forms.Label
        Me.GameBoard14 = New System.Windows.Forms.Label
        Me.CB_GameBoard8 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard9 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard10 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard11 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard12 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard13 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard14 = New System.Windows.Forms.CheckBox
        Me.RB_GameBoard8 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard14 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard11 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard13 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard9 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard12 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard10 = New System.Windows.Forms.RadioButton
        Me.GB_Weapons = New System.Windows.Forms.GroupBox
        Me.GameBoard22 = New System.Windows.Forms.Label
        Me.GameBoard23 = New System.Windows.Forms.Label
        Me.GameBoard24 = New System.Windows.Forms.Label
        Me.GameBoard25 = New System.Windows.Forms.Label
        Me.GameBoard26 = New System.Windows.Forms.Label
        Me.GameBoard27 = New System.Windows.Forms.Label
        Me.GameBoard28 = New System.Windows.Forms.Label
        Me.CB_GameBoard22 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard23 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard24 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard25 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard26 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard27 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard28 = New System.Windows.Forms.CheckBox
        Me.RB_GameBoard27 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard25 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard28 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard22 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard24 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard26 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard23 = New System.Windows.Forms.RadioButton
        Me.GB_Rooms = New System.Windows.Forms.GroupBox
        Me.GameBoard15 = New System.Windows.Forms.Label
        Me.GameBoard16 = New System.Windows.Forms.Label
        Me.GameBoard17 = New System.Windows.Forms.Label
        Me.GameBoard18 = New System.Windows.Forms.Label
        Me.GameBoard19 = New System.Windows.Forms.Label
        Me.GameBoard20 = New System.Windows.Forms.Label
        Me.GameBoard21 = New System.Windows.Forms.Label
        Me.CB_GameBoard15 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard16 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard17 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard18 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard19 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard20 = New System.Windows.Forms.CheckBox
        Me.CB_GameBoard21 = New System.Windows.Forms.CheckBox
        Me.RB_GameBoard19 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard17 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard15 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard21 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard18 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard20 = New System.Windows.Forms.RadioButton
        Me.RB_GameBoard16 = New System.Windows.Forms.RadioButton
        Me.TB_Notes = New System.Windows.Forms.TextBox
        Me.Button_SendPrivateGuess = New System.Windows.Forms.Button
        Me.GB_ManualHost = New System.Windows.Forms.GroupBox
        Me.Button_RefreshManualHost = New System.Windows.Forms.Button
        Me.CB_ManualHost = New System.Windows.Forms.ComboBox
        Me.Button_SelectManualHost = New System.Windows.Forms.Button
        Me.Button_SendPublicGuess = New System.Windows.Forms.Button
        Me.Button_RollPls = New System.Windows.Forms.Button
        Me.GB_WindowSelect.SuspendLayout()
        Me.GB_Suspects.SuspendLayout()
        Me.GB_Victims.SuspendLayout()
        Me.GB_Weapons.SuspendLayout()
        Me.GB_Rooms.SuspendLayout()
        Me.GB_ManualHost.SuspendLayout()
        Me.SuspendLayout()
        '
        'RTB_Temp
        '
        Me.RTB_Temp.Location = New System.Drawing.Point(344, 256)
        Me.RTB_Temp.Name = "RTB_Temp"
        Me.RTB_Temp.ReadOnly = True
        Me.RTB_Temp.Size = New System.Drawing.Size(72, 72)
        Me.RTB_Temp.TabIndex = 9
        Me.RTB_Temp.TabStop = False
        Me.RTB_Temp.Text = ""
        Me.RTB_Temp.WordWrap = False
        '
        'TB_HostName
        '
        Me.TB_HostName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TB_HostName.Location = New System.Drawing.Point(8, 376)
        Me.TB_HostName.Name = "TB_HostName"
        Me.TB_HostName.ReadOnly = True
        Me.TB_HostName.Size = New System.Drawing.Size(144, 20)
        Me.TB_HostName.TabIndex = 11
        Me.TB_HostName.Text = ""
        Me.TB_HostName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_WTG
        '
        Me.Button_WTG.Location = New System.Drawing.Point(184, 400)
        Me.Button_WTG.Name = "Button_WTG"
        Me.Button_WTG.Size = New System.Drawing.Size(48, 24)
        Me.Button_WTG.TabIndex = 12
        Me.Button_WTG.Text = "WTG"
        '
        'Button_GoodLuck
        '
        Me.Button_GoodLuck.Location = New System.Drawing.Point(104, 400)
        Me.Button_GoodLuck.Name = "Button_GoodLuck"
        Me.Button_GoodLuck.Size = New System.Drawing.Size(80, 24)
        Me.Button_GoodLuck.TabIndex = 12
        Me.Button_GoodLuck.Text = "Good Luck"
        '
        'Button_TYforHosting
        '
        Me.Button_TYforHosting.Location = New System.Drawing.Point(8, 400)
        Me.Button_TYforHosting.Name = "Button_TYforHosting"
        Me.Button_TYforHosting.Size = New System.Drawing.Size(96, 24)
        Me.Button_TYforHosting.TabIndex = 12
        Me.Button_TYforHosting.Text = "TY for Hosting"
        '
        'GB_WindowSelect
        '
        Me.GB_WindowSelect.Controls.Add(Me.RadioButton1)
        Me.GB_WindowSelect.Controls.Add(Me.TextBox15)
        Me.GB_WindowSelect.Controls.Add(Me.TextBox14)
        Me.GB_WindowSelect.Controls.Add(Me.TextBox13)
        Me.GB_WindowSelect.Controls.Add(Me.TextBox12)
        Me.GB_WindowSelect.Controls.Add(Me.TextBox11)
        Me.GB_WindowSelect.Controls.Add(Me.Button_dapiRefresh)
        Me.GB_WindowSelect.Controls.Add(Me.RadioButton6)
        Me.GB_WindowSelect.Controls.Add(Me.RadioButton4)
        Me.GB_WindowSelect.Controls.Add(Me.RadioButton3)
        Me.GB_WindowSelect.Controls.Add(Me.RadioButton2)
        Me.GB_WindowSelect.Controls.Add(Me.RadioButton5)
        Me.GB_WindowSelect.Controls.Add(Me.RichTextBox3)
        Me.GB_WindowSelect.Controls.Add(Me.Button_ExitWindowSelect)
        Me.GB_WindowSelect.Location = New System.Drawing.Point(0, 0)
        Me.GB_WindowSelect.Name = "GB_WindowSelect"
        Me.GB_WindowSelect.Size = New System.Drawing.Size(304, 272)
        Me.GB_WindowSelect.TabIndex = 28
        Me.GB_WindowSelect.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(32, 80)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton1.TabIndex = 17
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(56, 176)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(208, 20)
        Me.TextBox15.TabIndex = 11
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(56, 152)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(208, 20)
        Me.TextBox14.TabIndex = 10
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(56, 128)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(208, 20)
        Me.TextBox13.TabIndex = 9
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(56, 104)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(208, 20)
        Me.TextBox12.TabIndex = 8
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(56, 80)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(208, 20)
        Me.TextBox11.TabIndex = 7
        Me.TextBox11.Text = "TextBox11"
        '
        'Button_dapiRefresh
        '
        Me.Button_dapiRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_dapiRefresh.Location = New System.Drawing.Point(136, 48)
        Me.Button_dapiRefresh.Name = "Button_dapiRefresh"
        Me.Button_dapiRefresh.Size = New System.Drawing.Size(128, 24)
        Me.Button_dapiRefresh.TabIndex = 6
        Me.Button_dapiRefresh.Text = "VZ World Refresh"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(32, 56)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton6.TabIndex = 23
        Me.RadioButton6.Text = "   Last Avatar In"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(32, 152)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton4.TabIndex = 20
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(32, 128)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton3.TabIndex = 19
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(32, 104)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton2.TabIndex = 18
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(32, 176)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton5.TabIndex = 21
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(136, 80)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(8, 8)
        Me.RichTextBox3.TabIndex = 24
        Me.RichTextBox3.Text = "RichTextBox1"
        '
        'Button_ExitWindowSelect
        '
        Me.Button_ExitWindowSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ExitWindowSelect.Location = New System.Drawing.Point(32, 200)
        Me.Button_ExitWindowSelect.Name = "Button_ExitWindowSelect"
        Me.Button_ExitWindowSelect.Size = New System.Drawing.Size(232, 32)
        Me.Button_ExitWindowSelect.TabIndex = 6
        Me.Button_ExitWindowSelect.Text = "EXIT WINDOW SELECT AND GO TO GAME CARD"
        '
        'Button_Register
        '
        Me.Button_Register.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Register.Location = New System.Drawing.Point(8, 376)
        Me.Button_Register.Name = "Button_Register"
        Me.Button_Register.Size = New System.Drawing.Size(144, 24)
        Me.Button_Register.TabIndex = 10
        Me.Button_Register.Text = "Register"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_File, Me.MI_View})
        '
        'MI_File
        '
        Me.MI_File.Index = 0
        Me.MI_File.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_Recover, Me.MenuItem2, Me.MI_ReSet, Me.MenuItem4, Me.MI_Exit})
        Me.MI_File.Text = "File"
        '
        'MI_Recover
        '
        Me.MI_Recover.Index = 0
        Me.MI_Recover.Text = "Recover"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        '
        'MI_ReSet
        '
        Me.MI_ReSet.Index = 2
        Me.MI_ReSet.Text = "Reset"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'MI_Exit
        '
        Me.MI_Exit.Index = 4
        Me.MI_Exit.Text = "Exit"
        '
        'MI_View
        '
        Me.MI_View.Index = 1
        Me.MI_View.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_ViewWindowSelect, Me.MI_AlwaysOnTop})
        Me.MI_View.Text = "View"
        '
        'MI_ViewWindowSelect
        '
        Me.MI_ViewWindowSelect.Index = 0
        Me.MI_ViewWindowSelect.Text = "Window Select"
        '
        'MI_AlwaysOnTop
        '
        Me.MI_AlwaysOnTop.Index = 1
        Me.MI_AlwaysOnTop.Text = "Always On Top"
        '
        'Button_GetGameBoard
        '
        Me.Button_GetGameBoard.Enabled = False
        Me.Button_GetGameBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_GetGameBoard.Location = New System.Drawing.Point(152, 376)
        Me.Button_GetGameBoard.Name = "Button_GetGameBoard"
        Me.Button_GetGameBoard.Size = New System.Drawing.Size(144, 24)
        Me.Button_GetGameBoard.TabIndex = 10
        Me.Button_GetGameBoard.Text = "Get Game Board"
        '
        'GameBoard1
        '
        Me.GameBoard1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard1.ContextMenu = Me.CM_RightClicker
        Me.GameBoard1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard1.Location = New System.Drawing.Point(4, 16)
        Me.GameBoard1.Name = "GameBoard1"
        Me.GameBoard1.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard1.TabIndex = 0
        '
        'GB_Suspects
        '
        Me.GB_Suspects.Controls.Add(Me.GameBoard1)
        Me.GB_Suspects.Controls.Add(Me.GameBoard2)
        Me.GB_Suspects.Controls.Add(Me.GameBoard3)
        Me.GB_Suspects.Controls.Add(Me.GameBoard4)
        Me.GB_Suspects.Controls.Add(Me.GameBoard5)
        Me.GB_Suspects.Controls.Add(Me.GameBoard6)
        Me.GB_Suspects.Controls.Add(Me.GameBoard7)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard1)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard2)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard3)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard4)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard5)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard6)
        Me.GB_Suspects.Controls.Add(Me.CB_GameBoard7)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard7)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard4)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard6)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard5)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard3)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard2)
        Me.GB_Suspects.Controls.Add(Me.RB_GameBoard1)
        Me.GB_Suspects.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Suspects.Location = New System.Drawing.Point(0, 0)
        Me.GB_Suspects.Name = "GB_Suspects"
        Me.GB_Suspects.Size = New System.Drawing.Size(152, 136)
        Me.GB_Suspects.TabIndex = 30
        Me.GB_Suspects.TabStop = False
        Me.GB_Suspects.Text = "Suspects"
        '
        'GameBoard2
        '
        Me.GameBoard2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard2.ContextMenu = Me.CM_RightClicker
        Me.GameBoard2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard2.Location = New System.Drawing.Point(4, 32)
        Me.GameBoard2.Name = "GameBoard2"
        Me.GameBoard2.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard2.TabIndex = 0
        '
        'GameBoard3
        '
        Me.GameBoard3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard3.ContextMenu = Me.CM_RightClicker
        Me.GameBoard3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard3.Location = New System.Drawing.Point(4, 48)
        Me.GameBoard3.Name = "GameBoard3"
        Me.GameBoard3.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard3.TabIndex = 0
        '
        'GameBoard4
        '
        Me.GameBoard4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard4.ContextMenu = Me.CM_RightClicker
        Me.GameBoard4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard4.Location = New System.Drawing.Point(4, 64)
        Me.GameBoard4.Name = "GameBoard4"
        Me.GameBoard4.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard4.TabIndex = 0
        '
        'GameBoard5
        '
        Me.GameBoard5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard5.ContextMenu = Me.CM_RightClicker
        Me.GameBoard5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard5.Location = New System.Drawing.Point(4, 80)
        Me.GameBoard5.Name = "GameBoard5"
        Me.GameBoard5.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard5.TabIndex = 0
        '
        'GameBoard6
        '
        Me.GameBoard6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard6.ContextMenu = Me.CM_RightClicker
        Me.GameBoard6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard6.Location = New System.Drawing.Point(4, 96)
        Me.GameBoard6.Name = "GameBoard6"
        Me.GameBoard6.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard6.TabIndex = 0
        '
        'GameBoard7
        '
        Me.GameBoard7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard7.ContextMenu = Me.CM_RightClicker
        Me.GameBoard7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard7.Location = New System.Drawing.Point(4, 112)
        Me.GameBoard7.Name = "GameBoard7"
        Me.GameBoard7.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard7.TabIndex = 0
        '
        'CB_GameBoard1
        '
        Me.CB_GameBoard1.Location = New System.Drawing.Point(120, 18)
        Me.CB_GameBoard1.Name = "CB_GameBoard1"
        Me.CB_GameBoard1.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard1.TabIndex = 1
        Me.CB_GameBoard1.ThreeState = True
        '
        'CB_GameBoard2
        '
        Me.CB_GameBoard2.Location = New System.Drawing.Point(120, 34)
        Me.CB_GameBoard2.Name = "CB_GameBoard2"
        Me.CB_GameBoard2.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard2.TabIndex = 1
        Me.CB_GameBoard2.ThreeState = True
        '
        'CB_GameBoard3
        '
        Me.CB_GameBoard3.Location = New System.Drawing.Point(120, 50)
        Me.CB_GameBoard3.Name = "CB_GameBoard3"
        Me.CB_GameBoard3.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard3.TabIndex = 1
        Me.CB_GameBoard3.ThreeState = True
        '
        'CB_GameBoard4
        '
        Me.CB_GameBoard4.Location = New System.Drawing.Point(120, 66)
        Me.CB_GameBoard4.Name = "CB_GameBoard4"
        Me.CB_GameBoard4.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard4.TabIndex = 1
        Me.CB_GameBoard4.ThreeState = True
        '
        'CB_GameBoard5
        '
        Me.CB_GameBoard5.Location = New System.Drawing.Point(120, 82)
        Me.CB_GameBoard5.Name = "CB_GameBoard5"
        Me.CB_GameBoard5.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard5.TabIndex = 1
        Me.CB_GameBoard5.ThreeState = True
        '
        'CB_GameBoard6
        '
        Me.CB_GameBoard6.Location = New System.Drawing.Point(120, 98)
        Me.CB_GameBoard6.Name = "CB_GameBoard6"
        Me.CB_GameBoard6.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard6.TabIndex = 1
        Me.CB_GameBoard6.ThreeState = True
        '
        'CB_GameBoard7
        '
        Me.CB_GameBoard7.Location = New System.Drawing.Point(120, 114)
        Me.CB_GameBoard7.Name = "CB_GameBoard7"
        Me.CB_GameBoard7.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard7.TabIndex = 1
        Me.CB_GameBoard7.ThreeState = True
        '
        'RB_GameBoard7
        '
        Me.RB_GameBoard7.Location = New System.Drawing.Point(136, 112)
        Me.RB_GameBoard7.Name = "RB_GameBoard7"
        Me.RB_GameBoard7.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard7.TabIndex = 2
        Me.RB_GameBoard7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard4
        '
        Me.RB_GameBoard4.Location = New System.Drawing.Point(136, 64)
        Me.RB_GameBoard4.Name = "RB_GameBoard4"
        Me.RB_GameBoard4.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard4.TabIndex = 2
        Me.RB_GameBoard4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard6
        '
        Me.RB_GameBoard6.Location = New System.Drawing.Point(136, 96)
        Me.RB_GameBoard6.Name = "RB_GameBoard6"
        Me.RB_GameBoard6.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard6.TabIndex = 2
        Me.RB_GameBoard6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard5
        '
        Me.RB_GameBoard5.Location = New System.Drawing.Point(136, 80)
        Me.RB_GameBoard5.Name = "RB_GameBoard5"
        Me.RB_GameBoard5.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard5.TabIndex = 2
        Me.RB_GameBoard5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard3
        '
        Me.RB_GameBoard3.Location = New System.Drawing.Point(136, 48)
        Me.RB_GameBoard3.Name = "RB_GameBoard3"
        Me.RB_GameBoard3.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard3.TabIndex = 2
        Me.RB_GameBoard3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard2
        '
        Me.RB_GameBoard2.Location = New System.Drawing.Point(136, 32)
        Me.RB_GameBoard2.Name = "RB_GameBoard2"
        Me.RB_GameBoard2.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard2.TabIndex = 2
        Me.RB_GameBoard2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard1
        '
        Me.RB_GameBoard1.Location = New System.Drawing.Point(136, 16)
        Me.RB_GameBoard1.Name = "RB_GameBoard1"
        Me.RB_GameBoard1.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard1.TabIndex = 2
        Me.RB_GameBoard1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GB_Victims
        '
        Me.GB_Victims.Controls.Add(Me.GameBoard8)
        Me.GB_Victims.Controls.Add(Me.GameBoard9)
        Me.GB_Victims.Controls.Add(Me.GameBoard10)
        Me.GB_Victims.Controls.Add(Me.GameBoard11)
        Me.GB_Victims.Controls.Add(Me.GameBoard12)
        Me.GB_Victims.Controls.Add(Me.GameBoard13)
        Me.GB_Victims.Controls.Add(Me.GameBoard14)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard8)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard9)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard10)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard11)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard12)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard13)
        Me.GB_Victims.Controls.Add(Me.CB_GameBoard14)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard8)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard14)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard11)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard13)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard9)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard12)
        Me.GB_Victims.Controls.Add(Me.RB_GameBoard10)
        Me.GB_Victims.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Victims.Location = New System.Drawing.Point(152, 0)
        Me.GB_Victims.Name = "GB_Victims"
        Me.GB_Victims.Size = New System.Drawing.Size(152, 136)
        Me.GB_Victims.TabIndex = 30
        Me.GB_Victims.TabStop = False
        Me.GB_Victims.Text = "Victims"
        '
        'GameBoard8
        '
        Me.GameBoard8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard8.ContextMenu = Me.CM_RightClicker
        Me.GameBoard8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard8.Location = New System.Drawing.Point(4, 16)
        Me.GameBoard8.Name = "GameBoard8"
        Me.GameBoard8.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard8.TabIndex = 0
        '
        'GameBoard9
        '
        Me.GameBoard9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard9.ContextMenu = Me.CM_RightClicker
        Me.GameBoard9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard9.Location = New System.Drawing.Point(4, 32)
        Me.GameBoard9.Name = "GameBoard9"
        Me.GameBoard9.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard9.TabIndex = 0
        '
        'GameBoard10
        '
        Me.GameBoard10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard10.ContextMenu = Me.CM_RightClicker
        Me.GameBoard10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard10.Location = New System.Drawing.Point(4, 48)
        Me.GameBoard10.Name = "GameBoard10"
        Me.GameBoard10.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard10.TabIndex = 0
        '
        'GameBoard11
        '
        Me.GameBoard11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard11.ContextMenu = Me.CM_RightClicker
        Me.GameBoard11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard11.Location = New System.Drawing.Point(4, 64)
        Me.GameBoard11.Name = "GameBoard11"
        Me.GameBoard11.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard11.TabIndex = 0
        '
        'GameBoard12
        '
        Me.GameBoard12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard12.ContextMenu = Me.CM_RightClicker
        Me.GameBoard12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard12.Location = New System.Drawing.Point(4, 80)
        Me.GameBoard12.Name = "GameBoard12"
        Me.GameBoard12.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard12.TabIndex = 0
        '
        'GameBoard13
        '
        Me.GameBoard13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard13.ContextMenu = Me.CM_RightClicker
        Me.GameBoard13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard13.Location = New System.Drawing.Point(4, 96)
        Me.GameBoard13.Name = "GameBoard13"
        Me.GameBoard13.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard13.TabIndex = 0
        '
        'GameBoard14
        '
        Me.GameBoard14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard14.ContextMenu = Me.CM_RightClicker
        Me.GameBoard14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard14.Location = New System.Drawing.Point(4, 112)
        Me.GameBoard14.Name = "GameBoard14"
        Me.GameBoard14.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard14.TabIndex = 0
        '
        'CB_GameBoard8
        '
        Me.CB_GameBoard8.Location = New System.Drawing.Point(120, 18)
        Me.CB_GameBoard8.Name = "CB_GameBoard8"
        Me.CB_GameBoard8.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard8.TabIndex = 1
        Me.CB_GameBoard8.ThreeState = True
        '
        'CB_GameBoard9
        '
        Me.CB_GameBoard9.Location = New System.Drawing.Point(120, 34)
        Me.CB_GameBoard9.Name = "CB_GameBoard9"
        Me.CB_GameBoard9.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard9.TabIndex = 1
        Me.CB_GameBoard9.ThreeState = True
        '
        'CB_GameBoard10
        '
        Me.CB_GameBoard10.Location = New System.Drawing.Point(120, 50)
        Me.CB_GameBoard10.Name = "CB_GameBoard10"
        Me.CB_GameBoard10.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard10.TabIndex = 1
        Me.CB_GameBoard10.ThreeState = True
        '
        'CB_GameBoard11
        '
        Me.CB_GameBoard11.Location = New System.Drawing.Point(120, 66)
        Me.CB_GameBoard11.Name = "CB_GameBoard11"
        Me.CB_GameBoard11.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard11.TabIndex = 1
        Me.CB_GameBoard11.ThreeState = True
        '
        'CB_GameBoard12
        '
        Me.CB_GameBoard12.Location = New System.Drawing.Point(120, 82)
        Me.CB_GameBoard12.Name = "CB_GameBoard12"
        Me.CB_GameBoard12.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard12.TabIndex = 1
        Me.CB_GameBoard12.ThreeState = True
        '
        'CB_GameBoard13
        '
        Me.CB_GameBoard13.Location = New System.Drawing.Point(120, 98)
        Me.CB_GameBoard13.Name = "CB_GameBoard13"
        Me.CB_GameBoard13.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard13.TabIndex = 1
        Me.CB_GameBoard13.ThreeState = True
        '
        'CB_GameBoard14
        '
        Me.CB_GameBoard14.Location = New System.Drawing.Point(120, 114)
        Me.CB_GameBoard14.Name = "CB_GameBoard14"
        Me.CB_GameBoard14.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard14.TabIndex = 1
        Me.CB_GameBoard14.ThreeState = True
        '
        'RB_GameBoard8
        '
        Me.RB_GameBoard8.Location = New System.Drawing.Point(136, 16)
        Me.RB_GameBoard8.Name = "RB_GameBoard8"
        Me.RB_GameBoard8.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard8.TabIndex = 2
        Me.RB_GameBoard8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard14
        '
        Me.RB_GameBoard14.Location = New System.Drawing.Point(136, 112)
        Me.RB_GameBoard14.Name = "RB_GameBoard14"
        Me.RB_GameBoard14.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard14.TabIndex = 2
        Me.RB_GameBoard14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard11
        '
        Me.RB_GameBoard11.Location = New System.Drawing.Point(136, 64)
        Me.RB_GameBoard11.Name = "RB_GameBoard11"
        Me.RB_GameBoard11.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard11.TabIndex = 2
        Me.RB_GameBoard11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard13
        '
        Me.RB_GameBoard13.Location = New System.Drawing.Point(136, 96)
        Me.RB_GameBoard13.Name = "RB_GameBoard13"
        Me.RB_GameBoard13.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard13.TabIndex = 2
        Me.RB_GameBoard13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard9
        '
        Me.RB_GameBoard9.Location = New System.Drawing.Point(136, 32)
        Me.RB_GameBoard9.Name = "RB_GameBoard9"
        Me.RB_GameBoard9.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard9.TabIndex = 2
        Me.RB_GameBoard9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard12
        '
        Me.RB_GameBoard12.Location = New System.Drawing.Point(136, 80)
        Me.RB_GameBoard12.Name = "RB_GameBoard12"
        Me.RB_GameBoard12.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard12.TabIndex = 2
        Me.RB_GameBoard12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard10
        '
        Me.RB_GameBoard10.Location = New System.Drawing.Point(136, 48)
        Me.RB_GameBoard10.Name = "RB_GameBoard10"
        Me.RB_GameBoard10.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard10.TabIndex = 2
        Me.RB_GameBoard10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GB_Weapons
        '
        Me.GB_Weapons.Controls.Add(Me.GameBoard22)
        Me.GB_Weapons.Controls.Add(Me.GameBoard23)
        Me.GB_Weapons.Controls.Add(Me.GameBoard24)
        Me.GB_Weapons.Controls.Add(Me.GameBoard25)
        Me.GB_Weapons.Controls.Add(Me.GameBoard26)
        Me.GB_Weapons.Controls.Add(Me.GameBoard27)
        Me.GB_Weapons.Controls.Add(Me.GameBoard28)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard22)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard23)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard24)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard25)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard26)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard27)
        Me.GB_Weapons.Controls.Add(Me.CB_GameBoard28)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard27)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard25)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard28)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard22)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard24)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard26)
        Me.GB_Weapons.Controls.Add(Me.RB_GameBoard23)
        Me.GB_Weapons.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Weapons.Location = New System.Drawing.Point(152, 136)
        Me.GB_Weapons.Name = "GB_Weapons"
        Me.GB_Weapons.Size = New System.Drawing.Size(152, 136)
        Me.GB_Weapons.TabIndex = 30
        Me.GB_Weapons.TabStop = False
        Me.GB_Weapons.Text = "Weapons"
        '
        'GameBoard22
        '
        Me.GameBoard22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard22.ContextMenu = Me.CM_RightClicker
        Me.GameBoard22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard22.Location = New System.Drawing.Point(4, 16)
        Me.GameBoard22.Name = "GameBoard22"
        Me.GameBoard22.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard22.TabIndex = 0
        '
        'GameBoard23
        '
        Me.GameBoard23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard23.ContextMenu = Me.CM_RightClicker
        Me.GameBoard23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard23.Location = New System.Drawing.Point(4, 32)
        Me.GameBoard23.Name = "GameBoard23"
        Me.GameBoard23.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard23.TabIndex = 0
        '
        'GameBoard24
        '
        Me.GameBoard24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard24.ContextMenu = Me.CM_RightClicker
        Me.GameBoard24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard24.Location = New System.Drawing.Point(4, 48)
        Me.GameBoard24.Name = "GameBoard24"
        Me.GameBoard24.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard24.TabIndex = 0
        '
        'GameBoard25
        '
        Me.GameBoard25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard25.ContextMenu = Me.CM_RightClicker
        Me.GameBoard25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard25.Location = New System.Drawing.Point(4, 64)
        Me.GameBoard25.Name = "GameBoard25"
        Me.GameBoard25.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard25.TabIndex = 0
        '
        'GameBoard26
        '
        Me.GameBoard26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard26.ContextMenu = Me.CM_RightClicker
        Me.GameBoard26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard26.Location = New System.Drawing.Point(4, 80)
        Me.GameBoard26.Name = "GameBoard26"
        Me.GameBoard26.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard26.TabIndex = 0
        '
        'GameBoard27
        '
        Me.GameBoard27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard27.ContextMenu = Me.CM_RightClicker
        Me.GameBoard27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard27.Location = New System.Drawing.Point(4, 96)
        Me.GameBoard27.Name = "GameBoard27"
        Me.GameBoard27.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard27.TabIndex = 0
        '
        'GameBoard28
        '
        Me.GameBoard28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard28.ContextMenu = Me.CM_RightClicker
        Me.GameBoard28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard28.Location = New System.Drawing.Point(4, 112)
        Me.GameBoard28.Name = "GameBoard28"
        Me.GameBoard28.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard28.TabIndex = 0
        '
        'CB_GameBoard22
        '
        Me.CB_GameBoard22.Location = New System.Drawing.Point(120, 18)
        Me.CB_GameBoard22.Name = "CB_GameBoard22"
        Me.CB_GameBoard22.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard22.TabIndex = 1
        Me.CB_GameBoard22.ThreeState = True
        '
        'CB_GameBoard23
        '
        Me.CB_GameBoard23.Location = New System.Drawing.Point(120, 34)
        Me.CB_GameBoard23.Name = "CB_GameBoard23"
        Me.CB_GameBoard23.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard23.TabIndex = 1
        Me.CB_GameBoard23.ThreeState = True
        '
        'CB_GameBoard24
        '
        Me.CB_GameBoard24.Location = New System.Drawing.Point(120, 50)
        Me.CB_GameBoard24.Name = "CB_GameBoard24"
        Me.CB_GameBoard24.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard24.TabIndex = 1
        Me.CB_GameBoard24.ThreeState = True
        '
        'CB_GameBoard25
        '
        Me.CB_GameBoard25.Location = New System.Drawing.Point(120, 66)
        Me.CB_GameBoard25.Name = "CB_GameBoard25"
        Me.CB_GameBoard25.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard25.TabIndex = 1
        Me.CB_GameBoard25.ThreeState = True
        '
        'CB_GameBoard26
        '
        Me.CB_GameBoard26.Location = New System.Drawing.Point(120, 82)
        Me.CB_GameBoard26.Name = "CB_GameBoard26"
        Me.CB_GameBoard26.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard26.TabIndex = 1
        Me.CB_GameBoard26.ThreeState = True
        '
        'CB_GameBoard27
        '
        Me.CB_GameBoard27.Location = New System.Drawing.Point(120, 98)
        Me.CB_GameBoard27.Name = "CB_GameBoard27"
        Me.CB_GameBoard27.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard27.TabIndex = 1
        Me.CB_GameBoard27.ThreeState = True
        '
        'CB_GameBoard28
        '
        Me.CB_GameBoard28.Location = New System.Drawing.Point(120, 114)
        Me.CB_GameBoard28.Name = "CB_GameBoard28"
        Me.CB_GameBoard28.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard28.TabIndex = 1
        Me.CB_GameBoard28.ThreeState = True
        '
        'RB_GameBoard27
        '
        Me.RB_GameBoard27.Location = New System.Drawing.Point(136, 96)
        Me.RB_GameBoard27.Name = "RB_GameBoard27"
        Me.RB_GameBoard27.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard27.TabIndex = 2
        Me.RB_GameBoard27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard25
        '
        Me.RB_GameBoard25.Location = New System.Drawing.Point(136, 64)
        Me.RB_GameBoard25.Name = "RB_GameBoard25"
        Me.RB_GameBoard25.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard25.TabIndex = 2
        Me.RB_GameBoard25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard28
        '
        Me.RB_GameBoard28.Location = New System.Drawing.Point(136, 112)
        Me.RB_GameBoard28.Name = "RB_GameBoard28"
        Me.RB_GameBoard28.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard28.TabIndex = 2
        Me.RB_GameBoard28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard22
        '
        Me.RB_GameBoard22.Location = New System.Drawing.Point(136, 16)
        Me.RB_GameBoard22.Name = "RB_GameBoard22"
        Me.RB_GameBoard22.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard22.TabIndex = 2
        Me.RB_GameBoard22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard24
        '
        Me.RB_GameBoard24.Location = New System.Drawing.Point(136, 48)
        Me.RB_GameBoard24.Name = "RB_GameBoard24"
        Me.RB_GameBoard24.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard24.TabIndex = 2
        Me.RB_GameBoard24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard26
        '
        Me.RB_GameBoard26.Location = New System.Drawing.Point(136, 80)
        Me.RB_GameBoard26.Name = "RB_GameBoard26"
        Me.RB_GameBoard26.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard26.TabIndex = 2
        Me.RB_GameBoard26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard23
        '
        Me.RB_GameBoard23.Location = New System.Drawing.Point(136, 32)
        Me.RB_GameBoard23.Name = "RB_GameBoard23"
        Me.RB_GameBoard23.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard23.TabIndex = 2
        Me.RB_GameBoard23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GB_Rooms
        '
        Me.GB_Rooms.Controls.Add(Me.GameBoard15)
        Me.GB_Rooms.Controls.Add(Me.GameBoard16)
        Me.GB_Rooms.Controls.Add(Me.GameBoard17)
        Me.GB_Rooms.Controls.Add(Me.GameBoard18)
        Me.GB_Rooms.Controls.Add(Me.GameBoard19)
        Me.GB_Rooms.Controls.Add(Me.GameBoard20)
        Me.GB_Rooms.Controls.Add(Me.GameBoard21)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard15)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard16)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard17)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard18)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard19)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard20)
        Me.GB_Rooms.Controls.Add(Me.CB_GameBoard21)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard19)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard17)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard15)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard21)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard18)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard20)
        Me.GB_Rooms.Controls.Add(Me.RB_GameBoard16)
        Me.GB_Rooms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Rooms.Location = New System.Drawing.Point(0, 136)
        Me.GB_Rooms.Name = "GB_Rooms"
        Me.GB_Rooms.Size = New System.Drawing.Size(152, 136)
        Me.GB_Rooms.TabIndex = 30
        Me.GB_Rooms.TabStop = False
        Me.GB_Rooms.Text = "Rooms"
        '
        'GameBoard15
        '
        Me.GameBoard15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard15.ContextMenu = Me.CM_RightClicker
        Me.GameBoard15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard15.Location = New System.Drawing.Point(4, 16)
        Me.GameBoard15.Name = "GameBoard15"
        Me.GameBoard15.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard15.TabIndex = 0
        '
        'GameBoard16
        '
        Me.GameBoard16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard16.ContextMenu = Me.CM_RightClicker
        Me.GameBoard16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard16.Location = New System.Drawing.Point(4, 32)
        Me.GameBoard16.Name = "GameBoard16"
        Me.GameBoard16.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard16.TabIndex = 0
        '
        'GameBoard17
        '
        Me.GameBoard17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard17.ContextMenu = Me.CM_RightClicker
        Me.GameBoard17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard17.Location = New System.Drawing.Point(4, 48)
        Me.GameBoard17.Name = "GameBoard17"
        Me.GameBoard17.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard17.TabIndex = 0
        '
        'GameBoard18
        '
        Me.GameBoard18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard18.ContextMenu = Me.CM_RightClicker
        Me.GameBoard18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard18.Location = New System.Drawing.Point(4, 64)
        Me.GameBoard18.Name = "GameBoard18"
        Me.GameBoard18.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard18.TabIndex = 0
        '
        'GameBoard19
        '
        Me.GameBoard19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard19.ContextMenu = Me.CM_RightClicker
        Me.GameBoard19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard19.Location = New System.Drawing.Point(4, 80)
        Me.GameBoard19.Name = "GameBoard19"
        Me.GameBoard19.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard19.TabIndex = 0
        '
        'GameBoard20
        '
        Me.GameBoard20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard20.ContextMenu = Me.CM_RightClicker
        Me.GameBoard20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard20.Location = New System.Drawing.Point(4, 96)
        Me.GameBoard20.Name = "GameBoard20"
        Me.GameBoard20.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard20.TabIndex = 0
        '
        'GameBoard21
        '
        Me.GameBoard21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GameBoard21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameBoard21.ContextMenu = Me.CM_RightClicker
        Me.GameBoard21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameBoard21.Location = New System.Drawing.Point(4, 112)
        Me.GameBoard21.Name = "GameBoard21"
        Me.GameBoard21.Size = New System.Drawing.Size(114, 17)
        Me.GameBoard21.TabIndex = 0
        '
        'CB_GameBoard15
        '
        Me.CB_GameBoard15.Location = New System.Drawing.Point(120, 18)
        Me.CB_GameBoard15.Name = "CB_GameBoard15"
        Me.CB_GameBoard15.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard15.TabIndex = 1
        Me.CB_GameBoard15.ThreeState = True
        '
        'CB_GameBoard16
        '
        Me.CB_GameBoard16.Location = New System.Drawing.Point(120, 34)
        Me.CB_GameBoard16.Name = "CB_GameBoard16"
        Me.CB_GameBoard16.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard16.TabIndex = 1
        Me.CB_GameBoard16.ThreeState = True
        '
        'CB_GameBoard17
        '
        Me.CB_GameBoard17.Location = New System.Drawing.Point(120, 50)
        Me.CB_GameBoard17.Name = "CB_GameBoard17"
        Me.CB_GameBoard17.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard17.TabIndex = 1
        Me.CB_GameBoard17.ThreeState = True
        '
        'CB_GameBoard18
        '
        Me.CB_GameBoard18.Location = New System.Drawing.Point(120, 66)
        Me.CB_GameBoard18.Name = "CB_GameBoard18"
        Me.CB_GameBoard18.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard18.TabIndex = 1
        Me.CB_GameBoard18.ThreeState = True
        '
        'CB_GameBoard19
        '
        Me.CB_GameBoard19.Location = New System.Drawing.Point(120, 82)
        Me.CB_GameBoard19.Name = "CB_GameBoard19"
        Me.CB_GameBoard19.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard19.TabIndex = 1
        Me.CB_GameBoard19.ThreeState = True
        '
        'CB_GameBoard20
        '
        Me.CB_GameBoard20.Location = New System.Drawing.Point(120, 98)
        Me.CB_GameBoard20.Name = "CB_GameBoard20"
        Me.CB_GameBoard20.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard20.TabIndex = 1
        Me.CB_GameBoard20.ThreeState = True
        '
        'CB_GameBoard21
        '
        Me.CB_GameBoard21.Location = New System.Drawing.Point(120, 114)
        Me.CB_GameBoard21.Name = "CB_GameBoard21"
        Me.CB_GameBoard21.Size = New System.Drawing.Size(16, 16)
        Me.CB_GameBoard21.TabIndex = 1
        Me.CB_GameBoard21.ThreeState = True
        '
        'RB_GameBoard19
        '
        Me.RB_GameBoard19.Location = New System.Drawing.Point(136, 80)
        Me.RB_GameBoard19.Name = "RB_GameBoard19"
        Me.RB_GameBoard19.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard19.TabIndex = 2
        Me.RB_GameBoard19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard17
        '
        Me.RB_GameBoard17.Location = New System.Drawing.Point(136, 48)
        Me.RB_GameBoard17.Name = "RB_GameBoard17"
        Me.RB_GameBoard17.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard17.TabIndex = 2
        Me.RB_GameBoard17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard15
        '
        Me.RB_GameBoard15.Location = New System.Drawing.Point(136, 16)
        Me.RB_GameBoard15.Name = "RB_GameBoard15"
        Me.RB_GameBoard15.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard15.TabIndex = 2
        Me.RB_GameBoard15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard21
        '
        Me.RB_GameBoard21.Location = New System.Drawing.Point(136, 112)
        Me.RB_GameBoard21.Name = "RB_GameBoard21"
        Me.RB_GameBoard21.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard21.TabIndex = 2
        Me.RB_GameBoard21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard18
        '
        Me.RB_GameBoard18.Location = New System.Drawing.Point(136, 64)
        Me.RB_GameBoard18.Name = "RB_GameBoard18"
        Me.RB_GameBoard18.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard18.TabIndex = 2
        Me.RB_GameBoard18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard20
        '
        Me.RB_GameBoard20.Location = New System.Drawing.Point(136, 96)
        Me.RB_GameBoard20.Name = "RB_GameBoard20"
        Me.RB_GameBoard20.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard20.TabIndex = 2
        Me.RB_GameBoard20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RB_GameBoard16
        '
        Me.RB_GameBoard16.Location = New System.Drawing.Point(136, 32)
        Me.RB_GameBoard16.Name = "RB_GameBoard16"
        Me.RB_GameBoard16.Size = New System.Drawing.Size(12, 18)
        Me.RB_GameBoard16.TabIndex = 2
        Me.RB_GameBoard16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TB_Notes
        '
        Me.TB_Notes.Location = New System.Drawing.Point(8, 280)
        Me.TB_Notes.Multiline = True
        Me.TB_Notes.Name = "TB_Notes"
        Me.TB_Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TB_Notes.Size = New System.Drawing.Size(288, 88)
        Me.TB_Notes.TabIndex = 31
        Me.TB_Notes.Text = "Notes"
        '
        'Button_SendPrivateGuess
        '
        Me.Button_SendPrivateGuess.Enabled = False
        Me.Button_SendPrivateGuess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SendPrivateGuess.Location = New System.Drawing.Point(152, 376)
        Me.Button_SendPrivateGuess.Name = "Button_SendPrivateGuess"
        Me.Button_SendPrivateGuess.Size = New System.Drawing.Size(72, 24)
        Me.Button_SendPrivateGuess.TabIndex = 10
        Me.Button_SendPrivateGuess.Text = "Private"
        '
        'GB_ManualHost
        '
        Me.GB_ManualHost.Controls.Add(Me.Button_RefreshManualHost)
        Me.GB_ManualHost.Controls.Add(Me.CB_ManualHost)
        Me.GB_ManualHost.Controls.Add(Me.Button_SelectManualHost)
        Me.GB_ManualHost.Location = New System.Drawing.Point(8, 376)
        Me.GB_ManualHost.Name = "GB_ManualHost"
        Me.GB_ManualHost.Size = New System.Drawing.Size(288, 48)
        Me.GB_ManualHost.TabIndex = 32
        Me.GB_ManualHost.TabStop = False
        Me.GB_ManualHost.Text = "Manual Host Select"
        Me.GB_ManualHost.Visible = False
        '
        'Button_RefreshManualHost
        '
        Me.Button_RefreshManualHost.Location = New System.Drawing.Point(216, 16)
        Me.Button_RefreshManualHost.Name = "Button_RefreshManualHost"
        Me.Button_RefreshManualHost.Size = New System.Drawing.Size(64, 23)
        Me.Button_RefreshManualHost.TabIndex = 1
        Me.Button_RefreshManualHost.Text = "Refresh"
        '
        'CB_ManualHost
        '
        Me.CB_ManualHost.Location = New System.Drawing.Point(8, 16)
        Me.CB_ManualHost.Name = "CB_ManualHost"
        Me.CB_ManualHost.Size = New System.Drawing.Size(128, 21)
        Me.CB_ManualHost.TabIndex = 0
        Me.CB_ManualHost.Text = "Host Select"
        '
        'Button_SelectManualHost
        '
        Me.Button_SelectManualHost.Location = New System.Drawing.Point(144, 16)
        Me.Button_SelectManualHost.Name = "Button_SelectManualHost"
        Me.Button_SelectManualHost.Size = New System.Drawing.Size(64, 23)
        Me.Button_SelectManualHost.TabIndex = 1
        Me.Button_SelectManualHost.Text = "Select"
        '
        'Button_SendPublicGuess
        '
        Me.Button_SendPublicGuess.Enabled = False
        Me.Button_SendPublicGuess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SendPublicGuess.Location = New System.Drawing.Point(224, 376)
        Me.Button_SendPublicGuess.Name = "Button_SendPublicGuess"
        Me.Button_SendPublicGuess.Size = New System.Drawing.Size(72, 24)
        Me.Button_SendPublicGuess.TabIndex = 10
        Me.Button_SendPublicGuess.Text = "Public"
        '
        'Button_RollPls
        '
        Me.Button_RollPls.Location = New System.Drawing.Point(232, 400)
        Me.Button_RollPls.Name = "Button_RollPls"
        Me.Button_RollPls.Size = New System.Drawing.Size(64, 24)
        Me.Button_RollPls.TabIndex = 12
        Me.Button_RollPls.Text = "Roll Pls"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(306, 427)
        Me.Controls.Add(Me.Button_RollPls)
        Me.Controls.Add(Me.TB_Notes)
        Me.Controls.Add(Me.GB_Suspects)
        Me.Controls.Add(Me.RTB_Temp)
        Me.Controls.Add(Me.Button_WTG)
        Me.Controls.Add(Me.Button_GoodLuck)
        Me.Controls.Add(Me.Button_TYforHosting)
        Me.Controls.Add(Me.Button_Register)
        Me.Controls.Add(Me.TB_HostName)
        Me.Controls.Add(Me.GB_Victims)
        Me.Controls.Add(Me.GB_Weapons)
        Me.Controls.Add(Me.GB_Rooms)
        Me.Controls.Add(Me.GB_WindowSelect)
        Me.Controls.Add(Me.Button_GetGameBoard)
        Me.Controls.Add(Me.Button_SendPublicGuess)
        Me.Controls.Add(Me.Button_SendPrivateGuess)
        Me.Controls.Add(Me.GB_ManualHost)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Get-A-Clue Player Card"
        Me.GB_WindowSelect.ResumeLayout(False)
        Me.GB_Suspects.ResumeLayout(False)
        Me.GB_Victims.ResumeLayout(False)
        Me.GB_Weapons.ResumeLayout(False)
        Me.GB_Rooms.ResumeLayout(False)
        Me.GB_ManualHost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
