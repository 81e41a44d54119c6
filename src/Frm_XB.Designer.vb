<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_XB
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        ' Anchored Left as well: with AutoSize off (Mono, FrmMain.LoadAndPoll.vb) the page no longer grows to
        ' Panel1's width, and a Top-only anchor re-centres Panel1 at a negative X that AutoScroll can't reach.
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Location = New System.Drawing.Point(5, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(960, 1350)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(13, 675)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(932, 652)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "电流"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label266)
        Me.GroupBox6.Controls.Add(Me.Label267)
        Me.GroupBox6.Controls.Add(Me.Label268)
        Me.GroupBox6.Controls.Add(Me.Label269)
        Me.GroupBox6.Controls.Add(Me.Label270)
        Me.GroupBox6.Controls.Add(Me.Label271)
        Me.GroupBox6.Controls.Add(Me.Label272)
        Me.GroupBox6.Controls.Add(Me.Label273)
        Me.GroupBox6.Controls.Add(Me.Label274)
        Me.GroupBox6.Controls.Add(Me.Label275)
        Me.GroupBox6.Controls.Add(Me.Label276)
        Me.GroupBox6.Controls.Add(Me.Label255)
        Me.GroupBox6.Controls.Add(Me.Label256)
        Me.GroupBox6.Controls.Add(Me.Label257)
        Me.GroupBox6.Controls.Add(Me.Label258)
        Me.GroupBox6.Controls.Add(Me.Label259)
        Me.GroupBox6.Controls.Add(Me.Label260)
        Me.GroupBox6.Controls.Add(Me.Label261)
        Me.GroupBox6.Controls.Add(Me.Label262)
        Me.GroupBox6.Controls.Add(Me.Label263)
        Me.GroupBox6.Controls.Add(Me.Label264)
        Me.GroupBox6.Controls.Add(Me.Label265)
        Me.GroupBox6.Controls.Add(Me.Label73)
        Me.GroupBox6.Controls.Add(Me.Label74)
        Me.GroupBox6.Controls.Add(Me.Label75)
        Me.GroupBox6.Controls.Add(Me.Label76)
        Me.GroupBox6.Controls.Add(Me.Label77)
        Me.GroupBox6.Controls.Add(Me.Label78)
        Me.GroupBox6.Controls.Add(Me.Label79)
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.Label83)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.Label87)
        Me.GroupBox6.Controls.Add(Me.Label88)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(27, 455)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(811, 178)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "C相电流单次谐波"
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.Transparent
        Me.Label266.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(734, 50)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(50, 17)
        Me.Label266.TabIndex = 200
        Me.Label266.Text = "11"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label267.Location = New System.Drawing.Point(663, 50)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(50, 17)
        Me.Label267.TabIndex = 199
        Me.Label267.Text = "10"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label268.Location = New System.Drawing.Point(592, 50)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(50, 17)
        Me.Label268.TabIndex = 198
        Me.Label268.Text = "9"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label269.Location = New System.Drawing.Point(521, 50)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(50, 17)
        Me.Label269.TabIndex = 197
        Me.Label269.Text = "8"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label270.Location = New System.Drawing.Point(450, 50)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(50, 17)
        Me.Label270.TabIndex = 196
        Me.Label270.Text = "7"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label271.Location = New System.Drawing.Point(379, 50)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(50, 17)
        Me.Label271.TabIndex = 195
        Me.Label271.Text = "6"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label272.ForeColor = System.Drawing.Color.Black
        Me.Label272.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label272.Location = New System.Drawing.Point(308, 50)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(50, 17)
        Me.Label272.TabIndex = 194
        Me.Label272.Text = "5"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label273.ForeColor = System.Drawing.Color.Black
        Me.Label273.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label273.Location = New System.Drawing.Point(237, 50)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(50, 17)
        Me.Label273.TabIndex = 193
        Me.Label273.Text = "4"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label274.ForeColor = System.Drawing.Color.Black
        Me.Label274.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label274.Location = New System.Drawing.Point(166, 50)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(50, 17)
        Me.Label274.TabIndex = 192
        Me.Label274.Text = "3"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label275.ForeColor = System.Drawing.Color.Black
        Me.Label275.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label275.Location = New System.Drawing.Point(95, 50)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(50, 17)
        Me.Label275.TabIndex = 191
        Me.Label275.Text = "2"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label276.ForeColor = System.Drawing.Color.Black
        Me.Label276.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label276.Location = New System.Drawing.Point(24, 50)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(50, 17)
        Me.Label276.TabIndex = 190
        Me.Label276.Text = "1"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label255.Location = New System.Drawing.Point(734, 126)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(50, 17)
        Me.Label255.TabIndex = 189
        Me.Label255.Text = "22"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label256.Location = New System.Drawing.Point(663, 126)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(50, 17)
        Me.Label256.TabIndex = 188
        Me.Label256.Text = "21"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label257.ForeColor = System.Drawing.Color.Black
        Me.Label257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label257.Location = New System.Drawing.Point(592, 126)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(50, 17)
        Me.Label257.TabIndex = 187
        Me.Label257.Text = "20"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label258.Location = New System.Drawing.Point(521, 126)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(50, 17)
        Me.Label258.TabIndex = 186
        Me.Label258.Text = "19"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.Transparent
        Me.Label259.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label259.ForeColor = System.Drawing.Color.Black
        Me.Label259.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label259.Location = New System.Drawing.Point(450, 126)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(50, 17)
        Me.Label259.TabIndex = 185
        Me.Label259.Text = "18"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label260.ForeColor = System.Drawing.Color.Black
        Me.Label260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label260.Location = New System.Drawing.Point(379, 126)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(50, 17)
        Me.Label260.TabIndex = 184
        Me.Label260.Text = "17"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label261.Location = New System.Drawing.Point(308, 126)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(50, 17)
        Me.Label261.TabIndex = 183
        Me.Label261.Text = "16"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.Transparent
        Me.Label262.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label262.ForeColor = System.Drawing.Color.Black
        Me.Label262.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label262.Location = New System.Drawing.Point(237, 126)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(50, 17)
        Me.Label262.TabIndex = 182
        Me.Label262.Text = "15"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label263.ForeColor = System.Drawing.Color.Black
        Me.Label263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label263.Location = New System.Drawing.Point(166, 126)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(50, 17)
        Me.Label263.TabIndex = 181
        Me.Label263.Text = "14"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label264.ForeColor = System.Drawing.Color.Black
        Me.Label264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label264.Location = New System.Drawing.Point(95, 126)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(50, 17)
        Me.Label264.TabIndex = 180
        Me.Label264.Text = "13"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label265.Location = New System.Drawing.Point(24, 126)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(50, 17)
        Me.Label265.TabIndex = 179
        Me.Label265.Text = "12"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label73.ForeColor = System.Drawing.Color.Sienna
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(729, 153)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(60, 17)
        Me.Label73.TabIndex = 112
        Me.Label73.Text = "0"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label74.ForeColor = System.Drawing.Color.Sienna
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(658, 153)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 17)
        Me.Label74.TabIndex = 111
        Me.Label74.Text = "0"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label75.ForeColor = System.Drawing.Color.Sienna
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(587, 153)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(60, 17)
        Me.Label75.TabIndex = 110
        Me.Label75.Text = "0"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label76.ForeColor = System.Drawing.Color.Sienna
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(516, 153)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(60, 17)
        Me.Label76.TabIndex = 109
        Me.Label76.Text = "0"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label77.ForeColor = System.Drawing.Color.Sienna
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(445, 153)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(60, 17)
        Me.Label77.TabIndex = 108
        Me.Label77.Text = "0"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label78.ForeColor = System.Drawing.Color.Sienna
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(374, 153)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(60, 17)
        Me.Label78.TabIndex = 107
        Me.Label78.Text = "0"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label79.ForeColor = System.Drawing.Color.Sienna
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(303, 153)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(60, 17)
        Me.Label79.TabIndex = 106
        Me.Label79.Text = "0"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label80.ForeColor = System.Drawing.Color.Sienna
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(232, 153)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(60, 17)
        Me.Label80.TabIndex = 105
        Me.Label80.Text = "0"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label81.ForeColor = System.Drawing.Color.Sienna
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(161, 153)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(60, 17)
        Me.Label81.TabIndex = 104
        Me.Label81.Text = "0"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label82.ForeColor = System.Drawing.Color.Sienna
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(90, 153)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(60, 17)
        Me.Label82.TabIndex = 103
        Me.Label82.Text = "0"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label83.ForeColor = System.Drawing.Color.Sienna
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(19, 153)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(60, 17)
        Me.Label83.TabIndex = 102
        Me.Label83.Text = "0"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label84.ForeColor = System.Drawing.Color.Sienna
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(374, 19)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(50, 17)
        Me.Label84.TabIndex = 101
        Me.Label84.Text = "0"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(269, 19)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(101, 17)
        Me.Label85.TabIndex = 100
        Me.Label85.Text = "THD"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label86.ForeColor = System.Drawing.Color.Sienna
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(729, 75)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(60, 17)
        Me.Label86.TabIndex = 99
        Me.Label86.Text = "0"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label87.ForeColor = System.Drawing.Color.Sienna
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(658, 75)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(60, 17)
        Me.Label87.TabIndex = 98
        Me.Label87.Text = "0"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label88.ForeColor = System.Drawing.Color.Sienna
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(587, 75)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(60, 17)
        Me.Label88.TabIndex = 97
        Me.Label88.Text = "0"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label89.ForeColor = System.Drawing.Color.Sienna
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(516, 75)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 17)
        Me.Label89.TabIndex = 96
        Me.Label89.Text = "0"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label90.ForeColor = System.Drawing.Color.Sienna
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(445, 75)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 17)
        Me.Label90.TabIndex = 95
        Me.Label90.Text = "0"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label91.ForeColor = System.Drawing.Color.Sienna
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(374, 75)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(60, 17)
        Me.Label91.TabIndex = 94
        Me.Label91.Text = "0"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label92.ForeColor = System.Drawing.Color.Sienna
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(303, 75)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(60, 17)
        Me.Label92.TabIndex = 93
        Me.Label92.Text = "0"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label93.ForeColor = System.Drawing.Color.Sienna
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(232, 75)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(60, 17)
        Me.Label93.TabIndex = 92
        Me.Label93.Text = "0"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label94.ForeColor = System.Drawing.Color.Sienna
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(161, 75)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(60, 17)
        Me.Label94.TabIndex = 91
        Me.Label94.Text = "0"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label95.ForeColor = System.Drawing.Color.Sienna
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(90, 75)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(60, 17)
        Me.Label95.TabIndex = 90
        Me.Label95.Text = "0"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label96.ForeColor = System.Drawing.Color.Sienna
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(19, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(60, 17)
        Me.Label96.TabIndex = 89
        Me.Label96.Text = "0"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label244)
        Me.GroupBox7.Controls.Add(Me.Label245)
        Me.GroupBox7.Controls.Add(Me.Label246)
        Me.GroupBox7.Controls.Add(Me.Label247)
        Me.GroupBox7.Controls.Add(Me.Label248)
        Me.GroupBox7.Controls.Add(Me.Label249)
        Me.GroupBox7.Controls.Add(Me.Label250)
        Me.GroupBox7.Controls.Add(Me.Label251)
        Me.GroupBox7.Controls.Add(Me.Label252)
        Me.GroupBox7.Controls.Add(Me.Label253)
        Me.GroupBox7.Controls.Add(Me.Label254)
        Me.GroupBox7.Controls.Add(Me.Label233)
        Me.GroupBox7.Controls.Add(Me.Label234)
        Me.GroupBox7.Controls.Add(Me.Label235)
        Me.GroupBox7.Controls.Add(Me.Label236)
        Me.GroupBox7.Controls.Add(Me.Label237)
        Me.GroupBox7.Controls.Add(Me.Label238)
        Me.GroupBox7.Controls.Add(Me.Label239)
        Me.GroupBox7.Controls.Add(Me.Label240)
        Me.GroupBox7.Controls.Add(Me.Label241)
        Me.GroupBox7.Controls.Add(Me.Label242)
        Me.GroupBox7.Controls.Add(Me.Label243)
        Me.GroupBox7.Controls.Add(Me.Label97)
        Me.GroupBox7.Controls.Add(Me.Label98)
        Me.GroupBox7.Controls.Add(Me.Label99)
        Me.GroupBox7.Controls.Add(Me.Label100)
        Me.GroupBox7.Controls.Add(Me.Label101)
        Me.GroupBox7.Controls.Add(Me.Label102)
        Me.GroupBox7.Controls.Add(Me.Label103)
        Me.GroupBox7.Controls.Add(Me.Label104)
        Me.GroupBox7.Controls.Add(Me.Label105)
        Me.GroupBox7.Controls.Add(Me.Label106)
        Me.GroupBox7.Controls.Add(Me.Label107)
        Me.GroupBox7.Controls.Add(Me.Label108)
        Me.GroupBox7.Controls.Add(Me.Label109)
        Me.GroupBox7.Controls.Add(Me.Label110)
        Me.GroupBox7.Controls.Add(Me.Label111)
        Me.GroupBox7.Controls.Add(Me.Label112)
        Me.GroupBox7.Controls.Add(Me.Label113)
        Me.GroupBox7.Controls.Add(Me.Label114)
        Me.GroupBox7.Controls.Add(Me.Label115)
        Me.GroupBox7.Controls.Add(Me.Label116)
        Me.GroupBox7.Controls.Add(Me.Label117)
        Me.GroupBox7.Controls.Add(Me.Label118)
        Me.GroupBox7.Controls.Add(Me.Label119)
        Me.GroupBox7.Controls.Add(Me.Label120)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(27, 249)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(811, 178)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "B相电流单次谐波"
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label244.ForeColor = System.Drawing.Color.Black
        Me.Label244.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label244.Location = New System.Drawing.Point(734, 46)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(50, 17)
        Me.Label244.TabIndex = 189
        Me.Label244.Text = "11"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label245.Location = New System.Drawing.Point(663, 46)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(50, 17)
        Me.Label245.TabIndex = 188
        Me.Label245.Text = "10"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label246.Location = New System.Drawing.Point(592, 46)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(50, 17)
        Me.Label246.TabIndex = 187
        Me.Label246.Text = "9"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label247.ForeColor = System.Drawing.Color.Black
        Me.Label247.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label247.Location = New System.Drawing.Point(521, 46)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(50, 17)
        Me.Label247.TabIndex = 186
        Me.Label247.Text = "8"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label248.Location = New System.Drawing.Point(450, 46)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(50, 17)
        Me.Label248.TabIndex = 185
        Me.Label248.Text = "7"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label249.Location = New System.Drawing.Point(379, 46)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(50, 17)
        Me.Label249.TabIndex = 184
        Me.Label249.Text = "6"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label250.ForeColor = System.Drawing.Color.Black
        Me.Label250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label250.Location = New System.Drawing.Point(308, 46)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(50, 17)
        Me.Label250.TabIndex = 183
        Me.Label250.Text = "5"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label251.ForeColor = System.Drawing.Color.Black
        Me.Label251.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label251.Location = New System.Drawing.Point(237, 46)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(50, 17)
        Me.Label251.TabIndex = 182
        Me.Label251.Text = "4"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label252.ForeColor = System.Drawing.Color.Black
        Me.Label252.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label252.Location = New System.Drawing.Point(166, 46)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(50, 17)
        Me.Label252.TabIndex = 181
        Me.Label252.Text = "3"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label253.ForeColor = System.Drawing.Color.Black
        Me.Label253.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label253.Location = New System.Drawing.Point(95, 46)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(50, 17)
        Me.Label253.TabIndex = 180
        Me.Label253.Text = "2"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label254.ForeColor = System.Drawing.Color.Black
        Me.Label254.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label254.Location = New System.Drawing.Point(24, 46)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(50, 17)
        Me.Label254.TabIndex = 179
        Me.Label254.Text = "1"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label233.Location = New System.Drawing.Point(734, 124)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(50, 17)
        Me.Label233.TabIndex = 178
        Me.Label233.Text = "22"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label234.ForeColor = System.Drawing.Color.Black
        Me.Label234.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label234.Location = New System.Drawing.Point(663, 124)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(50, 17)
        Me.Label234.TabIndex = 177
        Me.Label234.Text = "21"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label235.ForeColor = System.Drawing.Color.Black
        Me.Label235.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label235.Location = New System.Drawing.Point(592, 124)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(50, 17)
        Me.Label235.TabIndex = 176
        Me.Label235.Text = "20"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label236.Location = New System.Drawing.Point(521, 124)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(50, 17)
        Me.Label236.TabIndex = 175
        Me.Label236.Text = "19"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label237.Location = New System.Drawing.Point(450, 124)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(50, 17)
        Me.Label237.TabIndex = 174
        Me.Label237.Text = "18"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label238.ForeColor = System.Drawing.Color.Black
        Me.Label238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label238.Location = New System.Drawing.Point(379, 124)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(50, 17)
        Me.Label238.TabIndex = 173
        Me.Label238.Text = "17"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label239.ForeColor = System.Drawing.Color.Black
        Me.Label239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label239.Location = New System.Drawing.Point(308, 124)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(50, 17)
        Me.Label239.TabIndex = 172
        Me.Label239.Text = "16"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label240.Location = New System.Drawing.Point(237, 124)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(50, 17)
        Me.Label240.TabIndex = 171
        Me.Label240.Text = "15"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label241.ForeColor = System.Drawing.Color.Black
        Me.Label241.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label241.Location = New System.Drawing.Point(166, 124)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(50, 17)
        Me.Label241.TabIndex = 170
        Me.Label241.Text = "14"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label242.ForeColor = System.Drawing.Color.Black
        Me.Label242.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label242.Location = New System.Drawing.Point(95, 124)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(50, 17)
        Me.Label242.TabIndex = 169
        Me.Label242.Text = "13"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label243.Location = New System.Drawing.Point(24, 124)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(50, 17)
        Me.Label243.TabIndex = 168
        Me.Label243.Text = "12"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label97.ForeColor = System.Drawing.Color.Sienna
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(729, 152)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(60, 17)
        Me.Label97.TabIndex = 112
        Me.Label97.Text = "0"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label98.ForeColor = System.Drawing.Color.Sienna
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(658, 152)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(60, 17)
        Me.Label98.TabIndex = 111
        Me.Label98.Text = "0"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label99.ForeColor = System.Drawing.Color.Sienna
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(587, 152)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(60, 17)
        Me.Label99.TabIndex = 110
        Me.Label99.Text = "0"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label100.ForeColor = System.Drawing.Color.Sienna
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(516, 152)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(60, 17)
        Me.Label100.TabIndex = 109
        Me.Label100.Text = "0"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label101.ForeColor = System.Drawing.Color.Sienna
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(445, 152)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(60, 17)
        Me.Label101.TabIndex = 108
        Me.Label101.Text = "0"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label102.ForeColor = System.Drawing.Color.Sienna
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(374, 152)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(60, 17)
        Me.Label102.TabIndex = 107
        Me.Label102.Text = "0"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label103.ForeColor = System.Drawing.Color.Sienna
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(303, 152)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(60, 17)
        Me.Label103.TabIndex = 106
        Me.Label103.Text = "0"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label104.ForeColor = System.Drawing.Color.Sienna
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(232, 152)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(60, 17)
        Me.Label104.TabIndex = 105
        Me.Label104.Text = "0"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label105.ForeColor = System.Drawing.Color.Sienna
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(161, 152)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(60, 17)
        Me.Label105.TabIndex = 104
        Me.Label105.Text = "0"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label106.ForeColor = System.Drawing.Color.Sienna
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(90, 152)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(60, 17)
        Me.Label106.TabIndex = 103
        Me.Label106.Text = "0"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label107.ForeColor = System.Drawing.Color.Sienna
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(19, 152)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(60, 17)
        Me.Label107.TabIndex = 102
        Me.Label107.Text = "0"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label108.ForeColor = System.Drawing.Color.Sienna
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(374, 19)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(50, 17)
        Me.Label108.TabIndex = 101
        Me.Label108.Text = "0"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(269, 19)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(101, 17)
        Me.Label109.TabIndex = 100
        Me.Label109.Text = "THD"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label110.ForeColor = System.Drawing.Color.Sienna
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(729, 72)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(60, 17)
        Me.Label110.TabIndex = 99
        Me.Label110.Text = "0"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label111.ForeColor = System.Drawing.Color.Sienna
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(658, 72)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(60, 17)
        Me.Label111.TabIndex = 98
        Me.Label111.Text = "0"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label112.ForeColor = System.Drawing.Color.Sienna
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(587, 72)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(60, 17)
        Me.Label112.TabIndex = 97
        Me.Label112.Text = "0"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label113.ForeColor = System.Drawing.Color.Sienna
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(516, 72)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(60, 17)
        Me.Label113.TabIndex = 96
        Me.Label113.Text = "0"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label114.ForeColor = System.Drawing.Color.Sienna
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(445, 72)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(60, 17)
        Me.Label114.TabIndex = 95
        Me.Label114.Text = "0"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label115.ForeColor = System.Drawing.Color.Sienna
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(374, 72)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(60, 17)
        Me.Label115.TabIndex = 94
        Me.Label115.Text = "0"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label116.ForeColor = System.Drawing.Color.Sienna
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(303, 72)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(60, 17)
        Me.Label116.TabIndex = 93
        Me.Label116.Text = "0"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label117.ForeColor = System.Drawing.Color.Sienna
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(232, 72)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(60, 17)
        Me.Label117.TabIndex = 92
        Me.Label117.Text = "0"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label118.ForeColor = System.Drawing.Color.Sienna
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(161, 72)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(60, 17)
        Me.Label118.TabIndex = 91
        Me.Label118.Text = "0"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label119.ForeColor = System.Drawing.Color.Sienna
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(90, 72)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 17)
        Me.Label119.TabIndex = 90
        Me.Label119.Text = "0"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label120.ForeColor = System.Drawing.Color.Sienna
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(19, 72)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(60, 17)
        Me.Label120.TabIndex = 89
        Me.Label120.Text = "0"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label222)
        Me.GroupBox8.Controls.Add(Me.Label223)
        Me.GroupBox8.Controls.Add(Me.Label224)
        Me.GroupBox8.Controls.Add(Me.Label225)
        Me.GroupBox8.Controls.Add(Me.Label226)
        Me.GroupBox8.Controls.Add(Me.Label227)
        Me.GroupBox8.Controls.Add(Me.Label228)
        Me.GroupBox8.Controls.Add(Me.Label229)
        Me.GroupBox8.Controls.Add(Me.Label230)
        Me.GroupBox8.Controls.Add(Me.Label231)
        Me.GroupBox8.Controls.Add(Me.Label232)
        Me.GroupBox8.Controls.Add(Me.Label211)
        Me.GroupBox8.Controls.Add(Me.Label212)
        Me.GroupBox8.Controls.Add(Me.Label213)
        Me.GroupBox8.Controls.Add(Me.Label214)
        Me.GroupBox8.Controls.Add(Me.Label215)
        Me.GroupBox8.Controls.Add(Me.Label216)
        Me.GroupBox8.Controls.Add(Me.Label217)
        Me.GroupBox8.Controls.Add(Me.Label218)
        Me.GroupBox8.Controls.Add(Me.Label219)
        Me.GroupBox8.Controls.Add(Me.Label220)
        Me.GroupBox8.Controls.Add(Me.Label221)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.Label122)
        Me.GroupBox8.Controls.Add(Me.Label123)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.Label125)
        Me.GroupBox8.Controls.Add(Me.Label126)
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.Label128)
        Me.GroupBox8.Controls.Add(Me.Label129)
        Me.GroupBox8.Controls.Add(Me.Label130)
        Me.GroupBox8.Controls.Add(Me.Label131)
        Me.GroupBox8.Controls.Add(Me.Label132)
        Me.GroupBox8.Controls.Add(Me.Label133)
        Me.GroupBox8.Controls.Add(Me.Label134)
        Me.GroupBox8.Controls.Add(Me.Label135)
        Me.GroupBox8.Controls.Add(Me.Label136)
        Me.GroupBox8.Controls.Add(Me.Label137)
        Me.GroupBox8.Controls.Add(Me.Label138)
        Me.GroupBox8.Controls.Add(Me.Label139)
        Me.GroupBox8.Controls.Add(Me.Label140)
        Me.GroupBox8.Controls.Add(Me.Label141)
        Me.GroupBox8.Controls.Add(Me.Label142)
        Me.GroupBox8.Controls.Add(Me.Label143)
        Me.GroupBox8.Controls.Add(Me.Label144)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(27, 35)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(811, 178)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "A相电流单次谐波"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label222.Location = New System.Drawing.Point(734, 48)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(50, 17)
        Me.Label222.TabIndex = 178
        Me.Label222.Text = "11"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label223.Location = New System.Drawing.Point(663, 48)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(50, 17)
        Me.Label223.TabIndex = 177
        Me.Label223.Text = "10"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label224.Location = New System.Drawing.Point(592, 48)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(50, 17)
        Me.Label224.TabIndex = 176
        Me.Label224.Text = "9"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label225.Location = New System.Drawing.Point(521, 48)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(50, 17)
        Me.Label225.TabIndex = 175
        Me.Label225.Text = "8"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label226.Location = New System.Drawing.Point(450, 48)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(50, 17)
        Me.Label226.TabIndex = 174
        Me.Label226.Text = "7"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label227.Location = New System.Drawing.Point(379, 48)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(50, 17)
        Me.Label227.TabIndex = 173
        Me.Label227.Text = "6"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label228.Location = New System.Drawing.Point(308, 48)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(50, 17)
        Me.Label228.TabIndex = 172
        Me.Label228.Text = "5"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label229.Location = New System.Drawing.Point(237, 48)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(50, 17)
        Me.Label229.TabIndex = 171
        Me.Label229.Text = "4"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label230.ForeColor = System.Drawing.Color.Black
        Me.Label230.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label230.Location = New System.Drawing.Point(166, 48)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(50, 17)
        Me.Label230.TabIndex = 170
        Me.Label230.Text = "3"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label231.Location = New System.Drawing.Point(95, 48)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(50, 17)
        Me.Label231.TabIndex = 169
        Me.Label231.Text = "2"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label232.Location = New System.Drawing.Point(24, 48)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(50, 17)
        Me.Label232.TabIndex = 168
        Me.Label232.Text = "1"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label211.Location = New System.Drawing.Point(734, 126)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(50, 17)
        Me.Label211.TabIndex = 167
        Me.Label211.Text = "22"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label212.Location = New System.Drawing.Point(663, 126)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(50, 17)
        Me.Label212.TabIndex = 166
        Me.Label212.Text = "21"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label213.Location = New System.Drawing.Point(592, 126)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(50, 17)
        Me.Label213.TabIndex = 165
        Me.Label213.Text = "20"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label214.Location = New System.Drawing.Point(521, 126)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(50, 17)
        Me.Label214.TabIndex = 164
        Me.Label214.Text = "19"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label215.Location = New System.Drawing.Point(450, 126)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(50, 17)
        Me.Label215.TabIndex = 163
        Me.Label215.Text = "18"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label216.Location = New System.Drawing.Point(379, 126)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(50, 17)
        Me.Label216.TabIndex = 162
        Me.Label216.Text = "17"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label217.Location = New System.Drawing.Point(308, 126)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(50, 17)
        Me.Label217.TabIndex = 161
        Me.Label217.Text = "16"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label218.Location = New System.Drawing.Point(237, 126)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(50, 17)
        Me.Label218.TabIndex = 160
        Me.Label218.Text = "15"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label219.Location = New System.Drawing.Point(166, 126)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(50, 17)
        Me.Label219.TabIndex = 159
        Me.Label219.Text = "14"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label220.Location = New System.Drawing.Point(95, 126)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(50, 17)
        Me.Label220.TabIndex = 158
        Me.Label220.Text = "13"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label221.Location = New System.Drawing.Point(24, 126)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(50, 17)
        Me.Label221.TabIndex = 157
        Me.Label221.Text = "12"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label121.ForeColor = System.Drawing.Color.Sienna
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(729, 153)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(60, 17)
        Me.Label121.TabIndex = 112
        Me.Label121.Text = "0"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label122.ForeColor = System.Drawing.Color.Sienna
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(658, 153)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(60, 17)
        Me.Label122.TabIndex = 111
        Me.Label122.Text = "0"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label123.ForeColor = System.Drawing.Color.Sienna
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(587, 153)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(60, 17)
        Me.Label123.TabIndex = 110
        Me.Label123.Text = "0"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label124.ForeColor = System.Drawing.Color.Sienna
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(516, 153)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(60, 17)
        Me.Label124.TabIndex = 109
        Me.Label124.Text = "0"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label125.ForeColor = System.Drawing.Color.Sienna
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(445, 153)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(60, 17)
        Me.Label125.TabIndex = 108
        Me.Label125.Text = "0"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label126.ForeColor = System.Drawing.Color.Sienna
        Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label126.Location = New System.Drawing.Point(374, 153)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(60, 17)
        Me.Label126.TabIndex = 107
        Me.Label126.Text = "0"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label127.ForeColor = System.Drawing.Color.Sienna
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(303, 153)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(60, 17)
        Me.Label127.TabIndex = 106
        Me.Label127.Text = "0"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label128.ForeColor = System.Drawing.Color.Sienna
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(232, 153)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(60, 17)
        Me.Label128.TabIndex = 105
        Me.Label128.Text = "0"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label129.ForeColor = System.Drawing.Color.Sienna
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(161, 153)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(60, 17)
        Me.Label129.TabIndex = 104
        Me.Label129.Text = "0"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label130.ForeColor = System.Drawing.Color.Sienna
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(90, 153)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(60, 17)
        Me.Label130.TabIndex = 103
        Me.Label130.Text = "0"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label131.ForeColor = System.Drawing.Color.Sienna
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(19, 153)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(60, 17)
        Me.Label131.TabIndex = 102
        Me.Label131.Text = "0"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label132.ForeColor = System.Drawing.Color.Sienna
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(374, 19)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(50, 17)
        Me.Label132.TabIndex = 101
        Me.Label132.Text = "0"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(269, 19)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(101, 17)
        Me.Label133.TabIndex = 100
        Me.Label133.Text = "THD"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label134.ForeColor = System.Drawing.Color.Sienna
        Me.Label134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label134.Location = New System.Drawing.Point(729, 71)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(60, 17)
        Me.Label134.TabIndex = 99
        Me.Label134.Text = "0"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label135.ForeColor = System.Drawing.Color.Sienna
        Me.Label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label135.Location = New System.Drawing.Point(658, 71)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(60, 17)
        Me.Label135.TabIndex = 98
        Me.Label135.Text = "0"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label136.ForeColor = System.Drawing.Color.Sienna
        Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label136.Location = New System.Drawing.Point(587, 71)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(60, 17)
        Me.Label136.TabIndex = 97
        Me.Label136.Text = "0"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label137.ForeColor = System.Drawing.Color.Sienna
        Me.Label137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label137.Location = New System.Drawing.Point(516, 71)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(60, 17)
        Me.Label137.TabIndex = 96
        Me.Label137.Text = "0"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label138.ForeColor = System.Drawing.Color.Sienna
        Me.Label138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label138.Location = New System.Drawing.Point(445, 71)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(60, 17)
        Me.Label138.TabIndex = 95
        Me.Label138.Text = "0"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label139.ForeColor = System.Drawing.Color.Sienna
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(374, 71)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(60, 17)
        Me.Label139.TabIndex = 94
        Me.Label139.Text = "0"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label140.ForeColor = System.Drawing.Color.Sienna
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(303, 71)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(60, 17)
        Me.Label140.TabIndex = 93
        Me.Label140.Text = "0"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label141.ForeColor = System.Drawing.Color.Sienna
        Me.Label141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label141.Location = New System.Drawing.Point(232, 71)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(60, 17)
        Me.Label141.TabIndex = 92
        Me.Label141.Text = "0"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label142.ForeColor = System.Drawing.Color.Sienna
        Me.Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label142.Location = New System.Drawing.Point(161, 71)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(60, 17)
        Me.Label142.TabIndex = 91
        Me.Label142.Text = "0"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label143.ForeColor = System.Drawing.Color.Sienna
        Me.Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label143.Location = New System.Drawing.Point(90, 71)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(60, 17)
        Me.Label143.TabIndex = 90
        Me.Label143.Text = "0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label144.ForeColor = System.Drawing.Color.Sienna
        Me.Label144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label144.Location = New System.Drawing.Point(19, 71)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(60, 17)
        Me.Label144.TabIndex = 89
        Me.Label144.Text = "0"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(856, 652)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "电压"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label200)
        Me.GroupBox2.Controls.Add(Me.Label201)
        Me.GroupBox2.Controls.Add(Me.Label202)
        Me.GroupBox2.Controls.Add(Me.Label203)
        Me.GroupBox2.Controls.Add(Me.Label204)
        Me.GroupBox2.Controls.Add(Me.Label205)
        Me.GroupBox2.Controls.Add(Me.Label206)
        Me.GroupBox2.Controls.Add(Me.Label207)
        Me.GroupBox2.Controls.Add(Me.Label208)
        Me.GroupBox2.Controls.Add(Me.Label209)
        Me.GroupBox2.Controls.Add(Me.Label210)
        Me.GroupBox2.Controls.Add(Me.Label189)
        Me.GroupBox2.Controls.Add(Me.Label190)
        Me.GroupBox2.Controls.Add(Me.Label191)
        Me.GroupBox2.Controls.Add(Me.Label192)
        Me.GroupBox2.Controls.Add(Me.Label193)
        Me.GroupBox2.Controls.Add(Me.Label194)
        Me.GroupBox2.Controls.Add(Me.Label195)
        Me.GroupBox2.Controls.Add(Me.Label196)
        Me.GroupBox2.Controls.Add(Me.Label197)
        Me.GroupBox2.Controls.Add(Me.Label198)
        Me.GroupBox2.Controls.Add(Me.Label199)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(27, 452)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(811, 178)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "C相电压单次谐波"
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label200.Location = New System.Drawing.Point(734, 52)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(50, 17)
        Me.Label200.TabIndex = 167
        Me.Label200.Text = "11"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(663, 52)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(50, 17)
        Me.Label201.TabIndex = 166
        Me.Label201.Text = "10"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(592, 52)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(50, 17)
        Me.Label202.TabIndex = 165
        Me.Label202.Text = "9"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(521, 52)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(50, 17)
        Me.Label203.TabIndex = 164
        Me.Label203.Text = "8"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(450, 52)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(50, 17)
        Me.Label204.TabIndex = 163
        Me.Label204.Text = "7"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label205.Location = New System.Drawing.Point(379, 52)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(50, 17)
        Me.Label205.TabIndex = 162
        Me.Label205.Text = "6"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label206.Location = New System.Drawing.Point(308, 52)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(50, 17)
        Me.Label206.TabIndex = 161
        Me.Label206.Text = "5"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label207.Location = New System.Drawing.Point(237, 52)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(50, 17)
        Me.Label207.TabIndex = 160
        Me.Label207.Text = "4"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(166, 52)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(50, 17)
        Me.Label208.TabIndex = 159
        Me.Label208.Text = "3"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label209.Location = New System.Drawing.Point(95, 52)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(50, 17)
        Me.Label209.TabIndex = 158
        Me.Label209.Text = "2"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(24, 52)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(50, 17)
        Me.Label210.TabIndex = 157
        Me.Label210.Text = "1"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label189.Location = New System.Drawing.Point(734, 124)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(50, 17)
        Me.Label189.TabIndex = 156
        Me.Label189.Text = "22"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label190.Location = New System.Drawing.Point(663, 124)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(50, 17)
        Me.Label190.TabIndex = 155
        Me.Label190.Text = "21"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label191.Location = New System.Drawing.Point(592, 124)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(50, 17)
        Me.Label191.TabIndex = 154
        Me.Label191.Text = "20"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label192.Location = New System.Drawing.Point(521, 124)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(50, 17)
        Me.Label192.TabIndex = 153
        Me.Label192.Text = "19"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label193.Location = New System.Drawing.Point(450, 124)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(50, 17)
        Me.Label193.TabIndex = 152
        Me.Label193.Text = "18"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label194.Location = New System.Drawing.Point(379, 124)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(50, 17)
        Me.Label194.TabIndex = 151
        Me.Label194.Text = "17"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label195.Location = New System.Drawing.Point(308, 124)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(50, 17)
        Me.Label195.TabIndex = 150
        Me.Label195.Text = "16"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label196.Location = New System.Drawing.Point(237, 124)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(50, 17)
        Me.Label196.TabIndex = 149
        Me.Label196.Text = "15"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label197.Location = New System.Drawing.Point(166, 124)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(50, 17)
        Me.Label197.TabIndex = 148
        Me.Label197.Text = "14"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label198.Location = New System.Drawing.Point(95, 124)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(50, 17)
        Me.Label198.TabIndex = 147
        Me.Label198.Text = "13"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label199.Location = New System.Drawing.Point(24, 124)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(50, 17)
        Me.Label199.TabIndex = 146
        Me.Label199.Text = "12"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label49.ForeColor = System.Drawing.Color.Sienna
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(729, 152)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 17)
        Me.Label49.TabIndex = 112
        Me.Label49.Text = "0"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label50.ForeColor = System.Drawing.Color.Sienna
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(658, 152)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 17)
        Me.Label50.TabIndex = 111
        Me.Label50.Text = "0"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label51.ForeColor = System.Drawing.Color.Sienna
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(587, 152)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 17)
        Me.Label51.TabIndex = 110
        Me.Label51.Text = "0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label52.ForeColor = System.Drawing.Color.Sienna
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(516, 152)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(60, 17)
        Me.Label52.TabIndex = 109
        Me.Label52.Text = "0"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label53.ForeColor = System.Drawing.Color.Sienna
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(445, 152)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 17)
        Me.Label53.TabIndex = 108
        Me.Label53.Text = "0"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label54.ForeColor = System.Drawing.Color.Sienna
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(374, 152)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(60, 17)
        Me.Label54.TabIndex = 107
        Me.Label54.Text = "0"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label55.ForeColor = System.Drawing.Color.Sienna
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(303, 152)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(60, 17)
        Me.Label55.TabIndex = 106
        Me.Label55.Text = "0"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label56.ForeColor = System.Drawing.Color.Sienna
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(232, 152)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 17)
        Me.Label56.TabIndex = 105
        Me.Label56.Text = "0"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label57.ForeColor = System.Drawing.Color.Sienna
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(161, 152)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(60, 17)
        Me.Label57.TabIndex = 104
        Me.Label57.Text = "0"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label58.ForeColor = System.Drawing.Color.Sienna
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(90, 152)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(60, 17)
        Me.Label58.TabIndex = 103
        Me.Label58.Text = "0"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label59.ForeColor = System.Drawing.Color.Sienna
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(19, 152)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(60, 17)
        Me.Label59.TabIndex = 102
        Me.Label59.Text = "0"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label60.ForeColor = System.Drawing.Color.Sienna
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(374, 19)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(50, 17)
        Me.Label60.TabIndex = 101
        Me.Label60.Text = "0"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(269, 19)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(101, 17)
        Me.Label61.TabIndex = 100
        Me.Label61.Text = "THD"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label62.ForeColor = System.Drawing.Color.Sienna
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(729, 75)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 17)
        Me.Label62.TabIndex = 99
        Me.Label62.Text = "0"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label63.ForeColor = System.Drawing.Color.Sienna
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(658, 75)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(60, 17)
        Me.Label63.TabIndex = 98
        Me.Label63.Text = "0"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label64.ForeColor = System.Drawing.Color.Sienna
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(587, 75)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(60, 17)
        Me.Label64.TabIndex = 97
        Me.Label64.Text = "0"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label65.ForeColor = System.Drawing.Color.Sienna
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(516, 75)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(60, 17)
        Me.Label65.TabIndex = 96
        Me.Label65.Text = "0"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label66.ForeColor = System.Drawing.Color.Sienna
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(445, 75)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(60, 17)
        Me.Label66.TabIndex = 95
        Me.Label66.Text = "0"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label67.ForeColor = System.Drawing.Color.Sienna
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(374, 75)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 17)
        Me.Label67.TabIndex = 94
        Me.Label67.Text = "0"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label68.ForeColor = System.Drawing.Color.Sienna
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(303, 75)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(60, 17)
        Me.Label68.TabIndex = 93
        Me.Label68.Text = "0"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label69.ForeColor = System.Drawing.Color.Sienna
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(232, 75)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(60, 17)
        Me.Label69.TabIndex = 92
        Me.Label69.Text = "0"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label70.ForeColor = System.Drawing.Color.Sienna
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(161, 75)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(60, 17)
        Me.Label70.TabIndex = 91
        Me.Label70.Text = "0"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label71.ForeColor = System.Drawing.Color.Sienna
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(90, 75)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(60, 17)
        Me.Label71.TabIndex = 90
        Me.Label71.Text = "0"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label72.ForeColor = System.Drawing.Color.Sienna
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(19, 75)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(60, 17)
        Me.Label72.TabIndex = 89
        Me.Label72.Text = "0"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label178)
        Me.GroupBox1.Controls.Add(Me.Label179)
        Me.GroupBox1.Controls.Add(Me.Label180)
        Me.GroupBox1.Controls.Add(Me.Label181)
        Me.GroupBox1.Controls.Add(Me.Label182)
        Me.GroupBox1.Controls.Add(Me.Label183)
        Me.GroupBox1.Controls.Add(Me.Label184)
        Me.GroupBox1.Controls.Add(Me.Label185)
        Me.GroupBox1.Controls.Add(Me.Label186)
        Me.GroupBox1.Controls.Add(Me.Label187)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.Label167)
        Me.GroupBox1.Controls.Add(Me.Label168)
        Me.GroupBox1.Controls.Add(Me.Label169)
        Me.GroupBox1.Controls.Add(Me.Label170)
        Me.GroupBox1.Controls.Add(Me.Label171)
        Me.GroupBox1.Controls.Add(Me.Label172)
        Me.GroupBox1.Controls.Add(Me.Label173)
        Me.GroupBox1.Controls.Add(Me.Label174)
        Me.GroupBox1.Controls.Add(Me.Label175)
        Me.GroupBox1.Controls.Add(Me.Label176)
        Me.GroupBox1.Controls.Add(Me.Label177)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(27, 245)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(811, 178)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "B相电压单次谐波"
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label178.Location = New System.Drawing.Point(734, 120)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(50, 17)
        Me.Label178.TabIndex = 145
        Me.Label178.Text = "22"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label179.Location = New System.Drawing.Point(663, 120)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(50, 17)
        Me.Label179.TabIndex = 144
        Me.Label179.Text = "21"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label180.Location = New System.Drawing.Point(592, 120)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(50, 17)
        Me.Label180.TabIndex = 143
        Me.Label180.Text = "20"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label181.Location = New System.Drawing.Point(521, 120)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(50, 17)
        Me.Label181.TabIndex = 142
        Me.Label181.Text = "19"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label182.Location = New System.Drawing.Point(450, 120)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(50, 17)
        Me.Label182.TabIndex = 141
        Me.Label182.Text = "18"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label183.Location = New System.Drawing.Point(379, 120)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(50, 17)
        Me.Label183.TabIndex = 140
        Me.Label183.Text = "17"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label184.Location = New System.Drawing.Point(308, 120)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(50, 17)
        Me.Label184.TabIndex = 139
        Me.Label184.Text = "16"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label185.Location = New System.Drawing.Point(237, 120)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(50, 17)
        Me.Label185.TabIndex = 138
        Me.Label185.Text = "15"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label186.Location = New System.Drawing.Point(166, 120)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(50, 17)
        Me.Label186.TabIndex = 137
        Me.Label186.Text = "14"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(95, 120)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(50, 17)
        Me.Label187.TabIndex = 136
        Me.Label187.Text = "13"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label188.Location = New System.Drawing.Point(24, 120)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(50, 17)
        Me.Label188.TabIndex = 135
        Me.Label188.Text = "12"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label167.Location = New System.Drawing.Point(734, 53)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(50, 17)
        Me.Label167.TabIndex = 134
        Me.Label167.Text = "11"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label168.Location = New System.Drawing.Point(663, 53)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(50, 17)
        Me.Label168.TabIndex = 133
        Me.Label168.Text = "10"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label169.Location = New System.Drawing.Point(592, 53)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(50, 17)
        Me.Label169.TabIndex = 132
        Me.Label169.Text = "9"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(521, 53)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(50, 17)
        Me.Label170.TabIndex = 131
        Me.Label170.Text = "8"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(450, 53)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(50, 17)
        Me.Label171.TabIndex = 130
        Me.Label171.Text = "7"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(379, 53)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(50, 17)
        Me.Label172.TabIndex = 129
        Me.Label172.Text = "6"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(308, 53)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(50, 17)
        Me.Label173.TabIndex = 128
        Me.Label173.Text = "5"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label174.Location = New System.Drawing.Point(237, 53)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(50, 17)
        Me.Label174.TabIndex = 127
        Me.Label174.Text = "4"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label175.Location = New System.Drawing.Point(166, 53)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(50, 17)
        Me.Label175.TabIndex = 126
        Me.Label175.Text = "3"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label176.Location = New System.Drawing.Point(95, 53)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(50, 17)
        Me.Label176.TabIndex = 125
        Me.Label176.Text = "2"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label177.Location = New System.Drawing.Point(24, 53)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(50, 17)
        Me.Label177.TabIndex = 124
        Me.Label177.Text = "1"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Sienna
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(729, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Sienna
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(658, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 17)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Sienna
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(587, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Sienna
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(516, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label5.ForeColor = System.Drawing.Color.Sienna
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(445, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 17)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label6.ForeColor = System.Drawing.Color.Sienna
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(374, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Sienna
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(303, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 17)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label8.ForeColor = System.Drawing.Color.Sienna
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(232, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 17)
        Me.Label8.TabIndex = 105
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Sienna
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(161, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 17)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label10.ForeColor = System.Drawing.Color.Sienna
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(90, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 17)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "0"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label11.ForeColor = System.Drawing.Color.Sienna
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(19, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 17)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "0"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label12.ForeColor = System.Drawing.Color.Sienna
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(374, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 17)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(269, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(101, 17)
        Me.Label37.TabIndex = 100
        Me.Label37.Text = "THD"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label38.ForeColor = System.Drawing.Color.Sienna
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(729, 74)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 17)
        Me.Label38.TabIndex = 99
        Me.Label38.Text = "0"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label39.ForeColor = System.Drawing.Color.Sienna
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(658, 74)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 17)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label40.ForeColor = System.Drawing.Color.Sienna
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(587, 74)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 17)
        Me.Label40.TabIndex = 97
        Me.Label40.Text = "0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label41.ForeColor = System.Drawing.Color.Sienna
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(516, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 17)
        Me.Label41.TabIndex = 96
        Me.Label41.Text = "0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label42.ForeColor = System.Drawing.Color.Sienna
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(445, 74)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 17)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "0"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label43.ForeColor = System.Drawing.Color.Sienna
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(374, 74)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(60, 17)
        Me.Label43.TabIndex = 94
        Me.Label43.Text = "0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label44.ForeColor = System.Drawing.Color.Sienna
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(303, 74)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 17)
        Me.Label44.TabIndex = 93
        Me.Label44.Text = "0"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label45.ForeColor = System.Drawing.Color.Sienna
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(232, 74)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 17)
        Me.Label45.TabIndex = 92
        Me.Label45.Text = "0"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label46.ForeColor = System.Drawing.Color.Sienna
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(161, 74)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 17)
        Me.Label46.TabIndex = 91
        Me.Label46.Text = "0"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label47.ForeColor = System.Drawing.Color.Sienna
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(90, 74)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 17)
        Me.Label47.TabIndex = 90
        Me.Label47.Text = "0"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label48.ForeColor = System.Drawing.Color.Sienna
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(19, 74)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 17)
        Me.Label48.TabIndex = 89
        Me.Label48.Text = "0"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label156)
        Me.GroupBox3.Controls.Add(Me.Label157)
        Me.GroupBox3.Controls.Add(Me.Label158)
        Me.GroupBox3.Controls.Add(Me.Label159)
        Me.GroupBox3.Controls.Add(Me.Label160)
        Me.GroupBox3.Controls.Add(Me.Label161)
        Me.GroupBox3.Controls.Add(Me.Label162)
        Me.GroupBox3.Controls.Add(Me.Label163)
        Me.GroupBox3.Controls.Add(Me.Label164)
        Me.GroupBox3.Controls.Add(Me.Label165)
        Me.GroupBox3.Controls.Add(Me.Label166)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.Label146)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Label148)
        Me.GroupBox3.Controls.Add(Me.Label149)
        Me.GroupBox3.Controls.Add(Me.Label150)
        Me.GroupBox3.Controls.Add(Me.Label151)
        Me.GroupBox3.Controls.Add(Me.Label152)
        Me.GroupBox3.Controls.Add(Me.Label153)
        Me.GroupBox3.Controls.Add(Me.Label154)
        Me.GroupBox3.Controls.Add(Me.Label155)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(27, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(811, 178)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "A相电压单次谐波"
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label156.Location = New System.Drawing.Point(735, 113)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(50, 17)
        Me.Label156.TabIndex = 134
        Me.Label156.Text = "22"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label157.Location = New System.Drawing.Point(664, 113)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(50, 17)
        Me.Label157.TabIndex = 133
        Me.Label157.Text = "21"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label158.Location = New System.Drawing.Point(593, 113)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(50, 17)
        Me.Label158.TabIndex = 132
        Me.Label158.Text = "20"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label159.Location = New System.Drawing.Point(522, 113)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(50, 17)
        Me.Label159.TabIndex = 131
        Me.Label159.Text = "19"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label160.Location = New System.Drawing.Point(451, 113)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(50, 17)
        Me.Label160.TabIndex = 130
        Me.Label160.Text = "18"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label161.Location = New System.Drawing.Point(380, 113)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(50, 17)
        Me.Label161.TabIndex = 129
        Me.Label161.Text = "17"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label162.Location = New System.Drawing.Point(309, 113)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(50, 17)
        Me.Label162.TabIndex = 128
        Me.Label162.Text = "16"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label163.Location = New System.Drawing.Point(238, 113)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(50, 17)
        Me.Label163.TabIndex = 127
        Me.Label163.Text = "15"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label164.Location = New System.Drawing.Point(167, 113)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(50, 17)
        Me.Label164.TabIndex = 126
        Me.Label164.Text = "14"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label165.Location = New System.Drawing.Point(96, 113)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(50, 17)
        Me.Label165.TabIndex = 125
        Me.Label165.Text = "13"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label166.Location = New System.Drawing.Point(23, 113)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(50, 17)
        Me.Label166.TabIndex = 124
        Me.Label166.Text = "12"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label145.Location = New System.Drawing.Point(735, 51)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(50, 17)
        Me.Label145.TabIndex = 123
        Me.Label145.Text = "11"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label146.Location = New System.Drawing.Point(664, 51)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(50, 17)
        Me.Label146.TabIndex = 122
        Me.Label146.Text = "10"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label147.Location = New System.Drawing.Point(593, 51)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(50, 17)
        Me.Label147.TabIndex = 121
        Me.Label147.Text = "9"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label148.Location = New System.Drawing.Point(522, 51)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(50, 17)
        Me.Label148.TabIndex = 120
        Me.Label148.Text = "8"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label149.Location = New System.Drawing.Point(451, 51)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(50, 17)
        Me.Label149.TabIndex = 119
        Me.Label149.Text = "7"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label150.Location = New System.Drawing.Point(380, 51)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(50, 17)
        Me.Label150.TabIndex = 118
        Me.Label150.Text = "6"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label151.Location = New System.Drawing.Point(309, 51)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(50, 17)
        Me.Label151.TabIndex = 117
        Me.Label151.Text = "5"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label152.Location = New System.Drawing.Point(238, 51)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(50, 17)
        Me.Label152.TabIndex = 116
        Me.Label152.Text = "4"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label153.Location = New System.Drawing.Point(167, 51)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(50, 17)
        Me.Label153.TabIndex = 115
        Me.Label153.Text = "3"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label154.Location = New System.Drawing.Point(96, 51)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(50, 17)
        Me.Label154.TabIndex = 114
        Me.Label154.Text = "2"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label155.Location = New System.Drawing.Point(23, 51)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(50, 17)
        Me.Label155.TabIndex = 113
        Me.Label155.Text = "1"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label26.ForeColor = System.Drawing.Color.Sienna
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(729, 141)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 17)
        Me.Label26.TabIndex = 112
        Me.Label26.Text = "0"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label27.ForeColor = System.Drawing.Color.Sienna
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(658, 141)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 17)
        Me.Label27.TabIndex = 111
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label28.ForeColor = System.Drawing.Color.Sienna
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(587, 141)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 17)
        Me.Label28.TabIndex = 110
        Me.Label28.Text = "0"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label29.ForeColor = System.Drawing.Color.Sienna
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(516, 141)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 17)
        Me.Label29.TabIndex = 109
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label30.ForeColor = System.Drawing.Color.Sienna
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(445, 141)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 17)
        Me.Label30.TabIndex = 108
        Me.Label30.Text = "0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label31.ForeColor = System.Drawing.Color.Sienna
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(374, 141)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 17)
        Me.Label31.TabIndex = 107
        Me.Label31.Text = "0"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label32.ForeColor = System.Drawing.Color.Sienna
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(303, 141)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 17)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label33.ForeColor = System.Drawing.Color.Sienna
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(232, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 17)
        Me.Label33.TabIndex = 105
        Me.Label33.Text = "0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label34.ForeColor = System.Drawing.Color.Sienna
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(161, 141)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 17)
        Me.Label34.TabIndex = 104
        Me.Label34.Text = "0"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label35.ForeColor = System.Drawing.Color.Sienna
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(90, 141)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 17)
        Me.Label35.TabIndex = 103
        Me.Label35.Text = "0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label36.ForeColor = System.Drawing.Color.Sienna
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(19, 141)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 17)
        Me.Label36.TabIndex = 102
        Me.Label36.Text = "0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label24.ForeColor = System.Drawing.Color.Sienna
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(374, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 17)
        Me.Label24.TabIndex = 101
        Me.Label24.Text = "0"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(269, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 17)
        Me.Label25.TabIndex = 100
        Me.Label25.Text = "THD"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label23.ForeColor = System.Drawing.Color.Sienna
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(729, 75)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 17)
        Me.Label23.TabIndex = 99
        Me.Label23.Text = "0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label22.ForeColor = System.Drawing.Color.Sienna
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(658, 75)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 17)
        Me.Label22.TabIndex = 98
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label21.ForeColor = System.Drawing.Color.Sienna
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(587, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 17)
        Me.Label21.TabIndex = 97
        Me.Label21.Text = "0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label20.ForeColor = System.Drawing.Color.Sienna
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(516, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 17)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "0"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label19.ForeColor = System.Drawing.Color.Sienna
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(445, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 17)
        Me.Label19.TabIndex = 95
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label18.ForeColor = System.Drawing.Color.Sienna
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(374, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 17)
        Me.Label18.TabIndex = 94
        Me.Label18.Text = "0"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label17.ForeColor = System.Drawing.Color.Sienna
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(303, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 17)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label16.ForeColor = System.Drawing.Color.Sienna
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(232, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 17)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label15.ForeColor = System.Drawing.Color.Sienna
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(161, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 17)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label14.ForeColor = System.Drawing.Color.Sienna
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(90, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 17)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label13.ForeColor = System.Drawing.Color.Sienna
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(19, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 17)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_XB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1012, 831)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_XB"
        Me.Text = "Frm_XB"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
