Partial Class Frm_Module
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents UserLevel_PL As System.Windows.Forms.Panel
    Friend WithEvents User2_CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents password_lab1 As System.Windows.Forms.Label
    Friend WithEvents password_lab3 As System.Windows.Forms.Label
    Friend WithEvents password_lab2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As Global.IXVAVIK.MyCombobox
    Friend WithEvents User2_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As Global.IXVAVIK.MyCombobox
    Friend WithEvents MyControl8 As Global.IXVAVIK.MyControl
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents User1_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox13 As Global.IXVAVIK.MyCombobox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents User2_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox15 As Global.IXVAVIK.MyCombobox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As Global.IXVAVIK.MyCombobox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB19 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB19 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB18 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB18 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB17 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB17 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB20 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB22 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB22 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB21 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB23 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB23 As System.Windows.Forms.CheckBox
    'Windows 窗体设计器所必需的: 以下过程创建并布置上面声明的控件。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New IXVAVIK.MyCombobox()
        Me.MyControl7 = New IXVAVIK.MyControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New IXVAVIK.MyCombobox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New IXVAVIK.MyCombobox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.password_lab1 = New System.Windows.Forms.Label()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.password_lab2 = New System.Windows.Forms.Label()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.password_lab3 = New System.Windows.Forms.Label()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New IXVAVIK.MyCombobox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New IXVAVIK.MyCombobox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New IXVAVIK.MyCombobox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New IXVAVIK.MyCombobox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New IXVAVIK.MyCombobox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New IXVAVIK.MyCombobox()
        Me.MyControl4 = New IXVAVIK.MyControl()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New IXVAVIK.MyCombobox()
        Me.MyControl1 = New IXVAVIK.MyControl()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New IXVAVIK.MyCombobox()
        Me.MyControl2 = New IXVAVIK.MyControl()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New IXVAVIK.MyCombobox()
        Me.MyControl3 = New IXVAVIK.MyControl()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New IXVAVIK.MyCombobox()
        Me.MyControl5 = New IXVAVIK.MyControl()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New IXVAVIK.MyCombobox()
        Me.MyControl6 = New IXVAVIK.MyControl()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New IXVAVIK.MyCombobox()
        Me.MyControl8 = New IXVAVIK.MyControl()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.UserLevel_PL = New System.Windows.Forms.Panel()
        Me.UserLevel_PL1 = New System.Windows.Forms.Panel()
        Me.User1_CB1 = New System.Windows.Forms.CheckBox()
        Me.User2_CB1 = New System.Windows.Forms.CheckBox()
        Me.User1_CB2 = New System.Windows.Forms.CheckBox()
        Me.User2_CB2 = New System.Windows.Forms.CheckBox()
        Me.User1_CB3 = New System.Windows.Forms.CheckBox()
        Me.User2_CB3 = New System.Windows.Forms.CheckBox()
        Me.User1_CB4 = New System.Windows.Forms.CheckBox()
        Me.User2_CB4 = New System.Windows.Forms.CheckBox()
        Me.User1_CB18 = New System.Windows.Forms.CheckBox()
        Me.User2_CB18 = New System.Windows.Forms.CheckBox()
        Me.User1_CB5 = New System.Windows.Forms.CheckBox()
        Me.User2_CB5 = New System.Windows.Forms.CheckBox()
        Me.User1_CB6 = New System.Windows.Forms.CheckBox()
        Me.User2_CB6 = New System.Windows.Forms.CheckBox()
        Me.User1_CB7 = New System.Windows.Forms.CheckBox()
        Me.User2_CB7 = New System.Windows.Forms.CheckBox()
        Me.User1_CB8 = New System.Windows.Forms.CheckBox()
        Me.User2_CB8 = New System.Windows.Forms.CheckBox()
        Me.User1_CB9 = New System.Windows.Forms.CheckBox()
        Me.User2_CB9 = New System.Windows.Forms.CheckBox()
        Me.User1_CB10 = New System.Windows.Forms.CheckBox()
        Me.User2_CB10 = New System.Windows.Forms.CheckBox()
        Me.User1_CB11 = New System.Windows.Forms.CheckBox()
        Me.User2_CB11 = New System.Windows.Forms.CheckBox()
        Me.User1_CB12 = New System.Windows.Forms.CheckBox()
        Me.User2_CB12 = New System.Windows.Forms.CheckBox()
        Me.User1_CB13 = New System.Windows.Forms.CheckBox()
        Me.User2_CB13 = New System.Windows.Forms.CheckBox()
        Me.User1_CB14 = New System.Windows.Forms.CheckBox()
        Me.User2_CB14 = New System.Windows.Forms.CheckBox()
        Me.User1_CB15 = New System.Windows.Forms.CheckBox()
        Me.User2_CB15 = New System.Windows.Forms.CheckBox()
        Me.User1_CB16 = New System.Windows.Forms.CheckBox()
        Me.User2_CB16 = New System.Windows.Forms.CheckBox()
        Me.User1_CB17 = New System.Windows.Forms.CheckBox()
        Me.User2_CB17 = New System.Windows.Forms.CheckBox()
        Me.User1_CB19 = New System.Windows.Forms.CheckBox()
        Me.User2_CB19 = New System.Windows.Forms.CheckBox()
        Me.User1_CB20 = New System.Windows.Forms.CheckBox()
        Me.User2_CB20 = New System.Windows.Forms.CheckBox()
        Me.User1_CB21 = New System.Windows.Forms.CheckBox()
        Me.User2_CB21 = New System.Windows.Forms.CheckBox()
        Me.User1_CB22 = New System.Windows.Forms.CheckBox()
        Me.User2_CB22 = New System.Windows.Forms.CheckBox()
        Me.User1_CB23 = New System.Windows.Forms.CheckBox()
        Me.User2_CB23 = New System.Windows.Forms.CheckBox()
        Me.User1_CB24 = New System.Windows.Forms.CheckBox()
        Me.User2_CB24 = New System.Windows.Forms.CheckBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.UserLevel_PL.SuspendLayout()
        Me.UserLevel_PL1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Panel28)
        Me.Panel1.Controls.Add(Me.Panel27)
        Me.Panel1.Controls.Add(Me.UserLevel_PL)
        Me.Panel1.Controls.Add(Me.UserLevel_PL1)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel21)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.Panel23)
        Me.Panel1.Controls.Add(Me.Panel24)
        Me.Panel1.Controls.Add(Me.Panel26)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.MyControl7)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.Panel14)
        Me.GroupBox7.Controls.Add(Me.Panel15)
        Me.GroupBox7.Controls.Add(Me.Panel16)
        Me.GroupBox7.Controls.Add(Me.CheckBox14)
        Me.GroupBox7.Controls.Add(Me.CheckBox8)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.ComboBox13)
        Me.GroupBox7.Controls.Add(Me.CheckBox9)
        Me.GroupBox7.Controls.Add(Me.CheckBox10)
        Me.GroupBox7.Controls.Add(Me.CheckBox11)
        Me.GroupBox7.Controls.Add(Me.CheckBox12)
        Me.GroupBox7.Controls.Add(Me.CheckBox13)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.ComboBox14)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.ComboBox15)
        Me.GroupBox7.Controls.Add(Me.CheckBox18)
        Me.GroupBox7.Controls.Add(Me.CheckBox19)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(760, 610)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "模块选项"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "模块上电模式"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(150, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'MyControl7
        '
        Me.MyControl7.CNTScale = CType(1, Long)
        Me.MyControl7.CName = "模块地址"
        Me.MyControl7.CNumIncrement = 1
        Me.MyControl7.CNumMax = 254
        Me.MyControl7.CNumMin = 1
        Me.MyControl7.CNumPoint = 0
        Me.MyControl7.CRange = "(1-254)"
        Me.MyControl7.CUnit = ""
        Me.MyControl7.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl7.Location = New System.Drawing.Point(6, 48)
        Me.MyControl7.Name = "MyControl7"
        Me.MyControl7.Size = New System.Drawing.Size(480, 36)
        Me.MyControl7.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "语言选择"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(150, 92)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox3.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "开机模式选择"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(150, 122)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox2.TabIndex = 6
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label4)
        Me.Panel14.Controls.Add(Me.TextBox1)
        Me.Panel14.Controls.Add(Me.password_lab1)
        Me.Panel14.Controls.Add(Me.CheckBox15)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Controls.Add(Me.Label2)
        Me.Panel14.Location = New System.Drawing.Point(6, 152)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(740, 48)
        Me.Panel14.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "密码设置"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(144, 4)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 21)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.UseSystemPasswordChar = True
        '
        'password_lab1
        '
        Me.password_lab1.Enabled = False
        Me.password_lab1.Image = Global.IXVAVIK.My.Resources.Resources.闭眼
        Me.password_lab1.Location = New System.Drawing.Point(268, 4)
        Me.password_lab1.Name = "password_lab1"
        Me.password_lab1.Size = New System.Drawing.Size(24, 21)
        Me.password_lab1.TabIndex = 2
        Me.password_lab1.Tag = "0"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(300, 6)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 3
        Me.CheckBox15.Text = "写入密码"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(144, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "注：所有配置均可设置"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(420, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "注：密码请包含数字、大小写字母。"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label10)
        Me.Panel15.Controls.Add(Me.TextBox2)
        Me.Panel15.Controls.Add(Me.password_lab2)
        Me.Panel15.Controls.Add(Me.CheckBox16)
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.Label15)
        Me.Panel15.Location = New System.Drawing.Point(6, 202)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(740, 48)
        Me.Panel15.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "用户1密码设置"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(144, 4)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 21)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.UseSystemPasswordChar = True
        '
        'password_lab2
        '
        Me.password_lab2.Enabled = False
        Me.password_lab2.Image = Global.IXVAVIK.My.Resources.Resources.闭眼
        Me.password_lab2.Location = New System.Drawing.Point(268, 4)
        Me.password_lab2.Name = "password_lab2"
        Me.password_lab2.Size = New System.Drawing.Size(24, 21)
        Me.password_lab2.TabIndex = 2
        Me.password_lab2.Tag = "0"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(300, 6)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 3
        Me.CheckBox16.Text = "写入用户1密码"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(144, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "注：用户1自定义配置可设置"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(420, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "注：密码请包含数字、大小写字母。"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label23)
        Me.Panel16.Controls.Add(Me.TextBox3)
        Me.Panel16.Controls.Add(Me.password_lab3)
        Me.Panel16.Controls.Add(Me.CheckBox17)
        Me.Panel16.Controls.Add(Me.Label26)
        Me.Panel16.Controls.Add(Me.Label19)
        Me.Panel16.Location = New System.Drawing.Point(6, 252)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(740, 48)
        Me.Panel16.TabIndex = 9
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "用户2密码设置"
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(144, 4)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 21)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.UseSystemPasswordChar = True
        '
        'password_lab3
        '
        Me.password_lab3.Enabled = False
        Me.password_lab3.Image = Global.IXVAVIK.My.Resources.Resources.闭眼
        Me.password_lab3.Location = New System.Drawing.Point(268, 4)
        Me.password_lab3.Name = "password_lab3"
        Me.password_lab3.Size = New System.Drawing.Size(24, 21)
        Me.password_lab3.TabIndex = 2
        Me.password_lab3.Tag = "0"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(300, 6)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.TabIndex = 3
        Me.CheckBox17.Text = "写入用户2密码"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(144, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "注：用户2自定义配置可设置"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(420, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "注：密码请包含数字、大小写字母。"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(12, 304)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.TabIndex = 10
        Me.CheckBox14.Text = "USB关闭"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(12, 334)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 11
        Me.CheckBox8.Text = "自检不正常强制回手动使能"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 366)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "发动机故障动作"
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(150, 362)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox13.TabIndex = 13
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(12, 394)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 14
        Me.CheckBox9.Text = "安全级报警动作"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(12, 424)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 15
        Me.CheckBox10.Text = "半自动模式手动分闸使能"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(12, 454)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 16
        Me.CheckBox11.Text = "停机中再起动"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(12, 484)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 17
        Me.CheckBox12.Text = "T54备车完毕使能"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(12, 514)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 18
        Me.CheckBox13.Text = "手动模式AVR使能"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 546)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "控制器类型"
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(150, 542)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox14.TabIndex = 20
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 576)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "轴带工作模式"
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(150, 572)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox15.TabIndex = 22
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(400, 572)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.TabIndex = 23
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox18.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(400, 572)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.TabIndex = 24
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox19.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ComboBox9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ComboBox11)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 630)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 145)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "串口设置"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "波特率"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(150, 22)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox9.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(340, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "9600"
        Me.Label6.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "数据位"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(150, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "8"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "奇偶校验位"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(150, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "无"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "停止位"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(150, 112)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox11.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(340, 116)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "2"
        Me.Label16.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.Panel9)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.Panel11)
        Me.GroupBox1.Controls.Add(Me.Panel12)
        Me.GroupBox1.Controls.Add(Me.Panel13)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 785)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 656)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "扩展模块选择及通信失败设置"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox4)
        Me.Panel8.Location = New System.Drawing.Point(8, 20)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(744, 86)
        Me.Panel8.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "DIN16(输入口扩展模块)1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Controls.Add(Me.MyControl4)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(6, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(730, 40)
        Me.Panel4.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "报警类型"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox4.TabIndex = 1
        '
        'MyControl4
        '
        Me.MyControl4.CNTScale = CType(10, Long)
        Me.MyControl4.CName = "延时"
        Me.MyControl4.CNumIncrement = 0.1
        Me.MyControl4.CNumMax = 999.9
        Me.MyControl4.CNumMin = 1
        Me.MyControl4.CNumPoint = 1
        Me.MyControl4.CRange = "(1.0-999.9)s"
        Me.MyControl4.CUnit = "s"
        Me.MyControl4.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl4.Location = New System.Drawing.Point(240, 2)
        Me.MyControl4.Name = "MyControl4"
        Me.MyControl4.Size = New System.Drawing.Size(480, 36)
        Me.MyControl4.TabIndex = 2
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox3)
        Me.Panel9.Location = New System.Drawing.Point(8, 110)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(744, 86)
        Me.Panel9.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "DIN16(输入口扩展模块)2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Controls.Add(Me.MyControl1)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(6, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(730, 40)
        Me.Panel2.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "报警类型"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox5.TabIndex = 1
        '
        'MyControl1
        '
        Me.MyControl1.CNTScale = CType(10, Long)
        Me.MyControl1.CName = "延时"
        Me.MyControl1.CNumIncrement = 0.1
        Me.MyControl1.CNumMax = 999.9
        Me.MyControl1.CNumMin = 1
        Me.MyControl1.CNumPoint = 1
        Me.MyControl1.CRange = "(1.0-999.9)s"
        Me.MyControl1.CUnit = "s"
        Me.MyControl1.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl1.Location = New System.Drawing.Point(240, 2)
        Me.MyControl1.Name = "MyControl1"
        Me.MyControl1.Size = New System.Drawing.Size(480, 36)
        Me.MyControl1.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.GroupBox5)
        Me.Panel10.Location = New System.Drawing.Point(8, 200)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(744, 86)
        Me.Panel10.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.Panel3)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "DOUT16(输出口扩展模块)1"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.ComboBox6)
        Me.Panel3.Controls.Add(Me.MyControl2)
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(6, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(730, 40)
        Me.Panel3.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "报警类型"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox6.TabIndex = 1
        '
        'MyControl2
        '
        Me.MyControl2.CNTScale = CType(10, Long)
        Me.MyControl2.CName = "延时"
        Me.MyControl2.CNumIncrement = 0.1
        Me.MyControl2.CNumMax = 999.9
        Me.MyControl2.CNumMin = 1
        Me.MyControl2.CNumPoint = 1
        Me.MyControl2.CRange = "(1.0-999.9)s"
        Me.MyControl2.CUnit = "s"
        Me.MyControl2.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl2.Location = New System.Drawing.Point(240, 2)
        Me.MyControl2.Name = "MyControl2"
        Me.MyControl2.Size = New System.Drawing.Size(480, 36)
        Me.MyControl2.TabIndex = 2
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.GroupBox6)
        Me.Panel11.Location = New System.Drawing.Point(8, 290)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(744, 86)
        Me.Panel11.TabIndex = 3
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        Me.GroupBox6.Controls.Add(Me.Panel5)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 0
        Me.CheckBox4.Text = "DOUT16(输出口扩展模块)2"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.ComboBox7)
        Me.Panel5.Controls.Add(Me.MyControl3)
        Me.Panel5.Enabled = False
        Me.Panel5.Location = New System.Drawing.Point(6, 40)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(730, 40)
        Me.Panel5.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "报警类型"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox7.TabIndex = 1
        '
        'MyControl3
        '
        Me.MyControl3.CNTScale = CType(10, Long)
        Me.MyControl3.CName = "延时"
        Me.MyControl3.CNumIncrement = 0.1
        Me.MyControl3.CNumMax = 999.9
        Me.MyControl3.CNumMin = 1
        Me.MyControl3.CNumPoint = 1
        Me.MyControl3.CRange = "(1.0-999.9)s"
        Me.MyControl3.CUnit = "s"
        Me.MyControl3.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl3.Location = New System.Drawing.Point(240, 2)
        Me.MyControl3.Name = "MyControl3"
        Me.MyControl3.Size = New System.Drawing.Size(480, 36)
        Me.MyControl3.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.GroupBox8)
        Me.Panel12.Location = New System.Drawing.Point(8, 380)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(744, 86)
        Me.Panel12.TabIndex = 4
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox6)
        Me.GroupBox8.Controls.Add(Me.Panel6)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Text = "LA16(LED显示扩展模块)1"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.ComboBox8)
        Me.Panel6.Controls.Add(Me.MyControl5)
        Me.Panel6.Enabled = False
        Me.Panel6.Location = New System.Drawing.Point(6, 40)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(730, 40)
        Me.Panel6.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "报警类型"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox8.TabIndex = 1
        '
        'MyControl5
        '
        Me.MyControl5.CNTScale = CType(10, Long)
        Me.MyControl5.CName = "延时"
        Me.MyControl5.CNumIncrement = 0.1
        Me.MyControl5.CNumMax = 999.9
        Me.MyControl5.CNumMin = 1
        Me.MyControl5.CNumPoint = 1
        Me.MyControl5.CRange = "(1.0-999.9)s"
        Me.MyControl5.CUnit = "s"
        Me.MyControl5.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl5.Location = New System.Drawing.Point(240, 2)
        Me.MyControl5.Name = "MyControl5"
        Me.MyControl5.Size = New System.Drawing.Size(480, 36)
        Me.MyControl5.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.GroupBox9)
        Me.Panel13.Location = New System.Drawing.Point(8, 470)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(744, 86)
        Me.Panel13.TabIndex = 5
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox5)
        Me.GroupBox9.Controls.Add(Me.Panel7)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.Text = "LA16(LED显示扩展模块)2"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.ComboBox10)
        Me.Panel7.Controls.Add(Me.MyControl6)
        Me.Panel7.Enabled = False
        Me.Panel7.Location = New System.Drawing.Point(6, 40)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(730, 40)
        Me.Panel7.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "报警类型"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox10.TabIndex = 1
        '
        'MyControl6
        '
        Me.MyControl6.CNTScale = CType(10, Long)
        Me.MyControl6.CName = "延时"
        Me.MyControl6.CNumIncrement = 0.1
        Me.MyControl6.CNumMax = 999.9
        Me.MyControl6.CNumMin = 1
        Me.MyControl6.CNumPoint = 1
        Me.MyControl6.CRange = "(1.0-999.9)s"
        Me.MyControl6.CUnit = "s"
        Me.MyControl6.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl6.Location = New System.Drawing.Point(240, 2)
        Me.MyControl6.Name = "MyControl6"
        Me.MyControl6.Size = New System.Drawing.Size(480, 36)
        Me.MyControl6.TabIndex = 2
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Controls.Add(Me.Panel25)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 560)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(744, 86)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(10, 18)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "HMP300模块"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label27)
        Me.Panel25.Controls.Add(Me.ComboBox12)
        Me.Panel25.Controls.Add(Me.MyControl8)
        Me.Panel25.Enabled = False
        Me.Panel25.Location = New System.Drawing.Point(6, 40)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(730, 40)
        Me.Panel25.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "报警类型"
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(80, 8)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox12.TabIndex = 1
        '
        'MyControl8
        '
        Me.MyControl8.CNTScale = CType(10, Long)
        Me.MyControl8.CName = "延时"
        Me.MyControl8.CNumIncrement = 0.1
        Me.MyControl8.CNumMax = 999.9
        Me.MyControl8.CNumMin = 1
        Me.MyControl8.CNumPoint = 1
        Me.MyControl8.CRange = "(1.0-999.9)s"
        Me.MyControl8.CUnit = "s"
        Me.MyControl8.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        Me.MyControl8.Location = New System.Drawing.Point(240, 2)
        Me.MyControl8.Name = "MyControl8"
        Me.MyControl8.Size = New System.Drawing.Size(480, 36)
        Me.MyControl8.TabIndex = 2
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label31)
        Me.Panel28.Controls.Add(Me.TextBox4)
        Me.Panel28.Controls.Add(Me.Label32)
        Me.Panel28.Controls.Add(Me.TextBox5)
        Me.Panel28.Controls.Add(Me.Label33)
        Me.Panel28.Controls.Add(Me.TextBox6)
        Me.Panel28.Controls.Add(Me.Label36)
        Me.Panel28.Controls.Add(Me.TextBox7)
        Me.Panel28.Controls.Add(Me.Label35)
        Me.Panel28.Controls.Add(Me.TextBox8)
        Me.Panel28.Location = New System.Drawing.Point(10, 1451)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(760, 66)
        Me.Panel28.TabIndex = 3
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "主发DG名称"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(116, 8)
        Me.TextBox4.MaxLength = 2
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 21)
        Me.TextBox4.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(256, 12)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "轴发SG名称"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(366, 8)
        Me.TextBox5.MaxLength = 2
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox5.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(506, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "岸电SC名称"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(616, 8)
        Me.TextBox6.MaxLength = 2
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 21)
        Me.TextBox6.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "停泊BG名称"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(116, 38)
        Me.TextBox7.MaxLength = 2
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(80, 21)
        Me.TextBox7.TabIndex = 7
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(256, 42)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "母联开关BTB名称"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(366, 38)
        Me.TextBox8.MaxLength = 3
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(80, 21)
        Me.TextBox8.TabIndex = 9
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label34)
        Me.Panel27.Controls.Add(Me.TextBox9)
        Me.Panel27.Controls.Add(Me.Label38)
        Me.Panel27.Controls.Add(Me.TextBox10)
        Me.Panel27.Controls.Add(Me.Label37)
        Me.Panel27.Controls.Add(Me.TextBox11)
        Me.Panel27.Controls.Add(Me.Label39)
        Me.Panel27.Controls.Add(Me.TextBox12)
        Me.Panel27.Controls.Add(Me.Label43)
        Me.Panel27.Controls.Add(Me.TextBox13)
        Me.Panel27.Controls.Add(Me.Label41)
        Me.Panel27.Controls.Add(Me.TextBox14)
        Me.Panel27.Controls.Add(Me.Label42)
        Me.Panel27.Controls.Add(Me.TextBox15)
        Me.Panel27.Controls.Add(Me.Label40)
        Me.Panel27.Controls.Add(Me.TextBox16)
        Me.Panel27.Controls.Add(Me.Label47)
        Me.Panel27.Controls.Add(Me.TextBox17)
        Me.Panel27.Location = New System.Drawing.Point(10, 1521)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(760, 100)
        Me.Panel27.TabIndex = 4
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "主发DG01名称"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(116, 8)
        Me.TextBox9.MaxLength = 4
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(80, 21)
        Me.TextBox9.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(256, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "主发DG02名称"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(366, 8)
        Me.TextBox10.MaxLength = 4
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(80, 21)
        Me.TextBox10.TabIndex = 3
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(506, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "主发DG03名称"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(616, 8)
        Me.TextBox11.MaxLength = 4
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(80, 21)
        Me.TextBox11.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "主发DG04名称"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(116, 38)
        Me.TextBox12.MaxLength = 4
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(80, 21)
        Me.TextBox12.TabIndex = 7
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(256, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "主发DG05名称"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(366, 38)
        Me.TextBox13.MaxLength = 4
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(80, 21)
        Me.TextBox13.TabIndex = 9
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(506, 42)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "主发DG06名称"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(616, 38)
        Me.TextBox14.MaxLength = 4
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(80, 21)
        Me.TextBox14.TabIndex = 11
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 72)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "主发DG07名称"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(116, 68)
        Me.TextBox15.MaxLength = 4
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(80, 21)
        Me.TextBox15.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(256, 72)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "主发DG08名称"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(366, 68)
        Me.TextBox16.MaxLength = 4
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(80, 21)
        Me.TextBox16.TabIndex = 15
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(506, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 16
        Me.Label47.Text = "主发DG09名称"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(616, 68)
        Me.TextBox17.MaxLength = 4
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(80, 21)
        Me.TextBox17.TabIndex = 17
        '
        'UserLevel_PL
        '
        Me.UserLevel_PL.Controls.Add(Me.User1_CB1)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB1)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB2)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB2)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB3)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB3)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB4)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB4)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB18)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB18)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB5)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB5)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB6)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB6)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB7)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB7)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB8)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB8)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB10)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB10)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB11)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB11)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB12)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB12)
        Me.UserLevel_PL.Location = New System.Drawing.Point(780, 32)
        Me.UserLevel_PL.Name = "UserLevel_PL"
        Me.UserLevel_PL.Size = New System.Drawing.Size(180, 1273)
        Me.UserLevel_PL.TabIndex = 5
        Me.UserLevel_PL.Visible = False
        '
        'UserLevel_PL1
        '
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB13)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB13)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB14)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB14)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB15)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB15)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB16)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB16)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB17)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB17)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB19)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB19)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB20)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB20)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB21)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB21)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB22)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB22)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB23)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB23)
        Me.UserLevel_PL1.Controls.Add(Me.User1_CB24)
        Me.UserLevel_PL1.Controls.Add(Me.User2_CB24)
        Me.UserLevel_PL1.Location = New System.Drawing.Point(970, 312)
        Me.UserLevel_PL1.Name = "UserLevel_PL1"
        Me.UserLevel_PL1.Size = New System.Drawing.Size(180, 1177)
        Me.UserLevel_PL1.TabIndex = 6
        Me.UserLevel_PL1.Visible = False
        '
        'User1_CB1
        '
        Me.User1_CB1.AutoSize = True
        Me.User1_CB1.Location = New System.Drawing.Point(4, 4)
        Me.User1_CB1.Name = "User1_CB1"
        Me.User1_CB1.TabIndex = 0
        Me.User1_CB1.Text = "操作员"
        Me.User1_CB1.UseVisualStyleBackColor = True
        '
        'User2_CB1
        '
        Me.User2_CB1.AutoSize = True
        Me.User2_CB1.Location = New System.Drawing.Point(90, 4)
        Me.User2_CB1.Name = "User2_CB1"
        Me.User2_CB1.TabIndex = 1
        Me.User2_CB1.Text = "技术员"
        Me.User2_CB1.UseVisualStyleBackColor = True
        '
        'User1_CB2
        '
        Me.User1_CB2.AutoSize = True
        Me.User1_CB2.Location = New System.Drawing.Point(4, 34)
        Me.User1_CB2.Name = "User1_CB2"
        Me.User1_CB2.TabIndex = 2
        Me.User1_CB2.Text = "操作员"
        Me.User1_CB2.UseVisualStyleBackColor = True
        '
        'User2_CB2
        '
        Me.User2_CB2.AutoSize = True
        Me.User2_CB2.Location = New System.Drawing.Point(90, 34)
        Me.User2_CB2.Name = "User2_CB2"
        Me.User2_CB2.TabIndex = 3
        Me.User2_CB2.Text = "技术员"
        Me.User2_CB2.UseVisualStyleBackColor = True
        '
        'User1_CB3
        '
        Me.User1_CB3.AutoSize = True
        Me.User1_CB3.Location = New System.Drawing.Point(4, 74)
        Me.User1_CB3.Name = "User1_CB3"
        Me.User1_CB3.TabIndex = 4
        Me.User1_CB3.Text = "操作员"
        Me.User1_CB3.UseVisualStyleBackColor = True
        '
        'User2_CB3
        '
        Me.User2_CB3.AutoSize = True
        Me.User2_CB3.Location = New System.Drawing.Point(90, 74)
        Me.User2_CB3.Name = "User2_CB3"
        Me.User2_CB3.TabIndex = 5
        Me.User2_CB3.Text = "技术员"
        Me.User2_CB3.UseVisualStyleBackColor = True
        '
        'User1_CB4
        '
        Me.User1_CB4.AutoSize = True
        Me.User1_CB4.Location = New System.Drawing.Point(4, 134)
        Me.User1_CB4.Name = "User1_CB4"
        Me.User1_CB4.TabIndex = 6
        Me.User1_CB4.Text = "操作员"
        Me.User1_CB4.UseVisualStyleBackColor = True
        '
        'User2_CB4
        '
        Me.User2_CB4.AutoSize = True
        Me.User2_CB4.Location = New System.Drawing.Point(90, 134)
        Me.User2_CB4.Name = "User2_CB4"
        Me.User2_CB4.TabIndex = 7
        Me.User2_CB4.Text = "技术员"
        Me.User2_CB4.UseVisualStyleBackColor = True
        '
        'User1_CB18
        '
        Me.User1_CB18.AutoSize = True
        Me.User1_CB18.Location = New System.Drawing.Point(4, 104)
        Me.User1_CB18.Name = "User1_CB18"
        Me.User1_CB18.TabIndex = 8
        Me.User1_CB18.Text = "操作员"
        Me.User1_CB18.UseVisualStyleBackColor = True
        '
        'User2_CB18
        '
        Me.User2_CB18.AutoSize = True
        Me.User2_CB18.Location = New System.Drawing.Point(90, 104)
        Me.User2_CB18.Name = "User2_CB18"
        Me.User2_CB18.TabIndex = 9
        Me.User2_CB18.Text = "技术员"
        Me.User2_CB18.UseVisualStyleBackColor = True
        '
        'User1_CB5
        '
        Me.User1_CB5.AutoSize = True
        Me.User1_CB5.Location = New System.Drawing.Point(4, 797)
        Me.User1_CB5.Name = "User1_CB5"
        Me.User1_CB5.TabIndex = 10
        Me.User1_CB5.Text = "操作员"
        Me.User1_CB5.UseVisualStyleBackColor = True
        '
        'User2_CB5
        '
        Me.User2_CB5.AutoSize = True
        Me.User2_CB5.Location = New System.Drawing.Point(90, 797)
        Me.User2_CB5.Name = "User2_CB5"
        Me.User2_CB5.TabIndex = 11
        Me.User2_CB5.Text = "技术员"
        Me.User2_CB5.UseVisualStyleBackColor = True
        '
        'User1_CB6
        '
        Me.User1_CB6.AutoSize = True
        Me.User1_CB6.Location = New System.Drawing.Point(4, 887)
        Me.User1_CB6.Name = "User1_CB6"
        Me.User1_CB6.TabIndex = 12
        Me.User1_CB6.Text = "操作员"
        Me.User1_CB6.UseVisualStyleBackColor = True
        '
        'User2_CB6
        '
        Me.User2_CB6.AutoSize = True
        Me.User2_CB6.Location = New System.Drawing.Point(90, 887)
        Me.User2_CB6.Name = "User2_CB6"
        Me.User2_CB6.TabIndex = 13
        Me.User2_CB6.Text = "技术员"
        Me.User2_CB6.UseVisualStyleBackColor = True
        '
        'User1_CB7
        '
        Me.User1_CB7.AutoSize = True
        Me.User1_CB7.Location = New System.Drawing.Point(4, 977)
        Me.User1_CB7.Name = "User1_CB7"
        Me.User1_CB7.TabIndex = 14
        Me.User1_CB7.Text = "操作员"
        Me.User1_CB7.UseVisualStyleBackColor = True
        '
        'User2_CB7
        '
        Me.User2_CB7.AutoSize = True
        Me.User2_CB7.Location = New System.Drawing.Point(90, 977)
        Me.User2_CB7.Name = "User2_CB7"
        Me.User2_CB7.TabIndex = 15
        Me.User2_CB7.Text = "技术员"
        Me.User2_CB7.UseVisualStyleBackColor = True
        '
        'User1_CB8
        '
        Me.User1_CB8.AutoSize = True
        Me.User1_CB8.Location = New System.Drawing.Point(4, 1067)
        Me.User1_CB8.Name = "User1_CB8"
        Me.User1_CB8.TabIndex = 16
        Me.User1_CB8.Text = "操作员"
        Me.User1_CB8.UseVisualStyleBackColor = True
        '
        'User2_CB8
        '
        Me.User2_CB8.AutoSize = True
        Me.User2_CB8.Location = New System.Drawing.Point(90, 1067)
        Me.User2_CB8.Name = "User2_CB8"
        Me.User2_CB8.TabIndex = 17
        Me.User2_CB8.Text = "技术员"
        Me.User2_CB8.UseVisualStyleBackColor = True
        '
        'User1_CB9
        '
        Me.User1_CB9.AutoSize = True
        Me.User1_CB9.Location = New System.Drawing.Point(4, 1157)
        Me.User1_CB9.Name = "User1_CB9"
        Me.User1_CB9.TabIndex = 18
        Me.User1_CB9.Text = "操作员"
        Me.User1_CB9.UseVisualStyleBackColor = True
        '
        'User2_CB9
        '
        Me.User2_CB9.AutoSize = True
        Me.User2_CB9.Location = New System.Drawing.Point(90, 1157)
        Me.User2_CB9.Name = "User2_CB9"
        Me.User2_CB9.TabIndex = 19
        Me.User2_CB9.Text = "技术员"
        Me.User2_CB9.UseVisualStyleBackColor = True
        '
        'User1_CB10
        '
        Me.User1_CB10.AutoSize = True
        Me.User1_CB10.Location = New System.Drawing.Point(4, 1247)
        Me.User1_CB10.Name = "User1_CB10"
        Me.User1_CB10.TabIndex = 20
        Me.User1_CB10.Text = "操作员"
        Me.User1_CB10.UseVisualStyleBackColor = True
        '
        'User2_CB10
        '
        Me.User2_CB10.AutoSize = True
        Me.User2_CB10.Location = New System.Drawing.Point(90, 1247)
        Me.User2_CB10.Name = "User2_CB10"
        Me.User2_CB10.TabIndex = 21
        Me.User2_CB10.Text = "技术员"
        Me.User2_CB10.UseVisualStyleBackColor = True
        '
        'User1_CB11
        '
        Me.User1_CB11.AutoSize = True
        Me.User1_CB11.Location = New System.Drawing.Point(4, 624)
        Me.User1_CB11.Name = "User1_CB11"
        Me.User1_CB11.TabIndex = 22
        Me.User1_CB11.Text = "操作员"
        Me.User1_CB11.UseVisualStyleBackColor = True
        '
        'User2_CB11
        '
        Me.User2_CB11.AutoSize = True
        Me.User2_CB11.Location = New System.Drawing.Point(90, 624)
        Me.User2_CB11.Name = "User2_CB11"
        Me.User2_CB11.TabIndex = 23
        Me.User2_CB11.Text = "技术员"
        Me.User2_CB11.UseVisualStyleBackColor = True
        '
        'User1_CB12
        '
        Me.User1_CB12.AutoSize = True
        Me.User1_CB12.Location = New System.Drawing.Point(4, 714)
        Me.User1_CB12.Name = "User1_CB12"
        Me.User1_CB12.TabIndex = 24
        Me.User1_CB12.Text = "操作员"
        Me.User1_CB12.UseVisualStyleBackColor = True
        '
        'User2_CB12
        '
        Me.User2_CB12.AutoSize = True
        Me.User2_CB12.Location = New System.Drawing.Point(90, 714)
        Me.User2_CB12.Name = "User2_CB12"
        Me.User2_CB12.TabIndex = 25
        Me.User2_CB12.Text = "技术员"
        Me.User2_CB12.UseVisualStyleBackColor = True
        '
        'User1_CB13
        '
        Me.User1_CB13.AutoSize = True
        Me.User1_CB13.Location = New System.Drawing.Point(4, 34)
        Me.User1_CB13.Name = "User1_CB13"
        Me.User1_CB13.TabIndex = 0
        Me.User1_CB13.Text = "操作员"
        Me.User1_CB13.UseVisualStyleBackColor = True
        '
        'User2_CB13
        '
        Me.User2_CB13.AutoSize = True
        Me.User2_CB13.Location = New System.Drawing.Point(90, 34)
        Me.User2_CB13.Name = "User2_CB13"
        Me.User2_CB13.TabIndex = 1
        Me.User2_CB13.Text = "技术员"
        Me.User2_CB13.UseVisualStyleBackColor = True
        '
        'User1_CB14
        '
        Me.User1_CB14.AutoSize = True
        Me.User1_CB14.Location = New System.Drawing.Point(4, 64)
        Me.User1_CB14.Name = "User1_CB14"
        Me.User1_CB14.TabIndex = 2
        Me.User1_CB14.Text = "操作员"
        Me.User1_CB14.UseVisualStyleBackColor = True
        '
        'User2_CB14
        '
        Me.User2_CB14.AutoSize = True
        Me.User2_CB14.Location = New System.Drawing.Point(90, 64)
        Me.User2_CB14.Name = "User2_CB14"
        Me.User2_CB14.TabIndex = 3
        Me.User2_CB14.Text = "技术员"
        Me.User2_CB14.UseVisualStyleBackColor = True
        '
        'User1_CB15
        '
        Me.User1_CB15.AutoSize = True
        Me.User1_CB15.Location = New System.Drawing.Point(4, 94)
        Me.User1_CB15.Name = "User1_CB15"
        Me.User1_CB15.TabIndex = 4
        Me.User1_CB15.Text = "操作员"
        Me.User1_CB15.UseVisualStyleBackColor = True
        '
        'User2_CB15
        '
        Me.User2_CB15.AutoSize = True
        Me.User2_CB15.Location = New System.Drawing.Point(90, 94)
        Me.User2_CB15.Name = "User2_CB15"
        Me.User2_CB15.TabIndex = 5
        Me.User2_CB15.Text = "技术员"
        Me.User2_CB15.UseVisualStyleBackColor = True
        '
        'User1_CB16
        '
        Me.User1_CB16.AutoSize = True
        Me.User1_CB16.Location = New System.Drawing.Point(4, 124)
        Me.User1_CB16.Name = "User1_CB16"
        Me.User1_CB16.TabIndex = 6
        Me.User1_CB16.Text = "操作员"
        Me.User1_CB16.UseVisualStyleBackColor = True
        '
        'User2_CB16
        '
        Me.User2_CB16.AutoSize = True
        Me.User2_CB16.Location = New System.Drawing.Point(90, 124)
        Me.User2_CB16.Name = "User2_CB16"
        Me.User2_CB16.TabIndex = 7
        Me.User2_CB16.Text = "技术员"
        Me.User2_CB16.UseVisualStyleBackColor = True
        '
        'User1_CB17
        '
        Me.User1_CB17.AutoSize = True
        Me.User1_CB17.Location = New System.Drawing.Point(4, 154)
        Me.User1_CB17.Name = "User1_CB17"
        Me.User1_CB17.TabIndex = 8
        Me.User1_CB17.Text = "操作员"
        Me.User1_CB17.UseVisualStyleBackColor = True
        '
        'User2_CB17
        '
        Me.User2_CB17.AutoSize = True
        Me.User2_CB17.Location = New System.Drawing.Point(90, 154)
        Me.User2_CB17.Name = "User2_CB17"
        Me.User2_CB17.TabIndex = 9
        Me.User2_CB17.Text = "技术员"
        Me.User2_CB17.UseVisualStyleBackColor = True
        '
        'User1_CB19
        '
        Me.User1_CB19.AutoSize = True
        Me.User1_CB19.Location = New System.Drawing.Point(4, 184)
        Me.User1_CB19.Name = "User1_CB19"
        Me.User1_CB19.TabIndex = 10
        Me.User1_CB19.Text = "操作员"
        Me.User1_CB19.UseVisualStyleBackColor = True
        '
        'User2_CB19
        '
        Me.User2_CB19.AutoSize = True
        Me.User2_CB19.Location = New System.Drawing.Point(90, 184)
        Me.User2_CB19.Name = "User2_CB19"
        Me.User2_CB19.TabIndex = 11
        Me.User2_CB19.Text = "技术员"
        Me.User2_CB19.UseVisualStyleBackColor = True
        '
        'User1_CB20
        '
        Me.User1_CB20.AutoSize = True
        Me.User1_CB20.Location = New System.Drawing.Point(4, 214)
        Me.User1_CB20.Name = "User1_CB20"
        Me.User1_CB20.TabIndex = 12
        Me.User1_CB20.Text = "操作员"
        Me.User1_CB20.UseVisualStyleBackColor = True
        '
        'User2_CB20
        '
        Me.User2_CB20.AutoSize = True
        Me.User2_CB20.Location = New System.Drawing.Point(90, 214)
        Me.User2_CB20.Name = "User2_CB20"
        Me.User2_CB20.TabIndex = 13
        Me.User2_CB20.Text = "技术员"
        Me.User2_CB20.UseVisualStyleBackColor = True
        '
        'User1_CB21
        '
        Me.User1_CB21.AutoSize = True
        Me.User1_CB21.Location = New System.Drawing.Point(4, 244)
        Me.User1_CB21.Name = "User1_CB21"
        Me.User1_CB21.TabIndex = 14
        Me.User1_CB21.Text = "操作员"
        Me.User1_CB21.UseVisualStyleBackColor = True
        '
        'User2_CB21
        '
        Me.User2_CB21.AutoSize = True
        Me.User2_CB21.Location = New System.Drawing.Point(90, 244)
        Me.User2_CB21.Name = "User2_CB21"
        Me.User2_CB21.TabIndex = 15
        Me.User2_CB21.Text = "技术员"
        Me.User2_CB21.UseVisualStyleBackColor = True
        '
        'User1_CB22
        '
        Me.User1_CB22.AutoSize = True
        Me.User1_CB22.Location = New System.Drawing.Point(4, 274)
        Me.User1_CB22.Name = "User1_CB22"
        Me.User1_CB22.TabIndex = 16
        Me.User1_CB22.Text = "操作员"
        Me.User1_CB22.UseVisualStyleBackColor = True
        '
        'User2_CB22
        '
        Me.User2_CB22.AutoSize = True
        Me.User2_CB22.Location = New System.Drawing.Point(90, 274)
        Me.User2_CB22.Name = "User2_CB22"
        Me.User2_CB22.TabIndex = 17
        Me.User2_CB22.Text = "技术员"
        Me.User2_CB22.UseVisualStyleBackColor = True
        '
        'User1_CB23
        '
        Me.User1_CB23.AutoSize = True
        Me.User1_CB23.Location = New System.Drawing.Point(4, 4)
        Me.User1_CB23.Name = "User1_CB23"
        Me.User1_CB23.TabIndex = 18
        Me.User1_CB23.Text = "操作员"
        Me.User1_CB23.UseVisualStyleBackColor = True
        '
        'User2_CB23
        '
        Me.User2_CB23.AutoSize = True
        Me.User2_CB23.Location = New System.Drawing.Point(90, 4)
        Me.User2_CB23.Name = "User2_CB23"
        Me.User2_CB23.TabIndex = 19
        Me.User2_CB23.Text = "技术员"
        Me.User2_CB23.UseVisualStyleBackColor = True
        '
        'User1_CB24
        '
        Me.User1_CB24.AutoSize = True
        Me.User1_CB24.Location = New System.Drawing.Point(4, 1151)
        Me.User1_CB24.Name = "User1_CB24"
        Me.User1_CB24.TabIndex = 20
        Me.User1_CB24.Text = "操作员"
        Me.User1_CB24.UseVisualStyleBackColor = True
        '
        'User2_CB24
        '
        Me.User2_CB24.AutoSize = True
        Me.User2_CB24.Location = New System.Drawing.Point(90, 1151)
        Me.User2_CB24.Name = "User2_CB24"
        Me.User2_CB24.TabIndex = 21
        Me.User2_CB24.Text = "技术员"
        Me.User2_CB24.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(0, 0)
        Me.Panel17.TabIndex = 7
        Me.Panel17.Visible = False
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(0, 0)
        Me.Panel18.TabIndex = 8
        Me.Panel18.Visible = False
        '
        'Panel19
        '
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(0, 0)
        Me.Panel19.TabIndex = 9
        Me.Panel19.Visible = False
        '
        'Panel20
        '
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(0, 0)
        Me.Panel20.TabIndex = 10
        Me.Panel20.Visible = False
        '
        'Panel21
        '
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(0, 0)
        Me.Panel21.TabIndex = 11
        Me.Panel21.Visible = False
        '
        'Panel22
        '
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(0, 0)
        Me.Panel22.TabIndex = 12
        Me.Panel22.Visible = False
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(0, 0)
        Me.Panel23.TabIndex = 13
        Me.Panel23.Visible = False
        '
        'Panel24
        '
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(0, 0)
        Me.Panel24.TabIndex = 14
        Me.Panel24.Visible = False
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(0, 0)
        Me.Panel26.TabIndex = 15
        Me.Panel26.Visible = False
        '
        'Frm_Module
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1160, 700)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Module"
        Me.Text = "模块设置"
        Me.UserLevel_PL1.ResumeLayout(False)
        Me.UserLevel_PL1.PerformLayout()
        Me.UserLevel_PL.ResumeLayout(False)
        Me.UserLevel_PL.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
