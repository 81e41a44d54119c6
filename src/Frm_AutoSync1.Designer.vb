<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AutoSync1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_AutoSync1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox6 = New IXVAVIK.MyCombobox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.ComboBox3 = New IXVAVIK.MyCombobox
        Me.ComboBox4 = New IXVAVIK.MyCombobox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox5 = New IXVAVIK.MyCombobox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New IXVAVIK.MyCombobox
        Me.ComboBox1 = New IXVAVIK.MyCombobox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.UserLevel_PL = New System.Windows.Forms.Panel
        Me.User2_CB16 = New System.Windows.Forms.CheckBox
        Me.User1_CB16 = New System.Windows.Forms.CheckBox
        Me.User2_CB14 = New System.Windows.Forms.CheckBox
        Me.User1_CB14 = New System.Windows.Forms.CheckBox
        Me.User2_CB13 = New System.Windows.Forms.CheckBox
        Me.User1_CB13 = New System.Windows.Forms.CheckBox
        Me.User2_CB15 = New System.Windows.Forms.CheckBox
        Me.User1_CB15 = New System.Windows.Forms.CheckBox
        Me.User2_CB12 = New System.Windows.Forms.CheckBox
        Me.User1_CB12 = New System.Windows.Forms.CheckBox
        Me.User2_CB10 = New System.Windows.Forms.CheckBox
        Me.User1_CB10 = New System.Windows.Forms.CheckBox
        Me.User2_CB9 = New System.Windows.Forms.CheckBox
        Me.User1_CB9 = New System.Windows.Forms.CheckBox
        Me.User2_CB11 = New System.Windows.Forms.CheckBox
        Me.User1_CB11 = New System.Windows.Forms.CheckBox
        Me.User2_CB8 = New System.Windows.Forms.CheckBox
        Me.User1_CB8 = New System.Windows.Forms.CheckBox
        Me.User2_CB7 = New System.Windows.Forms.CheckBox
        Me.User1_CB7 = New System.Windows.Forms.CheckBox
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
        Me.User2_CB6 = New System.Windows.Forms.CheckBox
        Me.User1_CB6 = New System.Windows.Forms.CheckBox
        Me.MyControl8 = New IXVAVIK.MyControl
        Me.MyControl4 = New IXVAVIK.MyControl
        Me.MyControl7 = New IXVAVIK.MyControl
        Me.MyControl3 = New IXVAVIK.MyControl
        Me.MyControl6 = New IXVAVIK.MyControl
        Me.EditConfig_8 = New IXVAVIK.EditConfig_
        Me.EditConfig_7 = New IXVAVIK.EditConfig_
        Me.EditConfig_6 = New IXVAVIK.EditConfig_
        Me.EditConfig_5 = New IXVAVIK.EditConfig_
        Me.EditConfig_4 = New IXVAVIK.EditConfig_
        Me.EditConfig_3 = New IXVAVIK.EditConfig_
        Me.EditConfig_2 = New IXVAVIK.EditConfig_
        Me.EditConfig_1 = New IXVAVIK.EditConfig_
        Me.MyControl2 = New IXVAVIK.MyControl
        Me.MyControl5 = New IXVAVIK.MyControl
        Me.MyControl1 = New IXVAVIK.MyControl
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.UserLevel_PL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EditConfig_8)
        Me.GroupBox2.Controls.Add(Me.EditConfig_7)
        Me.GroupBox2.Controls.Add(Me.EditConfig_6)
        Me.GroupBox2.Controls.Add(Me.EditConfig_5)
        Me.GroupBox2.Controls.Add(Me.ComboBox6)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Name = "Label6"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EditConfig_4)
        Me.GroupBox1.Controls.Add(Me.EditConfig_3)
        Me.GroupBox1.Controls.Add(Me.EditConfig_2)
        Me.GroupBox1.Controls.Add(Me.EditConfig_1)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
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
        Me.UserLevel_PL.Controls.Add(Me.User2_CB16)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB16)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB14)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB14)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB13)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB13)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB15)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB15)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB12)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB12)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB10)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB10)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB9)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB11)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB11)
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
        'MyControl8
        '
        Me.MyControl8.CName = "In Max"
        Me.MyControl8.CNTScale = CType(1, Long)
        Me.MyControl8.CNumIncrement = 1
        Me.MyControl8.CNumMax = 32000
        Me.MyControl8.CNumMin = -1000
        Me.MyControl8.CNumPoint = 0
        Me.MyControl8.CNumRightMove = CType(5, Long)
        Me.MyControl8.CRange = "(-1000-32000)V"
        Me.MyControl8.CRangeRightMove = -30
        Me.MyControl8.CTrackBarRightMove = -13
        Me.MyControl8.CTrackValue = -1000
        Me.MyControl8.CTrackValue_init = 0
        Me.MyControl8.CUnit = "V"
        Me.MyControl8.CUnit_init = "CUnit_init"
        Me.MyControl8.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl8, "MyControl8")
        Me.MyControl8.Name = "MyControl8"
        '
        'MyControl4
        '
        Me.MyControl4.CName = "In Max"
        Me.MyControl4.CNTScale = CType(1, Long)
        Me.MyControl4.CNumIncrement = 1
        Me.MyControl4.CNumMax = 32000
        Me.MyControl4.CNumMin = -1000
        Me.MyControl4.CNumPoint = 0
        Me.MyControl4.CNumRightMove = CType(5, Long)
        Me.MyControl4.CRange = "(-1000-32000)V"
        Me.MyControl4.CRangeRightMove = -30
        Me.MyControl4.CTrackBarRightMove = -13
        Me.MyControl4.CTrackValue = -1000
        Me.MyControl4.CTrackValue_init = 0
        Me.MyControl4.CUnit = "V"
        Me.MyControl4.CUnit_init = "CUnit_init"
        Me.MyControl4.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl4, "MyControl4")
        Me.MyControl4.Name = "MyControl4"
        '
        'MyControl7
        '
        Me.MyControl7.CName = "In Min"
        Me.MyControl7.CNTScale = CType(1, Long)
        Me.MyControl7.CNumIncrement = 1
        Me.MyControl7.CNumMax = 32000
        Me.MyControl7.CNumMin = -1000
        Me.MyControl7.CNumPoint = 0
        Me.MyControl7.CNumRightMove = CType(5, Long)
        Me.MyControl7.CRange = "(-1000-32000)V"
        Me.MyControl7.CRangeRightMove = -30
        Me.MyControl7.CTrackBarRightMove = -13
        Me.MyControl7.CTrackValue = -1000
        Me.MyControl7.CTrackValue_init = 0
        Me.MyControl7.CUnit = "V"
        Me.MyControl7.CUnit_init = "CUnit_init"
        Me.MyControl7.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl7, "MyControl7")
        Me.MyControl7.Name = "MyControl7"
        '
        'MyControl3
        '
        Me.MyControl3.CName = "In Min"
        Me.MyControl3.CNTScale = CType(1, Long)
        Me.MyControl3.CNumIncrement = 1
        Me.MyControl3.CNumMax = 32000
        Me.MyControl3.CNumMin = -1000
        Me.MyControl3.CNumPoint = 0
        Me.MyControl3.CNumRightMove = CType(5, Long)
        Me.MyControl3.CRange = "(-1000-32000)V"
        Me.MyControl3.CRangeRightMove = -30
        Me.MyControl3.CTrackBarRightMove = -13
        Me.MyControl3.CTrackValue = -1000
        Me.MyControl3.CTrackValue_init = 0
        Me.MyControl3.CUnit = "V"
        Me.MyControl3.CUnit_init = "CUnit_init"
        Me.MyControl3.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl3, "MyControl3")
        Me.MyControl3.Name = "MyControl3"
        '
        'MyControl6
        '
        Me.MyControl6.CName = "Out Max"
        Me.MyControl6.CNTScale = CType(10, Long)
        Me.MyControl6.CNumIncrement = 0.1
        Me.MyControl6.CNumMax = 10
        Me.MyControl6.CNumMin = -10
        Me.MyControl6.CNumPoint = 1
        Me.MyControl6.CNumRightMove = CType(5, Long)
        Me.MyControl6.CRange = "(-10.0-10.0)V"
        Me.MyControl6.CRangeRightMove = -30
        Me.MyControl6.CTrackBarRightMove = -13
        Me.MyControl6.CTrackValue = -100
        Me.MyControl6.CTrackValue_init = 0
        Me.MyControl6.CUnit = "V"
        Me.MyControl6.CUnit_init = "CUnit_init"
        Me.MyControl6.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl6, "MyControl6")
        Me.MyControl6.Name = "MyControl6"
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "In Max"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 32000
        Me.EditConfig_8.CNumMin = -1000
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = CType(0, Long)
        Me.EditConfig_8.CRange = "(-1000-32000)V"
        Me.EditConfig_8.CRangeRightMove = 50
        Me.EditConfig_8.CTrackMax = 32000
        Me.EditConfig_8.CTrackMin = -1000
        Me.EditConfig_8.CUnit = "V"
        Me.EditConfig_8.CValue = CType(0, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_8, "EditConfig_8")
        Me.EditConfig_8.Name = "EditConfig_8"
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "In Min"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 32000
        Me.EditConfig_7.CNumMin = -1000
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = CType(0, Long)
        Me.EditConfig_7.CRange = "(-1000-32000)V"
        Me.EditConfig_7.CRangeRightMove = 50
        Me.EditConfig_7.CTrackMax = 32000
        Me.EditConfig_7.CTrackMin = -1000
        Me.EditConfig_7.CUnit = "V"
        Me.EditConfig_7.CValue = CType(0, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_7, "EditConfig_7")
        Me.EditConfig_7.Name = "EditConfig_7"
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "Out Max"
        Me.EditConfig_6.CNTScale = CType(10, Long)
        Me.EditConfig_6.CNumIncrement = 0.1
        Me.EditConfig_6.CNumMax = 10
        Me.EditConfig_6.CNumMin = -10
        Me.EditConfig_6.CNumPoint = 1
        Me.EditConfig_6.CNumRightMove = CType(0, Long)
        Me.EditConfig_6.CRange = "(-10.0-10.0)V"
        Me.EditConfig_6.CRangeRightMove = 50
        Me.EditConfig_6.CTrackMax = 100
        Me.EditConfig_6.CTrackMin = -100
        Me.EditConfig_6.CUnit = "V"
        Me.EditConfig_6.CValue = CType(0, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_6, "EditConfig_6")
        Me.EditConfig_6.Name = "EditConfig_6"
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "Out Min"
        Me.EditConfig_5.CNTScale = CType(10, Long)
        Me.EditConfig_5.CNumIncrement = 0.1
        Me.EditConfig_5.CNumMax = 10
        Me.EditConfig_5.CNumMin = -10
        Me.EditConfig_5.CNumPoint = 1
        Me.EditConfig_5.CNumRightMove = CType(0, Long)
        Me.EditConfig_5.CRange = "(-10.0-10.0)V"
        Me.EditConfig_5.CRangeRightMove = 50
        Me.EditConfig_5.CTrackMax = 100
        Me.EditConfig_5.CTrackMin = -100
        Me.EditConfig_5.CUnit = "V"
        Me.EditConfig_5.CValue = CType(0, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_5, "EditConfig_5")
        Me.EditConfig_5.Name = "EditConfig_5"
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "In Max"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 32000
        Me.EditConfig_4.CNumMin = -1000
        Me.EditConfig_4.CNumPoint = 0
        Me.EditConfig_4.CNumRightMove = CType(0, Long)
        Me.EditConfig_4.CRange = "(-1000-32000)V"
        Me.EditConfig_4.CRangeRightMove = 50
        Me.EditConfig_4.CTrackMax = 32000
        Me.EditConfig_4.CTrackMin = -1000
        Me.EditConfig_4.CUnit = "V"
        Me.EditConfig_4.CValue = CType(0, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_4, "EditConfig_4")
        Me.EditConfig_4.Name = "EditConfig_4"
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "In Min"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 32000
        Me.EditConfig_3.CNumMin = -1000
        Me.EditConfig_3.CNumPoint = 0
        Me.EditConfig_3.CNumRightMove = CType(0, Long)
        Me.EditConfig_3.CRange = "(-1000-32000)V"
        Me.EditConfig_3.CRangeRightMove = 50
        Me.EditConfig_3.CTrackMax = 32000
        Me.EditConfig_3.CTrackMin = -1000
        Me.EditConfig_3.CUnit = "V"
        Me.EditConfig_3.CValue = CType(0, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_3, "EditConfig_3")
        Me.EditConfig_3.Name = "EditConfig_3"
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "Out Max"
        Me.EditConfig_2.CNTScale = CType(10, Long)
        Me.EditConfig_2.CNumIncrement = 0.1
        Me.EditConfig_2.CNumMax = 10
        Me.EditConfig_2.CNumMin = -10
        Me.EditConfig_2.CNumPoint = 1
        Me.EditConfig_2.CNumRightMove = CType(0, Long)
        Me.EditConfig_2.CRange = "(-10.0-10.0)V"
        Me.EditConfig_2.CRangeRightMove = 50
        Me.EditConfig_2.CTrackMax = 100
        Me.EditConfig_2.CTrackMin = -100
        Me.EditConfig_2.CUnit = "V"
        Me.EditConfig_2.CValue = CType(0, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_2, "EditConfig_2")
        Me.EditConfig_2.Name = "EditConfig_2"
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "Out Min"
        Me.EditConfig_1.CNTScale = CType(10, Long)
        Me.EditConfig_1.CNumIncrement = 0.1
        Me.EditConfig_1.CNumMax = 10
        Me.EditConfig_1.CNumMin = -10
        Me.EditConfig_1.CNumPoint = 1
        Me.EditConfig_1.CNumRightMove = CType(0, Long)
        Me.EditConfig_1.CRange = "(-10.0-10.0)V"
        Me.EditConfig_1.CRangeRightMove = 50
        Me.EditConfig_1.CTrackMax = 100
        Me.EditConfig_1.CTrackMin = -100
        Me.EditConfig_1.CUnit = "V"
        Me.EditConfig_1.CValue = CType(0, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = IXVAVIK.EditConfig_.CVType.正常显示
        resources.ApplyResources(Me.EditConfig_1, "EditConfig_1")
        Me.EditConfig_1.Name = "EditConfig_1"
        '
        'MyControl2
        '
        Me.MyControl2.CName = "Out Max"
        Me.MyControl2.CNTScale = CType(10, Long)
        Me.MyControl2.CNumIncrement = 0.1
        Me.MyControl2.CNumMax = 10
        Me.MyControl2.CNumMin = -10
        Me.MyControl2.CNumPoint = 1
        Me.MyControl2.CNumRightMove = CType(5, Long)
        Me.MyControl2.CRange = "(-10.0-10.0)V"
        Me.MyControl2.CRangeRightMove = -30
        Me.MyControl2.CTrackBarRightMove = -13
        Me.MyControl2.CTrackValue = -100
        Me.MyControl2.CTrackValue_init = 0
        Me.MyControl2.CUnit = "V"
        Me.MyControl2.CUnit_init = "CUnit_init"
        Me.MyControl2.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl2, "MyControl2")
        Me.MyControl2.Name = "MyControl2"
        '
        'MyControl5
        '
        Me.MyControl5.CName = "Out Min"
        Me.MyControl5.CNTScale = CType(10, Long)
        Me.MyControl5.CNumIncrement = 0.1
        Me.MyControl5.CNumMax = 10
        Me.MyControl5.CNumMin = -10
        Me.MyControl5.CNumPoint = 1
        Me.MyControl5.CNumRightMove = CType(5, Long)
        Me.MyControl5.CRange = "(-10.0-10.0)V"
        Me.MyControl5.CRangeRightMove = -30
        Me.MyControl5.CTrackBarRightMove = -13
        Me.MyControl5.CTrackValue = -100
        Me.MyControl5.CTrackValue_init = 0
        Me.MyControl5.CUnit = "V"
        Me.MyControl5.CUnit_init = "CUnit_init"
        Me.MyControl5.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl5, "MyControl5")
        Me.MyControl5.Name = "MyControl5"
        '
        'MyControl1
        '
        Me.MyControl1.CName = "Out Min"
        Me.MyControl1.CNTScale = CType(10, Long)
        Me.MyControl1.CNumIncrement = 0.1
        Me.MyControl1.CNumMax = 10
        Me.MyControl1.CNumMin = -10
        Me.MyControl1.CNumPoint = 1
        Me.MyControl1.CNumRightMove = CType(5, Long)
        Me.MyControl1.CRange = "(-10.0-10.0)V"
        Me.MyControl1.CRangeRightMove = -30
        Me.MyControl1.CTrackBarRightMove = -13
        Me.MyControl1.CTrackValue = -100
        Me.MyControl1.CTrackValue_init = 0
        Me.MyControl1.CUnit = "V"
        Me.MyControl1.CUnit_init = "CUnit_init"
        Me.MyControl1.CViewStyle = IXVAVIK.MyControl.CVType.正常显示
        resources.ApplyResources(Me.MyControl1, "MyControl1")
        Me.MyControl1.Name = "MyControl1"
        '
        'Frm_AutoSync1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.MyControl8)
        Me.Controls.Add(Me.MyControl4)
        Me.Controls.Add(Me.UserLevel_PL)
        Me.Controls.Add(Me.MyControl7)
        Me.Controls.Add(Me.MyControl3)
        Me.Controls.Add(Me.MyControl6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MyControl2)
        Me.Controls.Add(Me.MyControl5)
        Me.Controls.Add(Me.MyControl1)
        Me.Name = "Frm_AutoSync1"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.UserLevel_PL.ResumeLayout(False)
        Me.UserLevel_PL.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox3 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox4 As IXVAVIK.MyCombobox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox1 As IXVAVIK.MyCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UserLevel_PL As System.Windows.Forms.Panel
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
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox6 As IXVAVIK.MyCombobox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents User2_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents MyControl1 As IXVAVIK.MyControl
    Friend WithEvents MyControl4 As IXVAVIK.MyControl
    Friend WithEvents MyControl3 As IXVAVIK.MyControl
    Friend WithEvents MyControl2 As IXVAVIK.MyControl
    Friend WithEvents MyControl8 As IXVAVIK.MyControl
    Friend WithEvents MyControl7 As IXVAVIK.MyControl
    Friend WithEvents MyControl6 As IXVAVIK.MyControl
    Friend WithEvents MyControl5 As IXVAVIK.MyControl
    Friend WithEvents User2_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_4 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_3 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_2 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_1 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_8 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_7 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_6 As IXVAVIK.EditConfig_
    Friend WithEvents EditConfig_5 As IXVAVIK.EditConfig_
End Class
