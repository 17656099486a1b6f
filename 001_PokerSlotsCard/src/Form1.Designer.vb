Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.RTB_Temp = New System.Windows.Forms.RichTextBox
        Me.Button_StartSpin = New System.Windows.Forms.Button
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
        Me.Reel1 = New System.Windows.Forms.PictureBox
        Me.Reel2 = New System.Windows.Forms.PictureBox
        Me.Reel3 = New System.Windows.Forms.PictureBox
        Me.Label_Reel2 = New System.Windows.Forms.Label
        Me.Label_Reel3 = New System.Windows.Forms.Label
        Me.Label_Reel1 = New System.Windows.Forms.Label
        Me.Button_SendHolds = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.PayOut1 = New System.Windows.Forms.Label
        Me.PayOut2 = New System.Windows.Forms.Label
        Me.PayOut3 = New System.Windows.Forms.Label
        Me.PayOut4 = New System.Windows.Forms.Label
        Me.PayOut5 = New System.Windows.Forms.Label
        Me.PayOut6 = New System.Windows.Forms.Label
        Me.PayOut7 = New System.Windows.Forms.Label
        Me.PayOut8 = New System.Windows.Forms.Label
        Me.PayOut9 = New System.Windows.Forms.Label
        Me.PayOut10 = New System.Windows.Forms.Label
        Me.PayOut11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label_Activate = New System.Windows.Forms.Label
        Me.PayOut12 = New System.Windows.Forms.Label
        Me.Button_FinalSpin = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB_Points = New System.Windows.Forms.TextBox
        Me.PB_Blank = New System.Windows.Forms.PictureBox
        Me.GB_PayOuts = New System.Windows.Forms.GroupBox
        Me.GB_SmallSize = New System.Windows.Forms.GroupBox
        Me.GB_LargeSize = New System.Windows.Forms.GroupBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MI_ReSet = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MI_Exit = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MI_ViewWindowSelect = New System.Windows.Forms.MenuItem
        Me.MI_ViewPayouts = New System.Windows.Forms.MenuItem
        Me.MI_AlwaysOnTop = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox00 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.Reel4 = New System.Windows.Forms.PictureBox
        Me.Label_Reel4 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Reel5 = New System.Windows.Forms.PictureBox
        Me.Label_Reel5 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GB_WindowSelect.SuspendLayout()
        Me.GB_PayOuts.SuspendLayout()
        Me.GB_LargeSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'RTB_Temp
        '
        Me.RTB_Temp.Location = New System.Drawing.Point(624, 136)
        Me.RTB_Temp.Name = "RTB_Temp"
        Me.RTB_Temp.ReadOnly = True
        Me.RTB_Temp.Size = New System.Drawing.Size(40, 48)
        Me.RTB_Temp.TabIndex = 9
        Me.RTB_Temp.TabStop = False
        Me.RTB_Temp.Text = ""
        '
        'Button_StartSpin
        '
        Me.Button_StartSpin.Enabled = False
        Me.Button_StartSpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_StartSpin.Location = New System.Drawing.Point(0, 112)
        Me.Button_StartSpin.Name = "Button_StartSpin"
        Me.Button_StartSpin.Size = New System.Drawing.Size(88, 24)
        Me.Button_StartSpin.TabIndex = 10
        Me.Button_StartSpin.Text = "Start"
        '
        'TB_HostName
        '
        Me.TB_HostName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TB_HostName.Location = New System.Drawing.Point(0, 136)
        Me.TB_HostName.Name = "TB_HostName"
        Me.TB_HostName.ReadOnly = True
        Me.TB_HostName.Size = New System.Drawing.Size(144, 20)
        Me.TB_HostName.TabIndex = 11
        Me.TB_HostName.Text = ""
        Me.TB_HostName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_WTG
        '
        Me.Button_WTG.Location = New System.Drawing.Point(216, 160)
        Me.Button_WTG.Name = "Button_WTG"
        Me.Button_WTG.Size = New System.Drawing.Size(64, 24)
        Me.Button_WTG.TabIndex = 12
        Me.Button_WTG.Text = "WTG"
        '
        'Button_GoodLuck
        '
        Me.Button_GoodLuck.Location = New System.Drawing.Point(120, 160)
        Me.Button_GoodLuck.Name = "Button_GoodLuck"
        Me.Button_GoodLuck.Size = New System.Drawing.Size(88, 24)
        Me.Button_GoodLuck.TabIndex = 12
        Me.Button_GoodLuck.Text = "Good Luck"
        '
        'Button_TYforHosting
        '
        Me.Button_TYforHosting.Location = New System.Drawing.Point(0, 160)
        Me.Button_TYforHosting.Name = "Button_TYforHosting"
        Me.Button_TYforHosting.Size = New System.Drawing.Size(112, 24)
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
        Me.GB_WindowSelect.Size = New System.Drawing.Size(280, 192)
        Me.GB_WindowSelect.TabIndex = 28
        Me.GB_WindowSelect.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(24, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton1.TabIndex = 17
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(48, 136)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(208, 20)
        Me.TextBox15.TabIndex = 11
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(48, 112)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(208, 20)
        Me.TextBox14.TabIndex = 10
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(48, 88)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(208, 20)
        Me.TextBox13.TabIndex = 9
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(48, 64)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(208, 20)
        Me.TextBox12.TabIndex = 8
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(48, 40)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(208, 20)
        Me.TextBox11.TabIndex = 7
        Me.TextBox11.Text = "TextBox11"
        '
        'Button_dapiRefresh
        '
        Me.Button_dapiRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_dapiRefresh.Location = New System.Drawing.Point(128, 8)
        Me.Button_dapiRefresh.Name = "Button_dapiRefresh"
        Me.Button_dapiRefresh.Size = New System.Drawing.Size(128, 24)
        Me.Button_dapiRefresh.TabIndex = 6
        Me.Button_dapiRefresh.Text = "VZ World Refresh"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(24, 16)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton6.TabIndex = 23
        Me.RadioButton6.Text = "   Last Avatar In"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(24, 112)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton4.TabIndex = 20
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(24, 88)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton3.TabIndex = 19
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(24, 64)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton2.TabIndex = 18
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(24, 136)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton5.TabIndex = 21
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(128, 40)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(8, 8)
        Me.RichTextBox3.TabIndex = 24
        Me.RichTextBox3.Text = "RichTextBox1"
        '
        'Button_ExitWindowSelect
        '
        Me.Button_ExitWindowSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ExitWindowSelect.Location = New System.Drawing.Point(8, 160)
        Me.Button_ExitWindowSelect.Name = "Button_ExitWindowSelect"
        Me.Button_ExitWindowSelect.Size = New System.Drawing.Size(264, 24)
        Me.Button_ExitWindowSelect.TabIndex = 6
        Me.Button_ExitWindowSelect.Text = "EXIT WINDOW SELECT AND GO TO GAME CARD"
        '
        'Button_Register
        '
        Me.Button_Register.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Register.Location = New System.Drawing.Point(0, 136)
        Me.Button_Register.Name = "Button_Register"
        Me.Button_Register.Size = New System.Drawing.Size(144, 24)
        Me.Button_Register.TabIndex = 10
        Me.Button_Register.Text = "Register"
        '
        'Reel1
        '
        Me.Reel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reel1.Location = New System.Drawing.Point(8, 8)
        Me.Reel1.Name = "Reel1"
        Me.Reel1.Size = New System.Drawing.Size(36, 36)
        Me.Reel1.TabIndex = 30
        Me.Reel1.TabStop = False
        '
        'Reel2
        '
        Me.Reel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reel2.Location = New System.Drawing.Point(64, 8)
        Me.Reel2.Name = "Reel2"
        Me.Reel2.Size = New System.Drawing.Size(36, 36)
        Me.Reel2.TabIndex = 30
        Me.Reel2.TabStop = False
        '
        'Reel3
        '
        Me.Reel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reel3.Location = New System.Drawing.Point(120, 8)
        Me.Reel3.Name = "Reel3"
        Me.Reel3.Size = New System.Drawing.Size(36, 36)
        Me.Reel3.TabIndex = 30
        Me.Reel3.TabStop = False
        '
        'Label_Reel2
        '
        Me.Label_Reel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Reel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Reel2.Location = New System.Drawing.Point(56, 88)
        Me.Label_Reel2.Name = "Label_Reel2"
        Me.Label_Reel2.Size = New System.Drawing.Size(56, 16)
        Me.Label_Reel2.TabIndex = 5
        Me.Label_Reel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Reel3
        '
        Me.Label_Reel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Reel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Reel3.Location = New System.Drawing.Point(112, 88)
        Me.Label_Reel3.Name = "Label_Reel3"
        Me.Label_Reel3.Size = New System.Drawing.Size(56, 16)
        Me.Label_Reel3.TabIndex = 5
        Me.Label_Reel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Reel1
        '
        Me.Label_Reel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Reel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Reel1.Location = New System.Drawing.Point(0, 88)
        Me.Label_Reel1.Name = "Label_Reel1"
        Me.Label_Reel1.Size = New System.Drawing.Size(56, 16)
        Me.Label_Reel1.TabIndex = 5
        Me.Label_Reel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_SendHolds
        '
        Me.Button_SendHolds.Enabled = False
        Me.Button_SendHolds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SendHolds.Location = New System.Drawing.Point(88, 112)
        Me.Button_SendHolds.Name = "Button_SendHolds"
        Me.Button_SendHolds.Size = New System.Drawing.Size(104, 24)
        Me.Button_SendHolds.TabIndex = 10
        Me.Button_SendHolds.Text = "Send Holds"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(189, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Royal Pair"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label13, "A pair of J,Q,K or A")
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(189, 90)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "Any Pair"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label15, "Any 2 cards with the same value")
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(9, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 18)
        Me.Label16.TabIndex = 65
        Me.Label16.Text = "Five of a Kind"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label16, "4 of a kind plus a Joker")
        '
        'PayOut1
        '
        Me.PayOut1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut1.Location = New System.Drawing.Point(9, 36)
        Me.PayOut1.Name = "PayOut1"
        Me.PayOut1.Size = New System.Drawing.Size(72, 16)
        Me.PayOut1.TabIndex = 83
        Me.PayOut1.Text = "0"
        Me.PayOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut1, "4 of a kind plus a Joker")
        '
        'PayOut2
        '
        Me.PayOut2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut2.Location = New System.Drawing.Point(9, 72)
        Me.PayOut2.Name = "PayOut2"
        Me.PayOut2.Size = New System.Drawing.Size(72, 16)
        Me.PayOut2.TabIndex = 83
        Me.PayOut2.Text = "0"
        Me.PayOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut2, "10,J,Q,K & A (all same suit)")
        '
        'PayOut3
        '
        Me.PayOut3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut3.Location = New System.Drawing.Point(9, 108)
        Me.PayOut3.Name = "PayOut3"
        Me.PayOut3.Size = New System.Drawing.Size(72, 16)
        Me.PayOut3.TabIndex = 83
        Me.PayOut3.Text = "0"
        Me.PayOut3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut3, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) all in same suit")
        '
        'PayOut4
        '
        Me.PayOut4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut4.Location = New System.Drawing.Point(9, 144)
        Me.PayOut4.Name = "PayOut4"
        Me.PayOut4.Size = New System.Drawing.Size(72, 16)
        Me.PayOut4.TabIndex = 83
        Me.PayOut4.Text = "0"
        Me.PayOut4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut4, "Four cards all of same value")
        '
        'PayOut5
        '
        Me.PayOut5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut5.Location = New System.Drawing.Point(108, 36)
        Me.PayOut5.Name = "PayOut5"
        Me.PayOut5.Size = New System.Drawing.Size(72, 16)
        Me.PayOut5.TabIndex = 83
        Me.PayOut5.Text = "0"
        Me.PayOut5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut5, "3 of a kind & 2 of a kind")
        '
        'PayOut6
        '
        Me.PayOut6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut6.Location = New System.Drawing.Point(108, 72)
        Me.PayOut6.Name = "PayOut6"
        Me.PayOut6.Size = New System.Drawing.Size(72, 16)
        Me.PayOut6.TabIndex = 83
        Me.PayOut6.Text = "0"
        Me.PayOut6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut6, "All cards are the same suit")
        '
        'PayOut7
        '
        Me.PayOut7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut7.Location = New System.Drawing.Point(108, 108)
        Me.PayOut7.Name = "PayOut7"
        Me.PayOut7.Size = New System.Drawing.Size(72, 16)
        Me.PayOut7.TabIndex = 83
        Me.PayOut7.Text = "0"
        Me.PayOut7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut7, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) Suit doesnt matter")
        '
        'PayOut8
        '
        Me.PayOut8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut8.Location = New System.Drawing.Point(108, 144)
        Me.PayOut8.Name = "PayOut8"
        Me.PayOut8.Size = New System.Drawing.Size(72, 16)
        Me.PayOut8.TabIndex = 83
        Me.PayOut8.Text = "0"
        Me.PayOut8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut8, "Three cards all of same value")
        '
        'PayOut9
        '
        Me.PayOut9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut9.Location = New System.Drawing.Point(198, 36)
        Me.PayOut9.Name = "PayOut9"
        Me.PayOut9.Size = New System.Drawing.Size(72, 16)
        Me.PayOut9.TabIndex = 83
        Me.PayOut9.Text = "0"
        Me.PayOut9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut9, "two lots of 2 cards that match")
        '
        'PayOut10
        '
        Me.PayOut10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut10.Location = New System.Drawing.Point(198, 72)
        Me.PayOut10.Name = "PayOut10"
        Me.PayOut10.Size = New System.Drawing.Size(72, 16)
        Me.PayOut10.TabIndex = 83
        Me.PayOut10.Text = "0"
        Me.PayOut10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut10, "A pair of J,Q,K or A")
        '
        'PayOut11
        '
        Me.PayOut11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut11.Location = New System.Drawing.Point(198, 108)
        Me.PayOut11.Name = "PayOut11"
        Me.PayOut11.Size = New System.Drawing.Size(72, 16)
        Me.PayOut11.TabIndex = 83
        Me.PayOut11.Text = "0"
        Me.PayOut11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut11, "Any 2 cards with the same value")
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Royal Flush"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label6, "10,J,Q,K & A (all same suit)")
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 16)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Straight Flush"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label7, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) all in same suit")
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(9, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 16)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Four of a Kind"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label8, "Four cards all of same value")
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(99, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "Full House"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label10, "3 of a kind & 2 of a kind")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(99, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "Flush"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label11, "All cards are the same suit")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(99, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Straight"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label9, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) Suit doesnt matter")
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(99, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Three of a Kind"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label14, "Three cards all of same value")
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(189, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "Two Pairs"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label12, "two lots of 2 cards that match")
        '
        'Label_Activate
        '
        Me.Label_Activate.Location = New System.Drawing.Point(198, 126)
        Me.Label_Activate.Name = "Label_Activate"
        Me.Label_Activate.Size = New System.Drawing.Size(72, 16)
        Me.Label_Activate.TabIndex = 85
        Me.Label_Activate.Text = "Activation"
        Me.Label_Activate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Activate, "Cost to play each round")
        '
        'PayOut12
        '
        Me.PayOut12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PayOut12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayOut12.Location = New System.Drawing.Point(198, 144)
        Me.PayOut12.Name = "PayOut12"
        Me.PayOut12.Size = New System.Drawing.Size(72, 16)
        Me.PayOut12.TabIndex = 83
        Me.PayOut12.Text = "0"
        Me.PayOut12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PayOut12, "Cost to play each round")
        '
        'Button_FinalSpin
        '
        Me.Button_FinalSpin.Enabled = False
        Me.Button_FinalSpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FinalSpin.Location = New System.Drawing.Point(192, 112)
        Me.Button_FinalSpin.Name = "Button_FinalSpin"
        Me.Button_FinalSpin.Size = New System.Drawing.Size(88, 24)
        Me.Button_FinalSpin.TabIndex = 10
        Me.Button_FinalSpin.Text = "Finish"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 32)
        Me.Label1.TabIndex = 5
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(56, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(112, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 32)
        Me.Label3.TabIndex = 5
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_Points
        '
        Me.TB_Points.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TB_Points.Location = New System.Drawing.Point(144, 136)
        Me.TB_Points.Name = "TB_Points"
        Me.TB_Points.ReadOnly = True
        Me.TB_Points.Size = New System.Drawing.Size(136, 20)
        Me.TB_Points.TabIndex = 11
        Me.TB_Points.Text = "0"
        Me.TB_Points.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PB_Blank
        '
        Me.PB_Blank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Blank.Location = New System.Drawing.Point(480, 16)
        Me.PB_Blank.Name = "PB_Blank"
        Me.PB_Blank.Size = New System.Drawing.Size(36, 36)
        Me.PB_Blank.TabIndex = 30
        Me.PB_Blank.TabStop = False
        '
        'GB_PayOuts
        '
        Me.GB_PayOuts.Controls.Add(Me.PayOut1)
        Me.GB_PayOuts.Controls.Add(Me.PayOut2)
        Me.GB_PayOuts.Controls.Add(Me.PayOut3)
        Me.GB_PayOuts.Controls.Add(Me.PayOut4)
        Me.GB_PayOuts.Controls.Add(Me.PayOut5)
        Me.GB_PayOuts.Controls.Add(Me.PayOut6)
        Me.GB_PayOuts.Controls.Add(Me.PayOut7)
        Me.GB_PayOuts.Controls.Add(Me.PayOut8)
        Me.GB_PayOuts.Controls.Add(Me.PayOut9)
        Me.GB_PayOuts.Controls.Add(Me.PayOut10)
        Me.GB_PayOuts.Controls.Add(Me.PayOut11)
        Me.GB_PayOuts.Controls.Add(Me.Label6)
        Me.GB_PayOuts.Controls.Add(Me.Label7)
        Me.GB_PayOuts.Controls.Add(Me.Label8)
        Me.GB_PayOuts.Controls.Add(Me.Label10)
        Me.GB_PayOuts.Controls.Add(Me.Label11)
        Me.GB_PayOuts.Controls.Add(Me.Label16)
        Me.GB_PayOuts.Controls.Add(Me.Label9)
        Me.GB_PayOuts.Controls.Add(Me.Label14)
        Me.GB_PayOuts.Controls.Add(Me.Label12)
        Me.GB_PayOuts.Controls.Add(Me.Label13)
        Me.GB_PayOuts.Controls.Add(Me.Label15)
        Me.GB_PayOuts.Controls.Add(Me.Label_Activate)
        Me.GB_PayOuts.Controls.Add(Me.PayOut12)
        Me.GB_PayOuts.Location = New System.Drawing.Point(0, 192)
        Me.GB_PayOuts.Name = "GB_PayOuts"
        Me.GB_PayOuts.Size = New System.Drawing.Size(280, 168)
        Me.GB_PayOuts.TabIndex = 34
        Me.GB_PayOuts.TabStop = False
        Me.GB_PayOuts.Text = "PayOuts"
        '
        'GB_SmallSize
        '
        Me.GB_SmallSize.Location = New System.Drawing.Point(88, 40)
        Me.GB_SmallSize.Name = "GB_SmallSize"
        Me.GB_SmallSize.Size = New System.Drawing.Size(286, 238)
        Me.GB_SmallSize.TabIndex = 35
        Me.GB_SmallSize.TabStop = False
        Me.GB_SmallSize.Text = "GB Small Size"
        '
        'GB_LargeSize
        '
        Me.GB_LargeSize.Controls.Add(Me.GB_SmallSize)
        Me.GB_LargeSize.Location = New System.Drawing.Point(344, 64)
        Me.GB_LargeSize.Name = "GB_LargeSize"
        Me.GB_LargeSize.Size = New System.Drawing.Size(286, 408)
        Me.GB_LargeSize.TabIndex = 35
        Me.GB_LargeSize.TabStop = False
        Me.GB_LargeSize.Text = "GB Larg Size"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_ReSet, Me.MenuItem4, Me.MI_Exit})
        Me.MenuItem1.Text = "File"
        '
        'MI_ReSet
        '
        Me.MI_ReSet.Index = 0
        Me.MI_ReSet.Text = "Reset"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "-"
        '
        'MI_Exit
        '
        Me.MI_Exit.Index = 2
        Me.MI_Exit.Text = "Exit"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_ViewWindowSelect, Me.MI_ViewPayouts, Me.MI_AlwaysOnTop})
        Me.MenuItem5.Text = "View"
        '
        'MI_ViewWindowSelect
        '
        Me.MI_ViewWindowSelect.Index = 0
        Me.MI_ViewWindowSelect.Text = "Window Select"
        '
        'MI_ViewPayouts
        '
        Me.MI_ViewPayouts.Index = 1
        Me.MI_ViewPayouts.Text = "Show Payouts"
        '
        'MI_AlwaysOnTop
        '
        Me.MI_AlwaysOnTop.Index = 2
        Me.MI_AlwaysOnTop.Text = "Always On Top"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'PictureBox00
        '
        Me.PictureBox00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox00.Image = CType(resources.GetObject("PictureBox00.Image"), System.Drawing.Image)
        Me.PictureBox00.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox00.Name = "PictureBox00"
        Me.PictureBox00.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox00.TabIndex = 30
        Me.PictureBox00.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox13.TabIndex = 30
        Me.PictureBox13.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox3.TabIndex = 30
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox4.TabIndex = 30
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox5.TabIndex = 30
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox6.TabIndex = 30
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox7.TabIndex = 30
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox8.TabIndex = 30
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox9.TabIndex = 30
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox10.TabIndex = 30
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox11.TabIndex = 30
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox12.TabIndex = 30
        Me.PictureBox12.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox2.TabIndex = 30
        Me.PictureBox2.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox14.TabIndex = 30
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox15.TabIndex = 30
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox16.TabIndex = 30
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox17.TabIndex = 30
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox18.TabIndex = 30
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox19.TabIndex = 30
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox20.TabIndex = 30
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox21.TabIndex = 30
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox22.TabIndex = 30
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox23.TabIndex = 30
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox24.TabIndex = 30
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox25.TabIndex = 30
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox26.TabIndex = 30
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox27.TabIndex = 30
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox28.TabIndex = 30
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox29.TabIndex = 30
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox30.TabIndex = 30
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox31.TabIndex = 30
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox32.TabIndex = 30
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox33.TabIndex = 30
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox34.TabIndex = 30
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox35.TabIndex = 30
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox36.TabIndex = 30
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox37.TabIndex = 30
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox38.TabIndex = 30
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox39.TabIndex = 30
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox40.TabIndex = 30
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox41.TabIndex = 30
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox42.TabIndex = 30
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox43.TabIndex = 30
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox44.TabIndex = 30
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox45.TabIndex = 30
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox46.TabIndex = 30
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox47.TabIndex = 30
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox48.TabIndex = 30
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox49.TabIndex = 30
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox50.TabIndex = 30
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox51.TabIndex = 30
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(528, 16)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox52.TabIndex = 30
        Me.PictureBox52.TabStop = False
        '
        'Reel4
        '
        Me.Reel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reel4.Location = New System.Drawing.Point(176, 8)
        Me.Reel4.Name = "Reel4"
        Me.Reel4.Size = New System.Drawing.Size(36, 36)
        Me.Reel4.TabIndex = 30
        Me.Reel4.TabStop = False
        '
        'Label_Reel4
        '
        Me.Label_Reel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Reel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Reel4.Location = New System.Drawing.Point(168, 88)
        Me.Label_Reel4.Name = "Label_Reel4"
        Me.Label_Reel4.Size = New System.Drawing.Size(56, 16)
        Me.Label_Reel4.TabIndex = 5
        Me.Label_Reel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(168, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 32)
        Me.Label4.TabIndex = 5
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Reel5
        '
        Me.Reel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reel5.Location = New System.Drawing.Point(232, 8)
        Me.Reel5.Name = "Reel5"
        Me.Reel5.Size = New System.Drawing.Size(36, 36)
        Me.Reel5.TabIndex = 30
        Me.Reel5.TabStop = False
        '
        'Label_Reel5
        '
        Me.Label_Reel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Reel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Reel5.Location = New System.Drawing.Point(224, 88)
        Me.Label_Reel5.Name = "Label_Reel5"
        Me.Label_Reel5.Size = New System.Drawing.Size(56, 16)
        Me.Label_Reel5.TabIndex = 5
        Me.Label_Reel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(224, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 32)
        Me.Label5.TabIndex = 5
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(690, 395)
        Me.Controls.Add(Me.PictureBox00)
        Me.Controls.Add(Me.GB_LargeSize)
        Me.Controls.Add(Me.GB_PayOuts)
        Me.Controls.Add(Me.RTB_Temp)
        Me.Controls.Add(Me.Button_WTG)
        Me.Controls.Add(Me.Button_StartSpin)
        Me.Controls.Add(Me.Button_GoodLuck)
        Me.Controls.Add(Me.Button_TYforHosting)
        Me.Controls.Add(Me.Button_SendHolds)
        Me.Controls.Add(Me.Button_FinalSpin)
        Me.Controls.Add(Me.Reel3)
        Me.Controls.Add(Me.Label_Reel2)
        Me.Controls.Add(Me.Label_Reel3)
        Me.Controls.Add(Me.Label_Reel1)
        Me.Controls.Add(Me.Reel1)
        Me.Controls.Add(Me.Reel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_Points)
        Me.Controls.Add(Me.PB_Blank)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.Reel4)
        Me.Controls.Add(Me.Label_Reel4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Reel5)
        Me.Controls.Add(Me.Label_Reel5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button_Register)
        Me.Controls.Add(Me.TB_HostName)
        Me.Controls.Add(Me.GB_WindowSelect)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "PokerSlots Card by Fenbedex"
        Me.GB_WindowSelect.ResumeLayout(False)
        Me.GB_PayOuts.ResumeLayout(False)
        Me.GB_LargeSize.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
