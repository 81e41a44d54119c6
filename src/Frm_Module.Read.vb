' Fills a module-settings form with Chinese or English captions and list items, then copies the
' controller configuration held in IndataConfig into its controls. The Load handler picks the
' language from InitValue(1) and loads the combo-box lists. Only after that does it call
' ReadValue, because ReadValue sets SelectedIndex on those lists. ReadValue reads the shared
' IndataConfig and RealTimeData arrays and the OperatePower and IFWriteContrPassword flags. It
' uses RealTimeData(109) and RealTimeData(41) to choose how the password words are shown, and maps
' flags, delays and name strings from fixed indices. Nothing in this file writes back to
' IndataConfig.
Partial Public Class Frm_Module

    Private Sub Frm_Module_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The serial-port and stop-bit lists are the same in both languages, so they are filled
        ' before the language branch.
        ComboBox9.Items.AddRange(ParaSet.Com_C)
        ComboBox11.Items.AddRange(ParaSet.ComSTOPBit_C)

        ' Only InitValue(1) values 0 and 1 are handled. Any other value leaves ComboBox1–8, 10 and
        ' 13–15 empty, and the SelectedIndex assignments in ReadValue then end up in its Catch.
        If InitValue(1) = 0 Then '简体中文

            ComboBox1.Items.AddRange(ParaSet.ShangDianModule_C)
            ComboBox2.Items.AddRange(ParaSet.KaiJiModule_C)
            ComboBox3.Items.AddRange(ParaSet.Language_C)
            ComboBox4.Items.AddRange(ParaSet.AlarmType_C)
            ComboBox5.Items.AddRange(ParaSet.AlarmType_C)
            ComboBox6.Items.AddRange(ParaSet.AlarmType_C)
            ComboBox7.Items.AddRange(ParaSet.AlarmType_C)
            ComboBox8.Items.AddRange(ParaSet.AlarmType_C)

            ComboBox10.Items.AddRange(ParaSet.AlarmType_C)
            ComboBox13.Items.AddRange(ParaSet.AlarmType_C)
            ComboBox14.Items.AddRange(ParaSet.ModuleType_C)
            ComboBox15.Items.AddRange(ParaSet.SGWorkMode_C)


            ' The Chinese captions use -29 here and the English branch uses 9. No other language
            ' sets this property.
            MyControl7.CNumRightMove = -29 '地址往左移动N个字节显示
            CheckBox9.Text = "安全级报警动作"
            CheckBox13.Text = "手动模式AVR使能"


            ' The expansion-module checkboxes are read in ReadValue as enable flags at Start_Add+8
            ' through Start_Add+23.
            CheckBox1.Text = "DIN16(输入口扩展模块)1"
            CheckBox10.Text = "半自动模式手动分闸使能"
            CheckBox11.Text = "停机中再起动"
            CheckBox12.Text = "T54备车完毕使能"

            CheckBox13.Text = "手动模式AVR使能"
            CheckBox14.Text = "USB关闭"
            CheckBox2.Text = "DIN16(输入口扩展模块)2"
            CheckBox3.Text = "DOUT16(输出口扩展模块)1"
            CheckBox4.Text = "DOUT16(输出口扩展模块)2"
            CheckBox5.Text = "LA16(LED显示扩展模块)2"
            CheckBox6.Text = "LA16(LED显示扩展模块)1"
            CheckBox7.Text = "HMP300模块"
            CheckBox8.Text = "自检不正常强制回手动使能"
            CheckBox9.Text = "安全级报警动作"


            GroupBox1.Text = "扩展模块选择及通信失败设置"
            GroupBox2.Text = "串口设置"
            GroupBox7.Text = "模块选项"

            Label1.Text = "模块上电模式"
            Label10.Text = "用户1密码设置"
            Label11.Text = "波特率"
            Label12.Text = "数据位"
            Label13.Text = "奇偶校验位"
            Label14.Text = "停止位"
            Label15.Text = "注：密码请包含数字、大小写字母。"
            ' Label16, Label17, Label6 and Label18 show fixed serial settings (2 stop bits, 8 data
            ' bits, 9600 baud, no parity) as text only. The English branch rewrites only Label18
            ' of these.
            Label16.Text = "2"
            Label17.Text = "8"
            Label18.Text = "无"
            Label19.Text = "注：密码请包含数字、大小写字母。"
            Label2.Text = "注：密码请包含数字、大小写字母。"

            Label20.Text = "报警类型"
            Label21.Text = "报警类型"
            Label22.Text = "报警类型"

            Label23.Text = "用户2密码设置"
            Label24.Text = "注：所有配置均可设置"
            Label25.Text = "注：用户1自定义配置可设置"
            Label26.Text = "注：用户2自定义配置可设置"

            Label27.Text = "报警类型"

            Label28.Text = "发动机故障动作"

            Label29.Text = "控制器类型"
            Label3.Text = "语言选择"
            Label30.Text = "轴带工作模式"
            Label4.Text = "密码设置"
            Label5.Text = "开机模式选择"
            Label6.Text = "9600"
            Label7.Text = "报警类型"
            Label8.Text = "报警类型"
            Label9.Text = "报警类型"

            ' Each User1_CBn / User2_CBn pair marks one setting as editable by the first or second
            ' user level. ReadValue fills their Checked state from readLevel.
            User1_CB1.Text = "操作员"
            User1_CB10.Text = "操作员"
            User1_CB11.Text = "操作员"
            User1_CB12.Text = "操作员"
            User1_CB13.Text = "操作员"
            User1_CB14.Text = "操作员"
            User1_CB15.Text = "操作员"
            User1_CB16.Text = "操作员"
            User1_CB17.Text = "操作员"
            User1_CB18.Text = "操作员"
            User1_CB19.Text = "操作员"
            User1_CB2.Text = "操作员"
            User1_CB20.Text = "操作员"
            User1_CB21.Text = "操作员"
            User1_CB22.Text = "操作员"
            User1_CB23.Text = "操作员"
            User1_CB24.Text = "操作员"
            User1_CB3.Text = "操作员"
            User1_CB4.Text = "操作员"
            User1_CB5.Text = "操作员"
            User1_CB6.Text = "操作员"
            User1_CB7.Text = "操作员"
            User1_CB8.Text = "操作员"
            User1_CB9.Text = "操作员"

            User2_CB1.Text = "技术员"
            User2_CB10.Text = "技术员"
            User2_CB11.Text = "技术员"
            User2_CB12.Text = "技术员"
            User2_CB13.Text = "技术员"
            User2_CB14.Text = "技术员"
            User2_CB15.Text = "技术员"
            User2_CB16.Text = "技术员"
            User2_CB17.Text = "技术员"
            User2_CB18.Text = "技术员"
            User2_CB19.Text = "技术员"
            User2_CB2.Text = "技术员"
            User2_CB20.Text = "技术员"
            User2_CB21.Text = "技术员"
            User2_CB22.Text = "技术员"
            User2_CB23.Text = "技术员"
            User2_CB24.Text = "技术员"
            User2_CB3.Text = "技术员"
            User2_CB4.Text = "技术员"
            User2_CB5.Text = "技术员"
            User2_CB6.Text = "技术员"
            User2_CB7.Text = "技术员"
            User2_CB8.Text = "技术员"
            User2_CB9.Text = "技术员"


            Label31.Text = "主发DG名称"
            Label32.Text = "轴发SG名称"
            Label33.Text = "岸电SC名称"
            Label36.Text = "停泊BG名称"
            Label34.Text = "主发DG01名称"
            Label38.Text = "主发DG02名称"
            Label37.Text = "主发DG03名称"
            Label39.Text = "主发DG04名称"
            Label43.Text = "主发DG05名称"
            Label41.Text = "主发DG06名称"
            Label42.Text = "主发DG07名称"
            Label40.Text = "主发DG08名称"
            Label47.Text = "主发DG09名称"
            Label35.Text = "母联开关BTB名称"
        ElseIf InitValue(1) = 1 Then     '英文 
            ComboBox1.Items.AddRange(ParaSet.ShangDianModule_E)
            ComboBox2.Items.AddRange(ParaSet.KaiJiModule_E)
            ComboBox3.Items.AddRange(ParaSet.Language_E)
            ComboBox4.Items.AddRange(ParaSet.AlarmType_E)
            ComboBox5.Items.AddRange(ParaSet.AlarmType_E)
            ComboBox6.Items.AddRange(ParaSet.AlarmType_E)
            ComboBox7.Items.AddRange(ParaSet.AlarmType_E)
            ComboBox8.Items.AddRange(ParaSet.AlarmType_E)

            ComboBox10.Items.AddRange(ParaSet.AlarmType_E)
            ComboBox13.Items.AddRange(ParaSet.AlarmType_E)
            ComboBox14.Items.AddRange(ParaSet.ModuleType_E)
            ComboBox15.Items.AddRange(ParaSet.SGWorkMode_E)


            MyControl7.CNumRightMove = 9 '地址往左移动N个字节显示
            ' MyControl4, 1, 2, 3, 5 and 6 are the delay values paired with the expansion-module
            ' checkboxes. MyControl8 pairs with the HMP300 checkbox.
            MyControl7.CName = "Module Address"
            MyControl4.CName = "Delay"
            MyControl1.CName = "Delay"
            MyControl2.CName = "Delay"
            MyControl3.CName = "Delay"
            MyControl5.CName = "Delay"
            MyControl6.CName = "Delay"
            MyControl8.CName = "Delay"


            CheckBox8.Text = "Fault To Manuel"
            CheckBox9.Text = "Safety Level Alarm"
            CheckBox10.Text = "Semi Open(Man)"
            CheckBox13.Text = "Manual Mode AVR Enable"

            CheckBox15.Text = "Password"
            CheckBox16.Text = "User1 Password"
            CheckBox17.Text = "User2 Password"

            CheckBox1.Text = "DIN16-1"
            CheckBox11.Text = "Stoping And Srart"
            CheckBox12.Text = "T54 Ready OK Enable"
            CheckBox14.Text = "USB Off Enable"
            CheckBox2.Text = "DIN16-2"
            CheckBox3.Text = "DOUT16-1"
            CheckBox4.Text = "DOUT16-2"
            CheckBox5.Text = "LA16-2"
            CheckBox6.Text = "LA16-1"
            CheckBox7.Text = "HMP300"


            GroupBox1.Text = "Expand Module Enable"
            GroupBox2.Text = "Communications Settings"
            GroupBox7.Text = "Module Options"

            Label1.Text = "Power On Mode"
            Label10.Text = "User 1 Password"
            Label11.Text = "Baud Rate:"
            Label12.Text = "Data Bit:"
            Label13.Text = "Parity Bit:"
            Label14.Text = "Stop Bit:"

            Label18.Text = "None"

            Label20.Text = "Type"
            Label21.Text = "Type"
            Label22.Text = "Type"

            Label23.Text = "User 2 Password"
            Label24.Text = "Note: all config is set"
            Label25.Text = "Note: User1's config is set"
            Label26.Text = "Note: User2's config is set"

            Label28.Text = "Engine Fault Act"

            Label29.Text = "Module Type"
            Label3.Text = "Language"
            Label30.Text = "SG Work Mode"
            Label4.Text = "Password"
            Label5.Text = "Start Mode"
            Label7.Text = "Type"
            Label8.Text = "Type"
            Label9.Text = "Type"

            User1_CB1.Text = "Operator"
            User1_CB10.Text = "Operator"
            User1_CB11.Text = "Operator"
            User1_CB12.Text = "Operator"
            User1_CB13.Text = "Operator"
            User1_CB14.Text = "Operator"
            User1_CB15.Text = "Operator"
            User1_CB16.Text = "Operator"
            User1_CB17.Text = "Operator"
            User1_CB18.Text = "Operator"
            User1_CB19.Text = "Operator"
            User1_CB2.Text = "Operator"
            User1_CB20.Text = "Operator"
            User1_CB21.Text = "Operator"
            User1_CB22.Text = "Operator"
            User1_CB23.Text = "Operator"
            User1_CB24.Text = "Operator"
            User1_CB3.Text = "Operator"
            User1_CB4.Text = "Operator"
            User1_CB5.Text = "Operator"
            User1_CB6.Text = "Operator"
            User1_CB7.Text = "Operator"
            User1_CB8.Text = "Operator"
            User1_CB9.Text = "Operator"

            User2_CB1.Text = "Technician"
            User2_CB10.Text = "Technician"
            User2_CB11.Text = "Technician"
            User2_CB12.Text = "Technician"
            User2_CB13.Text = "Technician"
            User2_CB14.Text = "Technician"
            User2_CB15.Text = "Technician"
            User2_CB16.Text = "Technician"
            User2_CB17.Text = "Technician"
            User2_CB18.Text = "Technician"
            User2_CB19.Text = "Technician"
            User2_CB2.Text = "Technician"
            User2_CB20.Text = "Technician"
            User2_CB21.Text = "Technician"
            User2_CB22.Text = "Technician"
            User2_CB23.Text = "Technician"
            User2_CB24.Text = "Technician"
            User2_CB3.Text = "Technician"
            User2_CB4.Text = "Technician"
            User2_CB5.Text = "Technician"
            User2_CB6.Text = "Technician"
            User2_CB7.Text = "Technician"
            User2_CB8.Text = "Technician"
            User2_CB9.Text = "Technician"

            Label31.Text = "DG Name"
            Label32.Text = "SG Name"
            Label33.Text = "SC Name"
            Label36.Text = "BG Name"

            Label34.Text = "DG01 Name"
            Label38.Text = "DG02 Name"
            Label37.Text = "DG03 Name"
            Label39.Text = "DG04 Name"
            Label43.Text = "DG05 Name"
            Label41.Text = "DG06 Name"
            Label42.Text = "DG07 Name"
            Label40.Text = "DG08 Name"
            Label47.Text = "DG09 Name"
            Label35.Text = "BTB Name"
        End If

        ' This runs after the lists are filled because setting SelectedIndex on an empty ComboBox
        ' throws.
        ReadValue()
        ' Disabling the IME makes typed keys go into the password box as direct characters rather
        ' than through an input-method composition.
        Me.TextBox1.ImeMode = Windows.Forms.ImeMode.Disable

    End Sub

    ''' <summary>
    ''' This method is public and holds no state of its own, so calling it again re-reads
    ''' IndataConfig and refreshes every control. Combo-box items are not touched here, only their
    ''' selection.
    ''' </summary>
    Public Sub ReadValue()
        ' Any exception stops the remaining assignments. Controls set before the failing line keep
        ' their new values, and later ones keep their old values.
        Try
            ' The permission panels follow this FrmMain menu item's checked state on every call.
            If FrmMain.操作权限ToolStripMenuItem.Checked Then
                UserLevel_PL.Visible = True
                UserLevel_PL1.Visible = True
            Else
                UserLevel_PL.Visible = False
                UserLevel_PL1.Visible = False
            End If

            ' Each User1/User2 pair passes the same second and third arguments, differing only in
            ' the first: 1435 for User1 and 1574 for User2. Those two indices are the ones the
            ' RealTimeData(109) >= &H2A branch shows as the User1 and User2 passwords.
            User1_CB1.Checked = readLevel(1435, 31, 0)
            User2_CB1.Checked = readLevel(1574, 31, 0)

            User1_CB2.Checked = readLevel(1435, 31, 1)
            User2_CB2.Checked = readLevel(1574, 31, 1)

            User1_CB3.Checked = readLevel(1435, 31, 2)
            User2_CB3.Checked = readLevel(1574, 31, 2)

            ' &H3E8 is 1000 decimal. The same test is repeated in the password block below, so CB4
            ' and the password display switch together.
            If RealTimeData(109) >= &H3E8 Or RealTimeData(41) = 100 Then
                User1_CB4.Checked = readLevel(1435, 88, 121)
                User2_CB4.Checked = readLevel(1574, 88, 121)
            Else
                User1_CB4.Checked = readLevel(1435, 31, 3)
                User2_CB4.Checked = readLevel(1574, 31, 3)
            End If

            User1_CB5.Checked = readLevel(1435, 31, 8)
            User2_CB5.Checked = readLevel(1574, 31, 8)

            User1_CB6.Checked = readLevel(1435, 31, 11)
            User2_CB6.Checked = readLevel(1574, 31, 11)

            User1_CB7.Checked = readLevel(1435, 31, 14)
            User2_CB7.Checked = readLevel(1574, 31, 14)

            User1_CB8.Checked = readLevel(1435, 31, 17)
            User2_CB8.Checked = readLevel(1574, 31, 17)

            User1_CB9.Checked = readLevel(1435, 31, 20)
            User2_CB9.Checked = readLevel(1574, 31, 20)

            User1_CB10.Checked = readLevel(1435, 31, 23)
            User2_CB10.Checked = readLevel(1574, 31, 23)

            User1_CB11.Checked = readLevel(1435, 55, 92)
            User2_CB11.Checked = readLevel(1574, 55, 92)

            User1_CB12.Checked = readLevel(1435, 55, 93)
            User2_CB12.Checked = readLevel(1574, 55, 93)

            User1_CB13.Checked = readLevel(1435, 88, 35)
            User2_CB13.Checked = readLevel(1574, 88, 35)

            User1_CB14.Checked = readLevel(1435, 88, 40)
            User2_CB14.Checked = readLevel(1574, 88, 40)

            User1_CB15.Checked = readLevel(1435, 88, 34)
            User2_CB15.Checked = readLevel(1574, 88, 34)

            User1_CB16.Checked = readLevel(1435, 88, 44)
            User2_CB16.Checked = readLevel(1574, 88, 44)

            User1_CB17.Checked = readLevel(1435, 88, 45)
            User2_CB17.Checked = readLevel(1574, 88, 45)

            User1_CB18.Checked = readLevel(1435, 31, 4)
            User2_CB18.Checked = readLevel(1574, 31, 4)

            User1_CB19.Checked = readLevel(1435, 88, 61)
            User2_CB19.Checked = readLevel(1574, 88, 61)

            User1_CB20.Checked = readLevel(1435, 88, 62)
            User2_CB20.Checked = readLevel(1574, 88, 62)

            User1_CB21.Checked = readLevel(1435, 88, 63)
            User2_CB21.Checked = readLevel(1574, 88, 63)

            User1_CB22.Checked = readLevel(1435, 88, 65)
            User2_CB22.Checked = readLevel(1574, 88, 65)

            User1_CB23.Checked = readLevel(1435, 88, 112)
            User2_CB23.Checked = readLevel(1574, 88, 112)

            User1_CB24.Checked = readLevel(1435, 88, 130)
            User2_CB24.Checked = readLevel(1574, 88, 130)

            ' Start_Add+0, +1, +2 and +4 hold the power-on mode, module address, language and
            ' start mode. +3 is read below as the numeric password in the older-firmware paths.
            ComboBox1.SelectedIndex = IndataConfig(Start_Add + 0)
            ComboBox2.SelectedIndex = IndataConfig(Start_Add + 4)
            MyControl7.CTrackValue = IndataConfig(Start_Add + 1)
            ComboBox3.SelectedIndex = IndataConfig(Start_Add + 2)
            ' Like every flag below, any nonzero word counts as checked.
            CheckBox14.Checked = IndataConfig(1197) <> 0 'USB关闭

            ' These checkboxes reflect module-level flags held outside IndataConfig, not
            ' controller data.
            CheckBox15.Checked = IFWriteContrPassword
            CheckBox16.Checked = IFWriteContrPassword1
            CheckBox17.Checked = IFWriteContrPassword2
            ' Password display has three layouts. For RealTimeData(109) >= 1000 or
            ' RealTimeData(41) = 100, each password is five characters packed into three words.
            ' For RealTimeData(109) from &H2A (42) up to 999, each password is a plain number.
            ' Anything lower shows only the Start_Add+3 number.
            If RealTimeData(109) >= &H3E8 Or RealTimeData(41) = 100 Then
                ' The extra user-password panels start hidden and are shown only for OperatePower
                ' 4 or 5. Any other OperatePower value leaves TextBox1 unchanged in this branch.
                Panel15.Visible = False
                Panel16.Visible = False
                If OperatePower = 4 Or OperatePower = 5 Then
                    ' The characters are taken from the highest word downward. First comes the low
                    ' byte of 1190 (its high byte is unused), then the high and low bytes of 1189,
                    ' then those of 1188. For example, 1190=&H0041, 1189=&H4243 and 1188=&H4445
                    ' give "ABCDE".
                    TextBox1.Text = ChrW(IndataConfig(1190) Mod 256) & ChrW(IndataConfig(1189) >> 8) & ChrW(IndataConfig(1189) Mod 256) & ChrW(IndataConfig(1188) >> 8) & ChrW(IndataConfig(1188) Mod 256)
                    Panel15.Visible = True
                    Panel16.Visible = True
                    TextBox2.Text = ChrW(IndataConfig(1193) Mod 256) & ChrW(IndataConfig(1192) >> 8) & ChrW(IndataConfig(1192) Mod 256) & ChrW(IndataConfig(1191) >> 8) & ChrW(IndataConfig(1191) Mod 256)
                    TextBox3.Text = ChrW(IndataConfig(1196) Mod 256) & ChrW(IndataConfig(1195) >> 8) & ChrW(IndataConfig(1195) Mod 256) & ChrW(IndataConfig(1194) >> 8) & ChrW(IndataConfig(1194) Mod 256)
                ElseIf OperatePower = 1 Then
                    ' OperatePower 1 sees only the words 1191–1193 password, and OperatePower 2
                    ' sees only 1194–1196, in the same TextBox1. The other two textboxes stay
                    ' hidden.
                    TextBox1.Text = ChrW(IndataConfig(1193) Mod 256) & ChrW(IndataConfig(1192) >> 8) & ChrW(IndataConfig(1192) Mod 256) & ChrW(IndataConfig(1191) >> 8) & ChrW(IndataConfig(1191) Mod 256)
                ElseIf OperatePower = 2 Then
                    TextBox1.Text = ChrW(IndataConfig(1196) Mod 256) & ChrW(IndataConfig(1195) >> 8) & ChrW(IndataConfig(1195) Mod 256) & ChrW(IndataConfig(1194) >> 8) & ChrW(IndataConfig(1194) Mod 256)
                End If
            ElseIf RealTimeData(109) >= &H2A Then
                Panel15.Visible = False
                Panel16.Visible = False
                If OperatePower = 4 Or OperatePower = 5 Then
                    ' The word is assigned directly to Text, so the password appears as its
                    ' decimal number.
                    TextBox1.Text = IndataConfig(Start_Add + 3)
                    Panel15.Visible = True
                    Panel16.Visible = True
                    TextBox2.Text = IndataConfig(1435)
                    TextBox3.Text = IndataConfig(1574)
                ElseIf OperatePower = 1 Then
                    ' In this numeric layout, User1's password lives at 1435 and User2's at 1574.
                    ' These are the same indices passed to readLevel above.
                    TextBox1.Text = IndataConfig(1435)
                ElseIf OperatePower = 2 Then
                    TextBox1.Text = IndataConfig(1574)
                End If
            Else
                Panel15.Visible = False
                Panel16.Visible = False
                ' Older data has a single password, so OperatePower does not affect what is shown.
                TextBox1.Text = IndataConfig(Start_Add + 3)
            End If

            ' These two indices select from the Com_C and ComSTOPBit_C lists loaded at the top of
            ' Load.
            ComboBox9.SelectedIndex = IndataConfig(643)
            ComboBox11.SelectedIndex = IndataConfig(644)
            ' Flags sit every three words starting at Start_Add+8, with the paired delay one word
            ' after each flag. For example, CheckBox1 uses +8 with MyControl4 at +9, and CheckBox2
            ' uses +11 with MyControl1 at +12. CheckBox6 comes before CheckBox5 in this sequence.
            CheckBox1.Checked = IndataConfig(Start_Add + 8) <> 0
            CheckBox2.Checked = IndataConfig(Start_Add + 11) <> 0
            CheckBox3.Checked = IndataConfig(Start_Add + 14) <> 0
            CheckBox4.Checked = IndataConfig(Start_Add + 17) <> 0
            CheckBox6.Checked = IndataConfig(Start_Add + 20) <> 0
            CheckBox5.Checked = IndataConfig(Start_Add + 23) <> 0
            CheckBox7.Checked = IndataConfig(1102) <> 0
            ComboBox13.SelectedIndex = IndataConfig(1107)

            MyControl4.CTrackValue = IndataConfig(Start_Add + 9)
            MyControl1.CTrackValue = IndataConfig(Start_Add + 12)
            MyControl2.CTrackValue = IndataConfig(Start_Add + 15)
            MyControl3.CTrackValue = IndataConfig(Start_Add + 18)
            MyControl5.CTrackValue = IndataConfig(Start_Add + 21)
            MyControl6.CTrackValue = IndataConfig(Start_Add + 24)
            ' Stored values outside 10–9999 are replaced by 50 for display. For example, 0 or
            ' 10000 shows 50, while 500 is shown as is. IndataConfig itself is not changed.
            If IndataConfig(1103) < 10 Or IndataConfig(1103) > 9999 Then
                MyControl8.CTrackValue = 50
            Else
                MyControl8.CTrackValue = IndataConfig(1103)
            End If
            CheckBox8.Checked = IndataConfig(1101) <> 0
            ComboBox14.SelectedIndex = IndataConfig(1111)
            ComboBox15.SelectedIndex = IndataConfig(1112)
            CheckBox9.Checked = IndataConfig(1128) <> 0
            CheckBox10.Checked = IndataConfig(1129) <> 0
            CheckBox11.Checked = IndataConfig(1130) <> 0
            CheckBox12.Checked = IndataConfig(1132) <> 0
            CheckBox13.Checked = IndataConfig(1179) <> 0

            ' Four names start at the consecutive words 1199–1202, each read with 2 as the third
            ' argument.
            Config2String(TextBox4, 1199, 2)
            Config2String(TextBox5, 1200, 2)
            Config2String(TextBox6, 1201, 2)
            Config2String(TextBox7, 1202, 2)


            ' From 1205 onward the name fields start two words apart, and each is read with 4 as
            ' the third argument. The field at 1203 uses 3.
            Config2String(TextBox8, 1203, 3)
            Config2String(TextBox9, 1205, 4)
            Config2String(TextBox10, 1207, 4)
            Config2String(TextBox11, 1209, 4)
            Config2String(TextBox12, 1211, 4)
            Config2String(TextBox13, 1213, 4)
            Config2String(TextBox14, 1215, 4)
            Config2String(TextBox15, 1217, 4)
            Config2String(TextBox16, 1219, 4)
            Config2String(TextBox17, 1221, 4)
        Catch ex As Exception
            ' The message combines the form caption with the configuration-read error text from
            ' Info. The exception detail itself is not shown.
            MsgBox(Me.Text & "   " & Info(info_Text.读取配置数据错误))
        End Try
    End Sub

End Class
