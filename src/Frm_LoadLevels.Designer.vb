<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_LoadLevels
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_LoadLevels))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.MyControl18 = New IXVAVIK.MyControl
        Me.MyControl19 = New IXVAVIK.MyControl
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.MyControl16 = New IXVAVIK.MyControl
        Me.MyControl17 = New IXVAVIK.MyControl
        Me.MyControl15 = New IXVAVIK.MyControl
        Me.MyControl14 = New IXVAVIK.MyControl
        Me.MyControl13 = New IXVAVIK.MyControl
        Me.MyControl11 = New IXVAVIK.MyControl
        Me.MyControl12 = New IXVAVIK.MyControl
        Me.MyControl10 = New IXVAVIK.MyControl
        Me.MyControl9 = New IXVAVIK.MyControl
        Me.MyControl8 = New IXVAVIK.MyControl
        Me.MyControl2 = New IXVAVIK.MyControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TrackBar1 = New IXVAVIK.MyTrackBar
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.TrackBar3 = New IXVAVIK.MyTrackBar
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TrackBar2 = New IXVAVIK.MyTrackBar
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New IXVAVIK.MyCombobox
        Me.MyControl1 = New IXVAVIK.MyControl
        Me.MyControl5 = New IXVAVIK.MyControl
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.MyControl7 = New IXVAVIK.MyControl
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.MyControl4 = New IXVAVIK.MyControl
        Me.MyControl6 = New IXVAVIK.MyControl
        Me.MyControl3 = New IXVAVIK.MyControl
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UserLevel_PL = New System.Windows.Forms.Panel
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.User2_CB20 = New System.Windows.Forms.CheckBox
        Me.User1_CB20 = New System.Windows.Forms.CheckBox
        Me.User2_CB21 = New System.Windows.Forms.CheckBox
        Me.User1_CB21 = New System.Windows.Forms.CheckBox
        Me.User2_CB19 = New System.Windows.Forms.CheckBox
        Me.User1_CB19 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.User2_CB18 = New System.Windows.Forms.CheckBox
        Me.User1_CB18 = New System.Windows.Forms.CheckBox
        Me.User2_CB17 = New System.Windows.Forms.CheckBox
        Me.User1_CB17 = New System.Windows.Forms.CheckBox
        Me.User2_CB16 = New System.Windows.Forms.CheckBox
        Me.User1_CB16 = New System.Windows.Forms.CheckBox
        Me.User2_CB15 = New System.Windows.Forms.CheckBox
        Me.User1_CB15 = New System.Windows.Forms.CheckBox
        Me.User2_CB14 = New System.Windows.Forms.CheckBox
        Me.User1_CB14 = New System.Windows.Forms.CheckBox
        Me.User2_CB13 = New System.Windows.Forms.CheckBox
        Me.User1_CB13 = New System.Windows.Forms.CheckBox
        Me.User2_CB12 = New System.Windows.Forms.CheckBox
        Me.User1_CB12 = New System.Windows.Forms.CheckBox
        Me.User2_CB11 = New System.Windows.Forms.CheckBox
        Me.User1_CB11 = New System.Windows.Forms.CheckBox
        Me.User2_CB10 = New System.Windows.Forms.CheckBox
        Me.User1_CB10 = New System.Windows.Forms.CheckBox
        Me.User2_CB9 = New System.Windows.Forms.CheckBox
        Me.User1_CB9 = New System.Windows.Forms.CheckBox
        Me.User2_CB8 = New System.Windows.Forms.CheckBox
        Me.User1_CB8 = New System.Windows.Forms.CheckBox
        Me.User2_CB7 = New System.Windows.Forms.CheckBox
        Me.User1_CB7 = New System.Windows.Forms.CheckBox
        Me.User2_CB6 = New System.Windows.Forms.CheckBox
        Me.User1_CB6 = New System.Windows.Forms.CheckBox
        Me.User2_CB5 = New System.Windows.Forms.CheckBox
        Me.User1_CB5 = New System.Windows.Forms.CheckBox
        Me.User2_CB4 = New System.Windows.Forms.CheckBox
        Me.User1_CB4 = New System.Windows.Forms.CheckBox
        Me.User2_CB3 = New System.Windows.Forms.CheckBox
        Me.User1_CB3 = New System.Windows.Forms.CheckBox
        Me.User2_CB2 = New System.Windows.Forms.CheckBox
        Me.User1_CB2 = New System.Windows.Forms.CheckBox
        Me.User2_CB1 = New System.Windows.Forms.CheckBox
        Me.User1_CB1 = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.UserLevel_PL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.MyControl16)
        Me.Panel1.Controls.Add(Me.MyControl17)
        Me.Panel1.Controls.Add(Me.MyControl15)
        Me.Panel1.Controls.Add(Me.MyControl14)
        Me.Panel1.Controls.Add(Me.MyControl13)
        Me.Panel1.Controls.Add(Me.MyControl11)
        Me.Panel1.Controls.Add(Me.MyControl12)
        Me.Panel1.Controls.Add(Me.MyControl10)
        Me.Panel1.Controls.Add(Me.MyControl9)
        Me.Panel1.Controls.Add(Me.MyControl8)
        Me.Panel1.Controls.Add(Me.MyControl2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Controls.Add(Me.MyControl1)
        Me.Panel1.Controls.Add(Me.MyControl5)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.MyControl7)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.MyControl4)
        Me.Panel1.Controls.Add(Me.MyControl6)
        Me.Panel1.Controls.Add(Me.MyControl3)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.CheckBox30)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.MyControl18)
        Me.Panel3.Controls.Add(Me.MyControl19)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'MyControl18
        '
        Me.MyControl18.CName = "延时值"
        Me.MyControl18.CNTScale = CType(1, Long)
        Me.MyControl18.CNumIncrement = 1
        Me.MyControl18.CNumMax = 3600
        Me.MyControl18.CNumMin = 0
        Me.MyControl18.CNumPoint = CType(0, Long)
        Me.MyControl18.CNumRightMove = CType(60, Long)
        Me.MyControl18.CRange = "(0-3600)s"
        Me.MyControl18.CRangeRightMove = CType(-25, Long)
        Me.MyControl18.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl18.CTrackValue = CType(0, Long)
        Me.MyControl18.CTrackValue_init = 0
        Me.MyControl18.CUnit = "s"
        Me.MyControl18.CUnit_init = "V"
        Me.MyControl18.CViewStyle = IXVAVIK.MyControl.CVType.显示时间
        resources.ApplyResources(Me.MyControl18, "MyControl18")
        Me.MyControl18.Name = "MyControl18"
        '
        'MyControl19
        '
        Me.MyControl19.CName = "设置值"
        Me.MyControl19.CNTScale = CType(10, Long)
        Me.MyControl19.CNumIncrement = 0.1
        Me.MyControl19.CNumMax = 100
        Me.MyControl19.CNumMin = 0
        Me.MyControl19.CNumPoint = CType(1, Long)
        Me.MyControl19.CNumRightMove = CType(60, Long)
        Me.MyControl19.CRange = "(0-100.0)%"
        Me.MyControl19.CRangeRightMove = CType(-25, Long)
        Me.MyControl19.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl19.CTrackValue = CType(0, Long)
        Me.MyControl19.CTrackValue_init = 0
        Me.MyControl19.CUnit = "%"
        Me.MyControl19.CUnit_init = ""
        Me.MyControl19.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl19, "MyControl19")
        Me.MyControl19.Name = "MyControl19"
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'MyControl16
        '
        Me.MyControl16.CName = "SG Stop Val"
        Me.MyControl16.CNTScale = CType(1, Long)
        Me.MyControl16.CNumIncrement = 1
        Me.MyControl16.CNumMax = 200
        Me.MyControl16.CNumMin = 0
        Me.MyControl16.CNumPoint = CType(0, Long)
        Me.MyControl16.CNumRightMove = CType(75, Long)
        Me.MyControl16.CRange = "(0-200)%"
        Me.MyControl16.CRangeRightMove = CType(-25, Long)
        Me.MyControl16.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl16.CTrackValue = CType(0, Long)
        Me.MyControl16.CTrackValue_init = 0
        Me.MyControl16.CUnit = "%"
        Me.MyControl16.CUnit_init = ""
        Me.MyControl16.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl16, "MyControl16")
        Me.MyControl16.Name = "MyControl16"
        '
        'MyControl17
        '
        Me.MyControl17.CName = "SG Start Val"
        Me.MyControl17.CNTScale = CType(1, Long)
        Me.MyControl17.CNumIncrement = 1
        Me.MyControl17.CNumMax = 200
        Me.MyControl17.CNumMin = 0
        Me.MyControl17.CNumPoint = CType(0, Long)
        Me.MyControl17.CNumRightMove = CType(75, Long)
        Me.MyControl17.CRange = "(0-200)%"
        Me.MyControl17.CRangeRightMove = CType(-25, Long)
        Me.MyControl17.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl17.CTrackValue = CType(0, Long)
        Me.MyControl17.CTrackValue_init = 0
        Me.MyControl17.CUnit = "%"
        Me.MyControl17.CUnit_init = ""
        Me.MyControl17.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl17, "MyControl17")
        Me.MyControl17.Name = "MyControl17"
        '
        'MyControl15
        '
        Me.MyControl15.CName = "Mode Tranform Time"
        Me.MyControl15.CNTScale = CType(10, Long)
        Me.MyControl15.CNumIncrement = 0.1
        Me.MyControl15.CNumMax = 999.9
        Me.MyControl15.CNumMin = 0
        Me.MyControl15.CNumPoint = CType(1, Long)
        Me.MyControl15.CNumRightMove = CType(75, Long)
        Me.MyControl15.CRange = "(0-999.9)s"
        Me.MyControl15.CRangeRightMove = CType(-25, Long)
        Me.MyControl15.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl15.CTrackValue = CType(0, Long)
        Me.MyControl15.CTrackValue_init = 0
        Me.MyControl15.CUnit = "s"
        Me.MyControl15.CUnit_init = "CUnit_init"
        Me.MyControl15.CViewStyle = IXVAVIK.MyControl.CVType.显示时间
        resources.ApplyResources(Me.MyControl15, "MyControl15")
        Me.MyControl15.Name = "MyControl15"
        '
        'MyControl14
        '
        Me.MyControl14.CName = "SC-DG Max Time"
        Me.MyControl14.CNTScale = CType(10, Long)
        Me.MyControl14.CNumIncrement = 0.1
        Me.MyControl14.CNumMax = 999.9
        Me.MyControl14.CNumMin = 0
        Me.MyControl14.CNumPoint = CType(1, Long)
        Me.MyControl14.CNumRightMove = CType(75, Long)
        Me.MyControl14.CRange = "(0-999.9)s"
        Me.MyControl14.CRangeRightMove = CType(-25, Long)
        Me.MyControl14.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl14.CTrackValue = CType(0, Long)
        Me.MyControl14.CTrackValue_init = 0
        Me.MyControl14.CUnit = "s"
        Me.MyControl14.CUnit_init = "CUnit_init"
        Me.MyControl14.CViewStyle = IXVAVIK.MyControl.CVType.显示时间
        resources.ApplyResources(Me.MyControl14, "MyControl14")
        Me.MyControl14.Name = "MyControl14"
        '
        'MyControl13
        '
        Me.MyControl13.CName = "SC Sync Max DG"
        Me.MyControl13.CNTScale = CType(1, Long)
        Me.MyControl13.CNumIncrement = 1
        Me.MyControl13.CNumMax = 16
        Me.MyControl13.CNumMin = 1
        Me.MyControl13.CNumPoint = CType(0, Long)
        Me.MyControl13.CNumRightMove = CType(75, Long)
        Me.MyControl13.CRange = "(1-16)"
        Me.MyControl13.CRangeRightMove = CType(-25, Long)
        Me.MyControl13.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl13.CTrackValue = CType(1, Long)
        Me.MyControl13.CTrackValue_init = 0
        Me.MyControl13.CUnit = ""
        Me.MyControl13.CUnit_init = ""
        Me.MyControl13.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl13, "MyControl13")
        Me.MyControl13.Name = "MyControl13"
        '
        'MyControl11
        '
        Me.MyControl11.CName = "Rated Reactive Power"
        Me.MyControl11.CNTScale = CType(1, Long)
        Me.MyControl11.CNumIncrement = 1
        Me.MyControl11.CNumMax = 20000
        Me.MyControl11.CNumMin = 5
        Me.MyControl11.CNumPoint = CType(0, Long)
        Me.MyControl11.CNumRightMove = CType(75, Long)
        Me.MyControl11.CRange = "(5-20000)kvar"
        Me.MyControl11.CRangeRightMove = CType(-25, Long)
        Me.MyControl11.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl11.CTrackValue = CType(5, Long)
        Me.MyControl11.CTrackValue_init = 0
        Me.MyControl11.CUnit = "kvar"
        Me.MyControl11.CUnit_init = ""
        Me.MyControl11.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl11, "MyControl11")
        Me.MyControl11.Name = "MyControl11"
        '
        'MyControl12
        '
        Me.MyControl12.CName = "Rated Active Power"
        Me.MyControl12.CNTScale = CType(1, Long)
        Me.MyControl12.CNumIncrement = 1
        Me.MyControl12.CNumMax = 20000
        Me.MyControl12.CNumMin = 5
        Me.MyControl12.CNumPoint = CType(0, Long)
        Me.MyControl12.CNumRightMove = CType(75, Long)
        Me.MyControl12.CRange = "(5-20000)kW"
        Me.MyControl12.CRangeRightMove = CType(-25, Long)
        Me.MyControl12.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl12.CTrackValue = CType(5, Long)
        Me.MyControl12.CTrackValue_init = 0
        Me.MyControl12.CUnit = "kW"
        Me.MyControl12.CUnit_init = ""
        Me.MyControl12.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl12, "MyControl12")
        Me.MyControl12.Name = "MyControl12"
        '
        'MyControl10
        '
        Me.MyControl10.CName = "SC Open(%)"
        Me.MyControl10.CNTScale = CType(10, Long)
        Me.MyControl10.CNumIncrement = 0.1
        Me.MyControl10.CNumMax = 100
        Me.MyControl10.CNumMin = 0
        Me.MyControl10.CNumPoint = CType(1, Long)
        Me.MyControl10.CNumRightMove = CType(75, Long)
        Me.MyControl10.CRange = "(0-100.0)%"
        Me.MyControl10.CRangeRightMove = CType(-25, Long)
        Me.MyControl10.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl10.CTrackValue = CType(0, Long)
        Me.MyControl10.CTrackValue_init = 0
        Me.MyControl10.CUnit = "%"
        Me.MyControl10.CUnit_init = ""
        Me.MyControl10.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl10, "MyControl10")
        Me.MyControl10.Name = "MyControl10"
        '
        'MyControl9
        '
        Me.MyControl9.CName = "Gen Close Max kW(%)"
        Me.MyControl9.CNTScale = CType(1, Long)
        Me.MyControl9.CNumIncrement = 1
        Me.MyControl9.CNumMax = 150
        Me.MyControl9.CNumMin = 0
        Me.MyControl9.CNumPoint = CType(0, Long)
        Me.MyControl9.CNumRightMove = CType(75, Long)
        Me.MyControl9.CRange = "(0-150)%"
        Me.MyControl9.CRangeRightMove = CType(-25, Long)
        Me.MyControl9.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl9.CTrackValue = CType(0, Long)
        Me.MyControl9.CTrackValue_init = 0
        Me.MyControl9.CUnit = "%"
        Me.MyControl9.CUnit_init = ""
        Me.MyControl9.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl9, "MyControl9")
        Me.MyControl9.Name = "MyControl9"
        '
        'MyControl8
        '
        Me.MyControl8.CName = "SG Close Max kW(%)"
        Me.MyControl8.CNTScale = CType(1, Long)
        Me.MyControl8.CNumIncrement = 1
        Me.MyControl8.CNumMax = 150
        Me.MyControl8.CNumMin = 0
        Me.MyControl8.CNumPoint = CType(0, Long)
        Me.MyControl8.CNumRightMove = CType(75, Long)
        Me.MyControl8.CRange = "(0-150)%"
        Me.MyControl8.CRangeRightMove = CType(-25, Long)
        Me.MyControl8.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl8.CTrackValue = CType(0, Long)
        Me.MyControl8.CTrackValue_init = 0
        Me.MyControl8.CUnit = "%"
        Me.MyControl8.CUnit_init = ""
        Me.MyControl8.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl8, "MyControl8")
        Me.MyControl8.Name = "MyControl8"
        '
        'MyControl2
        '
        Me.MyControl2.CName = "Fixed Min kW(%)"
        Me.MyControl2.CNTScale = CType(10, Long)
        Me.MyControl2.CNumIncrement = 0.1
        Me.MyControl2.CNumMax = 100
        Me.MyControl2.CNumMin = 0
        Me.MyControl2.CNumPoint = CType(1, Long)
        Me.MyControl2.CNumRightMove = CType(75, Long)
        Me.MyControl2.CRange = "(0-100.0)%"
        Me.MyControl2.CRangeRightMove = CType(-25, Long)
        Me.MyControl2.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl2.CTrackValue = CType(0, Long)
        Me.MyControl2.CTrackValue_init = 0
        Me.MyControl2.CUnit = "%"
        Me.MyControl2.CUnit_init = "kvar"
        Me.MyControl2.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl2, "MyControl2")
        Me.MyControl2.Name = "MyControl2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox14)
        Me.GroupBox4.Controls.Add(Me.GroupBox15)
        Me.GroupBox4.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.Button5)
        Me.GroupBox14.Controls.Add(Me.TrackBar1)
        Me.GroupBox14.Controls.Add(Me.Label18)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Chocolate
        Me.Label18.Name = "Label18"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button1)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label16)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label16
        '
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Purple
        Me.Label16.Name = "Label16"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox17)
        Me.GroupBox6.Controls.Add(Me.GroupBox18)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox11)
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button3)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button4)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button9)
        Me.GroupBox7.Controls.Add(Me.Button10)
        Me.GroupBox7.Controls.Add(Me.TrackBar3)
        Me.GroupBox7.Controls.Add(Me.RadioButton4)
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.Label22)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TrackBar3
        '
        resources.ApplyResources(Me.TrackBar3, "TrackBar3")
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Maximum = 1000
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Checked = True
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Chocolate
        Me.Label22.Name = "Label22"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label20)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'Label20
        '
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Purple
        Me.Label20.Name = "Label20"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label19)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Label19
        '
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.Purple
        Me.Label19.Name = "Label19"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button7)
        Me.GroupBox8.Controls.Add(Me.Button8)
        Me.GroupBox8.Controls.Add(Me.TrackBar2)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.Label24)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TrackBar2
        '
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Maximum = 1000
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Name = "Label14"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Chocolate
        Me.Label24.Name = "Label24"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboBox1)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'MyControl1
        '
        Me.MyControl1.CName = "SG-DG Max Time"
        Me.MyControl1.CNTScale = CType(10, Long)
        Me.MyControl1.CNumIncrement = 0.1
        Me.MyControl1.CNumMax = 999.9
        Me.MyControl1.CNumMin = 0
        Me.MyControl1.CNumPoint = CType(1, Long)
        Me.MyControl1.CNumRightMove = CType(75, Long)
        Me.MyControl1.CRange = "(0-999.9)s"
        Me.MyControl1.CRangeRightMove = CType(-25, Long)
        Me.MyControl1.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl1.CTrackValue = CType(0, Long)
        Me.MyControl1.CTrackValue_init = 0
        Me.MyControl1.CUnit = "s"
        Me.MyControl1.CUnit_init = "CUnit_init"
        Me.MyControl1.CViewStyle = IXVAVIK.MyControl.CVType.显示时间
        resources.ApplyResources(Me.MyControl1, "MyControl1")
        Me.MyControl1.Name = "MyControl1"
        '
        'MyControl5
        '
        Me.MyControl5.CName = "SG Close Max kW(%)"
        Me.MyControl5.CNTScale = CType(10, Long)
        Me.MyControl5.CNumIncrement = 0.1
        Me.MyControl5.CNumMax = 100
        Me.MyControl5.CNumMin = 0
        Me.MyControl5.CNumPoint = CType(1, Long)
        Me.MyControl5.CNumRightMove = CType(75, Long)
        Me.MyControl5.CRange = "(0-100.0)%"
        Me.MyControl5.CRangeRightMove = CType(-25, Long)
        Me.MyControl5.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl5.CTrackValue = CType(0, Long)
        Me.MyControl5.CTrackValue_init = 0
        Me.MyControl5.CUnit = "%"
        Me.MyControl5.CUnit_init = "CUnit_init"
        Me.MyControl5.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl5, "MyControl5")
        Me.MyControl5.Name = "MyControl5"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label17)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'Label17
        '
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Purple
        Me.Label17.Name = "Label17"
        '
        'MyControl7
        '
        Me.MyControl7.CName = "Max Load(%)"
        Me.MyControl7.CNTScale = CType(1, Long)
        Me.MyControl7.CNumIncrement = 1
        Me.MyControl7.CNumMax = 100
        Me.MyControl7.CNumMin = 0
        Me.MyControl7.CNumPoint = CType(0, Long)
        Me.MyControl7.CNumRightMove = CType(75, Long)
        Me.MyControl7.CRange = "(0-100)%"
        Me.MyControl7.CRangeRightMove = CType(-25, Long)
        Me.MyControl7.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl7.CTrackValue = CType(0, Long)
        Me.MyControl7.CTrackValue_init = 0
        Me.MyControl7.CUnit = "%"
        Me.MyControl7.CUnit_init = ""
        Me.MyControl7.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl7, "MyControl7")
        Me.MyControl7.Name = "MyControl7"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button2)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MyControl4
        '
        Me.MyControl4.CName = "DG Stop(%)"
        Me.MyControl4.CNTScale = CType(10, Long)
        Me.MyControl4.CNumIncrement = 0.1
        Me.MyControl4.CNumMax = 100
        Me.MyControl4.CNumMin = 0
        Me.MyControl4.CNumPoint = CType(1, Long)
        Me.MyControl4.CNumRightMove = CType(75, Long)
        Me.MyControl4.CRange = "(0-100.0)%"
        Me.MyControl4.CRangeRightMove = CType(-25, Long)
        Me.MyControl4.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl4.CTrackValue = CType(0, Long)
        Me.MyControl4.CTrackValue_init = 0
        Me.MyControl4.CUnit = "%"
        Me.MyControl4.CUnit_init = "kvar"
        Me.MyControl4.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl4, "MyControl4")
        Me.MyControl4.Name = "MyControl4"
        '
        'MyControl6
        '
        Me.MyControl6.CName = "SG Sync Max DG"
        Me.MyControl6.CNTScale = CType(1, Long)
        Me.MyControl6.CNumIncrement = 1
        Me.MyControl6.CNumMax = 16
        Me.MyControl6.CNumMin = 1
        Me.MyControl6.CNumPoint = CType(0, Long)
        Me.MyControl6.CNumRightMove = CType(75, Long)
        Me.MyControl6.CRange = "(1-16)"
        Me.MyControl6.CRangeRightMove = CType(-25, Long)
        Me.MyControl6.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl6.CTrackValue = CType(1, Long)
        Me.MyControl6.CTrackValue_init = 0
        Me.MyControl6.CUnit = ""
        Me.MyControl6.CUnit_init = ""
        Me.MyControl6.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl6, "MyControl6")
        Me.MyControl6.Name = "MyControl6"
        '
        'MyControl3
        '
        Me.MyControl3.CName = "Fixed Max kW(%)"
        Me.MyControl3.CNTScale = CType(10, Long)
        Me.MyControl3.CNumIncrement = 0.1
        Me.MyControl3.CNumMax = 100
        Me.MyControl3.CNumMin = 0
        Me.MyControl3.CNumPoint = CType(1, Long)
        Me.MyControl3.CNumRightMove = CType(75, Long)
        Me.MyControl3.CRange = "(0-100.0)%"
        Me.MyControl3.CRangeRightMove = CType(-25, Long)
        Me.MyControl3.CTrackBarRightMove = CType(-10, Long)
        Me.MyControl3.CTrackValue = CType(0, Long)
        Me.MyControl3.CTrackValue_init = 0
        Me.MyControl3.CUnit = "%"
        Me.MyControl3.CUnit_init = "CUnit_init"
        Me.MyControl3.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl3, "MyControl3")
        Me.MyControl3.Name = "MyControl3"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'UserLevel_PL
        '
        resources.ApplyResources(Me.UserLevel_PL, "UserLevel_PL")
        Me.UserLevel_PL.Controls.Add(Me.CheckBox3)
        Me.UserLevel_PL.Controls.Add(Me.CheckBox4)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB20)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB20)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB21)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB21)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB19)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB19)
        Me.UserLevel_PL.Controls.Add(Me.CheckBox1)
        Me.UserLevel_PL.Controls.Add(Me.CheckBox2)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB18)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB18)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB17)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB17)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB16)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB16)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB15)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB15)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB14)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB14)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB13)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB13)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB12)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB12)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB11)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB11)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB10)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB10)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB8)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB8)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB7)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB7)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB6)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB6)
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
        Me.UserLevel_PL.Name = "UserLevel_PL"
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'User2_CB20
        '
        resources.ApplyResources(Me.User2_CB20, "User2_CB20")
        Me.User2_CB20.Checked = True
        Me.User2_CB20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB20.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB20.Name = "User2_CB20"
        Me.User2_CB20.UseVisualStyleBackColor = True
        '
        'User1_CB20
        '
        resources.ApplyResources(Me.User1_CB20, "User1_CB20")
        Me.User1_CB20.Checked = True
        Me.User1_CB20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB20.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB20.Name = "User1_CB20"
        Me.User1_CB20.UseVisualStyleBackColor = True
        '
        'User2_CB21
        '
        resources.ApplyResources(Me.User2_CB21, "User2_CB21")
        Me.User2_CB21.Checked = True
        Me.User2_CB21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB21.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB21.Name = "User2_CB21"
        Me.User2_CB21.UseVisualStyleBackColor = True
        '
        'User1_CB21
        '
        resources.ApplyResources(Me.User1_CB21, "User1_CB21")
        Me.User1_CB21.Checked = True
        Me.User1_CB21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB21.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB21.Name = "User1_CB21"
        Me.User1_CB21.UseVisualStyleBackColor = True
        '
        'User2_CB19
        '
        resources.ApplyResources(Me.User2_CB19, "User2_CB19")
        Me.User2_CB19.Checked = True
        Me.User2_CB19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB19.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB19.Name = "User2_CB19"
        Me.User2_CB19.UseVisualStyleBackColor = True
        '
        'User1_CB19
        '
        resources.ApplyResources(Me.User1_CB19, "User1_CB19")
        Me.User1_CB19.Checked = True
        Me.User1_CB19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB19.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB19.Name = "User1_CB19"
        Me.User1_CB19.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'User2_CB18
        '
        resources.ApplyResources(Me.User2_CB18, "User2_CB18")
        Me.User2_CB18.Checked = True
        Me.User2_CB18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB18.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB18.Name = "User2_CB18"
        Me.User2_CB18.UseVisualStyleBackColor = True
        '
        'User1_CB18
        '
        resources.ApplyResources(Me.User1_CB18, "User1_CB18")
        Me.User1_CB18.Checked = True
        Me.User1_CB18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB18.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB18.Name = "User1_CB18"
        Me.User1_CB18.UseVisualStyleBackColor = True
        '
        'User2_CB17
        '
        resources.ApplyResources(Me.User2_CB17, "User2_CB17")
        Me.User2_CB17.Checked = True
        Me.User2_CB17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB17.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB17.Name = "User2_CB17"
        Me.User2_CB17.UseVisualStyleBackColor = True
        '
        'User1_CB17
        '
        resources.ApplyResources(Me.User1_CB17, "User1_CB17")
        Me.User1_CB17.Checked = True
        Me.User1_CB17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB17.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB17.Name = "User1_CB17"
        Me.User1_CB17.UseVisualStyleBackColor = True
        '
        'User2_CB16
        '
        resources.ApplyResources(Me.User2_CB16, "User2_CB16")
        Me.User2_CB16.Checked = True
        Me.User2_CB16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB16.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB16.Name = "User2_CB16"
        Me.User2_CB16.UseVisualStyleBackColor = True
        '
        'User1_CB16
        '
        resources.ApplyResources(Me.User1_CB16, "User1_CB16")
        Me.User1_CB16.Checked = True
        Me.User1_CB16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB16.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB16.Name = "User1_CB16"
        Me.User1_CB16.UseVisualStyleBackColor = True
        '
        'User2_CB15
        '
        resources.ApplyResources(Me.User2_CB15, "User2_CB15")
        Me.User2_CB15.Checked = True
        Me.User2_CB15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB15.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB15.Name = "User2_CB15"
        Me.User2_CB15.UseVisualStyleBackColor = True
        '
        'User1_CB15
        '
        resources.ApplyResources(Me.User1_CB15, "User1_CB15")
        Me.User1_CB15.Checked = True
        Me.User1_CB15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB15.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB15.Name = "User1_CB15"
        Me.User1_CB15.UseVisualStyleBackColor = True
        '
        'User2_CB14
        '
        resources.ApplyResources(Me.User2_CB14, "User2_CB14")
        Me.User2_CB14.Checked = True
        Me.User2_CB14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB14.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB14.Name = "User2_CB14"
        Me.User2_CB14.UseVisualStyleBackColor = True
        '
        'User1_CB14
        '
        resources.ApplyResources(Me.User1_CB14, "User1_CB14")
        Me.User1_CB14.Checked = True
        Me.User1_CB14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB14.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB14.Name = "User1_CB14"
        Me.User1_CB14.UseVisualStyleBackColor = True
        '
        'User2_CB13
        '
        resources.ApplyResources(Me.User2_CB13, "User2_CB13")
        Me.User2_CB13.Checked = True
        Me.User2_CB13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB13.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB13.Name = "User2_CB13"
        Me.User2_CB13.UseVisualStyleBackColor = True
        '
        'User1_CB13
        '
        resources.ApplyResources(Me.User1_CB13, "User1_CB13")
        Me.User1_CB13.Checked = True
        Me.User1_CB13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB13.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB13.Name = "User1_CB13"
        Me.User1_CB13.UseVisualStyleBackColor = True
        '
        'User2_CB12
        '
        resources.ApplyResources(Me.User2_CB12, "User2_CB12")
        Me.User2_CB12.Checked = True
        Me.User2_CB12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB12.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB12.Name = "User2_CB12"
        Me.User2_CB12.UseVisualStyleBackColor = True
        '
        'User1_CB12
        '
        resources.ApplyResources(Me.User1_CB12, "User1_CB12")
        Me.User1_CB12.Checked = True
        Me.User1_CB12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB12.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB12.Name = "User1_CB12"
        Me.User1_CB12.UseVisualStyleBackColor = True
        '
        'User2_CB11
        '
        resources.ApplyResources(Me.User2_CB11, "User2_CB11")
        Me.User2_CB11.Checked = True
        Me.User2_CB11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB11.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB11.Name = "User2_CB11"
        Me.User2_CB11.UseVisualStyleBackColor = True
        '
        'User1_CB11
        '
        resources.ApplyResources(Me.User1_CB11, "User1_CB11")
        Me.User1_CB11.Checked = True
        Me.User1_CB11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB11.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB11.Name = "User1_CB11"
        Me.User1_CB11.UseVisualStyleBackColor = True
        '
        'User2_CB10
        '
        resources.ApplyResources(Me.User2_CB10, "User2_CB10")
        Me.User2_CB10.Checked = True
        Me.User2_CB10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User2_CB10.ForeColor = System.Drawing.Color.Blue
        Me.User2_CB10.Name = "User2_CB10"
        Me.User2_CB10.UseVisualStyleBackColor = True
        '
        'User1_CB10
        '
        resources.ApplyResources(Me.User1_CB10, "User1_CB10")
        Me.User1_CB10.Checked = True
        Me.User1_CB10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.User1_CB10.ForeColor = System.Drawing.Color.Blue
        Me.User1_CB10.Name = "User1_CB10"
        Me.User1_CB10.UseVisualStyleBackColor = True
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
        'Frm_LoadLevels
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.UserLevel_PL)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_LoadLevels"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.UserLevel_PL.ResumeLayout(False)
        Me.UserLevel_PL.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As IXVAVIK.MyCombobox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TrackBar1 As IXVAVIK.MyTrackBar
    Friend WithEvents TrackBar3 As IXVAVIK.MyTrackBar
    Friend WithEvents TrackBar2 As IXVAVIK.MyTrackBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents UserLevel_PL As System.Windows.Forms.Panel
    Friend WithEvents User2_CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl7 As IXVAVIK.MyControl
    Friend WithEvents MyControl6 As IXVAVIK.MyControl
    Friend WithEvents MyControl5 As IXVAVIK.MyControl
    Friend WithEvents MyControl4 As IXVAVIK.MyControl
    Friend WithEvents MyControl3 As IXVAVIK.MyControl
    Friend WithEvents MyControl2 As IXVAVIK.MyControl
    Friend WithEvents MyControl1 As IXVAVIK.MyControl
    Friend WithEvents User2_CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl9 As IXVAVIK.MyControl
    Friend WithEvents MyControl8 As IXVAVIK.MyControl
    Friend WithEvents User2_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl10 As IXVAVIK.MyControl
    Friend WithEvents User2_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl11 As IXVAVIK.MyControl
    Friend WithEvents MyControl12 As IXVAVIK.MyControl
    Friend WithEvents User2_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl13 As IXVAVIK.MyControl
    Friend WithEvents User2_CB17 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB17 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl14 As IXVAVIK.MyControl
    Friend WithEvents User2_CB18 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl16 As IXVAVIK.MyControl
    Friend WithEvents MyControl17 As IXVAVIK.MyControl
    Friend WithEvents MyControl15 As IXVAVIK.MyControl
    Friend WithEvents User2_CB20 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB20 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB21 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB21 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB19 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB19 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MyControl18 As IXVAVIK.MyControl
    Friend WithEvents MyControl19 As IXVAVIK.MyControl
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
End Class
