Partial Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each input port has a group of words (Input_Config): +0 input function, +1 active type,
    ''' +2 active range, +3 active action, +4 input delay. A main-board port has 15 words (Add_Start =
    ''' 371, the ninth port at 326), a DIN16 port 5 words (from 651/691/731/771). The index k is the
    ''' Add_XF of ComboBoxNum_SelectedIndexChanged.
    ''' </summary>
    Private Function Fn_CB() As ComboBox()
        ' Each of these seven builders returns a fresh array whose slot k is the control row for
        ' port k, so one index picks the function, type, range, action, both texts and delay of
        ' the same port. The control numbers do not run in port order: slot 0 is ComboBox2 but
        ' slot 1 is ComboBox32.
        Return New ComboBox() {ComboBox2, ComboBox32, ComboBox7, ComboBox12, ComboBox17, ComboBox22, ComboBox27, ComboBox37, ComboBox42}
    End Function
    Private Function Av_CB() As ComboBox()
        Return New ComboBox() {ComboBox3, ComboBox33, ComboBox8, ComboBox13, ComboBox18, ComboBox23, ComboBox28, ComboBox38, ComboBox43}
    End Function
    Private Function Range_CB() As ComboBox()
        Return New ComboBox() {ComboBox4, ComboBox34, ComboBox9, ComboBox14, ComboBox19, ComboBox24, ComboBox29, ComboBox40, ComboBox45}
    End Function
    Private Function Act_CB() As ComboBox()
        Return New ComboBox() {ComboBox5, ComboBox35, ComboBox10, ComboBox15, ComboBox20, ComboBox25, ComboBox30, ComboBox39, ComboBox44}
    End Function
    Private Function Text_CB() As ComboBox()
        Return New ComboBox() {ComboBox1, ComboBox31, ComboBox6, ComboBox11, ComboBox16, ComboBox21, ComboBox26, ComboBox36, ComboBox41}
    End Function
    Private Function TextUS_CB() As ComboBox()
        Return New ComboBox() {ComboBox46, ComboBox47, ComboBox48, ComboBox49, ComboBox50, ComboBox51, ComboBox52, ComboBox53, ComboBox54}
    End Function
    Private Function Delay_TB() As TrackBar()
        Return New TrackBar() {TrackBar1, TrackBar7, TrackBar2, TrackBar3, TrackBar4, TrackBar5, TrackBar6, TrackBar8, TrackBar9}
    End Function

    ''' <summary>
    ''' A DIN16 page has only 8 ports (the ninth group is hidden).
    ''' </summary>
    Private Function PortCount() As Integer
        ' Every per-port loop in ReadValue and WriteValue runs to PortCount() - 1, so on a DIN16
        ' page k never reaches 8.
        Return IIf(Input_Frm_Num < 20, 9, 8)
    End Function

    ''' <summary>
    ''' The first word of port k. The main board's ninth port (Add_XF 8) is fixed at 311 + 15.
    ''' </summary>
    Private Function PortAddr(ByVal k As Integer) As Integer
        If Input_Frm_Num < 20 Then
            ' Example: k = 3 gives Add_Start + 45, which is 416 when Add_Start is 371. k = 8
            ' ignores Add_Start and gives 326.
            If k = 8 Then Return 311 + 15
            Return Add_Start + 15 * k
        End If
        ' Example: on page 29 Add_Start is 691, so k = 2 gives 701, the group of port 11 of the
        ' module whose port 1 starts at 651.
        Return Add_Start + 5 * k
    End Function

    ''' <summary>
    ''' The number passed to WriteValue(ComboBox, inputindex). Main-board ports 1-6 are strings 4-9,
    ''' ports 7, 8 and 9 strings 0, 1 and 2 (as in Config_string_addr_init); DIN16 is Input_Frm_Num + k.
    ''' </summary>
    Private Function StrIndex(ByVal k As Integer) As Integer
        If Input_Frm_Num < 20 Then
            ' The -3, -2 and -1 make StrSlot land on slots 0, 1 and 2: StrSlot(-3) = 4 + (-3) - 1
            ' = 0, while k = 0 gives index 1 and slot 4. On DIN16 page 29, k = 2 gives index 31
            ' and slot 10 + 31 - 21 = 20.
            Return New Integer() {1, 2, 3, 4, 5, 6, -3, -2, -1}(k)
        End If
        Return Input_Frm_Num + k
    End Function

    ''' <summary>
    ''' The same string slot as WriteValue(ComboBox, inputindex).
    ''' </summary>
    Private Function StrSlot(ByVal inputindex As Integer) As Integer
        If inputindex < 20 Then
            ' The negative indexes from StrIndex also take this branch. Indexes 21-39 map to slots
            ' 10-28 and 41 upward to slot 26 on, so page 41 ports 1-8 use slots 26-33 and page 49
            ' ports 9-16 use 34-41.
            Return 4 + inputindex - 1
        ElseIf inputindex < 40 Then
            Return 10 + inputindex - 21
        End If
        Return 26 + inputindex - 41
    End Function

    ''' <summary>
    ''' Section and bit in the user rights table: main-board inputs section 38, DIN16-1 section 62,
    ''' DIN16-2 section 67, one bit a word.
    ''' </summary>
    Private Sub LevelPos(ByVal k As Integer, ByRef section As UShort, ByRef bit As UShort, ByRef count As UShort)
        If Input_Frm_Num < 20 Then
            ' bit is the port's word offset from the section's base word: main-board k = 0 gives
            ' 371 - 311 = 60, and k = 8 gives 15. On page 29, k = 0 gives 691 - 651 = 40. count is
            ' the port's group size and is only passed on to Common.writeLevel.
            section = 38 : bit = PortAddr(k) - 311 : count = 15
        ElseIf Input_Frm_Num < 40 Then
            section = 62 : bit = PortAddr(k) - 651 : count = 5
        Else
            section = 67 : bit = PortAddr(k) - 731 : count = 5
        End If
    End Sub

    Private Sub Frm_Input_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any other page number, the main board's included, leaves Add_Start at whatever value it
        ' already holds.
        Select Case Input_Frm_Num
            Case 21
                Add_Start = 651
            Case 29
                Add_Start = 691
            Case 41
                Add_Start = 731
            Case 49
                Add_Start = 771
        End Select
        ' 列表须在 ReadValue 设置 SelectedIndex 之前填好。
        For k As Integer = 0 To 8
            ' All nine rows are filled even on a DIN16 page, where Linguister later hides the
            ' ninth. InitValue(1) = 0 picks the _C lists, and any other value picks the _E lists.
            If Define.InitValue(1) = 0 Then
                ' When RealTimeData(109) is 50 or more the function list comes from the _50
                ' arrays, so the index stored in word +0 selects an entry of that list instead.
                Fn_CB(k).Items.AddRange(IIf(Define.RealTimeData(109) >= 50, ParaSet.Input_50_C, ParaSet.Input_C))
                Av_CB(k).Items.AddRange(ParaSet.InputAv_C)
                Range_CB(k).Items.AddRange(ParaSet.InputRange_C)
                Act_CB(k).Items.AddRange(ParaSet.AlarmType_C)
            Else
                Fn_CB(k).Items.AddRange(IIf(Define.RealTimeData(109) >= 50, ParaSet.Input_50_E, ParaSet.Input_E))
                Av_CB(k).Items.AddRange(ParaSet.InputAv_E)
                Range_CB(k).Items.AddRange(ParaSet.InputRange_E)
                Act_CB(k).Items.AddRange(ParaSet.AlarmType_E)
            End If
        Next
        ' Linguister runs before ReadValue, so the labels and hidden rows are settled before
        ' ReadValue fills PortCount() rows.
        Linguister()
        ReadValue()
    End Sub

    Private Sub Frm_Input_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' A flag of 1 reloads the controls from IndataConfig and the string tables, and 2 stores
        ' them back. The flag is cleared after every Enabled change, so each request is served
        ' once.
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        Define.ReadWriteFlag = 0
    End Sub

    ' Under Mono a closed MDI page is disposed before FormClosed, and its DropDown boxes then read
    ' "", so the page is stored at FormClosing, while the typed names are still there.
    Private Sub Frm_Input_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing, Me.FormClosed
        ' This handles both FormClosing and FormClosed. Where the form is still undisposed at
        ' FormClosed, the same controls are stored a second time.
        If Not IsDisposed Then WriteValue()
    End Sub

    Public Sub ReadValue()
        Dim User1() As CheckBox = {User1_CB1, User1_CB2, User1_CB3, User1_CB4, User1_CB5, User1_CB6, User1_CB7, User1_CB8, User1_CB9}
        Dim User2() As CheckBox = {User2_CB1, User2_CB2, User2_CB3, User2_CB4, User2_CB5, User2_CB6, User2_CB7, User2_CB8, User2_CB9}
        Dim section, bit, count As UShort
        Dim str As String
        Try
            ' The rights panel follows the menu item at each read. WriteValue stores rights only
            ' while both are on, so the rights bits are only written when the panel is showing.
            If FrmMain.操作权限ToolStripMenuItem.Checked Then
                UserLevel_PL.Visible = True
            Else
                UserLevel_PL.Visible = False
            End If
            ' JC_ITEM 用 selectindex 查重：0-8 主板输入口，18-33 DIN16-1 输入口1-16，34-49 DIN16-2 输入口1-16。
            For k As Integer = 0 To 7
                ' selectindex is refilled for every port of every board, not just this page's, so
                ' the duplicate check sees the stored function word of all ports. Indexes 9-17 are
                ' not touched here.
                selectindex(k) = IndataConfig(371 + 15 * k)
            Next
            selectindex(8) = IndataConfig(311 + 15)
            For k As Integer = 0 To 15
                selectindex(18 + k) = IndataConfig(651 + 5 * k)
                selectindex(34 + k) = IndataConfig(731 + 5 * k)
            Next
            For k As Integer = 0 To PortCount() - 1
                LevelPos(k, section, bit, count)
                ' The same section and bit address this port in both rights tables, the one behind
                ' the User1 boxes and the one behind the User2 boxes.
                User1(k).Checked = Common.readLevel(1435, section, bit)
                User2(k).Checked = Common.readLevel(1574, section, bit)

                ' A stored word outside a list's range makes SelectedIndex throw. The Catch then
                ' shows the read error, and the remaining ports keep the values they had.
                Fn_CB(k).SelectedIndex = IndataConfig(PortAddr(k) + 0)
                Av_CB(k).SelectedIndex = IndataConfig(PortAddr(k) + 1)
                Range_CB(k).SelectedIndex = IndataConfig(PortAddr(k) + 2)
                Act_CB(k).SelectedIndex = IndataConfig(PortAddr(k) + 3)
                Delay_TB(k).Value = IndataConfig(PortAddr(k) + 4)
                ' Setting Value to the value it already holds raises no ValueChanged, so the
                ' handler is called directly to bring its display in line.
                TrackBarNum_ValueChanged(Delay_TB(k), Nothing)

                ' 空字符串显示灰色的“输入显示内容”，WriteValue 把它当作空串写回。
                str = Config_string_define_CN(StrSlot(StrIndex(k)))
                ' Example: a slot holding only spaces trims to length 0, so the box shows the grey
                ' placeholder instead of the spaces.
                Text_CB(k).Text = IIf(Len(Trim(str)) = 0, Info(info_Text.输入显示内容), str)
                Text_CB(k).ForeColor = IIf(Len(Trim(str)) = 0, System.Drawing.Color.FromArgb(124, 124, 124), System.Drawing.Color.Black)
                str = Config_string_define_US(StrSlot(StrIndex(k)))
                TextUS_CB(k).Text = IIf(Len(Trim(str)) = 0, Info(info_Text.输入显示内容), str)
                TextUS_CB(k).ForeColor = IIf(Len(Trim(str)) = 0, System.Drawing.Color.FromArgb(124, 124, 124), System.Drawing.Color.Black)
            Next
        Catch ex As Exception
            MsgBox(Me.Text & "   " & Info(info_Text.读取配置数据错误))
        End Try
    End Sub

    Private Sub WriteValue()
        Dim User1() As CheckBox = {User1_CB1, User1_CB2, User1_CB3, User1_CB4, User1_CB5, User1_CB6, User1_CB7, User1_CB8, User1_CB9}
        Dim User2() As CheckBox = {User2_CB1, User2_CB2, User2_CB3, User2_CB4, User2_CB5, User2_CB6, User2_CB7, User2_CB8, User2_CB9}
        Dim section, bit, count As UShort
        Try
            For k As Integer = 0 To PortCount() - 1
                ' Unless both the menu item and the panel are on, the rights tables are left as
                ' they are.
                If FrmMain.操作权限ToolStripMenuItem.Checked And UserLevel_PL.Visible Then
                    LevelPos(k, section, bit, count)
                    Common.writeLevel(1435, section, bit, User1(k).Checked, count)
                    Common.writeLevel(1574, section, bit, User2(k).Checked, count)
                End If
                IndataConfig(PortAddr(k) + 0) = Fn_CB(k).SelectedIndex
                IndataConfig(PortAddr(k) + 1) = Av_CB(k).SelectedIndex
                IndataConfig(PortAddr(k) + 2) = Range_CB(k).SelectedIndex
                IndataConfig(PortAddr(k) + 3) = Act_CB(k).SelectedIndex
                IndataConfig(PortAddr(k) + 4) = Delay_TB(k).Value
                ' Both texts go to slot StrSlot(StrIndex(k)), the same slot ReadValue loaded them
                ' from. The extra argument 1 is given only for the English text box.
                WriteValue(Text_CB(k), StrIndex(k))
                WriteValue(TextUS_CB(k), StrIndex(k), 1)
                ' Collects the characters of the display text that the controller's font lacks
                ' (LabelStrWord, ByteNum, WriteChinese); nothing sends them with the configuration.
                InPortZK(Text_CB(k))
            Next
        Catch ex As Exception
            ' Ports are stored in order, so an exception partway through leaves the earlier ports
            ' stored and the later ones not. The full exception text is shown.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Linguister()
        Dim PortName() As Label = {Label12, Label13, Label14, Label15, Label16, Label17, Label28, Label29, Label33}
        Dim first As Integer
        ' 主板第1-9口；DIN16 页为该模块的输入口1-8或9-16。
        Select Case Input_Frm_Num
            Case 29, 49
                ' Pages 29 and 49 show ports 9-16 of their module, matching an Add_Start 40 words
                ' past that module's first port.
                first = 9
            Case Else
                first = 1
        End Select
        For k As Integer = 0 To 8
            ' Example: on page 49, with InitValue(1) not 0, row 0 reads "Input 9" and row 8 reads
            ' "Input 17"; row 8 is hidden below.
            PortName(k).Text = IIf(Define.InitValue(1) = 0, "输入口", "Input ") & (first + k)
        Next
        If Define.InitValue(1) = 0 Then
            Label45.Text = "输入口"
            Label37.Text = "输入功能"
            Label38.Text = "有效类型"
            Label39.Text = "显示内容(英文)"
            Label40.Text = "显示内容"
            Label41.Text = "有效范围"
            Label42.Text = "有效动作"
            Label43.Text = "输入延时"
            Label44.Text = "时间"
        Else
            Label45.Text = "Input"
            Label37.Text = "Function"
            Label38.Text = "Active Type"
            Label39.Text = "Text (English)"
            Label40.Text = "Text (Chinese)"
            Label41.Text = "Active Range"
            Label42.Text = "Action"
            Label43.Text = "Delay"
            Label44.Text = "Time"
            _Frame2_16.Text = "Digital Inputs"
            For Each lab As Label In New Label() {Label1, Label25, Label2, Label4, Label6, Label8, Label10, Label30, Label34}
                lab.Text = "Edge Trigger"
            Next
            For Each lab As Label In New Label() {Label18, Label26, Label20, Label21, Label22, Label23, Label24, Label31, Label35}
                lab.Text = "Filter Time"
            Next
            For Each cb As CheckBox In New CheckBox() {User1_CB1, User1_CB2, User1_CB3, User1_CB4, User1_CB5, User1_CB6, User1_CB7, User1_CB8, User1_CB9}
                cb.Text = "Operator"
            Next
            For Each cb As CheckBox In New CheckBox() {User2_CB1, User2_CB2, User2_CB3, User2_CB4, User2_CB5, User2_CB6, User2_CB7, User2_CB8, User2_CB9}
                cb.Text = "Technician"
            Next
        End If
        ' Every DIN16 page number is above 20, so on those pages the ninth row and its rights
        ' boxes are hidden, in line with PortCount.
        If Input_Frm_Num > 20 Then
            GroupBox9.Visible = False
            Label33.Visible = False
            User1_CB9.Visible = False
            User2_CB9.Visible = False
        End If
    End Sub

End Class
