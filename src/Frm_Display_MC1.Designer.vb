<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Display_MC1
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
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Lbl_Txt1 = New System.Windows.Forms.Label
        Me.Lbl_Val1 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Lbl_Txt2 = New System.Windows.Forms.Label
        Me.Lbl_Val4 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Lbl_Txt3 = New System.Windows.Forms.Label
        Me.Lbl_Val7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Lbl_Txt4 = New System.Windows.Forms.Label
        Me.Lbl_Val10 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Lbl_Txt5 = New System.Windows.Forms.Label
        Me.Lbl_Val11 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Lbl_Txt6 = New System.Windows.Forms.Label
        Me.Lbl_Val15 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Lbl_Txt7 = New System.Windows.Forms.Label
        Me.Lbl_Val19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Lbl_Txt8 = New System.Windows.Forms.Label
        Me.Lbl_Val23 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line_Closed = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line_Opened = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 300
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 26)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "旁路"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(96, 8)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 26)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "远控"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(182, 8)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(110, 26)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "遥控输出 12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Location = New System.Drawing.Point(298, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(110, 26)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "遥控输出 13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(10, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 20)
        Me.Label8.TabIndex = 4
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Location = New System.Drawing.Point(240, 42)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(220, 20)
        Me.Label103.TabIndex = 5
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Location = New System.Drawing.Point(10, 68)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(220, 20)
        Me.Label105.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(240, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 20)
        Me.Label14.TabIndex = 7
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(10, 94)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(220, 20)
        Me.Label56.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(240, 94)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(220, 20)
        Me.Label19.TabIndex = 9
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(10, 120)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(220, 20)
        Me.Label57.TabIndex = 10
        Me.Label57.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(240, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(220, 20)
        Me.Label20.TabIndex = 11
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox3.Location = New System.Drawing.Point(466, 44)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox4.Location = New System.Drawing.Point(486, 44)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabStop = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(10, 152)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 20)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "转速"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(80, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 15
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(170, 152)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 20)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "转速 2"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(240, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 20)
        Me.Label12.TabIndex = 17
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox5.Location = New System.Drawing.Point(326, 154)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabStop = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(350, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 20)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "报警"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox1.Location = New System.Drawing.Point(390, 154)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(414, 152)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 20)
        Me.Label59.TabIndex = 21
        Me.Label59.Text = "警告"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.IXVAVIK.My.Resources.Yellow_Ulight
        Me.PictureBox7.Location = New System.Drawing.Point(454, 154)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt1)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val1)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt2)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val4)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt3)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt4)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val10)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt5)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val11)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt6)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val15)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt7)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Lbl_Txt8)
        Me.GroupBox1.Controls.Add(Me.Lbl_Val23)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 256)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.Text = "电量"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(96, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 18)
        Me.Label21.TabIndex = 0
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Text = "岸电"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(204, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 18)
        Me.Label22.TabIndex = 1
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Text = "母排"
        '
        'Lbl_Txt1
        '
        Me.Lbl_Txt1.Location = New System.Drawing.Point(8, 38)
        Me.Lbl_Txt1.Name = "Lbl_Txt1"
        Me.Lbl_Txt1.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt1.TabIndex = 2
        Me.Lbl_Txt1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt1.Text = "线电压"
        '
        'Lbl_Val1
        '
        Me.Lbl_Val1.BackColor = System.Drawing.Color.White
        Me.Lbl_Val1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val1.Location = New System.Drawing.Point(96, 38)
        Me.Lbl_Val1.Name = "Lbl_Val1"
        Me.Lbl_Val1.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val1.TabIndex = 3
        Me.Lbl_Val1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(204, 38)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 20)
        Me.Label37.TabIndex = 4
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(312, 38)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 20)
        Me.Label38.TabIndex = 5
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Text = "V"
        '
        'Lbl_Txt2
        '
        Me.Lbl_Txt2.Location = New System.Drawing.Point(8, 64)
        Me.Lbl_Txt2.Name = "Lbl_Txt2"
        Me.Lbl_Txt2.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt2.TabIndex = 6
        Me.Lbl_Txt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt2.Text = "相电压"
        '
        'Lbl_Val4
        '
        Me.Lbl_Val4.BackColor = System.Drawing.Color.White
        Me.Lbl_Val4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val4.Location = New System.Drawing.Point(96, 64)
        Me.Lbl_Val4.Name = "Lbl_Val4"
        Me.Lbl_Val4.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val4.TabIndex = 7
        Me.Lbl_Val4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(204, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 20)
        Me.Label35.TabIndex = 8
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(312, 64)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 20)
        Me.Label36.TabIndex = 9
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Text = "V"
        '
        'Lbl_Txt3
        '
        Me.Lbl_Txt3.Location = New System.Drawing.Point(8, 90)
        Me.Lbl_Txt3.Name = "Lbl_Txt3"
        Me.Lbl_Txt3.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt3.TabIndex = 10
        Me.Lbl_Txt3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt3.Text = "电流"
        '
        'Lbl_Val7
        '
        Me.Lbl_Val7.BackColor = System.Drawing.Color.White
        Me.Lbl_Val7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val7.Location = New System.Drawing.Point(96, 90)
        Me.Lbl_Val7.Name = "Lbl_Val7"
        Me.Lbl_Val7.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val7.TabIndex = 11
        Me.Lbl_Val7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(312, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 20)
        Me.Label10.TabIndex = 12
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Text = "A"
        '
        'Lbl_Txt4
        '
        Me.Lbl_Txt4.Location = New System.Drawing.Point(8, 116)
        Me.Lbl_Txt4.Name = "Lbl_Txt4"
        Me.Lbl_Txt4.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt4.TabIndex = 13
        Me.Lbl_Txt4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt4.Text = "频率"
        '
        'Lbl_Val10
        '
        Me.Lbl_Val10.BackColor = System.Drawing.Color.White
        Me.Lbl_Val10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val10.Location = New System.Drawing.Point(96, 116)
        Me.Lbl_Val10.Name = "Lbl_Val10"
        Me.Lbl_Val10.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val10.TabIndex = 14
        Me.Lbl_Val10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(204, 116)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 20)
        Me.Label31.TabIndex = 15
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(312, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 20)
        Me.Label13.TabIndex = 16
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Text = "Hz"
        '
        'Lbl_Txt5
        '
        Me.Lbl_Txt5.Location = New System.Drawing.Point(8, 142)
        Me.Lbl_Txt5.Name = "Lbl_Txt5"
        Me.Lbl_Txt5.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt5.TabIndex = 17
        Me.Lbl_Txt5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt5.Text = "有功功率"
        '
        'Lbl_Val11
        '
        Me.Lbl_Val11.BackColor = System.Drawing.Color.White
        Me.Lbl_Val11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val11.Location = New System.Drawing.Point(96, 142)
        Me.Lbl_Val11.Name = "Lbl_Val11"
        Me.Lbl_Val11.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val11.TabIndex = 18
        Me.Lbl_Val11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(204, 142)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 20)
        Me.Label29.TabIndex = 19
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(312, 142)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 20)
        Me.Label16.TabIndex = 20
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Text = "kW"
        '
        'Lbl_Txt6
        '
        Me.Lbl_Txt6.Location = New System.Drawing.Point(8, 168)
        Me.Lbl_Txt6.Name = "Lbl_Txt6"
        Me.Lbl_Txt6.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt6.TabIndex = 21
        Me.Lbl_Txt6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt6.Text = "无功功率"
        '
        'Lbl_Val15
        '
        Me.Lbl_Val15.BackColor = System.Drawing.Color.White
        Me.Lbl_Val15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val15.Location = New System.Drawing.Point(96, 168)
        Me.Lbl_Val15.Name = "Lbl_Val15"
        Me.Lbl_Val15.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val15.TabIndex = 22
        Me.Lbl_Val15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(204, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 23
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(312, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 20)
        Me.Label17.TabIndex = 24
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Text = "kvar"
        '
        'Lbl_Txt7
        '
        Me.Lbl_Txt7.Location = New System.Drawing.Point(8, 194)
        Me.Lbl_Txt7.Name = "Lbl_Txt7"
        Me.Lbl_Txt7.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt7.TabIndex = 25
        Me.Lbl_Txt7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt7.Text = "视在功率"
        '
        'Lbl_Val19
        '
        Me.Lbl_Val19.BackColor = System.Drawing.Color.White
        Me.Lbl_Val19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val19.Location = New System.Drawing.Point(96, 194)
        Me.Lbl_Val19.Name = "Lbl_Val19"
        Me.Lbl_Val19.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val19.TabIndex = 26
        Me.Lbl_Val19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(312, 194)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 20)
        Me.Label18.TabIndex = 27
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Text = "kVA"
        '
        'Lbl_Txt8
        '
        Me.Lbl_Txt8.Location = New System.Drawing.Point(8, 220)
        Me.Lbl_Txt8.Name = "Lbl_Txt8"
        Me.Lbl_Txt8.Size = New System.Drawing.Size(84, 20)
        Me.Lbl_Txt8.TabIndex = 28
        Me.Lbl_Txt8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Txt8.Text = "功率因数"
        '
        'Lbl_Val23
        '
        Me.Lbl_Val23.BackColor = System.Drawing.Color.White
        Me.Lbl_Val23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val23.Location = New System.Drawing.Point(96, 220)
        Me.Lbl_Val23.Name = "Lbl_Val23"
        Me.Lbl_Val23.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Val23.TabIndex = 29
        Me.Lbl_Val23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Location = New System.Drawing.Point(436, 180)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(130, 256)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.Text = "发电机组"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(12, 38)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(100, 20)
        Me.Label54.TabIndex = 0
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(12, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 20)
        Me.Label52.TabIndex = 1
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(12, 90)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.TabIndex = 2
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(12, 116)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(100, 20)
        Me.Label49.TabIndex = 3
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(12, 142)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 20)
        Me.Label48.TabIndex = 4
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(12, 168)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 20)
        Me.Label41.TabIndex = 5
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(12, 194)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 20)
        Me.Label39.TabIndex = 6
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(12, 220)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 7
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label43)
        Me.GroupBox13.Controls.Add(Me.ListBox1)
        Me.GroupBox13.Controls.Add(Me.Label44)
        Me.GroupBox13.Controls.Add(Me.ListBox2)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.ListBox6)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.ListBox7)
        Me.GroupBox13.Controls.Add(Me.Label45)
        Me.GroupBox13.Controls.Add(Me.ListBox3)
        Me.GroupBox13.Controls.Add(Me.Label46)
        Me.GroupBox13.Controls.Add(Me.ListBox4)
        Me.GroupBox13.Controls.Add(Me.Label47)
        Me.GroupBox13.Controls.Add(Me.ListBox5)
        Me.GroupBox13.Location = New System.Drawing.Point(580, 8)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(420, 640)
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.TabIndex = 25
        Me.GroupBox13.Text = "报警"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(400, 18)
        Me.Label43.TabIndex = 0
        Me.Label43.Visible = False
        Me.Label43.Text = "跳闸停机"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(10, 38)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(400, 64)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.Visible = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(400, 18)
        Me.Label44.TabIndex = 2
        Me.Label44.Visible = False
        Me.Label44.Text = "跳闸报警"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.IntegralHeight = False
        Me.ListBox2.Location = New System.Drawing.Point(10, 126)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(400, 64)
        Me.ListBox2.TabIndex = 3
        Me.ListBox2.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 18)
        Me.Label9.TabIndex = 4
        Me.Label9.Visible = False
        Me.Label9.Text = "安全跳闸停机"
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.IntegralHeight = False
        Me.ListBox6.Location = New System.Drawing.Point(10, 214)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(400, 64)
        Me.ListBox6.TabIndex = 5
        Me.ListBox6.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 282)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(400, 18)
        Me.Label15.TabIndex = 6
        Me.Label15.Visible = False
        Me.Label15.Text = "安全跳闸"
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.IntegralHeight = False
        Me.ListBox7.Location = New System.Drawing.Point(10, 302)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(400, 64)
        Me.ListBox7.TabIndex = 7
        Me.ListBox7.Visible = False
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 370)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(400, 18)
        Me.Label45.TabIndex = 8
        Me.Label45.Visible = False
        Me.Label45.Text = "闭锁报警"
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.IntegralHeight = False
        Me.ListBox3.Location = New System.Drawing.Point(10, 390)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(400, 64)
        Me.ListBox3.TabIndex = 9
        Me.ListBox3.Visible = False
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 458)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(400, 18)
        Me.Label46.TabIndex = 10
        Me.Label46.Visible = False
        Me.Label46.Text = "警告"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.IntegralHeight = False
        Me.ListBox4.Location = New System.Drawing.Point(10, 478)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(400, 64)
        Me.ListBox4.TabIndex = 11
        Me.ListBox4.Visible = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 546)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(400, 18)
        Me.Label47.TabIndex = 12
        Me.Label47.Visible = False
        Me.Label47.Text = "指示"
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.IntegralHeight = False
        Me.ListBox5.Location = New System.Drawing.Point(10, 566)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(400, 64)
        Me.ListBox5.TabIndex = 13
        Me.ListBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox6.Location = New System.Drawing.Point(190, 520)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox8.Location = New System.Drawing.Point(212, 520)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.IXVAVIK.My.Resources.Green_Ulight
        Me.PictureBox9.Location = New System.Drawing.Point(470, 520)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox26.Location = New System.Drawing.Point(492, 520)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.IXVAVIK.My.Resources.Red_Ulight
        Me.PictureBox2.Location = New System.Drawing.Point(514, 520)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 440)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2, Me.Line_Closed, Me.Line_Opened, Me.LineShape3, Me.OvalShape1, Me.OvalShape2, Me.LineShape6, Me.LineShape4, Me.LineShape5, Me.LineShape7, Me.OvalShape3, Me.OvalShape4, Me.OvalShape5, Me.OvalShape6})
        Me.ShapeContainer1.Size = New System.Drawing.Size(576, 220)
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.X1 = 40
        Me.LineShape1.X2 = 540
        Me.LineShape1.Y1 = 30
        Me.LineShape1.Y2 = 30
        Me.LineShape1.Name = "LineShape1"
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.X1 = 150
        Me.LineShape2.X2 = 150
        Me.LineShape2.Y1 = 30
        Me.LineShape2.Y2 = 70
        Me.LineShape2.Name = "LineShape2"
        '
        'Line_Closed
        '
        Me.Line_Closed.BorderWidth = 3
        Me.Line_Closed.X1 = 150
        Me.Line_Closed.X2 = 150
        Me.Line_Closed.Y1 = 70
        Me.Line_Closed.Y2 = 110
        Me.Line_Closed.Name = "Line_Closed"
        '
        'Line_Opened
        '
        Me.Line_Opened.BorderWidth = 3
        Me.Line_Opened.X1 = 150
        Me.Line_Opened.X2 = 175
        Me.Line_Opened.Y1 = 70
        Me.Line_Opened.Y2 = 105
        Me.Line_Opened.Name = "Line_Opened"
        '
        'LineShape3
        '
        Me.LineShape3.BorderWidth = 2
        Me.LineShape3.X1 = 150
        Me.LineShape3.X2 = 150
        Me.LineShape3.Y1 = 110
        Me.LineShape3.Y2 = 140
        Me.LineShape3.Name = "LineShape3"
        '
        'OvalShape1
        '
        Me.OvalShape1.BorderWidth = 2
        Me.OvalShape1.Location = New System.Drawing.Point(130, 140)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(40, 40)
        '
        'OvalShape2
        '
        Me.OvalShape2.BorderWidth = 2
        Me.OvalShape2.Location = New System.Drawing.Point(130, 164)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(40, 40)
        '
        'LineShape6
        '
        Me.LineShape6.BorderWidth = 2
        Me.LineShape6.X1 = 430
        Me.LineShape6.X2 = 430
        Me.LineShape6.Y1 = 30
        Me.LineShape6.Y2 = 70
        Me.LineShape6.Name = "LineShape6"
        '
        'LineShape4
        '
        Me.LineShape4.BorderWidth = 3
        Me.LineShape4.X1 = 430
        Me.LineShape4.X2 = 430
        Me.LineShape4.Y1 = 70
        Me.LineShape4.Y2 = 110
        Me.LineShape4.Name = "LineShape4"
        '
        'LineShape5
        '
        Me.LineShape5.BorderWidth = 3
        Me.LineShape5.X1 = 430
        Me.LineShape5.X2 = 455
        Me.LineShape5.Y1 = 70
        Me.LineShape5.Y2 = 105
        Me.LineShape5.Name = "LineShape5"
        '
        'LineShape7
        '
        Me.LineShape7.BorderWidth = 2
        Me.LineShape7.X1 = 430
        Me.LineShape7.X2 = 430
        Me.LineShape7.Y1 = 110
        Me.LineShape7.Y2 = 140
        Me.LineShape7.Name = "LineShape7"
        '
        'OvalShape3
        '
        Me.OvalShape3.BorderWidth = 2
        Me.OvalShape3.Location = New System.Drawing.Point(405, 140)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(50, 50)
        '
        'OvalShape4
        '
        Me.OvalShape4.FillColor = System.Drawing.Color.Black
        Me.OvalShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape4.Location = New System.Drawing.Point(146, 66)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(8, 8)
        '
        'OvalShape5
        '
        Me.OvalShape5.FillColor = System.Drawing.Color.Black
        Me.OvalShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape5.Location = New System.Drawing.Point(146, 106)
        Me.OvalShape5.Name = "OvalShape5"
        Me.OvalShape5.Size = New System.Drawing.Size(8, 8)
        '
        'OvalShape6
        '
        Me.OvalShape6.FillColor = System.Drawing.Color.Black
        Me.OvalShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape6.Location = New System.Drawing.Point(426, 66)
        Me.OvalShape6.Name = "OvalShape6"
        Me.OvalShape6.Size = New System.Drawing.Size(8, 8)
        '
        'Frm_实时
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1008, 660)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Frm_实时"
        Me.Text = "模拟监控"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
