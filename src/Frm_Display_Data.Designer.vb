<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Display_Data
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TmrDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label59 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label97 = New System.Windows.Forms.Label
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Label99 = New System.Windows.Forms.Label
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Label108 = New System.Windows.Forms.Label
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Label110 = New System.Windows.Forms.Label
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Label112 = New System.Windows.Forms.Label
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Label114 = New System.Windows.Forms.Label
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Label116 = New System.Windows.Forms.Label
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Label117 = New System.Windows.Forms.Label
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Label118 = New System.Windows.Forms.Label
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Label119 = New System.Windows.Forms.Label
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Label120 = New System.Windows.Forms.Label
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Label121 = New System.Windows.Forms.Label
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupBox17.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 300
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Panel3)
        Me.GroupBox17.Controls.Add(Me.Label2)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label66)
        Me.GroupBox17.Controls.Add(Me.Label3)
        Me.GroupBox17.Controls.Add(Me.Label55)
        Me.GroupBox17.Controls.Add(Me.Label4)
        Me.GroupBox17.Controls.Add(Me.Label54)
        Me.GroupBox17.Controls.Add(Me.Label9)
        Me.GroupBox17.Controls.Add(Me.Label53)
        Me.GroupBox17.Controls.Add(Me.Label10)
        Me.GroupBox17.Controls.Add(Me.Label52)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.Label51)
        Me.GroupBox17.Controls.Add(Me.Label25)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.Label20)
        Me.GroupBox17.Controls.Add(Me.Label49)
        Me.GroupBox17.Controls.Add(Me.Label14)
        Me.GroupBox17.Controls.Add(Me.Label69)
        Me.GroupBox17.Controls.Add(Me.Label41)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.Controls.Add(Me.Label48)
        Me.GroupBox17.Controls.Add(Me.Label12)
        Me.GroupBox17.Controls.Add(Me.Label57)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(290, 244)
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.Text = "开关量输入"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.PictureBox7)
        Me.Panel3.Controls.Add(Me.PictureBox8)
        Me.Panel3.Controls.Add(Me.PictureBox9)
        Me.Panel3.Controls.Add(Me.PictureBox10)
        Me.Panel3.Controls.Add(Me.PictureBox11)
        Me.Panel3.Controls.Add(Me.PictureBox12)
        Me.Panel3.Controls.Add(Me.PictureBox13)
        Me.Panel3.Location = New System.Drawing.Point(250, 14)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(36, 222)
        Me.Panel3.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "T52"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(44, 18)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(200, 16)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "合闸输入"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox1.Location = New System.Drawing.Point(10, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabStop = False
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(44, 36)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(200, 16)
        Me.Label66.TabIndex = 3
        Me.Label66.Visible = False
        Me.Label66.Text = "发动机运行"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox2.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "T53"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(44, 36)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(200, 16)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "手动模式输入"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox3.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "T54"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(44, 54)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(200, 16)
        Me.Label54.TabIndex = 7
        Me.Label54.Text = "机组故障输入"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox4.Location = New System.Drawing.Point(10, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "T55"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(44, 72)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(200, 16)
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "输入口 1"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox5.Location = New System.Drawing.Point(10, 58)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "T56"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(44, 90)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(200, 16)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "输入口 2"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox6.Location = New System.Drawing.Point(10, 76)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 108)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 16)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "T57"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(44, 108)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(200, 16)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "输入口 3"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox7.Location = New System.Drawing.Point(10, 94)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabStop = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 126)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 16)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "T58"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(44, 126)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(200, 16)
        Me.Label50.TabIndex = 15
        Me.Label50.Text = "输入口 4"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox8.Location = New System.Drawing.Point(10, 112)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 16)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "T59"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(44, 144)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(200, 16)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "输入口 5"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox9.Location = New System.Drawing.Point(10, 130)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabStop = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 16)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "T60"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(44, 162)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(200, 16)
        Me.Label69.TabIndex = 19
        Me.Label69.Text = "输入口 6"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox10.Location = New System.Drawing.Point(10, 148)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabStop = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(44, 180)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(200, 16)
        Me.Label41.TabIndex = 20
        Me.Label41.Text = "输入口 7"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox11.Location = New System.Drawing.Point(10, 166)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "T61"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(44, 198)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(200, 16)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "输入口 8"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox12.Location = New System.Drawing.Point(10, 184)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 16)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "T62"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(44, 216)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(200, 16)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "输入口 9"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox13.Location = New System.Drawing.Point(10, 202)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabStop = False
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(306, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(200, 16)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "开关量输出"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(306, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "T10"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(344, 32)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(170, 16)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "输出口 1"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button1.Location = New System.Drawing.Point(516, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 20)
        Me.Button1.TabIndex = 4
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(546, 28)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(36, 24)
        Me.Button16.TabIndex = 5
        Me.Button16.Visible = False
        Me.Button16.Text = "关"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(584, 28)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(36, 24)
        Me.Button17.TabIndex = 6
        Me.Button17.Visible = False
        Me.Button17.Text = "开"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(306, 56)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(36, 16)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "T12"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(344, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(170, 16)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "输出口 2"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button2.Location = New System.Drawing.Point(516, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(26, 20)
        Me.Button2.TabIndex = 9
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(546, 52)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(36, 24)
        Me.Button18.TabIndex = 10
        Me.Button18.Visible = False
        Me.Button18.Text = "关"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(584, 52)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(36, 24)
        Me.Button19.TabIndex = 11
        Me.Button19.Visible = False
        Me.Button19.Text = "开"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(306, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 16)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "T13"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(344, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(170, 16)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "输出口 3"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button3.Location = New System.Drawing.Point(516, 78)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 20)
        Me.Button3.TabIndex = 14
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(546, 76)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(36, 24)
        Me.Button20.TabIndex = 15
        Me.Button20.Visible = False
        Me.Button20.Text = "关"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(584, 76)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(36, 24)
        Me.Button21.TabIndex = 16
        Me.Button21.Visible = False
        Me.Button21.Text = "开"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(306, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 16)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "T15"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(344, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 16)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "升速输出"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button4.Location = New System.Drawing.Point(516, 102)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(26, 20)
        Me.Button4.TabIndex = 19
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(306, 128)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 16)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "T17"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(344, 128)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(170, 16)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "降速输出"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button5.Location = New System.Drawing.Point(516, 126)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(26, 20)
        Me.Button5.TabIndex = 22
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(306, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 16)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "T10"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(344, 152)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(170, 16)
        Me.Label82.TabIndex = 24
        Me.Label82.Text = "发动机起动"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button6.Location = New System.Drawing.Point(516, 150)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(26, 20)
        Me.Button6.TabIndex = 25
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(306, 176)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 16)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "T23"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(344, 176)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(170, 16)
        Me.Label81.TabIndex = 27
        Me.Label81.Text = "发动机停机"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button7.Location = New System.Drawing.Point(516, 174)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(26, 20)
        Me.Button7.TabIndex = 28
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(344, 200)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(170, 16)
        Me.Label80.TabIndex = 29
        Me.Label80.Text = "合闸输出"
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button8.Location = New System.Drawing.Point(516, 198)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(26, 20)
        Me.Button8.TabIndex = 30
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(344, 224)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(170, 16)
        Me.Label59.TabIndex = 31
        Me.Label59.Text = "分闸输出"
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button9.Location = New System.Drawing.Point(516, 222)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(26, 20)
        Me.Button9.TabIndex = 32
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(344, 248)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(170, 16)
        Me.Label63.TabIndex = 33
        Me.Label63.Text = "输出口 4"
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button10.Location = New System.Drawing.Point(516, 246)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(26, 20)
        Me.Button10.TabIndex = 34
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(546, 244)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(36, 24)
        Me.Button22.TabIndex = 35
        Me.Button22.Visible = False
        Me.Button22.Text = "关"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(584, 244)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(36, 24)
        Me.Button23.TabIndex = 36
        Me.Button23.Visible = False
        Me.Button23.Text = "开"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(344, 272)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(170, 16)
        Me.Label64.TabIndex = 37
        Me.Label64.Text = "输出口 5"
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button11.Location = New System.Drawing.Point(516, 270)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(26, 20)
        Me.Button11.TabIndex = 38
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(546, 268)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(36, 24)
        Me.Button24.TabIndex = 39
        Me.Button24.Visible = False
        Me.Button24.Text = "关"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(584, 268)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(36, 24)
        Me.Button25.TabIndex = 40
        Me.Button25.Visible = False
        Me.Button25.Text = "开"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(344, 296)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(170, 16)
        Me.Label65.TabIndex = 41
        Me.Label65.Text = "输出口 6"
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button12.Location = New System.Drawing.Point(516, 294)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(26, 20)
        Me.Button12.TabIndex = 42
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(546, 292)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(36, 24)
        Me.Button26.TabIndex = 43
        Me.Button26.Visible = False
        Me.Button26.Text = "关"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(584, 292)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(36, 24)
        Me.Button27.TabIndex = 44
        Me.Button27.Visible = False
        Me.Button27.Text = "开"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(306, 320)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(36, 16)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "T65"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(344, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 16)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "输出口 7"
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button13.Location = New System.Drawing.Point(516, 318)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(26, 20)
        Me.Button13.TabIndex = 47
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(546, 316)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(36, 24)
        Me.Button28.TabIndex = 48
        Me.Button28.Visible = False
        Me.Button28.Text = "关"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(584, 316)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(36, 24)
        Me.Button29.TabIndex = 49
        Me.Button29.Visible = False
        Me.Button29.Text = "开"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(306, 344)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(36, 16)
        Me.Label39.TabIndex = 50
        Me.Label39.Text = "T66"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(344, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 16)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "输出口 8"
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button14.Location = New System.Drawing.Point(516, 342)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(26, 20)
        Me.Button14.TabIndex = 52
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(546, 340)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(36, 24)
        Me.Button30.TabIndex = 53
        Me.Button30.Visible = False
        Me.Button30.Text = "关"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(584, 340)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(36, 24)
        Me.Button31.TabIndex = 54
        Me.Button31.Visible = False
        Me.Button31.Text = "开"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(306, 368)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(36, 16)
        Me.Label43.TabIndex = 55
        Me.Label43.Text = "T67"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(344, 368)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 16)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "输出口 9"
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button15.Location = New System.Drawing.Point(516, 366)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(26, 20)
        Me.Button15.TabIndex = 57
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(546, 364)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(36, 24)
        Me.Button32.TabIndex = 58
        Me.Button32.Visible = False
        Me.Button32.Text = "关"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(584, 364)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(36, 24)
        Me.Button33.TabIndex = 59
        Me.Button33.Visible = False
        Me.Button33.Text = "开"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 262)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 16)
        Me.Label70.TabIndex = 60
        Me.Label70.Text = "状态指示"
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox26.Location = New System.Drawing.Point(10, 282)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox27.Location = New System.Drawing.Point(36, 282)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox28.Location = New System.Drawing.Point(62, 282)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox29.Location = New System.Drawing.Point(88, 282)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox30.Location = New System.Drawing.Point(114, 282)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = Global.IXVAVIK.My.Resources.Yellow_Ulight
        Me.PictureBox31.Location = New System.Drawing.Point(140, 282)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox32.Location = New System.Drawing.Point(166, 282)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox33.Location = New System.Drawing.Point(192, 282)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox14.Location = New System.Drawing.Point(218, 282)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox24.Location = New System.Drawing.Point(244, 282)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Controls.Add(Me.Label97)
        Me.GroupBox4.Controls.Add(Me.Button34)
        Me.GroupBox4.Controls.Add(Me.Button35)
        Me.GroupBox4.Controls.Add(Me.Label99)
        Me.GroupBox4.Controls.Add(Me.Button36)
        Me.GroupBox4.Controls.Add(Me.Button37)
        Me.GroupBox4.Controls.Add(Me.Label108)
        Me.GroupBox4.Controls.Add(Me.Button38)
        Me.GroupBox4.Controls.Add(Me.Button39)
        Me.GroupBox4.Controls.Add(Me.Label110)
        Me.GroupBox4.Controls.Add(Me.Button40)
        Me.GroupBox4.Controls.Add(Me.Button41)
        Me.GroupBox4.Controls.Add(Me.Label112)
        Me.GroupBox4.Controls.Add(Me.Button42)
        Me.GroupBox4.Controls.Add(Me.Button43)
        Me.GroupBox4.Controls.Add(Me.Label114)
        Me.GroupBox4.Controls.Add(Me.Button44)
        Me.GroupBox4.Controls.Add(Me.Button45)
        Me.GroupBox4.Controls.Add(Me.Label116)
        Me.GroupBox4.Controls.Add(Me.Button46)
        Me.GroupBox4.Controls.Add(Me.Button47)
        Me.GroupBox4.Controls.Add(Me.Label117)
        Me.GroupBox4.Controls.Add(Me.Button48)
        Me.GroupBox4.Controls.Add(Me.Button49)
        Me.GroupBox4.Controls.Add(Me.Label118)
        Me.GroupBox4.Controls.Add(Me.Button50)
        Me.GroupBox4.Controls.Add(Me.Button51)
        Me.GroupBox4.Controls.Add(Me.Label119)
        Me.GroupBox4.Controls.Add(Me.Button52)
        Me.GroupBox4.Controls.Add(Me.Button53)
        Me.GroupBox4.Controls.Add(Me.Label120)
        Me.GroupBox4.Controls.Add(Me.Button54)
        Me.GroupBox4.Controls.Add(Me.Button67)
        Me.GroupBox4.Controls.Add(Me.Label121)
        Me.GroupBox4.Controls.Add(Me.Button68)
        Me.GroupBox4.Controls.Add(Me.Button69)
        Me.GroupBox4.Location = New System.Drawing.Point(630, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(370, 348)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.Text = "远程控制"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button66)
        Me.Panel5.Controls.Add(Me.Button65)
        Me.Panel5.Controls.Add(Me.Button64)
        Me.Panel5.Controls.Add(Me.Button63)
        Me.Panel5.Controls.Add(Me.Button62)
        Me.Panel5.Controls.Add(Me.Button61)
        Me.Panel5.Controls.Add(Me.Button60)
        Me.Panel5.Controls.Add(Me.Button59)
        Me.Panel5.Controls.Add(Me.Button58)
        Me.Panel5.Controls.Add(Me.Button57)
        Me.Panel5.Controls.Add(Me.Button56)
        Me.Panel5.Controls.Add(Me.Button55)
        Me.Panel5.Location = New System.Drawing.Point(170, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(34, 316)
        Me.Panel5.TabIndex = 0
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(8, 24)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(160, 16)
        Me.Label97.TabIndex = 1
        Me.Label97.Text = "遥控输出 1"
        '
        'Button66
        '
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button66.Location = New System.Drawing.Point(4, 4)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(26, 20)
        Me.Button66.TabIndex = 0
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(212, 20)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(70, 24)
        Me.Button34.TabIndex = 2
        Me.Button34.Text = "关"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(288, 20)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(70, 24)
        Me.Button35.TabIndex = 3
        Me.Button35.Text = "开"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(8, 50)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(160, 16)
        Me.Label99.TabIndex = 4
        Me.Label99.Text = "遥控输出 2"
        '
        'Button65
        '
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button65.Location = New System.Drawing.Point(4, 30)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(26, 20)
        Me.Button65.TabIndex = 1
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(212, 46)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(70, 24)
        Me.Button36.TabIndex = 5
        Me.Button36.Text = "关"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(288, 46)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(70, 24)
        Me.Button37.TabIndex = 6
        Me.Button37.Text = "开"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(8, 76)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(160, 16)
        Me.Label108.TabIndex = 7
        Me.Label108.Text = "遥控输出 3"
        '
        'Button64
        '
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button64.Location = New System.Drawing.Point(4, 56)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(26, 20)
        Me.Button64.TabIndex = 2
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(212, 72)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(70, 24)
        Me.Button38.TabIndex = 8
        Me.Button38.Text = "关"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(288, 72)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(70, 24)
        Me.Button39.TabIndex = 9
        Me.Button39.Text = "开"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(8, 102)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(160, 16)
        Me.Label110.TabIndex = 10
        Me.Label110.Text = "遥控输出 4"
        '
        'Button63
        '
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button63.Location = New System.Drawing.Point(4, 82)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(26, 20)
        Me.Button63.TabIndex = 3
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(212, 98)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(70, 24)
        Me.Button40.TabIndex = 11
        Me.Button40.Text = "关"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(288, 98)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(70, 24)
        Me.Button41.TabIndex = 12
        Me.Button41.Text = "开"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(8, 128)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(160, 16)
        Me.Label112.TabIndex = 13
        Me.Label112.Text = "遥控输出 5"
        '
        'Button62
        '
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button62.Location = New System.Drawing.Point(4, 108)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(26, 20)
        Me.Button62.TabIndex = 4
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(212, 124)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(70, 24)
        Me.Button42.TabIndex = 14
        Me.Button42.Text = "关"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(288, 124)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(70, 24)
        Me.Button43.TabIndex = 15
        Me.Button43.Text = "开"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(8, 154)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(160, 16)
        Me.Label114.TabIndex = 16
        Me.Label114.Text = "遥控输出 6"
        '
        'Button61
        '
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button61.Location = New System.Drawing.Point(4, 134)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(26, 20)
        Me.Button61.TabIndex = 5
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(212, 150)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(70, 24)
        Me.Button44.TabIndex = 17
        Me.Button44.Text = "关"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(288, 150)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(70, 24)
        Me.Button45.TabIndex = 18
        Me.Button45.Text = "开"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(8, 180)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(160, 16)
        Me.Label116.TabIndex = 19
        Me.Label116.Text = "遥控输出 7"
        '
        'Button60
        '
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button60.Location = New System.Drawing.Point(4, 160)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(26, 20)
        Me.Button60.TabIndex = 6
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(212, 176)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(70, 24)
        Me.Button46.TabIndex = 20
        Me.Button46.Text = "关"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(288, 176)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(70, 24)
        Me.Button47.TabIndex = 21
        Me.Button47.Text = "开"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(8, 206)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(160, 16)
        Me.Label117.TabIndex = 22
        Me.Label117.Text = "遥控输出 8"
        '
        'Button59
        '
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button59.Location = New System.Drawing.Point(4, 186)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(26, 20)
        Me.Button59.TabIndex = 7
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(212, 202)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(70, 24)
        Me.Button48.TabIndex = 23
        Me.Button48.Text = "关"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(288, 202)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(70, 24)
        Me.Button49.TabIndex = 24
        Me.Button49.Text = "开"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(8, 232)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(160, 16)
        Me.Label118.TabIndex = 25
        Me.Label118.Text = "遥控输出 9"
        '
        'Button58
        '
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button58.Location = New System.Drawing.Point(4, 212)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(26, 20)
        Me.Button58.TabIndex = 8
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(212, 228)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(70, 24)
        Me.Button50.TabIndex = 26
        Me.Button50.Text = "关"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(288, 228)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(70, 24)
        Me.Button51.TabIndex = 27
        Me.Button51.Text = "开"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(8, 258)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(160, 16)
        Me.Label119.TabIndex = 28
        Me.Label119.Text = "遥控输出 10"
        '
        'Button57
        '
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button57.Location = New System.Drawing.Point(4, 238)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(26, 20)
        Me.Button57.TabIndex = 9
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(212, 254)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(70, 24)
        Me.Button52.TabIndex = 29
        Me.Button52.Text = "关"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(288, 254)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(70, 24)
        Me.Button53.TabIndex = 30
        Me.Button53.Text = "开"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(8, 284)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(160, 16)
        Me.Label120.TabIndex = 31
        Me.Label120.Text = "遥控输出 11"
        '
        'Button56
        '
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button56.Location = New System.Drawing.Point(4, 264)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(26, 20)
        Me.Button56.TabIndex = 10
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(212, 280)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(70, 24)
        Me.Button54.TabIndex = 32
        Me.Button54.Text = "关"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(288, 280)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(70, 24)
        Me.Button67.TabIndex = 33
        Me.Button67.Text = "开"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(8, 310)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(160, 16)
        Me.Label121.TabIndex = 34
        Me.Label121.Text = "遥控输出 12"
        '
        'Button55
        '
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.Button55.Location = New System.Drawing.Point(4, 290)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(26, 20)
        Me.Button55.TabIndex = 11
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(212, 306)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(70, 24)
        Me.Button68.TabIndex = 35
        Me.Button68.Text = "关"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(288, 306)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(70, 24)
        Me.Button69.TabIndex = 36
        Me.Button69.Text = "开"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox15)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.PictureBox16)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.PictureBox17)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.PictureBox18)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.PictureBox21)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.PictureBox25)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.PictureBox34)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.PictureBox35)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.PictureBox36)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.PictureBox37)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.PictureBox38)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.PictureBox39)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.PictureBox40)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.PictureBox41)
        Me.GroupBox2.Controls.Add(Me.Label78)
        Me.GroupBox2.Controls.Add(Me.PictureBox42)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.PictureBox43)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 400)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 190)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.TabIndex = 72
        Me.GroupBox2.Text = "扩展输入 1-16"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox15.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(30, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(150, 16)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "扩展输入 1"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox16.Location = New System.Drawing.Point(10, 40)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabStop = False
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(30, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(150, 16)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "扩展输入 2"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox17.Location = New System.Drawing.Point(10, 60)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.TabStop = False
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(30, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(150, 16)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "扩展输入 3"
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox18.Location = New System.Drawing.Point(10, 80)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabStop = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(30, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(150, 16)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "扩展输入 4"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox21.Location = New System.Drawing.Point(10, 100)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.TabStop = False
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(30, 100)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(150, 16)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "扩展输入 5"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox25.Location = New System.Drawing.Point(10, 120)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.TabStop = False
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(30, 120)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(150, 16)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "扩展输入 6"
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox34.Location = New System.Drawing.Point(10, 140)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox34.TabStop = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(30, 140)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(150, 16)
        Me.Label71.TabIndex = 13
        Me.Label71.Text = "扩展输入 7"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox35.Location = New System.Drawing.Point(10, 160)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox35.TabStop = False
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(30, 160)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(150, 16)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "扩展输入 8"
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox36.Location = New System.Drawing.Point(190, 20)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox36.TabStop = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(210, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(150, 16)
        Me.Label73.TabIndex = 17
        Me.Label73.Text = "扩展输入 9"
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox37.Location = New System.Drawing.Point(190, 40)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox37.TabStop = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(210, 40)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(150, 16)
        Me.Label74.TabIndex = 19
        Me.Label74.Text = "扩展输入 10"
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox38.Location = New System.Drawing.Point(190, 60)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox38.TabStop = False
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(210, 60)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(150, 16)
        Me.Label75.TabIndex = 21
        Me.Label75.Text = "扩展输入 11"
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox39.Location = New System.Drawing.Point(190, 80)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox39.TabStop = False
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(210, 80)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(150, 16)
        Me.Label76.TabIndex = 23
        Me.Label76.Text = "扩展输入 12"
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox40.Location = New System.Drawing.Point(190, 100)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox40.TabStop = False
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(210, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(150, 16)
        Me.Label77.TabIndex = 25
        Me.Label77.Text = "扩展输入 13"
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox41.Location = New System.Drawing.Point(190, 120)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox41.TabStop = False
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(210, 120)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(150, 16)
        Me.Label78.TabIndex = 27
        Me.Label78.Text = "扩展输入 14"
        '
        'PictureBox42
        '
        Me.PictureBox42.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox42.Location = New System.Drawing.Point(190, 140)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox42.TabStop = False
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(210, 140)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(150, 16)
        Me.Label79.TabIndex = 29
        Me.Label79.Text = "扩展输入 15"
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox43.Location = New System.Drawing.Point(190, 160)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox43.TabStop = False
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(210, 160)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(150, 16)
        Me.Label83.TabIndex = 31
        Me.Label83.Text = "扩展输入 16"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox44)
        Me.GroupBox3.Controls.Add(Me.Label86)
        Me.GroupBox3.Controls.Add(Me.PictureBox45)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.Controls.Add(Me.PictureBox46)
        Me.GroupBox3.Controls.Add(Me.Label90)
        Me.GroupBox3.Controls.Add(Me.PictureBox48)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.PictureBox49)
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Location = New System.Drawing.Point(376, 400)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 130)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.TabIndex = 73
        Me.GroupBox3.Text = "扩展输入 17-19"
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox44.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox44.TabStop = False
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(30, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(150, 16)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "扩展输入 17"
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox45.Location = New System.Drawing.Point(10, 40)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox45.TabStop = False
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(30, 40)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(150, 16)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "扩展输入 18"
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox46.Location = New System.Drawing.Point(10, 60)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox46.TabStop = False
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(30, 60)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(150, 16)
        Me.Label90.TabIndex = 5
        Me.Label90.Text = "扩展输入 19"
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox48.Location = New System.Drawing.Point(10, 80)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox48.TabStop = False
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(30, 80)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(150, 16)
        Me.Label91.TabIndex = 7
        Me.Label91.Text = "旁路"
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox49.Location = New System.Drawing.Point(10, 100)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox49.TabStop = False
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(30, 100)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(150, 16)
        Me.Label88.TabIndex = 9
        Me.Label88.Text = "远控"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PictureBox54)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.PictureBox55)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.PictureBox56)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Location = New System.Drawing.Point(584, 400)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 90)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.TabIndex = 74
        Me.GroupBox6.Text = "扩展输入 20-22"
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox54.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox54.TabStop = False
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(30, 20)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(150, 16)
        Me.Label96.TabIndex = 1
        Me.Label96.Text = "扩展输入 20"
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox55.Location = New System.Drawing.Point(10, 40)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox55.TabStop = False
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(30, 40)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(150, 16)
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "扩展输入 21"
        '
        'PictureBox56
        '
        Me.PictureBox56.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox56.Location = New System.Drawing.Point(10, 60)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox56.TabStop = False
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(30, 60)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(150, 16)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "扩展输入 22"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox50)
        Me.GroupBox5.Controls.Add(Me.Label92)
        Me.GroupBox5.Controls.Add(Me.PictureBox51)
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.PictureBox47)
        Me.GroupBox5.Controls.Add(Me.Label87)
        Me.GroupBox5.Controls.Add(Me.PictureBox52)
        Me.GroupBox5.Controls.Add(Me.Label93)
        Me.GroupBox5.Location = New System.Drawing.Point(792, 400)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 110)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.TabIndex = 75
        Me.GroupBox5.Text = "扩展输入 23-24"
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox50.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox50.TabStop = False
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(30, 20)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(150, 16)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "扩展输入 23"
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox51.Location = New System.Drawing.Point(10, 40)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox51.TabStop = False
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(30, 40)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(150, 16)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "扩展输入 24"
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox47.Location = New System.Drawing.Point(10, 60)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox47.TabStop = False
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(30, 60)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(150, 16)
        Me.Label87.TabIndex = 5
        Me.Label87.Text = "状态 1"
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox52.Location = New System.Drawing.Point(10, 80)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox52.TabStop = False
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(30, 80)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(150, 16)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "状态 2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox19)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Location = New System.Drawing.Point(584, 498)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 50)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.Text = "状态"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox19.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.TabStop = False
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(30, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(150, 16)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "状态 3"
        '
        'Frm_实时1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1008, 600)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Frm_实时1"
        Me.Text = "实时数据"
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button55 As System.Windows.Forms.Button

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
End Class
