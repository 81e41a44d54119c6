<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_SyncCheck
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

    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_SyncCheck))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox113 = New System.Windows.Forms.CheckBox()
        Me.MyControl7 = New IXVAVIK.MyControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox138 = New System.Windows.Forms.CheckBox()
        Me.CheckBox139 = New System.Windows.Forms.CheckBox()
        Me.CheckBox140 = New System.Windows.Forms.CheckBox()
        Me.CheckBox141 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox142 = New System.Windows.Forms.CheckBox()
        Me.CheckBox143 = New System.Windows.Forms.CheckBox()
        Me.CheckBox144 = New System.Windows.Forms.CheckBox()
        Me.CheckBox145 = New System.Windows.Forms.CheckBox()
        Me.CheckBox97 = New System.Windows.Forms.CheckBox()
        Me.CheckBox98 = New System.Windows.Forms.CheckBox()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.CheckBox103 = New System.Windows.Forms.CheckBox()
        Me.CheckBox104 = New System.Windows.Forms.CheckBox()
        Me.CheckBox105 = New System.Windows.Forms.CheckBox()
        Me.CheckBox106 = New System.Windows.Forms.CheckBox()
        Me.CheckBox107 = New System.Windows.Forms.CheckBox()
        Me.CheckBox108 = New System.Windows.Forms.CheckBox()
        Me.CheckBox109 = New System.Windows.Forms.CheckBox()
        Me.CheckBox110 = New System.Windows.Forms.CheckBox()
        Me.CheckBox111 = New System.Windows.Forms.CheckBox()
        Me.CheckBox112 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox130 = New System.Windows.Forms.CheckBox()
        Me.CheckBox131 = New System.Windows.Forms.CheckBox()
        Me.CheckBox132 = New System.Windows.Forms.CheckBox()
        Me.CheckBox133 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox134 = New System.Windows.Forms.CheckBox()
        Me.CheckBox135 = New System.Windows.Forms.CheckBox()
        Me.CheckBox136 = New System.Windows.Forms.CheckBox()
        Me.CheckBox137 = New System.Windows.Forms.CheckBox()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.CheckBox91 = New System.Windows.Forms.CheckBox()
        Me.CheckBox92 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox122 = New System.Windows.Forms.CheckBox()
        Me.CheckBox123 = New System.Windows.Forms.CheckBox()
        Me.CheckBox124 = New System.Windows.Forms.CheckBox()
        Me.CheckBox125 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox126 = New System.Windows.Forms.CheckBox()
        Me.CheckBox127 = New System.Windows.Forms.CheckBox()
        Me.CheckBox128 = New System.Windows.Forms.CheckBox()
        Me.CheckBox129 = New System.Windows.Forms.CheckBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox114 = New System.Windows.Forms.CheckBox()
        Me.CheckBox115 = New System.Windows.Forms.CheckBox()
        Me.CheckBox116 = New System.Windows.Forms.CheckBox()
        Me.CheckBox117 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox118 = New System.Windows.Forms.CheckBox()
        Me.CheckBox119 = New System.Windows.Forms.CheckBox()
        Me.CheckBox120 = New System.Windows.Forms.CheckBox()
        Me.CheckBox121 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.MyControl1 = New IXVAVIK.MyControl()
        Me.MyControl2 = New IXVAVIK.MyControl()
        Me.MyControl3 = New IXVAVIK.MyControl()
        Me.MyControl4 = New IXVAVIK.MyControl()
        Me.MyControl5 = New IXVAVIK.MyControl()
        Me.MyControl6 = New IXVAVIK.MyControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New IXVAVIK.MyCombobox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UserLevel_PL = New System.Windows.Forms.Panel()
        Me.User2_CB9 = New System.Windows.Forms.CheckBox()
        Me.User1_CB9 = New System.Windows.Forms.CheckBox()
        Me.User2_CB8 = New System.Windows.Forms.CheckBox()
        Me.User1_CB8 = New System.Windows.Forms.CheckBox()
        Me.User2_CB7 = New System.Windows.Forms.CheckBox()
        Me.User1_CB7 = New System.Windows.Forms.CheckBox()
        Me.User2_CB5 = New System.Windows.Forms.CheckBox()
        Me.User1_CB5 = New System.Windows.Forms.CheckBox()
        Me.User2_CB4 = New System.Windows.Forms.CheckBox()
        Me.User1_CB4 = New System.Windows.Forms.CheckBox()
        Me.User2_CB3 = New System.Windows.Forms.CheckBox()
        Me.User1_CB3 = New System.Windows.Forms.CheckBox()
        Me.User2_CB2 = New System.Windows.Forms.CheckBox()
        Me.User1_CB2 = New System.Windows.Forms.CheckBox()
        Me.User2_CB1 = New System.Windows.Forms.CheckBox()
        Me.User1_CB1 = New System.Windows.Forms.CheckBox()
        Me.User2_CB6 = New System.Windows.Forms.CheckBox()
        Me.User1_CB6 = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.UserLevel_PL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.CheckBox113)
        Me.Panel1.Controls.Add(Me.MyControl7)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Name = "Panel1"
        '
        'CheckBox113
        '
        resources.ApplyResources(Me.CheckBox113, "CheckBox113")
        Me.CheckBox113.ForeColor = System.Drawing.Color.Black
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'MyControl7
        '
        Me.MyControl7.CName = "母排分段数"
        Me.MyControl7.CNTScale = CType(1, Long)
        Me.MyControl7.CNumIncrement = 1.0R
        Me.MyControl7.CNumMax = 5.0R
        Me.MyControl7.CNumMin = 1.0R
        Me.MyControl7.CNumPoint = 0.0R
        Me.MyControl7.CNumRightMove = CType(25, Long)
        Me.MyControl7.CRange = "(1-5)"
        Me.MyControl7.CRangeRightMove = CType(-10, Long)
        Me.MyControl7.CTrackBarRightMove = CType(5, Long)
        Me.MyControl7.CTrackValue = CType(1, Long)
        Me.MyControl7.CTrackValue_init = 0.0R
        Me.MyControl7.CUnit = ""
        Me.MyControl7.CUnit_init = "CUnit_init"
        Me.MyControl7.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl7, "MyControl7")
        Me.MyControl7.Name = "MyControl7"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel9)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.CheckBox138)
        Me.Panel9.Controls.Add(Me.CheckBox139)
        Me.Panel9.Controls.Add(Me.CheckBox140)
        Me.Panel9.Controls.Add(Me.CheckBox141)
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.CheckBox142)
        Me.Panel9.Controls.Add(Me.CheckBox143)
        Me.Panel9.Controls.Add(Me.CheckBox144)
        Me.Panel9.Controls.Add(Me.CheckBox145)
        Me.Panel9.Controls.Add(Me.CheckBox97)
        Me.Panel9.Controls.Add(Me.CheckBox98)
        Me.Panel9.Controls.Add(Me.CheckBox99)
        Me.Panel9.Controls.Add(Me.CheckBox100)
        Me.Panel9.Controls.Add(Me.CheckBox101)
        Me.Panel9.Controls.Add(Me.CheckBox102)
        Me.Panel9.Controls.Add(Me.CheckBox103)
        Me.Panel9.Controls.Add(Me.CheckBox104)
        Me.Panel9.Controls.Add(Me.CheckBox105)
        Me.Panel9.Controls.Add(Me.CheckBox106)
        Me.Panel9.Controls.Add(Me.CheckBox107)
        Me.Panel9.Controls.Add(Me.CheckBox108)
        Me.Panel9.Controls.Add(Me.CheckBox109)
        Me.Panel9.Controls.Add(Me.CheckBox110)
        Me.Panel9.Controls.Add(Me.CheckBox111)
        Me.Panel9.Controls.Add(Me.CheckBox112)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'CheckBox138
        '
        resources.ApplyResources(Me.CheckBox138, "CheckBox138")
        Me.CheckBox138.ForeColor = System.Drawing.Color.Black
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        resources.ApplyResources(Me.CheckBox139, "CheckBox139")
        Me.CheckBox139.ForeColor = System.Drawing.Color.Black
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        resources.ApplyResources(Me.CheckBox140, "CheckBox140")
        Me.CheckBox140.ForeColor = System.Drawing.Color.Black
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        resources.ApplyResources(Me.CheckBox141, "CheckBox141")
        Me.CheckBox141.ForeColor = System.Drawing.Color.Black
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'CheckBox142
        '
        resources.ApplyResources(Me.CheckBox142, "CheckBox142")
        Me.CheckBox142.ForeColor = System.Drawing.Color.Black
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        resources.ApplyResources(Me.CheckBox143, "CheckBox143")
        Me.CheckBox143.ForeColor = System.Drawing.Color.Black
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        resources.ApplyResources(Me.CheckBox144, "CheckBox144")
        Me.CheckBox144.ForeColor = System.Drawing.Color.Black
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        resources.ApplyResources(Me.CheckBox145, "CheckBox145")
        Me.CheckBox145.ForeColor = System.Drawing.Color.Black
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        resources.ApplyResources(Me.CheckBox97, "CheckBox97")
        Me.CheckBox97.ForeColor = System.Drawing.Color.Black
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        resources.ApplyResources(Me.CheckBox98, "CheckBox98")
        Me.CheckBox98.ForeColor = System.Drawing.Color.Black
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        resources.ApplyResources(Me.CheckBox99, "CheckBox99")
        Me.CheckBox99.ForeColor = System.Drawing.Color.Black
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        resources.ApplyResources(Me.CheckBox100, "CheckBox100")
        Me.CheckBox100.ForeColor = System.Drawing.Color.Black
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        resources.ApplyResources(Me.CheckBox101, "CheckBox101")
        Me.CheckBox101.ForeColor = System.Drawing.Color.Black
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        resources.ApplyResources(Me.CheckBox102, "CheckBox102")
        Me.CheckBox102.ForeColor = System.Drawing.Color.Black
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        resources.ApplyResources(Me.CheckBox103, "CheckBox103")
        Me.CheckBox103.ForeColor = System.Drawing.Color.Black
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        resources.ApplyResources(Me.CheckBox104, "CheckBox104")
        Me.CheckBox104.ForeColor = System.Drawing.Color.Black
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        resources.ApplyResources(Me.CheckBox105, "CheckBox105")
        Me.CheckBox105.ForeColor = System.Drawing.Color.Black
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        resources.ApplyResources(Me.CheckBox106, "CheckBox106")
        Me.CheckBox106.ForeColor = System.Drawing.Color.Black
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        resources.ApplyResources(Me.CheckBox107, "CheckBox107")
        Me.CheckBox107.ForeColor = System.Drawing.Color.Black
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        resources.ApplyResources(Me.CheckBox108, "CheckBox108")
        Me.CheckBox108.ForeColor = System.Drawing.Color.Black
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        resources.ApplyResources(Me.CheckBox109, "CheckBox109")
        Me.CheckBox109.ForeColor = System.Drawing.Color.Black
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        resources.ApplyResources(Me.CheckBox110, "CheckBox110")
        Me.CheckBox110.ForeColor = System.Drawing.Color.Black
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        resources.ApplyResources(Me.CheckBox111, "CheckBox111")
        Me.CheckBox111.ForeColor = System.Drawing.Color.Black
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        resources.ApplyResources(Me.CheckBox112, "CheckBox112")
        Me.CheckBox112.ForeColor = System.Drawing.Color.Black
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel8)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.CheckBox130)
        Me.Panel8.Controls.Add(Me.CheckBox131)
        Me.Panel8.Controls.Add(Me.CheckBox132)
        Me.Panel8.Controls.Add(Me.CheckBox133)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.CheckBox134)
        Me.Panel8.Controls.Add(Me.CheckBox135)
        Me.Panel8.Controls.Add(Me.CheckBox136)
        Me.Panel8.Controls.Add(Me.CheckBox137)
        Me.Panel8.Controls.Add(Me.CheckBox77)
        Me.Panel8.Controls.Add(Me.CheckBox78)
        Me.Panel8.Controls.Add(Me.CheckBox79)
        Me.Panel8.Controls.Add(Me.CheckBox80)
        Me.Panel8.Controls.Add(Me.CheckBox81)
        Me.Panel8.Controls.Add(Me.CheckBox82)
        Me.Panel8.Controls.Add(Me.CheckBox83)
        Me.Panel8.Controls.Add(Me.CheckBox84)
        Me.Panel8.Controls.Add(Me.CheckBox85)
        Me.Panel8.Controls.Add(Me.CheckBox86)
        Me.Panel8.Controls.Add(Me.CheckBox87)
        Me.Panel8.Controls.Add(Me.CheckBox88)
        Me.Panel8.Controls.Add(Me.CheckBox89)
        Me.Panel8.Controls.Add(Me.CheckBox90)
        Me.Panel8.Controls.Add(Me.CheckBox91)
        Me.Panel8.Controls.Add(Me.CheckBox92)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'CheckBox130
        '
        resources.ApplyResources(Me.CheckBox130, "CheckBox130")
        Me.CheckBox130.ForeColor = System.Drawing.Color.Black
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        resources.ApplyResources(Me.CheckBox131, "CheckBox131")
        Me.CheckBox131.ForeColor = System.Drawing.Color.Black
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        resources.ApplyResources(Me.CheckBox132, "CheckBox132")
        Me.CheckBox132.ForeColor = System.Drawing.Color.Black
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        resources.ApplyResources(Me.CheckBox133, "CheckBox133")
        Me.CheckBox133.ForeColor = System.Drawing.Color.Black
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'CheckBox134
        '
        resources.ApplyResources(Me.CheckBox134, "CheckBox134")
        Me.CheckBox134.ForeColor = System.Drawing.Color.Black
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        resources.ApplyResources(Me.CheckBox135, "CheckBox135")
        Me.CheckBox135.ForeColor = System.Drawing.Color.Black
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        resources.ApplyResources(Me.CheckBox136, "CheckBox136")
        Me.CheckBox136.ForeColor = System.Drawing.Color.Black
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        resources.ApplyResources(Me.CheckBox137, "CheckBox137")
        Me.CheckBox137.ForeColor = System.Drawing.Color.Black
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        resources.ApplyResources(Me.CheckBox77, "CheckBox77")
        Me.CheckBox77.ForeColor = System.Drawing.Color.Black
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        resources.ApplyResources(Me.CheckBox78, "CheckBox78")
        Me.CheckBox78.ForeColor = System.Drawing.Color.Black
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        resources.ApplyResources(Me.CheckBox79, "CheckBox79")
        Me.CheckBox79.ForeColor = System.Drawing.Color.Black
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        resources.ApplyResources(Me.CheckBox80, "CheckBox80")
        Me.CheckBox80.ForeColor = System.Drawing.Color.Black
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        resources.ApplyResources(Me.CheckBox81, "CheckBox81")
        Me.CheckBox81.ForeColor = System.Drawing.Color.Black
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        resources.ApplyResources(Me.CheckBox82, "CheckBox82")
        Me.CheckBox82.ForeColor = System.Drawing.Color.Black
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        resources.ApplyResources(Me.CheckBox83, "CheckBox83")
        Me.CheckBox83.ForeColor = System.Drawing.Color.Black
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        resources.ApplyResources(Me.CheckBox84, "CheckBox84")
        Me.CheckBox84.ForeColor = System.Drawing.Color.Black
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        resources.ApplyResources(Me.CheckBox85, "CheckBox85")
        Me.CheckBox85.ForeColor = System.Drawing.Color.Black
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        resources.ApplyResources(Me.CheckBox86, "CheckBox86")
        Me.CheckBox86.ForeColor = System.Drawing.Color.Black
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        resources.ApplyResources(Me.CheckBox87, "CheckBox87")
        Me.CheckBox87.ForeColor = System.Drawing.Color.Black
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        resources.ApplyResources(Me.CheckBox88, "CheckBox88")
        Me.CheckBox88.ForeColor = System.Drawing.Color.Black
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        resources.ApplyResources(Me.CheckBox89, "CheckBox89")
        Me.CheckBox89.ForeColor = System.Drawing.Color.Black
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        resources.ApplyResources(Me.CheckBox90, "CheckBox90")
        Me.CheckBox90.ForeColor = System.Drawing.Color.Black
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.ForeColor = System.Drawing.Color.Black
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        resources.ApplyResources(Me.CheckBox92, "CheckBox92")
        Me.CheckBox92.ForeColor = System.Drawing.Color.Black
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel7)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.CheckBox122)
        Me.Panel7.Controls.Add(Me.CheckBox123)
        Me.Panel7.Controls.Add(Me.CheckBox124)
        Me.Panel7.Controls.Add(Me.CheckBox125)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.CheckBox126)
        Me.Panel7.Controls.Add(Me.CheckBox127)
        Me.Panel7.Controls.Add(Me.CheckBox128)
        Me.Panel7.Controls.Add(Me.CheckBox129)
        Me.Panel7.Controls.Add(Me.CheckBox57)
        Me.Panel7.Controls.Add(Me.CheckBox58)
        Me.Panel7.Controls.Add(Me.CheckBox59)
        Me.Panel7.Controls.Add(Me.CheckBox60)
        Me.Panel7.Controls.Add(Me.CheckBox61)
        Me.Panel7.Controls.Add(Me.CheckBox62)
        Me.Panel7.Controls.Add(Me.CheckBox63)
        Me.Panel7.Controls.Add(Me.CheckBox64)
        Me.Panel7.Controls.Add(Me.CheckBox65)
        Me.Panel7.Controls.Add(Me.CheckBox66)
        Me.Panel7.Controls.Add(Me.CheckBox67)
        Me.Panel7.Controls.Add(Me.CheckBox68)
        Me.Panel7.Controls.Add(Me.CheckBox69)
        Me.Panel7.Controls.Add(Me.CheckBox70)
        Me.Panel7.Controls.Add(Me.CheckBox71)
        Me.Panel7.Controls.Add(Me.CheckBox72)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'CheckBox122
        '
        resources.ApplyResources(Me.CheckBox122, "CheckBox122")
        Me.CheckBox122.ForeColor = System.Drawing.Color.Black
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        resources.ApplyResources(Me.CheckBox123, "CheckBox123")
        Me.CheckBox123.ForeColor = System.Drawing.Color.Black
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        resources.ApplyResources(Me.CheckBox124, "CheckBox124")
        Me.CheckBox124.ForeColor = System.Drawing.Color.Black
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        resources.ApplyResources(Me.CheckBox125, "CheckBox125")
        Me.CheckBox125.ForeColor = System.Drawing.Color.Black
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'CheckBox126
        '
        resources.ApplyResources(Me.CheckBox126, "CheckBox126")
        Me.CheckBox126.ForeColor = System.Drawing.Color.Black
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        resources.ApplyResources(Me.CheckBox127, "CheckBox127")
        Me.CheckBox127.ForeColor = System.Drawing.Color.Black
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        resources.ApplyResources(Me.CheckBox128, "CheckBox128")
        Me.CheckBox128.ForeColor = System.Drawing.Color.Black
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        resources.ApplyResources(Me.CheckBox129, "CheckBox129")
        Me.CheckBox129.ForeColor = System.Drawing.Color.Black
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.ForeColor = System.Drawing.Color.Black
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.ForeColor = System.Drawing.Color.Black
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.ForeColor = System.Drawing.Color.Black
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.ForeColor = System.Drawing.Color.Black
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.ForeColor = System.Drawing.Color.Black
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.ForeColor = System.Drawing.Color.Black
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.ForeColor = System.Drawing.Color.Black
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.ForeColor = System.Drawing.Color.Black
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        resources.ApplyResources(Me.CheckBox65, "CheckBox65")
        Me.CheckBox65.ForeColor = System.Drawing.Color.Black
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        resources.ApplyResources(Me.CheckBox66, "CheckBox66")
        Me.CheckBox66.ForeColor = System.Drawing.Color.Black
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        resources.ApplyResources(Me.CheckBox67, "CheckBox67")
        Me.CheckBox67.ForeColor = System.Drawing.Color.Black
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        resources.ApplyResources(Me.CheckBox68, "CheckBox68")
        Me.CheckBox68.ForeColor = System.Drawing.Color.Black
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        resources.ApplyResources(Me.CheckBox69, "CheckBox69")
        Me.CheckBox69.ForeColor = System.Drawing.Color.Black
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        resources.ApplyResources(Me.CheckBox70, "CheckBox70")
        Me.CheckBox70.ForeColor = System.Drawing.Color.Black
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        resources.ApplyResources(Me.CheckBox71, "CheckBox71")
        Me.CheckBox71.ForeColor = System.Drawing.Color.Black
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        resources.ApplyResources(Me.CheckBox72, "CheckBox72")
        Me.CheckBox72.ForeColor = System.Drawing.Color.Black
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel6)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.CheckBox114)
        Me.Panel6.Controls.Add(Me.CheckBox115)
        Me.Panel6.Controls.Add(Me.CheckBox116)
        Me.Panel6.Controls.Add(Me.CheckBox117)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.CheckBox118)
        Me.Panel6.Controls.Add(Me.CheckBox119)
        Me.Panel6.Controls.Add(Me.CheckBox120)
        Me.Panel6.Controls.Add(Me.CheckBox121)
        Me.Panel6.Controls.Add(Me.CheckBox21)
        Me.Panel6.Controls.Add(Me.CheckBox22)
        Me.Panel6.Controls.Add(Me.CheckBox23)
        Me.Panel6.Controls.Add(Me.CheckBox24)
        Me.Panel6.Controls.Add(Me.CheckBox25)
        Me.Panel6.Controls.Add(Me.CheckBox26)
        Me.Panel6.Controls.Add(Me.CheckBox27)
        Me.Panel6.Controls.Add(Me.CheckBox28)
        Me.Panel6.Controls.Add(Me.CheckBox29)
        Me.Panel6.Controls.Add(Me.CheckBox30)
        Me.Panel6.Controls.Add(Me.CheckBox31)
        Me.Panel6.Controls.Add(Me.CheckBox32)
        Me.Panel6.Controls.Add(Me.CheckBox33)
        Me.Panel6.Controls.Add(Me.CheckBox34)
        Me.Panel6.Controls.Add(Me.CheckBox35)
        Me.Panel6.Controls.Add(Me.CheckBox36)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'CheckBox114
        '
        resources.ApplyResources(Me.CheckBox114, "CheckBox114")
        Me.CheckBox114.ForeColor = System.Drawing.Color.Black
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        resources.ApplyResources(Me.CheckBox115, "CheckBox115")
        Me.CheckBox115.ForeColor = System.Drawing.Color.Black
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        resources.ApplyResources(Me.CheckBox116, "CheckBox116")
        Me.CheckBox116.ForeColor = System.Drawing.Color.Black
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        resources.ApplyResources(Me.CheckBox117, "CheckBox117")
        Me.CheckBox117.ForeColor = System.Drawing.Color.Black
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'CheckBox118
        '
        resources.ApplyResources(Me.CheckBox118, "CheckBox118")
        Me.CheckBox118.ForeColor = System.Drawing.Color.Black
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        resources.ApplyResources(Me.CheckBox119, "CheckBox119")
        Me.CheckBox119.ForeColor = System.Drawing.Color.Black
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        resources.ApplyResources(Me.CheckBox120, "CheckBox120")
        Me.CheckBox120.ForeColor = System.Drawing.Color.Black
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        resources.ApplyResources(Me.CheckBox121, "CheckBox121")
        Me.CheckBox121.ForeColor = System.Drawing.Color.Black
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.Black
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.Black
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.ForeColor = System.Drawing.Color.Black
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.ForeColor = System.Drawing.Color.Black
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.ForeColor = System.Drawing.Color.Black
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.ForeColor = System.Drawing.Color.Black
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.ForeColor = System.Drawing.Color.Black
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.ForeColor = System.Drawing.Color.Black
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.ForeColor = System.Drawing.Color.Black
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.ForeColor = System.Drawing.Color.Black
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.ForeColor = System.Drawing.Color.Black
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.ForeColor = System.Drawing.Color.Black
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.ForeColor = System.Drawing.Color.Black
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.ForeColor = System.Drawing.Color.Black
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.ForeColor = System.Drawing.Color.Black
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.ForeColor = System.Drawing.Color.Black
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel3)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.CheckBox44)
        Me.Panel3.Controls.Add(Me.CheckBox43)
        Me.Panel3.Controls.Add(Me.CheckBox42)
        Me.Panel3.Controls.Add(Me.CheckBox41)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.CheckBox13)
        Me.Panel3.Controls.Add(Me.CheckBox48)
        Me.Panel3.Controls.Add(Me.CheckBox14)
        Me.Panel3.Controls.Add(Me.CheckBox47)
        Me.Panel3.Controls.Add(Me.CheckBox15)
        Me.Panel3.Controls.Add(Me.CheckBox16)
        Me.Panel3.Controls.Add(Me.CheckBox46)
        Me.Panel3.Controls.Add(Me.CheckBox9)
        Me.Panel3.Controls.Add(Me.CheckBox45)
        Me.Panel3.Controls.Add(Me.CheckBox10)
        Me.Panel3.Controls.Add(Me.CheckBox11)
        Me.Panel3.Controls.Add(Me.CheckBox12)
        Me.Panel3.Controls.Add(Me.CheckBox8)
        Me.Panel3.Controls.Add(Me.CheckBox7)
        Me.Panel3.Controls.Add(Me.CheckBox6)
        Me.Panel3.Controls.Add(Me.CheckBox5)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.ForeColor = System.Drawing.Color.Black
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.ForeColor = System.Drawing.Color.Black
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.ForeColor = System.Drawing.Color.Black
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.ForeColor = System.Drawing.Color.Black
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.ForeColor = System.Drawing.Color.Black
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Black
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.ForeColor = System.Drawing.Color.Black
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.Black
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.ForeColor = System.Drawing.Color.Black
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.ForeColor = System.Drawing.Color.Black
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.ForeColor = System.Drawing.Color.Black
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.MyControl1)
        Me.Panel4.Controls.Add(Me.MyControl2)
        Me.Panel4.Controls.Add(Me.MyControl3)
        Me.Panel4.Controls.Add(Me.MyControl4)
        Me.Panel4.Controls.Add(Me.MyControl5)
        Me.Panel4.Controls.Add(Me.MyControl6)
        Me.Panel4.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'MyControl1
        '
        Me.MyControl1.CName = "不带电母排电压"
        Me.MyControl1.CNTScale = CType(1, Long)
        Me.MyControl1.CNumIncrement = 1.0R
        Me.MyControl1.CNumMax = 50.0R
        Me.MyControl1.CNumMin = 10.0R
        Me.MyControl1.CNumPoint = 0.0R
        Me.MyControl1.CNumRightMove = CType(25, Long)
        Me.MyControl1.CRange = "(10-50)V Ph-N"
        Me.MyControl1.CRangeRightMove = CType(-10, Long)
        Me.MyControl1.CTrackBarRightMove = CType(5, Long)
        Me.MyControl1.CTrackValue = CType(10, Long)
        Me.MyControl1.CTrackValue_init = 0.0R
        Me.MyControl1.CUnit = "V Ph-N"
        Me.MyControl1.CUnit_init = "CUnit_init"
        Me.MyControl1.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl1, "MyControl1")
        Me.MyControl1.Name = "MyControl1"
        '
        'MyControl2
        '
        Me.MyControl2.CName = "同步电压差"
        Me.MyControl2.CNTScale = CType(1, Long)
        Me.MyControl2.CNumIncrement = 1.0R
        Me.MyControl2.CNumMax = 30.0R
        Me.MyControl2.CNumMin = 0.0R
        Me.MyControl2.CNumPoint = 0.0R
        Me.MyControl2.CNumRightMove = CType(25, Long)
        Me.MyControl2.CRange = "(0-30)V"
        Me.MyControl2.CRangeRightMove = CType(-10, Long)
        Me.MyControl2.CTrackBarRightMove = CType(5, Long)
        Me.MyControl2.CTrackValue = CType(0, Long)
        Me.MyControl2.CTrackValue_init = 0.0R
        Me.MyControl2.CUnit = "V"
        Me.MyControl2.CUnit_init = "CUnit_init"
        Me.MyControl2.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl2, "MyControl2")
        Me.MyControl2.Name = "MyControl2"
        '
        'MyControl3
        '
        Me.MyControl3.CName = "同步正频差"
        Me.MyControl3.CNTScale = CType(10, Long)
        Me.MyControl3.CNumIncrement = 0.1R
        Me.MyControl3.CNumMax = 2.0R
        Me.MyControl3.CNumMin = 0.0R
        Me.MyControl3.CNumPoint = 1.0R
        Me.MyControl3.CNumRightMove = CType(25, Long)
        Me.MyControl3.CRange = "(0-2.0)Hz"
        Me.MyControl3.CRangeRightMove = CType(-10, Long)
        Me.MyControl3.CTrackBarRightMove = CType(5, Long)
        Me.MyControl3.CTrackValue = CType(0, Long)
        Me.MyControl3.CTrackValue_init = 0.0R
        Me.MyControl3.CUnit = "Hz"
        Me.MyControl3.CUnit_init = "CUnit_init"
        Me.MyControl3.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl3, "MyControl3")
        Me.MyControl3.Name = "MyControl3"
        '
        'MyControl4
        '
        Me.MyControl4.CName = "同步负频差"
        Me.MyControl4.CNTScale = CType(10, Long)
        Me.MyControl4.CNumIncrement = 0.1R
        Me.MyControl4.CNumMax = 2.0R
        Me.MyControl4.CNumMin = 0.0R
        Me.MyControl4.CNumPoint = 1.0R
        Me.MyControl4.CNumRightMove = CType(25, Long)
        Me.MyControl4.CRange = "(0-2.0)Hz"
        Me.MyControl4.CRangeRightMove = CType(-10, Long)
        Me.MyControl4.CTrackBarRightMove = CType(5, Long)
        Me.MyControl4.CTrackValue = CType(0, Long)
        Me.MyControl4.CTrackValue_init = 0.0R
        Me.MyControl4.CUnit = "Hz"
        Me.MyControl4.CUnit_init = "CUnit_init"
        Me.MyControl4.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl4, "MyControl4")
        Me.MyControl4.Name = "MyControl4"
        '
        'MyControl5
        '
        Me.MyControl5.CName = "同步相位差"
        Me.MyControl5.CNTScale = CType(1, Long)
        Me.MyControl5.CNumIncrement = 1.0R
        Me.MyControl5.CNumMax = 20.0R
        Me.MyControl5.CNumMin = 0.0R
        Me.MyControl5.CNumPoint = 0.0R
        Me.MyControl5.CNumRightMove = CType(25, Long)
        Me.MyControl5.CRange = "(0-20)°"
        Me.MyControl5.CRangeRightMove = CType(-10, Long)
        Me.MyControl5.CTrackBarRightMove = CType(5, Long)
        Me.MyControl5.CTrackValue = CType(0, Long)
        Me.MyControl5.CTrackValue_init = 0.0R
        Me.MyControl5.CUnit = "°"
        Me.MyControl5.CUnit_init = "CUnit_init"
        Me.MyControl5.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl5, "MyControl5")
        Me.MyControl5.Name = "MyControl5"
        '
        'MyControl6
        '
        Me.MyControl6.CName = "同步失败时间"
        Me.MyControl6.CNTScale = CType(10, Long)
        Me.MyControl6.CNumIncrement = 0.1R
        Me.MyControl6.CNumMax = 300.0R
        Me.MyControl6.CNumMin = 5.0R
        Me.MyControl6.CNumPoint = 1.0R
        Me.MyControl6.CNumRightMove = CType(25, Long)
        Me.MyControl6.CRange = "(5.0-300.0)s"
        Me.MyControl6.CRangeRightMove = CType(-10, Long)
        Me.MyControl6.CTrackBarRightMove = CType(5, Long)
        Me.MyControl6.CTrackValue = CType(50, Long)
        Me.MyControl6.CTrackValue_init = 0.0R
        Me.MyControl6.CUnit = "s"
        Me.MyControl6.CUnit_init = "CUnit_init"
        Me.MyControl6.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl6, "MyControl6")
        Me.MyControl6.Name = "MyControl6"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'UserLevel_PL
        '
        resources.ApplyResources(Me.UserLevel_PL, "UserLevel_PL")
        Me.UserLevel_PL.Controls.Add(Me.User2_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB8)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB8)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB7)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB7)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB5)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB5)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB4)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB4)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB3)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB3)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB2)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB2)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB1)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB1)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB6)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB6)
        Me.UserLevel_PL.Name = "UserLevel_PL"
        '
        'User2_CB9
        '
        resources.ApplyResources(Me.User2_CB9, "User2_CB9")
        Me.User2_CB9.Checked = True
        Me.User2_CB9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB9.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB9.Name = "User2_CB9"
        Me.User2_CB9.UseVisualStyleBackColor = True
        '
        'User1_CB9
        '
        resources.ApplyResources(Me.User1_CB9, "User1_CB9")
        Me.User1_CB9.Checked = True
        Me.User1_CB9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB9.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB9.Name = "User1_CB9"
        Me.User1_CB9.UseVisualStyleBackColor = True
        '
        'User2_CB8
        '
        resources.ApplyResources(Me.User2_CB8, "User2_CB8")
        Me.User2_CB8.Checked = True
        Me.User2_CB8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB8.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB8.Name = "User2_CB8"
        Me.User2_CB8.UseVisualStyleBackColor = True
        '
        'User1_CB8
        '
        resources.ApplyResources(Me.User1_CB8, "User1_CB8")
        Me.User1_CB8.Checked = True
        Me.User1_CB8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB8.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB8.Name = "User1_CB8"
        Me.User1_CB8.UseVisualStyleBackColor = True
        '
        'User2_CB7
        '
        resources.ApplyResources(Me.User2_CB7, "User2_CB7")
        Me.User2_CB7.Checked = True
        Me.User2_CB7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB7.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB7.Name = "User2_CB7"
        Me.User2_CB7.UseVisualStyleBackColor = True
        '
        'User1_CB7
        '
        resources.ApplyResources(Me.User1_CB7, "User1_CB7")
        Me.User1_CB7.Checked = True
        Me.User1_CB7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB7.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB7.Name = "User1_CB7"
        Me.User1_CB7.UseVisualStyleBackColor = True
        '
        'User2_CB5
        '
        resources.ApplyResources(Me.User2_CB5, "User2_CB5")
        Me.User2_CB5.Checked = True
        Me.User2_CB5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB5.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB5.Name = "User2_CB5"
        Me.User2_CB5.UseVisualStyleBackColor = True
        '
        'User1_CB5
        '
        resources.ApplyResources(Me.User1_CB5, "User1_CB5")
        Me.User1_CB5.Checked = True
        Me.User1_CB5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB5.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB5.Name = "User1_CB5"
        Me.User1_CB5.UseVisualStyleBackColor = True
        '
        'User2_CB4
        '
        resources.ApplyResources(Me.User2_CB4, "User2_CB4")
        Me.User2_CB4.Checked = True
        Me.User2_CB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB4.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB4.Name = "User2_CB4"
        Me.User2_CB4.UseVisualStyleBackColor = True
        '
        'User1_CB4
        '
        resources.ApplyResources(Me.User1_CB4, "User1_CB4")
        Me.User1_CB4.Checked = True
        Me.User1_CB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB4.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB4.Name = "User1_CB4"
        Me.User1_CB4.UseVisualStyleBackColor = True
        '
        'User2_CB3
        '
        resources.ApplyResources(Me.User2_CB3, "User2_CB3")
        Me.User2_CB3.Checked = True
        Me.User2_CB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB3.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB3.Name = "User2_CB3"
        Me.User2_CB3.UseVisualStyleBackColor = True
        '
        'User1_CB3
        '
        resources.ApplyResources(Me.User1_CB3, "User1_CB3")
        Me.User1_CB3.Checked = True
        Me.User1_CB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB3.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB3.Name = "User1_CB3"
        Me.User1_CB3.UseVisualStyleBackColor = True
        '
        'User2_CB2
        '
        resources.ApplyResources(Me.User2_CB2, "User2_CB2")
        Me.User2_CB2.Checked = True
        Me.User2_CB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB2.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB2.Name = "User2_CB2"
        Me.User2_CB2.UseVisualStyleBackColor = True
        '
        'User1_CB2
        '
        resources.ApplyResources(Me.User1_CB2, "User1_CB2")
        Me.User1_CB2.Checked = True
        Me.User1_CB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB2.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB2.Name = "User1_CB2"
        Me.User1_CB2.UseVisualStyleBackColor = True
        '
        'User2_CB1
        '
        resources.ApplyResources(Me.User2_CB1, "User2_CB1")
        Me.User2_CB1.Checked = True
        Me.User2_CB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB1.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB1.Name = "User2_CB1"
        Me.User2_CB1.UseVisualStyleBackColor = True
        '
        'User1_CB1
        '
        resources.ApplyResources(Me.User1_CB1, "User1_CB1")
        Me.User1_CB1.Checked = True
        Me.User1_CB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB1.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB1.Name = "User1_CB1"
        Me.User1_CB1.UseVisualStyleBackColor = True
        '
        'User2_CB6
        '
        resources.ApplyResources(Me.User2_CB6, "User2_CB6")
        Me.User2_CB6.Checked = True
        Me.User2_CB6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB6.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB6.Name = "User2_CB6"
        Me.User2_CB6.UseVisualStyleBackColor = True
        '
        'User1_CB6
        '
        resources.ApplyResources(Me.User1_CB6, "User1_CB6")
        Me.User1_CB6.Checked = True
        Me.User1_CB6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB6.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB6.Name = "User1_CB6"
        Me.User1_CB6.UseVisualStyleBackColor = True
        '
        'Frm_SyncCheck
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.UserLevel_PL)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_SyncCheck"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.UserLevel_PL.ResumeLayout(False)
        Me.UserLevel_PL.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
