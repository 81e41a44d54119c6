''' <summary>
''' Loads a block of GOV and AVR settings from Define.IndataConfig into the form's controls and
''' stores them back. Per side these are an output type, a second selection and a flag; when
''' Define.RealTimeData(109) is at least 50 they also include a transmitter selection, four range
''' values, and per-setting flags read and written through readLevel and writeLevel. Load sets the
''' texts, fills the lists, sets Start_Add from IXVAVIK_PY8, then calls ReadValue, which sets
''' Display_Over. WriteValue runs on close or on an Enabled change. The ComboBox5 and ComboBox6
''' handlers rescale the range editors, and upEdit and downEdit rebuild their display text.
''' </summary>
Public Class Frm_AutoSync1
    ''' <summary>
    ''' Define.ReadWriteFlag decides the direction for every Enabled change, whether the form is
    ''' being enabled or disabled: 1 reloads the controls from the table, and any other value stores
    ''' the controls into it.
    ''' </summary>
    Private Sub Frm_AutoSync_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Base index for the six GOV/AVR slots at offsets +6, +9, +14, +17, +38 and +39. It stays 0
    ''' until Load assigns it, so a ReadValue or WriteValue run before Load would address slots 6 to
    ''' 39 of the table instead.
    ''' </summary>
    Dim Start_Add As Integer
    ''' <summary>True once a ReadValue has loaded every control; WriteValue stores nothing before that.</summary>
    Dim Display_Over As Boolean = False
    ''' <summary>
    ''' Closing stores the controls once more. The Display_Over test inside WriteValue keeps a form
    ''' whose load failed from overwriting the table.
    ''' </summary>
    Private Sub Frm_AutoSync_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    ''' <summary>
    ''' Under the same RealTimeData(109) &lt; 50 test that ReadValue and WriteValue use, this hides
    ''' exactly the controls those two skip: the transmitter selections, the range editors and level
    ''' checkboxes 7 to 16. Hidden controls are therefore neither shown nor stored.
    ''' </summary>
    Private Sub Frm_AutoSync_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Define.RealTimeData(109) < 50 Then
            Me.GroupBox1.Size = New System.Drawing.Size(700, 177)
            Me.GroupBox2.Size = New System.Drawing.Size(700, 177)
            Me.Label5.Visible = False
            Me.ComboBox5.Visible = False
            Me.Label6.Visible = False
            Me.ComboBox6.Visible = False
            Me.MyControl1.Visible = False
            Me.MyControl2.Visible = False
            Me.MyControl3.Visible = False
            Me.MyControl4.Visible = False
            Me.MyControl8.Visible = False
            Me.MyControl7.Visible = False
            Me.MyControl6.Visible = False
            Me.MyControl5.Visible = False
            Me.EditConfig_1.Visible = False
            Me.EditConfig_2.Visible = False
            Me.EditConfig_3.Visible = False
            Me.EditConfig_4.Visible = False
            Me.EditConfig_5.Visible = False
            Me.EditConfig_6.Visible = False
            Me.EditConfig_7.Visible = False
            Me.EditConfig_8.Visible = False
            Me.User1_CB7.Visible = False
            Me.User2_CB7.Visible = False
            Me.User1_CB8.Visible = False
            Me.User2_CB8.Visible = False
            Me.User1_CB9.Visible = False
            Me.User2_CB9.Visible = False
            Me.User1_CB10.Visible = False
            Me.User2_CB10.Visible = False
            Me.User1_CB11.Visible = False
            Me.User2_CB11.Visible = False
            Me.User1_CB12.Visible = False
            Me.User2_CB12.Visible = False
            Me.User1_CB13.Visible = False
            Me.User2_CB13.Visible = False
            Me.User1_CB14.Visible = False
            Me.User2_CB14.Visible = False
            Me.User1_CB15.Visible = False
            Me.User2_CB15.Visible = False
            Me.User1_CB16.Visible = False
            Me.User2_CB16.Visible = False
        End If
        
        ' The order matters. The lists must be filled before ReadValue assigns SelectedIndex,
        ' because an index past the last item raises ArgumentOutOfRangeException. ReadValue would
        ' catch it and leave Display_Over False, and every later WriteValue would then do nothing.
        Linguister()
        LoadData()
        ' Start_Add has to be set before ReadValue, because all six GOV/AVR slots read there are
        ' offsets from it.
        Start_Add = IXVAVIK_PY8
        ' Setting SelectedIndex inside ReadValue raises the SelectedIndexChanged handlers, so
        ' loading also applies the visibility and range rules below. No event is raised when the
        ' index is set to the value it already has.
        ReadValue()
    End Sub

    ''' <summary>
    ''' Only builds the designer controls. Texts, list items and values are all filled later, in
    ''' Load.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' ReadValue and WriteValue store list positions, not texts, so both language branches must add
    ''' items in the same order. ComboBox1/3 use 0 for internal relays, 1 for internal analogue and
    ''' 2 for none. ComboBox2/4 use 0 for none, 1 for the rated adjustment and 2 for the centre
    ''' point. Define.InitValue(1) = 0 picks the Chinese texts, and any other value the English
    ''' ones.
    ''' </summary>
    Private Sub LoadData()
        If Define.InitValue(1) = 0 Then
            ComboBox1.Items.Add("内部继电器")
            ComboBox1.Items.Add("内部模拟量")
            ComboBox1.Items.Add("无")
            ComboBox2.Items.Add("无")
            ComboBox2.Items.Add("调整额定频率")
            ComboBox2.Items.Add("调整中心点")
            ComboBox3.Items.Add("内部继电器")
            ComboBox3.Items.Add("内部模拟量")
            ComboBox3.Items.Add("无")
            ComboBox4.Items.Add("无")
            ComboBox4.Items.Add("调整额定电压")
            ComboBox4.Items.Add("调整中心点")
            ' The transmitter lists come from ParaSet.Transmission_C or Transmission_E. The change
            ' handlers, upEdit and downEdit test positions 0 to 20 of these lists, so both arrays
            ' must keep one item order.
            ComboBox5.Items.AddRange(ParaSet.Transmission_C)
            ComboBox6.Items.AddRange(ParaSet.Transmission_C)
        Else
            ComboBox1.Items.Add("Internal Relays")
            ComboBox1.Items.Add("Internal Analogue")
            ComboBox1.Items.Add("None")
            ComboBox2.Items.Add("None")
            ComboBox2.Items.Add("Adjust to Rated Frequency")
            ComboBox2.Items.Add("Adjust to Center Point")
            ComboBox3.Items.Add("Internal Relays")
            ComboBox3.Items.Add("Internal Analogue")
            ComboBox3.Items.Add("None")
            ComboBox4.Items.Add("None")
            ComboBox4.Items.Add("Adjust to Rated Voltage")
            ComboBox4.Items.Add("Adjust Center Point")
            ComboBox5.Items.AddRange(ParaSet.Transmission_E)
            ComboBox6.Items.AddRange(ParaSet.Transmission_E)
        End If

    End Sub


    ''' <summary>
    ''' Only Define.InitValue(1) = 0 rewrites the texts. For any other value the captions and CName
    ''' texts stay as InitializeComponent left them.
    ''' </summary>
    Private Sub Linguister()
        If Define.InitValue(1) = 0 Then
            Me.GroupBox1.Text = "调速器GOV"
            Me.GroupBox2.Text = "调压器AVR"
            Me.CheckBox1.Text = "输出反向"
            Me.CheckBox2.Text = "输出反向"
            Me.Label1.Text = "调速器输出"
            Me.Label2.Text = "装载时的动作"
            Me.Label4.Text = "调压器输出"
            Me.Label3.Text = "装载时的动作"
            Me.Label5.Text = "变送器配置"
            Me.Label6.Text = "变送器配置"

            ' Each MyControl and its matching EditConfig get the same CName, so the GOV set (1 to
            ' 4) and the AVR set (5 to 8) show the same labels in both.
            Me.MyControl1.CName = "GOV输出最小值"
            Me.MyControl2.CName = "GOV输出最大值"
            Me.MyControl3.CName = "GOV配置最小值"
            Me.MyControl4.CName = "GOV配置最大值"
            Me.EditConfig_1.CName = "GOV输出最小值"
            Me.EditConfig_2.CName = "GOV输出最大值"
            Me.EditConfig_3.CName = "GOV配置最小值"
            Me.EditConfig_4.CName = "GOV配置最大值"

            Me.MyControl5.CName = "AVR输出最小值"
            Me.MyControl6.CName = "AVR输出最大值"
            Me.MyControl7.CName = "AVR配置最小值"
            Me.MyControl8.CName = "AVR配置最大值"
            Me.EditConfig_5.CName = "AVR输出最小值"
            Me.EditConfig_6.CName = "AVR输出最大值"
            Me.EditConfig_7.CName = "AVR配置最小值"
            Me.EditConfig_8.CName = "AVR配置最大值"
        End If
    End Sub

    ''' <summary>
    ''' The level panel's visibility follows the FrmMain menu item each time values are read, and
    ''' WriteValue later tests both. User1 checkboxes read with first argument 1435 and User2 with
    ''' 1574; the other two arguments are identical within each pair.
    ''' </summary>
    Private Sub ReadValue()
        Try
            If FrmMain.操作权限ToolStripMenuItem.Checked = True Then
                Me.UserLevel_PL.Visible = True
            Else
                Me.UserLevel_PL.Visible = False
            End If
            ' In group 55 the third argument equals the Start_Add offset of the setting in the
            ' same row below: 6 goes with ComboBox1 and 9 with CheckBox1. Likewise 38, 14, 17 and
            ' 39 go with ComboBox2, ComboBox3, CheckBox2 and ComboBox4.
            Me.User1_CB1.Checked = readLevel(1435, 55, 6)
            Me.User2_CB1.Checked = readLevel(1574, 55, 6)
            Me.User1_CB2.Checked = readLevel(1435, 55, 9)
            Me.User2_CB2.Checked = readLevel(1574, 55, 9)
            Me.User1_CB3.Checked = readLevel(1435, 55, 38)
            Me.User2_CB3.Checked = readLevel(1574, 55, 38)
            Me.User1_CB4.Checked = readLevel(1435, 55, 14)
            Me.User2_CB4.Checked = readLevel(1574, 55, 14)
            Me.User1_CB5.Checked = readLevel(1435, 55, 17)
            Me.User2_CB5.Checked = readLevel(1574, 55, 17)
            Me.User1_CB6.Checked = readLevel(1435, 55, 39)
            Me.User2_CB6.Checked = readLevel(1574, 55, 39)
            ' The stored word is used directly as the list position. A value of 3 or more for
            ' these three-item lists throws. The catch below then leaves this and every later
            ' control with its previous content.
            Me.ComboBox1.SelectedIndex = Define.IndataConfig(Start_Add + 6)
            Me.ComboBox2.SelectedIndex = Define.IndataConfig(Start_Add + 38)
            Me.ComboBox3.SelectedIndex = Define.IndataConfig(Start_Add + 14)
            Me.ComboBox4.SelectedIndex = Define.IndataConfig(Start_Add + 39)
            ' Any nonzero word counts as checked. WriteValue stores 1 or 0, so a stored 5 comes
            ' back as 1 after the next store.
            Me.CheckBox1.Checked = (Define.IndataConfig(Start_Add + 9) <> 0)
            Me.CheckBox2.Checked = (Define.IndataConfig(Start_Add + 17) <> 0)

            ' In group 88 the third argument is the table index minus 1067. 13 and 18 go with the
            ' selections at 1080 and 1085, 14 to 17 with 1081 to 1084, and 19 to 22 with 1086 to
            ' 1089.
            If Define.RealTimeData(109) >= 50 Then
                Me.User1_CB7.Checked = readLevel(1435, 88, 13)
                Me.User2_CB7.Checked = readLevel(1574, 88, 13)
                Me.User1_CB8.Checked = readLevel(1435, 88, 18)
                Me.User2_CB8.Checked = readLevel(1574, 88, 18)
                Me.User1_CB9.Checked = readLevel(1435, 88, 14)
                Me.User2_CB9.Checked = readLevel(1574, 88, 14)
                Me.User1_CB10.Checked = readLevel(1435, 88, 15)
                Me.User2_CB10.Checked = readLevel(1574, 88, 15)
                Me.User1_CB11.Checked = readLevel(1435, 88, 16)
                Me.User2_CB11.Checked = readLevel(1574, 88, 16)
                Me.User1_CB12.Checked = readLevel(1435, 88, 17)
                Me.User2_CB12.Checked = readLevel(1574, 88, 17)
                Me.User1_CB13.Checked = readLevel(1435, 88, 19)
                Me.User2_CB13.Checked = readLevel(1574, 88, 19)
                Me.User1_CB14.Checked = readLevel(1435, 88, 20)
                Me.User2_CB14.Checked = readLevel(1574, 88, 20)
                Me.User1_CB15.Checked = readLevel(1435, 88, 21)
                Me.User2_CB15.Checked = readLevel(1574, 88, 21)
                Me.User1_CB16.Checked = readLevel(1435, 88, 22)
                Me.User2_CB16.Checked = readLevel(1574, 88, 22)
                ' The ComboBox5 and ComboBox6 handlers run here, before the range values below are
                ' loaded. The d and d1 values they save and restore are therefore the editors'
                ' previous contents; the assignments that follow then set the real values.
                Me.ComboBox5.SelectedIndex = Define.IndataConfig(1080)
                Me.ComboBox6.SelectedIndex = Define.IndataConfig(1085)
                ' Each range word passes through Common.Cint16 on the way in. WriteValue stores
                ' the same slots through Common.Cuint16, so the two conversions must stay paired.
                Me.EditConfig_1.CValue = Common.Cint16(Define.IndataConfig(1081))
                Me.EditConfig_2.CValue = Common.Cint16(Define.IndataConfig(1082))
                Me.EditConfig_3.CValue = Common.Cint16(Define.IndataConfig(1083))
                Me.EditConfig_4.CValue = Common.Cint16(Define.IndataConfig(1084))
                Me.EditConfig_5.CValue = Common.Cint16(Define.IndataConfig(1086))
                Me.EditConfig_6.CValue = Common.Cint16(Define.IndataConfig(1087))
                Me.EditConfig_7.CValue = Common.Cint16(Define.IndataConfig(1088))
                Me.EditConfig_8.CValue = Common.Cint16(Define.IndataConfig(1089))
            End If
            ' This is reached only when every assignment above has succeeded. It is the only place
            ' that enables WriteValue.
            Display_Over = True
        Catch ex As Exception
            ' Any failure clears the flag, even if an earlier ReadValue succeeded. Later
            ' WriteValue calls then return at once until a ReadValue completes.
            Display_Over = False
        End Try
    End Sub

    ''' <summary>
    ''' Stores the controls into the table. The level flags are stored first, then the selections,
    ''' then the ranges. An exception partway through leaves the earlier slots updated and the later
    ''' ones untouched. After a failed ReadValue nothing is stored, so controls it left unset do
    ''' not overwrite the table.
    ''' </summary>
    Private Sub WriteValue()
        If Not Display_Over Then Return
        Try
            ' The level flags are written only when the menu item is checked now and the panel was
            ' shown by the last ReadValue. If the item is checked after that read, the flags are
            ' skipped until the next read shows the panel. Each writeLevel repeats the matching
            ' readLevel arguments.
            If FrmMain.操作权限ToolStripMenuItem.Checked = True And Me.UserLevel_PL.Visible = True Then
                writeLevel(1435, 55, 6, Me.User1_CB1.Checked, 1)
                writeLevel(1574, 55, 6, Me.User2_CB1.Checked, 1)
                writeLevel(1435, 55, 9, Me.User1_CB2.Checked, 1)
                writeLevel(1574, 55, 9, Me.User2_CB2.Checked, 1)
                writeLevel(1435, 55, 38, Me.User1_CB3.Checked, 1)
                writeLevel(1574, 55, 38, Me.User2_CB3.Checked, 1)
                writeLevel(1435, 55, 14, Me.User1_CB4.Checked, 1)
                writeLevel(1574, 55, 14, Me.User2_CB4.Checked, 1)
                writeLevel(1435, 55, 17, Me.User1_CB5.Checked, 1)
                writeLevel(1574, 55, 17, Me.User2_CB5.Checked, 1)
                writeLevel(1435, 55, 39, Me.User1_CB6.Checked, 1)
                writeLevel(1574, 55, 39, Me.User2_CB6.Checked, 1)
                ' Group 88 flags exist only for the RealTimeData(109) >= 50 layout, matching the
                ' read side.
                If Define.RealTimeData(109) >= 50 Then
                    writeLevel(1435, 88, 13, Me.User1_CB7.Checked, 1)
                    writeLevel(1574, 88, 13, Me.User2_CB7.Checked, 1)
                    writeLevel(1435, 88, 18, Me.User1_CB8.Checked, 1)
                    writeLevel(1574, 88, 18, Me.User2_CB8.Checked, 1)
                    writeLevel(1435, 88, 14, Me.User1_CB9.Checked, 1)
                    writeLevel(1574, 88, 14, Me.User2_CB9.Checked, 1)
                    writeLevel(1435, 88, 15, Me.User1_CB10.Checked, 1)
                    writeLevel(1574, 88, 15, Me.User2_CB10.Checked, 1)
                    writeLevel(1435, 88, 16, Me.User1_CB11.Checked, 1)
                    writeLevel(1574, 88, 16, Me.User2_CB11.Checked, 1)
                    writeLevel(1435, 88, 17, Me.User1_CB12.Checked, 1)
                    writeLevel(1574, 88, 17, Me.User2_CB12.Checked, 1)
                    writeLevel(1435, 88, 19, Me.User1_CB13.Checked, 1)
                    writeLevel(1574, 88, 19, Me.User2_CB13.Checked, 1)
                    writeLevel(1435, 88, 20, Me.User1_CB14.Checked, 1)
                    writeLevel(1574, 88, 20, Me.User2_CB14.Checked, 1)
                    writeLevel(1435, 88, 21, Me.User1_CB15.Checked, 1)
                    writeLevel(1574, 88, 21, Me.User2_CB15.Checked, 1)
                    writeLevel(1435, 88, 22, Me.User1_CB16.Checked, 1)
                    writeLevel(1574, 88, 22, Me.User2_CB16.Checked, 1)
                End If
            End If

            ' Values are stored whether or not their controls are visible, so a choice hidden by
            ' the ComboBox1 or ComboBox3 handlers is still kept. A list with no selection stores
            ' -1.
            Define.IndataConfig(Start_Add + 6) = Me.ComboBox1.SelectedIndex
            Define.IndataConfig(Start_Add + 38) = Me.ComboBox2.SelectedIndex
            Define.IndataConfig(Start_Add + 14) = Me.ComboBox3.SelectedIndex
            Define.IndataConfig(Start_Add + 39) = Me.ComboBox4.SelectedIndex
            ' Booleans are stored as 1 or 0; ReadValue treats any nonzero word as checked.
            Define.IndataConfig(Start_Add + 9) = IIf(Me.CheckBox1.Checked = True, 1, 0)
            Define.IndataConfig(Start_Add + 17) = IIf(Me.CheckBox2.Checked = True, 1, 0)
            ' Selections are stored as list positions, and range values are converted back with
            ' Common.Cuint16 into the slots ReadValue read from.
            If Define.RealTimeData(109) >= 50 Then
                Define.IndataConfig(1080) = Me.ComboBox5.SelectedIndex
                Define.IndataConfig(1085) = Me.ComboBox6.SelectedIndex
                Define.IndataConfig(1081) = Common.Cuint16(Me.EditConfig_1.CValue)
                Define.IndataConfig(1082) = Common.Cuint16(Me.EditConfig_2.CValue)
                Define.IndataConfig(1083) = Common.Cuint16(Me.EditConfig_3.CValue)
                Define.IndataConfig(1084) = Common.Cuint16(Me.EditConfig_4.CValue)
                Define.IndataConfig(1086) = Common.Cuint16(Me.EditConfig_5.CValue)
                Define.IndataConfig(1087) = Common.Cuint16(Me.EditConfig_6.CValue)
                Define.IndataConfig(1088) = Common.Cuint16(Me.EditConfig_7.CValue)
                Define.IndataConfig(1089) = Common.Cuint16(Me.EditConfig_8.CValue)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A choice of 0 shows ComboBox2 and its label but hides CheckBox1. A choice of 1 shows all
    ''' three. Position 2 (none), or no selection at all, hides all three.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Me.ComboBox1.SelectedIndex = 0 Then '内部继电器
            Me.CheckBox1.Visible = False
            Me.Label2.Visible = True
            Me.ComboBox2.Visible = True
        ElseIf Me.ComboBox1.SelectedIndex = 1 Then '内部模拟量
            Me.CheckBox1.Visible = True
            Me.Label2.Visible = True
            Me.ComboBox2.Visible = True
        Else
            Me.CheckBox1.Visible = False
            Me.Label2.Visible = False
            Me.ComboBox2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This is the AVR counterpart of the ComboBox1 handler, driving CheckBox2, Label3 and
    ''' ComboBox4 by the same positions.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If Me.ComboBox3.SelectedIndex = 0 Then '内部继电器
            Me.CheckBox2.Visible = False
            Me.Label3.Visible = True
            Me.ComboBox4.Visible = True
        ElseIf Me.ComboBox3.SelectedIndex = 1 Then '内部模拟量
            Me.CheckBox2.Visible = True
            Me.Label3.Visible = True
            Me.ComboBox4.Visible = True
        Else
            Me.CheckBox2.Visible = False
            Me.Label3.Visible = False
            Me.ComboBox4.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Positions 0, 6, 19 and 20 hide the GOV range controls and level checkboxes 9 to 12. Any
    ''' other position shows the checkboxes and EditConfig_1 to 4, and MyControl1 to 4 keep whatever
    ''' visibility they had. Each branch then sets scale, decimals, step, limits, unit and range
    ''' text for EditConfig_3 and 4.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If Me.ComboBox5.SelectedIndex = 0 Or Me.ComboBox5.SelectedIndex = 19 Or Me.ComboBox5.SelectedIndex = 20 Or Me.ComboBox5.SelectedIndex = 6 Then
            Me.MyControl1.Visible = False
            Me.MyControl2.Visible = False
            Me.MyControl3.Visible = False
            Me.MyControl4.Visible = False
            Me.User1_CB9.Visible = False
            Me.User2_CB9.Visible = False
            Me.User1_CB10.Visible = False
            Me.User2_CB10.Visible = False
            Me.User1_CB11.Visible = False
            Me.User2_CB11.Visible = False
            Me.User1_CB12.Visible = False
            Me.User2_CB12.Visible = False
            Me.EditConfig_1.Visible = False
            Me.EditConfig_2.Visible = False
            Me.EditConfig_3.Visible = False
            Me.EditConfig_4.Visible = False
        Else
            Me.User1_CB9.Visible = True
            Me.User2_CB9.Visible = True
            Me.User1_CB10.Visible = True
            Me.User2_CB10.Visible = True
            Me.User1_CB11.Visible = True
            Me.User2_CB11.Visible = True
            Me.User1_CB12.Visible = True
            Me.User2_CB12.Visible = True
            Me.EditConfig_1.Visible = True
            Me.EditConfig_2.Visible = True
            Me.EditConfig_3.Visible = True
            Me.EditConfig_4.Visible = True
            ' Both editors are reset to whole units and to -1000..32000 before their values are
            ' saved. Each branch can then change the scale and restore the saved value.
            Me.EditConfig_3.CNTScale = 1
            Me.EditConfig_3.CNumPoint = 0
            Me.EditConfig_3.CNumIncrement = 1
            Me.EditConfig_4.CNTScale = 1
            Me.EditConfig_4.CNumPoint = 0
            Me.EditConfig_4.CNumIncrement = 1
            Me.EditConfig_4.CNumMax = 32000
            Me.EditConfig_4.CNumMin = -1000
            Me.EditConfig_4.CTrackMax = 32000
            Me.EditConfig_4.CTrackMin = -1000
            Me.EditConfig_3.CNumMax = 32000
            Me.EditConfig_3.CNumMin = -1000
            Me.EditConfig_3.CTrackMax = 32000
            Me.EditConfig_3.CTrackMin = -1000
            Dim d = Me.EditConfig_4.CValue
            Dim d1 = Me.EditConfig_3.CValue
            ' Within every branch the track limits equal the numeric limits times CNTScale. For
            ' example, 3200 × 10 = 32000 and -100 × 10 = -1000 for frequency, and 1 × 100 = 100
            ' for the ±1.00 case.
            If Me.ComboBox5.SelectedIndex = 1 Or Me.ComboBox5.SelectedIndex = 7 Then
                Me.EditConfig_3.CNTScale = 1
                Me.EditConfig_3.CNumPoint = 0
                Me.EditConfig_3.CNumIncrement = 1
                Me.EditConfig_4.CNTScale = 1
                Me.EditConfig_4.CNumPoint = 0
                Me.EditConfig_4.CNumIncrement = 1
                Me.EditConfig_4.CNumMax = 32000
                Me.EditConfig_4.CNumMin = -1000
                Me.EditConfig_4.CTrackMax = 32000
                Me.EditConfig_4.CTrackMin = -1000
                Me.EditConfig_3.CNumMax = 32000
                Me.EditConfig_3.CNumMin = -1000
                Me.EditConfig_3.CTrackMax = 32000
                Me.EditConfig_3.CTrackMin = -1000
                Me.EditConfig_4.CValue = d
                Me.EditConfig_3.CValue = d1
                Me.EditConfig_3.CUnit = "V"
                Me.EditConfig_4.CUnit = "V"
                Me.EditConfig_3.CRange = "(-1000-32000)V"
                Me.EditConfig_4.CRange = "(-1000-32000)V"
            ElseIf Me.ComboBox5.SelectedIndex = 2 Or Me.ComboBox5.SelectedIndex = 8 Then
                Me.EditConfig_3.CNTScale = 10
                Me.EditConfig_3.CNumPoint = 1
                Me.EditConfig_3.CNumIncrement = 0.1
                Me.EditConfig_4.CNTScale = 10
                Me.EditConfig_4.CNumPoint = 1
                Me.EditConfig_4.CNumIncrement = 0.1
                Me.EditConfig_4.CNumMax = 3200
                Me.EditConfig_4.CNumMin = -100
                Me.EditConfig_4.CTrackMax = 32000
                Me.EditConfig_4.CTrackMin = -1000
                Me.EditConfig_3.CNumMax = 3200
                Me.EditConfig_3.CNumMin = -100
                Me.EditConfig_3.CTrackMax = 32000
                Me.EditConfig_3.CTrackMin = -1000
                Me.EditConfig_4.CValue = d
                Me.EditConfig_3.CValue = d1
                Me.EditConfig_3.CUnit = "Hz"
                Me.EditConfig_4.CUnit = "Hz"
                Me.EditConfig_3.CRange = "(-100.0-3200.0)Hz"
                Me.EditConfig_4.CRange = "(-100.0-3200.0)Hz"
            ElseIf Me.ComboBox5.SelectedIndex = 3 Or Me.ComboBox5.SelectedIndex = 9 Or Me.ComboBox5.SelectedIndex = 17 Or Me.ComboBox5.SelectedIndex = 18 Then
                Me.EditConfig_3.CNTScale = 1
                Me.EditConfig_3.CNumPoint = 0
                Me.EditConfig_3.CNumIncrement = 1
                Me.EditConfig_4.CNTScale = 1
                Me.EditConfig_4.CNumPoint = 0
                Me.EditConfig_4.CNumIncrement = 1
                Me.EditConfig_4.CNumMax = 32000
                Me.EditConfig_4.CNumMin = -1000
                Me.EditConfig_4.CTrackMax = 32000
                Me.EditConfig_4.CTrackMin = -1000
                Me.EditConfig_3.CNumMax = 32000
                Me.EditConfig_3.CNumMin = -1000
                Me.EditConfig_3.CTrackMax = 32000
                Me.EditConfig_3.CTrackMin = -1000
                Me.EditConfig_4.CValue = d
                Me.EditConfig_3.CValue = d1
                Me.EditConfig_3.CUnit = "kW"
                Me.EditConfig_4.CUnit = "kW"
                Me.EditConfig_3.CRange = "(-1000-32000)kW"
                Me.EditConfig_4.CRange = "(-1000-32000)kW"
            ElseIf Me.ComboBox5.SelectedIndex = 4 Or Me.ComboBox5.SelectedIndex = 10 Then
                Me.EditConfig_3.CNTScale = 1
                Me.EditConfig_3.CNumPoint = 0
                Me.EditConfig_3.CNumIncrement = 1
                Me.EditConfig_4.CNTScale = 1
                Me.EditConfig_4.CNumPoint = 0
                Me.EditConfig_4.CNumIncrement = 1
                Me.EditConfig_4.CNumMax = 32000
                Me.EditConfig_4.CNumMin = -1000
                Me.EditConfig_4.CTrackMax = 32000
                Me.EditConfig_4.CTrackMin = -1000
                Me.EditConfig_3.CNumMax = 32000
                Me.EditConfig_3.CNumMin = -1000
                Me.EditConfig_3.CTrackMax = 32000
                Me.EditConfig_3.CTrackMin = -1000
                Me.EditConfig_4.CValue = d
                Me.EditConfig_3.CValue = d1
                Me.EditConfig_3.CUnit = "kvar"
                Me.EditConfig_4.CUnit = "kvar"
                Me.EditConfig_3.CRange = "(-1000-32000)kvar"
                Me.EditConfig_4.CRange = "(-1000-32000)kvar"
            ElseIf Me.ComboBox5.SelectedIndex = 5 Or Me.ComboBox5.SelectedIndex = 11 Then
                Me.EditConfig_3.CNTScale = 1
                Me.EditConfig_3.CNumPoint = 0
                Me.EditConfig_3.CNumIncrement = 1
                Me.EditConfig_4.CNTScale = 1
                Me.EditConfig_4.CNumPoint = 0
                Me.EditConfig_4.CNumIncrement = 1
                Me.EditConfig_4.CNumMax = 32000
                Me.EditConfig_4.CNumMin = -1000
                Me.EditConfig_4.CTrackMax = 32000
                Me.EditConfig_4.CTrackMin = -1000
                Me.EditConfig_3.CNumMax = 32000
                Me.EditConfig_3.CNumMin = -1000
                Me.EditConfig_3.CTrackMax = 32000
                Me.EditConfig_3.CTrackMin = -1000
                Me.EditConfig_4.CValue = d
                Me.EditConfig_3.CValue = d1
                Me.EditConfig_3.CUnit = "kVa"
                Me.EditConfig_4.CUnit = "kVa"
                Me.EditConfig_3.CRange = "(-1000-32000)kVA"
                Me.EditConfig_4.CRange = "(-1000-32000)kVA"
            ElseIf Me.ComboBox5.SelectedIndex = 13 Or Me.ComboBox5.SelectedIndex = 14 Or Me.ComboBox5.SelectedIndex = 15 Or Me.ComboBox5.SelectedIndex = 16 Then
                Me.EditConfig_3.CNTScale = 1
                Me.EditConfig_3.CNumPoint = 0
                Me.EditConfig_3.CNumIncrement = 1
                Me.EditConfig_4.CNTScale = 1
                Me.EditConfig_4.CNumPoint = 0
                Me.EditConfig_4.CNumIncrement = 1
                Me.EditConfig_4.CNumMax = 32000
                Me.EditConfig_4.CNumMin = -1000
                Me.EditConfig_4.CTrackMax = 32000
                Me.EditConfig_4.CTrackMin = -1000
                Me.EditConfig_3.CNumMax = 32000
                Me.EditConfig_3.CNumMin = -1000
                Me.EditConfig_3.CTrackMax = 32000
                Me.EditConfig_3.CTrackMin = -1000
                Me.EditConfig_4.CValue = d
                Me.EditConfig_3.CValue = d1
                Me.EditConfig_3.CUnit = "A"
                Me.EditConfig_4.CUnit = "A"
                Me.EditConfig_3.CRange = "(-1000-32000)A"
                Me.EditConfig_4.CRange = "(-1000-32000)A"
            ElseIf Me.ComboBox5.SelectedIndex = 12 Then
                Me.EditConfig_3.CNTScale = 100
                Me.EditConfig_3.CNumPoint = 2
                Me.EditConfig_3.CNumIncrement = 0.01
                Me.EditConfig_4.CNTScale = 100
                Me.EditConfig_4.CNumPoint = 2
                Me.EditConfig_4.CNumIncrement = 0.01
                Me.EditConfig_4.CNumMax = 1
                Me.EditConfig_4.CNumMin = -1
                Me.EditConfig_4.CTrackMax = 100
                Me.EditConfig_4.CTrackMin = -100
                Me.EditConfig_3.CNumMax = 1
                Me.EditConfig_3.CNumMin = -1
                Me.EditConfig_3.CTrackMax = 100
                Me.EditConfig_3.CTrackMin = -100
                ' A value outside the ±100 track range is reset to 0; anything else gets its saved
                ' value back. For example, a raw 500 left from a frequency choice becomes 0, while
                ' -85 is kept.
                If Me.EditConfig_4.CValue > 100 Or Me.EditConfig_4.CValue < -100 Then
                    Me.EditConfig_4.CValue = 0
                Else
                    Me.EditConfig_4.CValue = d
                End If
                If Me.EditConfig_3.CValue > 100 Or Me.EditConfig_3.CValue < -100 Then
                    Me.EditConfig_3.CValue = 0
                Else
                    Me.EditConfig_3.CValue = d1
                End If

                Me.EditConfig_3.CUnit = ""
                Me.EditConfig_4.CUnit = ""
                Me.EditConfig_3.CRange = "(-1.00-1.00)"
                Me.EditConfig_4.CRange = "(-1.00-1.00)"
            End If
        End If
        ' The view text is rebuilt for both editors by passing them explicitly. upEdit sets the
        ' limits again for the current position, so the limits it sets are the ones that remain.
        upEdit(sender, True, EditConfig_3)
        upEdit(sender, True, EditConfig_4)

    End Sub

    ''' <summary>
    ''' This is the AVR counterpart of the ComboBox5 handler, for EditConfig_5 to 8, level
    ''' checkboxes 13 to 16 and MyControl5 to 8, using the same positions. Unlike the GOV handler,
    ''' its shown branch also sets the limits of MyControl7 and 8, and it makes EditConfig_5 to 8
    ''' visible only after setting the scale.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If Me.ComboBox6.SelectedIndex = 0 Or Me.ComboBox6.SelectedIndex = 19 Or Me.ComboBox6.SelectedIndex = 20 Or Me.ComboBox6.SelectedIndex = 6 Then
            Me.MyControl5.Visible = False
            Me.MyControl6.Visible = False
            Me.MyControl7.Visible = False
            Me.MyControl8.Visible = False
            Me.User1_CB13.Visible = False
            Me.User2_CB13.Visible = False
            Me.User1_CB14.Visible = False
            Me.User2_CB14.Visible = False
            Me.User1_CB15.Visible = False
            Me.User2_CB15.Visible = False
            Me.User1_CB16.Visible = False
            Me.User2_CB16.Visible = False
            Me.EditConfig_5.Visible = False
            Me.EditConfig_6.Visible = False
            Me.EditConfig_7.Visible = False
            Me.EditConfig_8.Visible = False
        Else
            Me.User1_CB13.Visible = True
            Me.User2_CB13.Visible = True
            Me.User1_CB14.Visible = True
            Me.User2_CB14.Visible = True
            Me.User1_CB15.Visible = True
            Me.User2_CB15.Visible = True
            Me.User1_CB16.Visible = True
            Me.User2_CB16.Visible = True

            Me.EditConfig_7.CNTScale = 1
            Me.EditConfig_7.CNumPoint = 0
            Me.EditConfig_7.CNumIncrement = 1
            Me.EditConfig_8.CNTScale = 1
            Me.EditConfig_8.CNumPoint = 0
            Me.EditConfig_8.CNumIncrement = 1
            Me.MyControl8.CNumMax = 32000
            Me.MyControl8.CNumMin = -1000
            Me.MyControl7.CNumMax = 32000
            Me.MyControl7.CNumMin = -1000

            Me.EditConfig_5.Visible = True
            Me.EditConfig_6.Visible = True
            Me.EditConfig_7.Visible = True
            Me.EditConfig_8.Visible = True
            Me.EditConfig_8.CNumMax = 32000
            Me.EditConfig_8.CNumMin = -1000
            Me.EditConfig_8.CTrackMax = 32000
            Me.EditConfig_8.CTrackMin = -1000
            Me.EditConfig_7.CNumMax = 32000
            Me.EditConfig_7.CNumMin = -1000
            Me.EditConfig_7.CTrackMax = 32000
            Me.EditConfig_7.CTrackMin = -1000
            ' The values are saved after the limits are reset, exactly as on the GOV side, and
            ' each branch restores them.
            Dim d = Me.EditConfig_8.CValue
            Dim d1 = Me.EditConfig_7.CValue
            If Me.ComboBox6.SelectedIndex = 1 Or Me.ComboBox6.SelectedIndex = 7 Then
                Me.EditConfig_7.CNTScale = 1
                Me.EditConfig_7.CNumPoint = 0
                Me.EditConfig_7.CNumIncrement = 1
                Me.EditConfig_8.CNTScale = 1
                Me.EditConfig_8.CNumPoint = 0
                Me.EditConfig_8.CNumIncrement = 1
                Me.EditConfig_8.CNumMax = 32000
                Me.EditConfig_8.CNumMin = -1000
                Me.EditConfig_8.CTrackMax = 32000
                Me.EditConfig_8.CTrackMin = -1000
                Me.EditConfig_7.CNumMax = 32000
                Me.EditConfig_7.CNumMin = -1000
                Me.EditConfig_7.CTrackMax = 32000
                Me.EditConfig_7.CTrackMin = -1000
                Me.EditConfig_8.CValue = d
                Me.EditConfig_7.CValue = d1
                Me.EditConfig_7.CUnit = "V"
                Me.EditConfig_8.CUnit = "V"
                Me.EditConfig_7.CRange = "(-1000-32000)V"
                Me.EditConfig_8.CRange = "(-1000-32000)V"
            ElseIf Me.ComboBox6.SelectedIndex = 2 Or Me.ComboBox6.SelectedIndex = 8 Then
                Me.EditConfig_7.CNTScale = 10
                Me.EditConfig_7.CNumPoint = 1
                Me.EditConfig_7.CNumIncrement = 0.1
                Me.EditConfig_8.CNTScale = 10
                Me.EditConfig_8.CNumPoint = 1
                Me.EditConfig_8.CNumIncrement = 0.1
                Me.EditConfig_8.CNumMax = 3200
                Me.EditConfig_8.CNumMin = -100
                Me.EditConfig_8.CTrackMax = 32000
                Me.EditConfig_8.CTrackMin = -1000
                Me.EditConfig_7.CNumMax = 3200
                Me.EditConfig_7.CNumMin = -100
                Me.EditConfig_7.CTrackMax = 32000
                Me.EditConfig_7.CTrackMin = -1000
                Me.EditConfig_8.CValue = d
                Me.EditConfig_7.CValue = d1
                Me.EditConfig_7.CUnit = "Hz"
                Me.EditConfig_8.CUnit = "Hz"
                Me.EditConfig_7.CRange = "(-100.0-3200.0)Hz"
                Me.EditConfig_8.CRange = "(-100.0-3200.0)Hz"
            ElseIf Me.ComboBox6.SelectedIndex = 3 Or Me.ComboBox6.SelectedIndex = 9 Or Me.ComboBox6.SelectedIndex = 17 Or Me.ComboBox6.SelectedIndex = 18 Then

                Me.EditConfig_7.CNTScale = 1
                Me.EditConfig_7.CNumPoint = 0
                Me.EditConfig_7.CNumIncrement = 1
                Me.EditConfig_8.CNTScale = 1
                Me.EditConfig_8.CNumPoint = 0
                Me.EditConfig_8.CNumIncrement = 1
                Me.EditConfig_8.CNumMax = 32000
                Me.EditConfig_8.CNumMin = -1000
                Me.EditConfig_8.CTrackMax = 32000
                Me.EditConfig_8.CTrackMin = -1000
                Me.EditConfig_7.CNumMax = 32000
                Me.EditConfig_7.CNumMin = -1000
                Me.EditConfig_7.CTrackMax = 32000
                Me.EditConfig_7.CTrackMin = -1000
                Me.EditConfig_8.CValue = d
                Me.EditConfig_7.CValue = d1
                Me.EditConfig_7.CUnit = "kW"
                Me.EditConfig_8.CUnit = "kW"
                Me.EditConfig_7.CRange = "(-1000-32000)kW"
                Me.EditConfig_8.CRange = "(-1000-32000)kW"
            ElseIf Me.ComboBox6.SelectedIndex = 4 Or Me.ComboBox6.SelectedIndex = 10 Then
                Me.EditConfig_7.CNTScale = 1
                Me.EditConfig_7.CNumPoint = 0
                Me.EditConfig_7.CNumIncrement = 1
                Me.EditConfig_8.CNTScale = 1
                Me.EditConfig_8.CNumPoint = 0
                Me.EditConfig_8.CNumIncrement = 1
                Me.EditConfig_8.CNumMax = 32000
                Me.EditConfig_8.CNumMin = -1000
                Me.EditConfig_8.CTrackMax = 32000
                Me.EditConfig_8.CTrackMin = -1000
                Me.EditConfig_7.CNumMax = 32000
                Me.EditConfig_7.CNumMin = -1000
                Me.EditConfig_7.CTrackMax = 32000
                Me.EditConfig_7.CTrackMin = -1000
                Me.EditConfig_8.CValue = d
                Me.EditConfig_7.CValue = d1
                Me.EditConfig_7.CUnit = "kvar"
                Me.EditConfig_8.CUnit = "kvar"
                Me.EditConfig_7.CRange = "(-1000-32000)kvar"
                Me.EditConfig_8.CRange = "(-1000-32000)kvar"
            ElseIf Me.ComboBox6.SelectedIndex = 5 Or Me.ComboBox6.SelectedIndex = 11 Then
                Me.EditConfig_7.CNTScale = 1
                Me.EditConfig_7.CNumPoint = 0
                Me.EditConfig_7.CNumIncrement = 1
                Me.EditConfig_8.CNTScale = 1
                Me.EditConfig_8.CNumPoint = 0
                Me.EditConfig_8.CNumIncrement = 1
                Me.EditConfig_8.CNumMax = 32000
                Me.EditConfig_8.CNumMin = -1000
                Me.EditConfig_8.CTrackMax = 32000
                Me.EditConfig_8.CTrackMin = -1000
                Me.EditConfig_7.CNumMax = 32000
                Me.EditConfig_7.CNumMin = -1000
                Me.EditConfig_7.CTrackMax = 32000
                Me.EditConfig_7.CTrackMin = -1000
                Me.EditConfig_8.CValue = d
                Me.EditConfig_7.CValue = d1
                Me.EditConfig_7.CUnit = "kVa"
                Me.EditConfig_8.CUnit = "kVa"
                Me.EditConfig_7.CRange = "(-1000-32000)kVA"
                Me.EditConfig_8.CRange = "(-1000-32000)kVA"
            ElseIf Me.ComboBox6.SelectedIndex = 13 Or Me.ComboBox6.SelectedIndex = 14 Or Me.ComboBox6.SelectedIndex = 15 Or Me.ComboBox6.SelectedIndex = 16 Then
                Me.EditConfig_7.CNTScale = 1
                Me.EditConfig_7.CNumPoint = 0
                Me.EditConfig_7.CNumIncrement = 1
                Me.EditConfig_8.CNTScale = 1
                Me.EditConfig_8.CNumPoint = 0
                Me.EditConfig_8.CNumIncrement = 1
                Me.EditConfig_8.CNumMax = 32000
                Me.EditConfig_8.CNumMin = -1000
                Me.EditConfig_8.CTrackMax = 32000
                Me.EditConfig_8.CTrackMin = -1000
                Me.EditConfig_7.CNumMax = 32000
                Me.EditConfig_7.CNumMin = -1000
                Me.EditConfig_7.CTrackMax = 32000
                Me.EditConfig_7.CTrackMin = -1000
                Me.EditConfig_8.CValue = d
                Me.EditConfig_7.CValue = d1
                Me.EditConfig_7.CUnit = "A"
                Me.EditConfig_8.CUnit = "A"
                Me.EditConfig_7.CRange = "(-1000-32000)A"
                Me.EditConfig_8.CRange = "(-1000-32000)A"
            ElseIf Me.ComboBox6.SelectedIndex = 12 Then '功率因素
                Me.EditConfig_7.CNTScale = 100
                Me.EditConfig_7.CNumPoint = 2
                Me.EditConfig_7.CNumIncrement = 0.01
                Me.EditConfig_8.CNTScale = 100
                Me.EditConfig_8.CNumPoint = 2
                Me.EditConfig_8.CNumIncrement = 0.01
                Me.EditConfig_8.CNumMax = 1
                Me.EditConfig_8.CNumMin = -1
                Me.EditConfig_8.CTrackMax = 100
                Me.EditConfig_8.CTrackMin = -100
                Me.EditConfig_7.CNumMax = 1
                Me.EditConfig_7.CNumMin = -1
                Me.EditConfig_7.CTrackMax = 100
                Me.EditConfig_7.CTrackMin = -100
                ' The same ±100 test as on the GOV side: an out-of-range value becomes 0,
                ' otherwise the saved value is restored.
                If Me.EditConfig_8.CValue > 100 Or Me.EditConfig_8.CValue < -100 Then
                    Me.EditConfig_8.CValue = 0
                Else
                    Me.EditConfig_8.CValue = d
                End If
                If Me.EditConfig_7.CValue > 100 Or Me.EditConfig_7.CValue < -100 Then
                    Me.EditConfig_7.CValue = 0
                Else
                    Me.EditConfig_7.CValue = d1
                End If
                Me.EditConfig_7.CUnit = ""
                Me.EditConfig_8.CUnit = ""
                Me.EditConfig_7.CRange = "(-1.00-1.00)"
                Me.EditConfig_8.CRange = "(-1.00-1.00)"
            End If
        End If
        ' Refreshes the view text of both AVR editors. downEdit sets their limits again for the
        ' current ComboBox6 position.
        downEdit(sender, True, EditConfig_7)
        downEdit(sender, True, EditConfig_8)
    End Sub

    Private Sub MyControl3_myTrackBar1_ValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyControl3.myTrackBar1_ValueChange
        If Me.ComboBox5.SelectedIndex = 1 Then '直流电压
        End If

    End Sub
    ''' <summary>
    ''' One handler serves both EditConfig_3 and EditConfig_4. Because bySelect is False, upEdit
    ''' works on whichever editor raised the event; the EditConfig_3 argument is not used.
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange, EditConfig_3.CValueChange
        upEdit(sender, False, EditConfig_3)
    End Sub
    ''' <summary>
    ''' With bySelect True the passed editor is used. Otherwise sender is converted to EditConfig_,
    ''' and a sender of any other type throws InvalidCastException.
    ''' </summary>
    Public Sub upEdit(ByVal sender As Object, ByVal bySelect As Boolean, ByVal editConfig As EditConfig_)
        Dim editConfig0 As EditConfig_
        If bySelect Then
            editConfig0 = editConfig
        Else : editConfig0 = sender
        End If

        ' The limits are reset on every call, and only positions 2, 8 and 12 override them below.
        ' Each value typed into the editor therefore re-applies the same limits the ComboBox5
        ' handler chose for that position.
        Me.EditConfig_4.CNumMax = 32000
        Me.EditConfig_4.CNumMin = -1000
        Me.EditConfig_4.CTrackMax = 32000
        Me.EditConfig_4.CTrackMin = -1000
        Me.EditConfig_3.CNumMax = 32000
        Me.EditConfig_3.CNumMin = -1000
        Me.EditConfig_3.CTrackMax = 32000
        Me.EditConfig_3.CTrackMin = -1000

        If Me.ComboBox5.SelectedIndex = 1 Then '直流电压
            ' The text is the raw value plus its share of Define.IndataConfig(0) as a percentage,
            ' with one decimal via Common.GetDoubleNum. For example, 230 against 400 gives 57.5
            ' and the text "230V(57.5%)".
            editConfig0.CView = editConfig0.CValue & "V(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(0) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 2 Then '频率
            Me.EditConfig_4.CNumMax = 3200
            Me.EditConfig_4.CNumMin = -100
            Me.EditConfig_4.CTrackMax = 32000
            Me.EditConfig_4.CTrackMin = -1000
            Me.EditConfig_3.CNumMax = 3200
            Me.EditConfig_3.CNumMin = -100
            Me.EditConfig_3.CTrackMax = 32000
            Me.EditConfig_3.CTrackMin = -1000
            ' The shown value is divided by 10, but the percentage uses the raw value.
            ' Define.IndataConfig(1) is therefore compared in the same tenths: a raw 500 against
            ' 500 gives "50Hz(100.0%)".
            editConfig0.CView = editConfig0.CValue / 10 & "Hz(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(1) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 3 Then

        ElseIf Me.ComboBox5.SelectedIndex = 4 Then

        ElseIf Me.ComboBox5.SelectedIndex = 5 Then

        ElseIf Me.ComboBox5.SelectedIndex = 6 Then

        ElseIf Me.ComboBox5.SelectedIndex = 7 Then
            ' Position 7 is the same voltage format as position 1, measured against
            ' Define.IndataConfig(123) instead.
            editConfig0.CView = editConfig0.CValue & "V(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(123) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 8 Then
            Me.EditConfig_4.CNumMax = 3200
            Me.EditConfig_4.CNumMin = -100
            Me.EditConfig_4.CTrackMax = 32000
            Me.EditConfig_4.CTrackMin = -1000
            Me.EditConfig_3.CNumMax = 3200
            Me.EditConfig_3.CNumMin = -100
            Me.EditConfig_3.CTrackMax = 32000
            Me.EditConfig_3.CTrackMin = -1000
            ' Position 8 is the same frequency format as position 2, measured against
            ' Define.IndataConfig(126).
            editConfig0.CView = editConfig0.CValue / 10 & "Hz(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(126) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 9 Then

            ' The kW percentage uses Define.IndataConfig(190); the kvar case below uses
            ' Define.IndataConfig(191).
            editConfig0.CView = editConfig0.CValue & "kW(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(190) * 100, 1, Common.Add_Cut.截取) & "%)"

        ElseIf Me.ComboBox5.SelectedIndex = 10 Then

            editConfig0.CView = editConfig0.CValue & "kvar(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(191) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 11 Then
            ' The kVA reference is the root of the sum of the squares of the kW and kvar slots.
            ' With 300 and 400 the reference is 500, so a value of 250 shows "250kVA(50.0%)".
            Dim d3 As Double = System.Math.Pow(Define.IndataConfig(190), 2) + System.Math.Pow(Define.IndataConfig(191), 2)
            editConfig0.CView = editConfig0.CValue & "kVA(" & Common.GetDoubleNum(editConfig0.CValue / System.Math.Sqrt(d3) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 12 Then '功率因素
            ' Power factor only gets its ±1 numeric and ±100 track limits here; its view text is
            ' left as it was.
            Me.EditConfig_4.CNumMax = 1
            Me.EditConfig_4.CNumMin = -1
            Me.EditConfig_4.CTrackMax = 100
            Me.EditConfig_4.CTrackMin = -100
            Me.EditConfig_3.CNumMax = 1
            Me.EditConfig_3.CNumMin = -1
            Me.EditConfig_3.CTrackMax = 100
            Me.EditConfig_3.CTrackMin = -100
        ElseIf Me.ComboBox5.SelectedIndex = 13 Then '电流A
            ' Positions 13 to 16 all measure against Define.IndataConfig(189) with identical text.
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 14 Then
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 15 Then
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 16 Then
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox5.SelectedIndex = 17 Then

        ElseIf Me.ComboBox5.SelectedIndex = 18 Then

        Else

        End If

    End Sub

    ''' <summary>
    ''' One handler serves both EditConfig_7 and EditConfig_8. With bySelect False, downEdit formats
    ''' the editor that raised the event.
    ''' </summary>
    Private Sub EditConfig_7_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_7.CValueChange, EditConfig_8.CValueChange
        downEdit(sender, False, EditConfig_7)
    End Sub

    ''' <summary>
    ''' This mirrors upEdit for ComboBox6 and EditConfig_7/8, with the same positions, limits and
    ''' reference slots, so a change to one usually has to be repeated in the other.
    ''' </summary>
    Public Sub downEdit(ByVal sender As Object, ByVal bySelect As Boolean, ByVal editConfig As EditConfig_)
        Dim editConfig0 As EditConfig_
        If bySelect Then
            editConfig0 = editConfig
        Else : editConfig0 = sender
        End If

        ' The limits are reset on each call, then overridden only for positions 2, 8 and 12, just
        ' as upEdit does for the GOV editors.
        Me.EditConfig_8.CNumMax = 32000
        Me.EditConfig_8.CNumMin = -1000
        Me.EditConfig_8.CTrackMax = 32000
        Me.EditConfig_8.CTrackMin = -1000
        Me.EditConfig_7.CNumMax = 32000
        Me.EditConfig_7.CNumMin = -1000
        Me.EditConfig_7.CTrackMax = 32000
        Me.EditConfig_7.CTrackMin = -1000
        If Me.ComboBox6.SelectedIndex = 1 Then '直流电压
            ' The same voltage percentage as the GOV side: the raw value against
            ' Define.IndataConfig(0), shown to one decimal.
            editConfig0.CView = editConfig0.CValue & "V(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(0) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 2 Then '频率
            Me.EditConfig_8.CNumMax = 3200
            Me.EditConfig_8.CNumMin = -100
            Me.EditConfig_8.CTrackMax = 32000
            Me.EditConfig_8.CTrackMin = -1000
            Me.EditConfig_7.CNumMax = 3200
            Me.EditConfig_7.CNumMin = -100
            Me.EditConfig_7.CTrackMax = 32000
            Me.EditConfig_7.CTrackMin = -1000
            ' The shown frequency is the raw value divided by 10, and the percentage uses the raw
            ' value against Define.IndataConfig(1).
            editConfig0.CView = editConfig0.CValue / 10 & "Hz(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(1) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 3 Then

        ElseIf Me.ComboBox6.SelectedIndex = 4 Then

        ElseIf Me.ComboBox6.SelectedIndex = 5 Then

        ElseIf Me.ComboBox6.SelectedIndex = 6 Then

        ElseIf Me.ComboBox6.SelectedIndex = 7 Then
            editConfig0.CView = editConfig0.CValue & "V(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(123) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 8 Then
            Me.EditConfig_8.CNumMax = 3200
            Me.EditConfig_8.CNumMin = -100
            Me.EditConfig_8.CTrackMax = 32000
            Me.EditConfig_8.CTrackMin = -1000
            Me.EditConfig_7.CNumMax = 3200
            Me.EditConfig_7.CNumMin = -100
            Me.EditConfig_7.CTrackMax = 32000
            Me.EditConfig_7.CTrackMin = -1000
            editConfig0.CView = editConfig0.CValue / 10 & "Hz(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(126) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 9 Then

            editConfig0.CView = editConfig0.CValue & "kW(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(190) * 100, 1, Common.Add_Cut.截取) & "%)"

        ElseIf Me.ComboBox6.SelectedIndex = 10 Then
            editConfig0.CView = editConfig0.CValue & "kvar(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(191) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 11 Then
            ' As on the GOV side, the apparent-power reference is the root of the sum of the
            ' squares of slots 190 and 191. A kW slot of 300 and a kvar slot of 400 give 500.
            Dim d3 As Double = System.Math.Pow(Define.IndataConfig(190), 2) + System.Math.Pow(Define.IndataConfig(191), 2)
            editConfig0.CView = editConfig0.CValue & "kVA(" & Common.GetDoubleNum(editConfig0.CValue / System.Math.Sqrt(d3) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 12 Then '功率因素
            ' Power factor changes only the limits; the view text is not rebuilt for this
            ' position.
            Me.EditConfig_8.CNumMax = 1
            Me.EditConfig_8.CNumMin = -1
            Me.EditConfig_8.CTrackMax = 100
            Me.EditConfig_8.CTrackMin = -100
            Me.EditConfig_7.CNumMax = 1
            Me.EditConfig_7.CNumMin = -1
            Me.EditConfig_7.CTrackMax = 100
            Me.EditConfig_7.CTrackMin = -100
        ElseIf Me.ComboBox6.SelectedIndex = 13 Then '电流A
            ' Positions 13 to 16 share the ampere text and the reference slot 189, like upEdit.
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 14 Then
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 15 Then
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 16 Then
            editConfig0.CView = editConfig0.CValue & "A(" & Common.GetDoubleNum(editConfig0.CValue / Define.IndataConfig(189) * 100, 1, Common.Add_Cut.截取) & "%)"
        ElseIf Me.ComboBox6.SelectedIndex = 17 Then

        ElseIf Me.ComboBox6.SelectedIndex = 18 Then

        Else

        End If


    End Sub

   
End Class
