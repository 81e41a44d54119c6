Partial Public Class Frm_SyncCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigned once in Frm_SyncCheck_Load from IXVAVIK_PY8 and only read afterwards. It is the
    ''' shared base for the seven limit and action values that ReadValue loads and WriteValue stores
    ''' at the same offsets.
    ''' </summary>
    Dim Start_Add As Integer
    ''' <summary>
    ''' Box i stands for bit i of IndataConfig(1137). The array is built in Load before Linguister
    ''' and ReadValue run, because both of them index it from 0 to 15.
    ''' </summary>
    Dim CB2() As CheckBox
    ''' <summary>
    ''' Box i stands for bit i of IndataConfig(1139). It is filled in Load alongside CB2 and used
    ''' the same way.
    ''' </summary>
    Dim CB3() As CheckBox
    ''' <summary>
    ''' Box i stands for bit i of IndataConfig(1141). It is filled in Load alongside CB2 and used
    ''' the same way.
    ''' </summary>
    Dim CB4() As CheckBox
    ''' <summary>
    ''' Box i stands for bit i of IndataConfig(1143). It is filled in Load alongside CB2 and used
    ''' the same way.
    ''' </summary>
    Dim CB5() As CheckBox

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MyControl1 to MyControl5 carry the values at Start_Add + 0 to + 4, and MyControl6 carries
    ''' the value at Start_Add + 44. Each moves through CTrackValue in both directions. MyControl7,
    ''' declared further down, carries IndataConfig(1135).
    ''' </summary>
    Friend WithEvents MyControl1 As IXVAVIK.MyControl
    Friend WithEvents MyControl2 As IXVAVIK.MyControl
    Friend WithEvents MyControl3 As IXVAVIK.MyControl
    Friend WithEvents MyControl4 As IXVAVIK.MyControl
    Friend WithEvents MyControl5 As IXVAVIK.MyControl
    Friend WithEvents MyControl6 As IXVAVIK.MyControl
    ''' <summary>
    ''' Its items come from ParaSet.AlarmType_C or ParaSet.AlarmType_E, chosen in Load. Its
    ''' SelectedIndex is the value kept at Start_Add + 45.
    ''' </summary>
    Friend WithEvents ComboBox1 As IXVAVIK.MyCombobox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ReadValue shows this panel only while the access menu item on FrmMain is checked. WriteValue
    ''' tests both that item and this panel's visibility before writing access bits.
    ''' </summary>
    Friend WithEvents UserLevel_PL As System.Windows.Forms.Panel
    ''' <summary>
    ''' User1 boxes are paired with 1435 and User2 boxes with 1574 in the Common.readLevel and
    ''' Common.writeLevel calls. CB1 to CB5 use 55 with indexes 0 to 4, CB6 and CB7 use 55 with 44
    ''' and 45, and CB8 and CB9 use 88 with 25 and 58.
    ''' </summary>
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
    ''' <summary>
    ''' CheckBox1 to CheckBox16 below map to bits 0 to 15 of IndataConfig(1092), with CheckBox1 as
    ''' bit 0.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox41 to CheckBox48 map to bits 0 to 7 of IndataConfig(1125), with CheckBox48 as bit 7.
    ''' </summary>
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents User2_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents User1_CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MyControl7 As IXVAVIK.MyControl
    ''' <summary>
    ''' Checked when IndataConfig(1136) is nonzero. It is written back as 1 or 0.
    ''' </summary>
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox114 to CheckBox121 form the 1138 mask, in the reversed per-four order that both
    ''' ReadValue's CBID table and WriteValue follow.
    ''' </summary>
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox138 to CheckBox145 form the 1144 mask, in the same reversed per-four order as the
    ''' other ID groups.
    ''' </summary>
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox140 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox141 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CheckBox142 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox130 to CheckBox137 form the 1142 mask, in the same reversed per-four order as the
    ''' other ID groups.
    ''' </summary>
    Friend WithEvents CheckBox130 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox131 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox132 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox133 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckBox134 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox137 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox122 to CheckBox129 form the 1140 mask, in the same reversed per-four order as the
    ''' other ID groups.
    ''' </summary>
    Friend WithEvents CheckBox122 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox123 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox124 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox125 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox126 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox127 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Define.ReadWriteFlag acts as a one-shot request: 1 reloads the controls from IndataConfig,
    ''' and 2 copies them back. For example, if another part sets the flag to 2 and then toggles
    ''' Enabled, WriteValue runs and the flag drops to 0. A second toggle then does nothing. The
    ''' handler fires on both enabling and disabling.
    ''' </summary>
    Private Sub Frm_SyncCheck_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' The flag is cleared on every Enabled change, even when it held neither 1 nor 2, so a
        ' stale value is discarded rather than served later.
        Define.ReadWriteFlag = 0
    End Sub

    ''' <summary>
    ''' Closing the form stores the current control state into IndataConfig even when no write was
    ''' requested. WriteValue swallows its own exceptions, so the close is never interrupted by it.
    ''' </summary>
    Private Sub Frm_SyncCheck_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The order of steps matters. Start_Add and CB2 to CB5 must exist before Linguister and
    ''' ReadValue use them, and ComboBox1 needs its items before ReadValue assigns SelectedIndex.
    ''' </summary>
    Private Sub Frm_SyncCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 同步设置区 &H2000 = IndataConfig(551)，用户权限表的 Sync 段 55 与它逐字对应。
        Start_Add = IXVAVIK_PY8
        ' 母排2-5上的16台发电机，下标 i 即 1137/1139/1141/1143 的位 i。
        CB2 = New CheckBox() {CheckBox21, CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27, CheckBox28, CheckBox29, CheckBox30, CheckBox31, CheckBox32, CheckBox33, CheckBox34, CheckBox35, CheckBox36}
        CB3 = New CheckBox() {CheckBox57, CheckBox58, CheckBox59, CheckBox60, CheckBox61, CheckBox62, CheckBox63, CheckBox64, CheckBox65, CheckBox66, CheckBox67, CheckBox68, CheckBox69, CheckBox70, CheckBox71, CheckBox72}
        CB4 = New CheckBox() {CheckBox77, CheckBox78, CheckBox79, CheckBox80, CheckBox81, CheckBox82, CheckBox83, CheckBox84, CheckBox85, CheckBox86, CheckBox87, CheckBox88, CheckBox89, CheckBox90, CheckBox91, CheckBox92}
        CB5 = New CheckBox() {CheckBox97, CheckBox98, CheckBox99, CheckBox100, CheckBox101, CheckBox102, CheckBox103, CheckBox104, CheckBox105, CheckBox106, CheckBox107, CheckBox108, CheckBox109, CheckBox110, CheckBox111, CheckBox112}
        ' A zero loads the AlarmType_C list and any other value loads AlarmType_E. Because the
        ' stored action code is a list position, both lists must keep the same order.
        If Define.InitValue(1) = 0 Then
            ComboBox1.Items.AddRange(ParaSet.AlarmType_C)
        Else
            ComboBox1.Items.AddRange(ParaSet.AlarmType_E)
        End If
        ' Linguister captions CB2 to CB5 by index, which is why it comes after the arrays are
        ' built above.
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Copies IndataConfig and the user access bits into the controls without writing anything
    ''' back. It is called from Load and from EnabledChanged when the flag is 1. The first exception
    ''' shows one message, and any control not yet reached keeps its previous value.
    ''' </summary>
    Public Sub ReadValue()
        ' Box i pairs with bit i of 1092. The bit is read here with no RealTimeData(109) check,
        ' although WriteValue rebuilds 1092 only when that reading is at least 50.
        Dim CB1() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16}
        ' Box i pairs with bit i of 1125, matching the masks that WriteValue builds from
        ' CheckBox41 to CheckBox48.
        Dim CB1ID() As CheckBox = {CheckBox41, CheckBox42, CheckBox43, CheckBox44, CheckBox45, CheckBox46, CheckBox47, CheckBox48}
        ' There are four groups of eight, where group g fills register 1138 + 2g. Within a group,
        ' position k is the box that WriteValue uses for bit k. For example, CBID(10) is
        ' CheckBox123, which is bit 2 (&H4) of 1140.
        Dim CBID() As CheckBox = {CheckBox117, CheckBox116, CheckBox115, CheckBox114, CheckBox121, CheckBox120, CheckBox119, CheckBox118, _
                                  CheckBox125, CheckBox124, CheckBox123, CheckBox122, CheckBox129, CheckBox128, CheckBox127, CheckBox126, _
                                  CheckBox133, CheckBox132, CheckBox131, CheckBox130, CheckBox137, CheckBox136, CheckBox135, CheckBox134, _
                                  CheckBox141, CheckBox140, CheckBox139, CheckBox138, CheckBox145, CheckBox144, CheckBox143, CheckBox142}
        Try
            ' Visibility is refreshed on every read, which also decides whether the next
            ' WriteValue may write access bits.
            If FrmMain.操作权限ToolStripMenuItem.Checked Then
                UserLevel_PL.Visible = True
            Else
                UserLevel_PL.Visible = False
            End If
            ' Each readLevel call uses the same arguments as its matching writeLevel call, so a
            ' box reads back what it wrote. These reads run even when the panel stays hidden.
            User1_CB1.Checked = Common.readLevel(1435, 55, 0)
            User2_CB1.Checked = Common.readLevel(1574, 55, 0)
            User1_CB2.Checked = Common.readLevel(1435, 55, 1)
            User2_CB2.Checked = Common.readLevel(1574, 55, 1)
            User1_CB3.Checked = Common.readLevel(1435, 55, 2)
            User2_CB3.Checked = Common.readLevel(1574, 55, 2)
            User1_CB4.Checked = Common.readLevel(1435, 55, 3)
            User2_CB4.Checked = Common.readLevel(1574, 55, 3)
            User1_CB5.Checked = Common.readLevel(1435, 55, 4)
            User2_CB5.Checked = Common.readLevel(1574, 55, 4)
            User1_CB6.Checked = Common.readLevel(1435, 55, 44)
            User2_CB6.Checked = Common.readLevel(1574, 55, 44)
            User1_CB7.Checked = Common.readLevel(1435, 55, 45)
            User2_CB7.Checked = Common.readLevel(1574, 55, 45)
            ' CB8 and CB9 are read with no RealTimeData(109) check, while WriteValue stores them
            ' only when that reading is at least 50.
            User1_CB8.Checked = Common.readLevel(1435, 88, 25)
            User2_CB8.Checked = Common.readLevel(1574, 88, 25)
            User1_CB9.Checked = Common.readLevel(1435, 88, 58)
            User2_CB9.Checked = Common.readLevel(1574, 88, 58)

            For i As Integer = 0 To 15
                ' WriteValue sets bit i from box i, so BitDataN must be given the same bit
                ' position i for the value to round-trip.
                CB1(i).Checked = BitDataN(IndataConfig(1092), i)
                CB2(i).Checked = BitDataN(IndataConfig(1137), i)
                CB3(i).Checked = BitDataN(IndataConfig(1139), i)
                CB4(i).Checked = BitDataN(IndataConfig(1141), i)
                CB5(i).Checked = BitDataN(IndataConfig(1143), i)
            Next
            For i As Integer = 0 To 7
                ' CB1ID reads 1125 directly, while CBID below reads the four even registers at
                ' offsets of 8 in its table.
                CB1ID(i).Checked = BitDataN(IndataConfig(1125), i)
                ' 母排2-5的 SG/SC/BG 编号在 1138、1140、1142、1144 的低8位。
                CBID(i).Checked = BitDataN(IndataConfig(1138), i)
                CBID(8 + i).Checked = BitDataN(IndataConfig(1140), i)
                CBID(16 + i).Checked = BitDataN(IndataConfig(1142), i)
                CBID(24 + i).Checked = BitDataN(IndataConfig(1144), i)
            Next

            ' These offsets mirror WriteValue exactly. Start_Add + 5 to + 43 are not touched by
            ' this form.
            MyControl1.CTrackValue = IndataConfig(Start_Add + 0)
            MyControl2.CTrackValue = IndataConfig(Start_Add + 1)
            MyControl3.CTrackValue = IndataConfig(Start_Add + 2)
            MyControl4.CTrackValue = IndataConfig(Start_Add + 3)
            MyControl5.CTrackValue = IndataConfig(Start_Add + 4)
            MyControl6.CTrackValue = IndataConfig(Start_Add + 44)
            ' A stored value outside -1 to Items.Count - 1 makes the assignment throw. The Catch
            ' then shows the message, and MyControl7 and CheckBox113 keep their old state.
            ComboBox1.SelectedIndex = IndataConfig(Start_Add + 45)
            MyControl7.CTrackValue = IndataConfig(1135)
            ' Any nonzero value counts as checked. For example, a stored 5 comes back as 1 once
            ' WriteValue runs its gated block.
            CheckBox113.Checked = IndataConfig(1136) <> 0
        Catch ex As Exception
            ' One message per failed read, prefixed with the form caption.
            MsgBox(Me.Text & "   " & Common.Info(ParaSet.info_Text.读取配置数据错误))
        End Try
    End Sub

    Private Sub WriteValue()
        ' UShort holds all 16 bits, so &H8000 (32768) fits. IIf evaluates both of its branches
        ' every time and returns an Object, which is converted back on assignment.
        Dim Check_Value As UShort
        ' Any exception lands in the empty Catch. Values already stored stay, the remaining
        ' assignments are skipped, and no message is shown. A missing CB2 to CB5 entry would also
        ' leave 1135 and 1136 unwritten.
        Try
            ' And does not short-circuit, so both operands are evaluated. Access bits are written
            ' only when the menu item is checked and the panel is shown; otherwise the stored
            ' levels are left as they were.
            If FrmMain.操作权限ToolStripMenuItem.Checked And UserLevel_PL.Visible = True Then
                ' Each item is written twice with the same index, to 1435 from the User1 boxes and
                ' to 1574 from the User2 boxes. Indexes 0 to 4, 44 and 45 line up with the
                ' Start_Add offsets used for the limit controls below, so adding a setting means
                ' adding it in both places.
                Common.writeLevel(1435, 55, 0, User1_CB1.Checked, 1)
                Common.writeLevel(1574, 55, 0, User2_CB1.Checked, 1)

                ' Same pairing as above, for index 1.
                Common.writeLevel(1435, 55, 1, User1_CB2.Checked, 1)
                Common.writeLevel(1574, 55, 1, User2_CB2.Checked, 1)

                Common.writeLevel(1435, 55, 2, User1_CB3.Checked, 1)
                Common.writeLevel(1574, 55, 2, User2_CB3.Checked, 1)

                Common.writeLevel(1435, 55, 3, User1_CB4.Checked, 1)
                Common.writeLevel(1574, 55, 3, User2_CB4.Checked, 1)

                Common.writeLevel(1435, 55, 4, User1_CB5.Checked, 1)
                Common.writeLevel(1574, 55, 4, User2_CB5.Checked, 1)

                Common.writeLevel(1435, 55, 44, User1_CB6.Checked, 1)
                Common.writeLevel(1574, 55, 44, User2_CB6.Checked, 1)

                Common.writeLevel(1435, 55, 45, User1_CB7.Checked, 1)
                Common.writeLevel(1574, 55, 45, User2_CB7.Checked, 1)


                ' User1_CB8, User2_CB8, User1_CB9 and User2_CB9 are written only when
                ' RealTimeData(109) is at least 50; below that, those access bits keep their old
                ' state.
                If RealTimeData(109) >= 50 Then 'Ver2.05
                    ' Indexes 25 and 58 belong to 88, not 55, unlike the other seven pairs.
                    Common.writeLevel(1435, 88, 25, User1_CB8.Checked, 1)
                    Common.writeLevel(1574, 88, 25, User2_CB8.Checked, 1)

                    Common.writeLevel(1435, 88, 58, User1_CB9.Checked, 1)
                    Common.writeLevel(1574, 88, 58, User2_CB9.Checked, 1)
                End If
            End If

            ' Starting from 0 means the And branches never clear anything, and every unchecked box
            ' leaves its bit at 0. For example, CheckBox1, CheckBox2 and CheckBox16 checked give
            ' &H8003.
            Check_Value = 0
            ' IndataConfig(1092) is rebuilt only when RealTimeData(109) is at least 50; otherwise
            ' it keeps its previous value.
            If RealTimeData(109) >= 50 Then 'Ver218
                Check_Value = IIf(CheckBox1.Checked, Check_Value Or &H1, Check_Value And &HFFFE)
                Check_Value = IIf(CheckBox2.Checked, Check_Value Or &H2, Check_Value And &HFFFD)
                Check_Value = IIf(CheckBox3.Checked, Check_Value Or &H4, Check_Value And &HFFFB)
                Check_Value = IIf(CheckBox4.Checked, Check_Value Or &H8, Check_Value And &HFFF7)
                Check_Value = IIf(CheckBox5.Checked, Check_Value Or &H10, Check_Value And &HFFEF)
                Check_Value = IIf(CheckBox6.Checked, Check_Value Or &H20, Check_Value And &HFFDF)
                Check_Value = IIf(CheckBox7.Checked, Check_Value Or &H40, Check_Value And &HFFBF)
                Check_Value = IIf(CheckBox8.Checked, Check_Value Or &H80, Check_Value And &HFF7F)
                Check_Value = IIf(CheckBox9.Checked, Check_Value Or &H100, Check_Value And &HFEFF)
                Check_Value = IIf(CheckBox10.Checked, Check_Value Or &H200, Check_Value And &HFDFF)
                Check_Value = IIf(CheckBox11.Checked, Check_Value Or &H400, Check_Value And &HFBFF)
                Check_Value = IIf(CheckBox12.Checked, Check_Value Or &H800, Check_Value And &HF7FF)
                Check_Value = IIf(CheckBox13.Checked, Check_Value Or &H1000, Check_Value And &HEFFF)
                Check_Value = IIf(CheckBox14.Checked, Check_Value Or &H2000, Check_Value And &HDFFF)
                Check_Value = IIf(CheckBox15.Checked, Check_Value Or &H4000, Check_Value And &HBFFF)
                ' For example, only CheckBox16 checked gives &H8000, which is 32768, the top bit
                ' of the UShort.
                Check_Value = IIf(CheckBox16.Checked, Check_Value Or &H8000, Check_Value And &H7FFF)
                IndataConfig(1092) = Check_Value
            End If

            Check_Value = 0
            ' CheckBox41 to CheckBox48 fill bits 0 to 7 of 1125. The captions restart at 0# at
            ' bits 3 and 6, so the mask reads as three fields: bits 0-2, 3-5 and 6-7.
            Check_Value = IIf(CheckBox41.Checked, Check_Value Or &H1, Check_Value And &HFFFE)
            Check_Value = IIf(CheckBox42.Checked, Check_Value Or &H2, Check_Value And &HFFFD)
            Check_Value = IIf(CheckBox43.Checked, Check_Value Or &H4, Check_Value And &HFFFB)
            Check_Value = IIf(CheckBox44.Checked, Check_Value Or &H8, Check_Value And &HFFF7)
            Check_Value = IIf(CheckBox45.Checked, Check_Value Or &H10, Check_Value And &HFFEF)
            Check_Value = IIf(CheckBox46.Checked, Check_Value Or &H20, Check_Value And &HFFDF)
            Check_Value = IIf(CheckBox47.Checked, Check_Value Or &H40, Check_Value And &HFFBF)
            Check_Value = IIf(CheckBox48.Checked, Check_Value Or &H80, Check_Value And &HFF7F)
            ' For example, CheckBox41, CheckBox44 and CheckBox47 checked give &H49, one bit in
            ' each of the three fields.
            IndataConfig(1125) = Check_Value

            ' Offsets 0 to 4, 44 and 45 are counted from Start_Add. Start_Add must be set before
            ' this runs; an Integer field left at 0 would write IndataConfig(0) to
            ' IndataConfig(45).
            IndataConfig(Start_Add + 0) = MyControl1.CTrackValue
            IndataConfig(Start_Add + 1) = MyControl2.CTrackValue
            IndataConfig(Start_Add + 2) = MyControl3.CTrackValue
            IndataConfig(Start_Add + 3) = MyControl4.CTrackValue
            IndataConfig(Start_Add + 4) = MyControl5.CTrackValue
            ' Offset 44 comes right after offset 4 with nothing in between, so MyControl6 does not
            ' sit next to MyControl5 in IndataConfig.
            IndataConfig(Start_Add + 44) = MyControl6.CTrackValue
            ' The value stored is the zero-based list position, so the list order must match the
            ' action codes, and it is -1 when nothing is selected.
            IndataConfig(Start_Add + 45) = ComboBox1.SelectedIndex

            ' Or evaluates all three terms. This block runs when RealTimeData(109) is at least 67,
            ' or whenever either error flag is set, whatever that reading is.
            If RealTimeData(109) >= 67 Or ComData_Err Or Com_Err Then
                '===============
                Check_Value = 0
                ' Bit i comes from CB2(i); for example, CB2(0) and CB2(5) checked give &H21. CB2
                ' to CB5 must each hold boxes at indexes 0 to 15, or the exception goes to the
                ' Catch and the rest of this block is skipped.
                For i As Integer = 0 To 15
                    ' Because i runs from 0 to 15, (i And 15) equals i. At i = 15 the term is
                    ' &H8000, and the Integer result still fits the UShort.
                    Check_Value = IIf(CB2(i).Checked, Check_Value Or 1 << (i And 15), Check_Value And Not (1 << (i And 15)))
                Next
                ' The odd registers 1137, 1139, 1141 and 1143 take the 16-bit masks from CB2 to
                ' CB5. The even ones, 1138 to 1144, take the 8-bit masks below, interleaved with
                ' them.
                IndataConfig(1137) = Check_Value
                '================
                Check_Value = 0
                For i As Integer = 0 To 15
                    ' Same loop as for CB2, but from CB3 into 1139.
                    Check_Value = IIf(CB3(i).Checked, Check_Value Or 1 << (i And 15), Check_Value And Not (1 << (i And 15)))
                Next
                IndataConfig(1139) = Check_Value
                '===============
                Check_Value = 0
                For i As Integer = 0 To 15
                    ' Same loop, from CB4 into 1141.
                    Check_Value = IIf(CB4(i).Checked, Check_Value Or 1 << (i And 15), Check_Value And Not (1 << (i And 15)))
                Next
                IndataConfig(1141) = Check_Value
                '================
                Check_Value = 0
                For i As Integer = 0 To 15
                    ' Same loop, from CB5 into 1143.
                    Check_Value = IIf(CB5(i).Checked, Check_Value Or 1 << (i And 15), Check_Value And Not (1 << (i And 15)))
                Next
                IndataConfig(1143) = Check_Value

                Check_Value = 0
                ' Bit order runs against the box numbers: CheckBox117 down to CheckBox114 give
                ' bits 0 to 3, then CheckBox121 down to CheckBox118 give bits 4 to 7. The next
                ' three masks follow the same pattern, so renumbering boxes must keep this
                ' mapping.
                Check_Value = IIf(CheckBox117.Checked, Check_Value Or &H1, Check_Value And &HFFFE)
                Check_Value = IIf(CheckBox116.Checked, Check_Value Or &H2, Check_Value And &HFFFD)
                Check_Value = IIf(CheckBox115.Checked, Check_Value Or &H4, Check_Value And &HFFFB)
                Check_Value = IIf(CheckBox114.Checked, Check_Value Or &H8, Check_Value And &HFFF7)

                Check_Value = IIf(CheckBox121.Checked, Check_Value Or &H10, Check_Value And &HFFEF)
                Check_Value = IIf(CheckBox120.Checked, Check_Value Or &H20, Check_Value And &HFFDF)
                Check_Value = IIf(CheckBox119.Checked, Check_Value Or &H40, Check_Value And &HFFBF)
                Check_Value = IIf(CheckBox118.Checked, Check_Value Or &H80, Check_Value And &HFF7F)
                ' For example, CheckBox117 and CheckBox118 checked give &H81, the lowest and
                ' highest bits.
                IndataConfig(1138) = Check_Value

                Check_Value = 0
                Check_Value = IIf(CheckBox125.Checked, Check_Value Or &H1, Check_Value And &HFFFE)
                Check_Value = IIf(CheckBox124.Checked, Check_Value Or &H2, Check_Value And &HFFFD)
                Check_Value = IIf(CheckBox123.Checked, Check_Value Or &H4, Check_Value And &HFFFB)
                Check_Value = IIf(CheckBox122.Checked, Check_Value Or &H8, Check_Value And &HFFF7)
                Check_Value = IIf(CheckBox129.Checked, Check_Value Or &H10, Check_Value And &HFFEF)
                Check_Value = IIf(CheckBox128.Checked, Check_Value Or &H20, Check_Value And &HFFDF)
                Check_Value = IIf(CheckBox127.Checked, Check_Value Or &H40, Check_Value And &HFFBF)
                Check_Value = IIf(CheckBox126.Checked, Check_Value Or &H80, Check_Value And &HFF7F)
                ' CheckBox122 supplies bit 3 and CheckBox126 supplies bit 7 of 1140.
                IndataConfig(1140) = Check_Value

                Check_Value = 0
                Check_Value = IIf(CheckBox133.Checked, Check_Value Or &H1, Check_Value And &HFFFE)
                Check_Value = IIf(CheckBox132.Checked, Check_Value Or &H2, Check_Value And &HFFFD)
                Check_Value = IIf(CheckBox131.Checked, Check_Value Or &H4, Check_Value And &HFFFB)
                Check_Value = IIf(CheckBox130.Checked, Check_Value Or &H8, Check_Value And &HFFF7)
                Check_Value = IIf(CheckBox137.Checked, Check_Value Or &H10, Check_Value And &HFFEF)
                Check_Value = IIf(CheckBox136.Checked, Check_Value Or &H20, Check_Value And &HFFDF)
                Check_Value = IIf(CheckBox135.Checked, Check_Value Or &H40, Check_Value And &HFFBF)
                Check_Value = IIf(CheckBox134.Checked, Check_Value Or &H80, Check_Value And &HFF7F)
                ' CheckBox130 supplies bit 3 and CheckBox134 supplies bit 7 of 1142.
                IndataConfig(1142) = Check_Value

                Check_Value = 0
                Check_Value = IIf(CheckBox141.Checked, Check_Value Or &H1, Check_Value And &HFFFE)
                Check_Value = IIf(CheckBox140.Checked, Check_Value Or &H2, Check_Value And &HFFFD)
                Check_Value = IIf(CheckBox139.Checked, Check_Value Or &H4, Check_Value And &HFFFB)
                Check_Value = IIf(CheckBox138.Checked, Check_Value Or &H8, Check_Value And &HFFF7)
                Check_Value = IIf(CheckBox145.Checked, Check_Value Or &H10, Check_Value And &HFFEF)
                Check_Value = IIf(CheckBox144.Checked, Check_Value Or &H20, Check_Value And &HFFDF)
                Check_Value = IIf(CheckBox143.Checked, Check_Value Or &H40, Check_Value And &HFFBF)
                Check_Value = IIf(CheckBox142.Checked, Check_Value Or &H80, Check_Value And &HFF7F)
                ' CheckBox138 supplies bit 3 and CheckBox142 supplies bit 7 of 1144.
                IndataConfig(1144) = Check_Value

                ' 1135 and 1136 are stored only inside this gated block, while ReadValue loads
                ' them unconditionally.
                IndataConfig(1135) = MyControl7.CTrackValue
                ' Stored as 1 or 0 rather than as the Boolean itself, because True converts to -1
                ' in Visual Basic.
                IndataConfig(1136) = IIf(CheckBox113.Checked, 1, 0)
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Captions are replaced only when InitValue(1) = 1; otherwise the designer text stays.
    ''' </summary>
    Private Sub Linguister()
        If InitValue(1) = 1 Then
            GroupBox1.Text = "Check Sync"
            ' CName sets the caption shown on each limit control. The values themselves are
            ' untouched.
            MyControl1.CName = "Dead Bus"
            MyControl2.CName = "Voltage Difference"
            MyControl3.CName = "Positive Freq Difference"
            MyControl4.CName = "Negative Freq Difference"
            MyControl5.CName = "Phase Angle Difference"
            MyControl6.CName = "Fail to Sync Delay"

            Label1.Text = "Fail to Sync Action"

            ' The value 45 is set outright, so repeating it is harmless.
            MyControl1.CNumRightMove = 45
            MyControl2.CNumRightMove = 45
            MyControl3.CNumRightMove = 45
            MyControl4.CNumRightMove = 45
            MyControl5.CNumRightMove = 45
            MyControl6.CNumRightMove = 45

            ' This shift is relative, so the method must run once per form instance; a second call
            ' would move the box 40 in total.
            ComboBox1.Left += 20

            ' GroupBox2 holds the CheckBox1 to CheckBox16 row that builds 1092.
            GroupBox2.Text = "Gens On Bus1"
            CheckBox1.Text = "0#Gens"
            CheckBox2.Text = "1#Gens"
            CheckBox3.Text = "2#Gens"
            CheckBox4.Text = "3#Gens"
            CheckBox5.Text = "4#Gens"
            CheckBox6.Text = "5#Gens"
            CheckBox7.Text = "6#Gens"
            CheckBox8.Text = "7#Gens"
            CheckBox9.Text = "8#Gens"
            CheckBox10.Text = "9#Gens"
            CheckBox11.Text = "10#Gens"
            CheckBox12.Text = "11#Gens"
            CheckBox13.Text = "12#Gens"
            CheckBox14.Text = "13#Gens"
            CheckBox15.Text = "14#Gens"
            CheckBox16.Text = "15#Gens"


            ' These captions label the three fields of the 1125 mask: 0 to 2, 0 to 2, then 0 to 1.
            CheckBox41.Text = "0#Gens"
            CheckBox42.Text = "1#Gens"
            CheckBox43.Text = "2#Gens"
            CheckBox44.Text = "0#Gens"
            CheckBox45.Text = "1#Gens"
            CheckBox46.Text = "2#Gens"
            CheckBox47.Text = "0#Gens"
            CheckBox48.Text = "1#Gens"

            ' GroupBox4 to GroupBox7 get the captions for buses 2 to 5.
            GroupBox4.Text = "Gens On Bus2"
            GroupBox5.Text = "Gens On Bus3"
            GroupBox6.Text = "Gens On Bus4"
            GroupBox7.Text = "Gens On Bus5"
            ' Gives "0#Gens" to "15#Gens". The same i selects the bit in WriteValue, so caption n
            ' marks bit n.
            For i As Integer = 0 To 15
                CB2(i).Text = i & "#Gens"
                CB3(i).Text = i & "#Gens"
                CB4(i).Text = i & "#Gens"
                CB5(i).Text = i & "#Gens"
            Next
            ' This box drives 1136, and MyControl7 drives 1135.
            CheckBox113.Text = "Ring Bus Enable"
            MyControl7.CName = "Bus Section Num"

            ' In bit order these captions read 0, 1, 2, 0, 1, 2, 0, 1, the same three-field
            ' pattern as the 1125 row.
            CheckBox117.Text = "0#Gens"
            CheckBox116.Text = "1#Gens"
            CheckBox115.Text = "2#Gens"
            CheckBox114.Text = "0#Gens"
            CheckBox121.Text = "1#Gens"
            CheckBox120.Text = "2#Gens"
            CheckBox119.Text = "0#Gens"
            CheckBox118.Text = "1#Gens"

            ' This is the 1140 group, captioned in bit order like the 1138 group.
            CheckBox125.Text = "0#Gens"
            CheckBox124.Text = "1#Gens"
            CheckBox123.Text = "2#Gens"
            CheckBox122.Text = "0#Gens"
            CheckBox129.Text = "1#Gens"
            CheckBox128.Text = "2#Gens"
            CheckBox127.Text = "0#Gens"
            CheckBox126.Text = "1#Gens"

            ' This is the 1142 group, captioned in bit order like the 1138 group.
            CheckBox133.Text = "0#Gens"
            CheckBox132.Text = "1#Gens"
            CheckBox131.Text = "2#Gens"
            CheckBox130.Text = "0#Gens"
            CheckBox137.Text = "1#Gens"
            CheckBox136.Text = "2#Gens"
            CheckBox135.Text = "0#Gens"
            CheckBox134.Text = "1#Gens"

            ' This is the 1144 group, captioned in bit order like the 1138 group.
            CheckBox141.Text = "0#Gens"
            CheckBox140.Text = "1#Gens"
            CheckBox139.Text = "2#Gens"
            CheckBox138.Text = "0#Gens"
            CheckBox145.Text = "1#Gens"
            CheckBox144.Text = "2#Gens"
            CheckBox143.Text = "0#Gens"
            CheckBox142.Text = "1#Gens"

            ' One SG ID, SC ID and BG ID set is given for each of the five 8-bit masks.
            Label2.Text = "SG ID"
            ' The labels run in reverse number order within each set, so Label9 belongs to the
            ' second set and Label15 to the fourth.
            Label7.Text = "SC ID"
            Label8.Text = "BG ID"
            Label11.Text = "SG ID"
            Label10.Text = "SC ID"
            Label9.Text = "BG ID"
            Label14.Text = "SG ID"
            Label13.Text = "SC ID"
            Label12.Text = "BG ID"
            Label17.Text = "SG ID"
            Label16.Text = "SC ID"
            Label15.Text = "BG ID"
            Label20.Text = "SG ID"
            Label19.Text = "SC ID"
            Label18.Text = "BG ID"
        End If
    End Sub

End Class
