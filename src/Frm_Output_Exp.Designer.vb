<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Output_Exp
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Output_Exp))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Print_Label_Button = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox48 = New IXVAVIK.MyCombobox()
        Me.ComboBox47 = New IXVAVIK.MyCombobox()
        Me.ComboBox46 = New IXVAVIK.MyCombobox()
        Me.ComboBox45 = New IXVAVIK.MyCombobox()
        Me.ComboBox44 = New IXVAVIK.MyCombobox()
        Me.ComboBox43 = New IXVAVIK.MyCombobox()
        Me.ComboBox42 = New IXVAVIK.MyCombobox()
        Me.ComboBox41 = New IXVAVIK.MyCombobox()
        Me.ComboBox40 = New IXVAVIK.MyCombobox()
        Me.ComboBox39 = New IXVAVIK.MyCombobox()
        Me.ComboBox38 = New IXVAVIK.MyCombobox()
        Me.ComboBox37 = New IXVAVIK.MyCombobox()
        Me.ComboBox36 = New IXVAVIK.MyCombobox()
        Me.ComboBox35 = New IXVAVIK.MyCombobox()
        Me.ComboBox34 = New IXVAVIK.MyCombobox()
        Me.ComboBox33 = New IXVAVIK.MyCombobox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New IXVAVIK.MyCombobox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox32 = New IXVAVIK.MyCombobox()
        Me.ComboBox30 = New IXVAVIK.MyCombobox()
        Me.ComboBox31 = New IXVAVIK.MyCombobox()
        Me.ComboBox28 = New IXVAVIK.MyCombobox()
        Me.ComboBox29 = New IXVAVIK.MyCombobox()
        Me.ComboBox26 = New IXVAVIK.MyCombobox()
        Me.ComboBox27 = New IXVAVIK.MyCombobox()
        Me.ComboBox24 = New IXVAVIK.MyCombobox()
        Me.ComboBox25 = New IXVAVIK.MyCombobox()
        Me.ComboBox22 = New IXVAVIK.MyCombobox()
        Me.ComboBox23 = New IXVAVIK.MyCombobox()
        Me.ComboBox20 = New IXVAVIK.MyCombobox()
        Me.ComboBox21 = New IXVAVIK.MyCombobox()
        Me.ComboBox18 = New IXVAVIK.MyCombobox()
        Me.ComboBox19 = New IXVAVIK.MyCombobox()
        Me.ComboBox16 = New IXVAVIK.MyCombobox()
        Me.ComboBox17 = New IXVAVIK.MyCombobox()
        Me.ComboBox14 = New IXVAVIK.MyCombobox()
        Me.ComboBox15 = New IXVAVIK.MyCombobox()
        Me.ComboBox12 = New IXVAVIK.MyCombobox()
        Me.ComboBox13 = New IXVAVIK.MyCombobox()
        Me.ComboBox10 = New IXVAVIK.MyCombobox()
        Me.ComboBox11 = New IXVAVIK.MyCombobox()
        Me.ComboBox1 = New IXVAVIK.MyCombobox()
        Me.ComboBox9 = New IXVAVIK.MyCombobox()
        Me.ComboBox5 = New IXVAVIK.MyCombobox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New IXVAVIK.MyCombobox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New IXVAVIK.MyCombobox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New IXVAVIK.MyCombobox()
        Me.ComboBox4 = New IXVAVIK.MyCombobox()
        Me.ComboBox8 = New IXVAVIK.MyCombobox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UserLevel_PL = New System.Windows.Forms.Panel()
        Me.User2_CB16 = New System.Windows.Forms.CheckBox()
        Me.User1_CB16 = New System.Windows.Forms.CheckBox()
        Me.User2_CB11 = New System.Windows.Forms.CheckBox()
        Me.User1_CB11 = New System.Windows.Forms.CheckBox()
        Me.User2_CB10 = New System.Windows.Forms.CheckBox()
        Me.User1_CB10 = New System.Windows.Forms.CheckBox()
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
        Me.User2_CB15 = New System.Windows.Forms.CheckBox()
        Me.User1_CB15 = New System.Windows.Forms.CheckBox()
        Me.User2_CB14 = New System.Windows.Forms.CheckBox()
        Me.User1_CB14 = New System.Windows.Forms.CheckBox()
        Me.User2_CB13 = New System.Windows.Forms.CheckBox()
        Me.User1_CB13 = New System.Windows.Forms.CheckBox()
        Me.User2_CB12 = New System.Windows.Forms.CheckBox()
        Me.User1_CB12 = New System.Windows.Forms.CheckBox()
        Me.User2_CB1 = New System.Windows.Forms.CheckBox()
        Me.User1_CB1 = New System.Windows.Forms.CheckBox()
        Me.User2_CB6 = New System.Windows.Forms.CheckBox()
        Me.User1_CB6 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T1 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.Label()
        Me.T3 = New System.Windows.Forms.Label()
        Me.T6 = New System.Windows.Forms.Label()
        Me.T5 = New System.Windows.Forms.Label()
        Me.T8 = New System.Windows.Forms.Label()
        Me.T7 = New System.Windows.Forms.Label()
        Me.T16 = New System.Windows.Forms.Label()
        Me.T15 = New System.Windows.Forms.Label()
        Me.T14 = New System.Windows.Forms.Label()
        Me.T13 = New System.Windows.Forms.Label()
        Me.T12 = New System.Windows.Forms.Label()
        Me.T11 = New System.Windows.Forms.Label()
        Me.T10 = New System.Windows.Forms.Label()
        Me.T9 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.UserLevel_PL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Print_Label_Button)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Name = "Panel1"
        '
        'Print_Label_Button
        '
        resources.ApplyResources(Me.Print_Label_Button, "Print_Label_Button")
        Me.Print_Label_Button.Name = "Print_Label_Button"
        Me.Print_Label_Button.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T16)
        Me.GroupBox2.Controls.Add(Me.T15)
        Me.GroupBox2.Controls.Add(Me.T14)
        Me.GroupBox2.Controls.Add(Me.T13)
        Me.GroupBox2.Controls.Add(Me.T12)
        Me.GroupBox2.Controls.Add(Me.T11)
        Me.GroupBox2.Controls.Add(Me.T10)
        Me.GroupBox2.Controls.Add(Me.T9)
        Me.GroupBox2.Controls.Add(Me.T8)
        Me.GroupBox2.Controls.Add(Me.T7)
        Me.GroupBox2.Controls.Add(Me.T6)
        Me.GroupBox2.Controls.Add(Me.T5)
        Me.GroupBox2.Controls.Add(Me.T4)
        Me.GroupBox2.Controls.Add(Me.T3)
        Me.GroupBox2.Controls.Add(Me.T2)
        Me.GroupBox2.Controls.Add(Me.T1)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBox6)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ComboBox32)
        Me.GroupBox2.Controls.Add(Me.ComboBox30)
        Me.GroupBox2.Controls.Add(Me.ComboBox31)
        Me.GroupBox2.Controls.Add(Me.ComboBox28)
        Me.GroupBox2.Controls.Add(Me.ComboBox29)
        Me.GroupBox2.Controls.Add(Me.ComboBox26)
        Me.GroupBox2.Controls.Add(Me.ComboBox27)
        Me.GroupBox2.Controls.Add(Me.ComboBox24)
        Me.GroupBox2.Controls.Add(Me.ComboBox25)
        Me.GroupBox2.Controls.Add(Me.ComboBox22)
        Me.GroupBox2.Controls.Add(Me.ComboBox23)
        Me.GroupBox2.Controls.Add(Me.ComboBox20)
        Me.GroupBox2.Controls.Add(Me.ComboBox21)
        Me.GroupBox2.Controls.Add(Me.ComboBox18)
        Me.GroupBox2.Controls.Add(Me.ComboBox19)
        Me.GroupBox2.Controls.Add(Me.ComboBox16)
        Me.GroupBox2.Controls.Add(Me.ComboBox17)
        Me.GroupBox2.Controls.Add(Me.ComboBox14)
        Me.GroupBox2.Controls.Add(Me.ComboBox15)
        Me.GroupBox2.Controls.Add(Me.ComboBox12)
        Me.GroupBox2.Controls.Add(Me.ComboBox13)
        Me.GroupBox2.Controls.Add(Me.ComboBox10)
        Me.GroupBox2.Controls.Add(Me.ComboBox11)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.ComboBox9)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ComboBox7)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.ComboBox8)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBox48)
        Me.Panel2.Controls.Add(Me.ComboBox47)
        Me.Panel2.Controls.Add(Me.ComboBox46)
        Me.Panel2.Controls.Add(Me.ComboBox45)
        Me.Panel2.Controls.Add(Me.ComboBox44)
        Me.Panel2.Controls.Add(Me.ComboBox43)
        Me.Panel2.Controls.Add(Me.ComboBox42)
        Me.Panel2.Controls.Add(Me.ComboBox41)
        Me.Panel2.Controls.Add(Me.ComboBox40)
        Me.Panel2.Controls.Add(Me.ComboBox39)
        Me.Panel2.Controls.Add(Me.ComboBox38)
        Me.Panel2.Controls.Add(Me.ComboBox37)
        Me.Panel2.Controls.Add(Me.ComboBox36)
        Me.Panel2.Controls.Add(Me.ComboBox35)
        Me.Panel2.Controls.Add(Me.ComboBox34)
        Me.Panel2.Controls.Add(Me.ComboBox33)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'ComboBox48
        '
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.ForeColor = System.Drawing.Color.Black
        Me.ComboBox48.Name = "ComboBox48"
        '
        'ComboBox47
        '
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.ForeColor = System.Drawing.Color.Black
        Me.ComboBox47.Name = "ComboBox47"
        '
        'ComboBox46
        '
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.ForeColor = System.Drawing.Color.Black
        Me.ComboBox46.Name = "ComboBox46"
        '
        'ComboBox45
        '
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.ForeColor = System.Drawing.Color.Black
        Me.ComboBox45.Name = "ComboBox45"
        '
        'ComboBox44
        '
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.ForeColor = System.Drawing.Color.Black
        Me.ComboBox44.Name = "ComboBox44"
        '
        'ComboBox43
        '
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.ForeColor = System.Drawing.Color.Black
        Me.ComboBox43.Name = "ComboBox43"
        '
        'ComboBox42
        '
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.ForeColor = System.Drawing.Color.Black
        Me.ComboBox42.Name = "ComboBox42"
        '
        'ComboBox41
        '
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.ForeColor = System.Drawing.Color.Black
        Me.ComboBox41.Name = "ComboBox41"
        '
        'ComboBox40
        '
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.ForeColor = System.Drawing.Color.Black
        Me.ComboBox40.Name = "ComboBox40"
        '
        'ComboBox39
        '
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.ForeColor = System.Drawing.Color.Black
        Me.ComboBox39.Name = "ComboBox39"
        '
        'ComboBox38
        '
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.ForeColor = System.Drawing.Color.Black
        Me.ComboBox38.Name = "ComboBox38"
        '
        'ComboBox37
        '
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.ForeColor = System.Drawing.Color.Black
        Me.ComboBox37.Name = "ComboBox37"
        '
        'ComboBox36
        '
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox36, "ComboBox36")
        Me.ComboBox36.ForeColor = System.Drawing.Color.Black
        Me.ComboBox36.Name = "ComboBox36"
        '
        'ComboBox35
        '
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox35, "ComboBox35")
        Me.ComboBox35.ForeColor = System.Drawing.Color.Black
        Me.ComboBox35.Name = "ComboBox35"
        '
        'ComboBox34
        '
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox34, "ComboBox34")
        Me.ComboBox34.ForeColor = System.Drawing.Color.Black
        Me.ComboBox34.Name = "ComboBox34"
        '
        'ComboBox33
        '
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox33, "ComboBox33")
        Me.ComboBox33.ForeColor = System.Drawing.Color.Black
        Me.ComboBox33.Name = "ComboBox33"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.ForeColor = System.Drawing.Color.Black
        Me.ComboBox32.Name = "ComboBox32"
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.ForeColor = System.Drawing.Color.Black
        Me.ComboBox30.Name = "ComboBox30"
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.ForeColor = System.Drawing.Color.Black
        Me.ComboBox31.Name = "ComboBox31"
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.ForeColor = System.Drawing.Color.Black
        Me.ComboBox28.Name = "ComboBox28"
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.ForeColor = System.Drawing.Color.Black
        Me.ComboBox29.Name = "ComboBox29"
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.ForeColor = System.Drawing.Color.Black
        Me.ComboBox26.Name = "ComboBox26"
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.ForeColor = System.Drawing.Color.Black
        Me.ComboBox27.Name = "ComboBox27"
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.ForeColor = System.Drawing.Color.Black
        Me.ComboBox24.Name = "ComboBox24"
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.ForeColor = System.Drawing.Color.Black
        Me.ComboBox25.Name = "ComboBox25"
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.ForeColor = System.Drawing.Color.Black
        Me.ComboBox22.Name = "ComboBox22"
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.ForeColor = System.Drawing.Color.Black
        Me.ComboBox23.Name = "ComboBox23"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.ForeColor = System.Drawing.Color.Black
        Me.ComboBox20.Name = "ComboBox20"
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.ForeColor = System.Drawing.Color.Black
        Me.ComboBox21.Name = "ComboBox21"
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.ForeColor = System.Drawing.Color.Black
        Me.ComboBox18.Name = "ComboBox18"
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.ForeColor = System.Drawing.Color.Black
        Me.ComboBox19.Name = "ComboBox19"
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.ForeColor = System.Drawing.Color.Black
        Me.ComboBox16.Name = "ComboBox16"
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.ForeColor = System.Drawing.Color.Black
        Me.ComboBox17.Name = "ComboBox17"
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.ForeColor = System.Drawing.Color.Black
        Me.ComboBox14.Name = "ComboBox14"
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.ForeColor = System.Drawing.Color.Black
        Me.ComboBox15.Name = "ComboBox15"
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.ForeColor = System.Drawing.Color.Black
        Me.ComboBox12.Name = "ComboBox12"
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.ForeColor = System.Drawing.Color.Black
        Me.ComboBox13.Name = "ComboBox13"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.ForeColor = System.Drawing.Color.Black
        Me.ComboBox10.Name = "ComboBox10"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.ForeColor = System.Drawing.Color.Black
        Me.ComboBox11.Name = "ComboBox11"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.Name = "ComboBox1"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.ForeColor = System.Drawing.Color.Black
        Me.ComboBox9.Name = "ComboBox9"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.Name = "ComboBox7"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.Name = "ComboBox4"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.Name = "ComboBox8"
        '
        'UserLevel_PL
        '
        resources.ApplyResources(Me.UserLevel_PL, "UserLevel_PL")
        Me.UserLevel_PL.Controls.Add(Me.User2_CB16)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB16)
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
        Me.UserLevel_PL.Controls.Add(Me.User2_CB5)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB5)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB4)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB4)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB3)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB3)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB2)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB2)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB15)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB15)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB14)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB14)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB13)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB13)
        Me.UserLevel_PL.Controls.Add(Me.User2_CB12)
        Me.UserLevel_PL.Controls.Add(Me.User1_CB12)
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'T1
        '
        resources.ApplyResources(Me.T1, "T1")
        Me.T1.ForeColor = System.Drawing.Color.Blue
        Me.T1.Name = "T1"
        '
        'T2
        '
        resources.ApplyResources(Me.T2, "T2")
        Me.T2.ForeColor = System.Drawing.Color.Blue
        Me.T2.Name = "T2"
        '
        'T4
        '
        resources.ApplyResources(Me.T4, "T4")
        Me.T4.ForeColor = System.Drawing.Color.Blue
        Me.T4.Name = "T4"
        '
        'T3
        '
        resources.ApplyResources(Me.T3, "T3")
        Me.T3.ForeColor = System.Drawing.Color.Blue
        Me.T3.Name = "T3"
        '
        'T6
        '
        resources.ApplyResources(Me.T6, "T6")
        Me.T6.ForeColor = System.Drawing.Color.Blue
        Me.T6.Name = "T6"
        '
        'T5
        '
        resources.ApplyResources(Me.T5, "T5")
        Me.T5.ForeColor = System.Drawing.Color.Blue
        Me.T5.Name = "T5"
        '
        'T8
        '
        resources.ApplyResources(Me.T8, "T8")
        Me.T8.ForeColor = System.Drawing.Color.Blue
        Me.T8.Name = "T8"
        '
        'T7
        '
        resources.ApplyResources(Me.T7, "T7")
        Me.T7.ForeColor = System.Drawing.Color.Blue
        Me.T7.Name = "T7"
        '
        'T16
        '
        resources.ApplyResources(Me.T16, "T16")
        Me.T16.ForeColor = System.Drawing.Color.Blue
        Me.T16.Name = "T16"
        '
        'T15
        '
        resources.ApplyResources(Me.T15, "T15")
        Me.T15.ForeColor = System.Drawing.Color.Blue
        Me.T15.Name = "T15"
        '
        'T14
        '
        resources.ApplyResources(Me.T14, "T14")
        Me.T14.ForeColor = System.Drawing.Color.Blue
        Me.T14.Name = "T14"
        '
        'T13
        '
        resources.ApplyResources(Me.T13, "T13")
        Me.T13.ForeColor = System.Drawing.Color.Blue
        Me.T13.Name = "T13"
        '
        'T12
        '
        resources.ApplyResources(Me.T12, "T12")
        Me.T12.ForeColor = System.Drawing.Color.Blue
        Me.T12.Name = "T12"
        '
        'T11
        '
        resources.ApplyResources(Me.T11, "T11")
        Me.T11.ForeColor = System.Drawing.Color.Blue
        Me.T11.Name = "T11"
        '
        'T10
        '
        resources.ApplyResources(Me.T10, "T10")
        Me.T10.ForeColor = System.Drawing.Color.Blue
        Me.T10.Name = "T10"
        '
        'T9
        '
        resources.ApplyResources(Me.T9, "T9")
        Me.T9.ForeColor = System.Drawing.Color.Blue
        Me.T9.Name = "T9"
        '
        'Frm_Output_Exp
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.UserLevel_PL)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Output_Exp"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.UserLevel_PL.ResumeLayout(False)
        Me.UserLevel_PL.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As IXVAVIK.MyCombobox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox1 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox9 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox5 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox3 As IXVAVIK.MyCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox4 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox8 As IXVAVIK.MyCombobox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox30 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox31 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox28 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox29 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox26 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox27 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox24 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox25 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox22 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox23 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox20 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox21 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox18 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox19 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox16 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox17 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox14 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox15 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox12 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox13 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox11 As IXVAVIK.MyCombobox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox48 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox47 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox46 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox45 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox44 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox43 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox42 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox41 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox40 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox39 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox38 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox37 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox36 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox35 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox34 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox33 As IXVAVIK.MyCombobox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox2 As IXVAVIK.MyCombobox
    Friend WithEvents Print_Label_Button As System.Windows.Forms.Button
    Friend WithEvents UserLevel_PL As System.Windows.Forms.Panel
    Friend WithEvents User2_CB16 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB16 As System.Windows.Forms.CheckBox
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
    Friend WithEvents User2_CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB15 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T16 As System.Windows.Forms.Label
    Friend WithEvents T15 As System.Windows.Forms.Label
    Friend WithEvents T14 As System.Windows.Forms.Label
    Friend WithEvents T13 As System.Windows.Forms.Label
    Friend WithEvents T12 As System.Windows.Forms.Label
    Friend WithEvents T11 As System.Windows.Forms.Label
    Friend WithEvents T10 As System.Windows.Forms.Label
    Friend WithEvents T9 As System.Windows.Forms.Label
    Friend WithEvents T8 As System.Windows.Forms.Label
    Friend WithEvents T7 As System.Windows.Forms.Label
    Friend WithEvents T6 As System.Windows.Forms.Label
    Friend WithEvents T5 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.Label
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.Label
    Friend WithEvents T1 As System.Windows.Forms.Label
End Class
