''' <summary>
''' Edits the output settings of sixteen rows for one variant, chosen by Define.Output_Frm_Num. Each
''' row has a status list, a time list and, for variants above 60 only, a third list, plus two
''' user-level checkboxes. Load picks the base address and the row labels, then starts a one-shot
''' timer whose tick fills the lists and calls ReadValue. ReadValue copies Define.IndataConfig and
''' Common.readLevel results into the controls, and WriteValue copies them back. WriteValue runs
''' when Define.ReadWriteFlag is 2 on an Enabled change, and on close if Display_Over is set; a flag
''' of 1 re-runs ReadValue.
''' </summary>
Public Class Frm_Output_Exp
    ''' <summary>
    ''' Base index in Define.IndataConfig for the first row of the current variant; each later row
    ''' sits 4 slots further on.
    ''' </summary>
    Dim Output_Addr As UInteger
    ''' <summary>
    ''' Becomes True only after ReadValue has set every control without an exception, and is cleared
    ''' when it fails. Without it, closing after a failed read would store unset selections, which
    ''' have a SelectedIndex of -1.
    ''' </summary>
    Dim Display_Over As Boolean = False

    ''' <summary>
    ''' The flag is read on any change of Enabled, so it must be set before Enabled is toggled. A
    ''' value of 1 reloads the controls from IndataConfig, 2 stores them, and any other value does
    ''' nothing.
    ''' </summary>
    Private Sub Frm_Output_Exp_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' Cleared on every path, so one request is served by one Enabled change and is not
        ' repeated on the next toggle.
        Define.ReadWriteFlag = 0
    End Sub

    '---------窗体关闭事件处理-----窗体关闭写数据库---
    Private Sub Frm_Output_Exp_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form stores the current selections, with no prompt, once they were loaded.
        If Display_Over Then
            WriteValue()
        End If
    End Sub


    ''' <summary>
    ''' Only sets the address and the labels here; the lists are filled later from Timer1. Every
    ''' value below 20 maps to IXVAVIK_PY7 and keeps the designer labels. A value matching no
    ''' branch, such as 30, leaves Output_Addr at 0.
    ''' </summary>
    Private Sub Frm_Output_Exp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Define.Display_Str = False
        If Define.Output_Frm_Num < 20 Then                  '继电器
            Output_Addr = IXVAVIK_PY7
        ElseIf Define.Output_Frm_Num = 21 Then              '液晶
            Output_Addr = IXVAVIK_PY11
            ' Variants 21 and 41 label row k as T(3k+2 to 3k+4), so row 1 is T(5-7) and row 16 is
            ' T(50-52).
            T1.Text = "T(5-7)"
            T2.Text = "T(8-10)"
            T3.Text = "T(11-13)"
            T4.Text = "T(14-16)"
            T5.Text = "T(17-19)"
            T6.Text = "T(20-22)"
            T7.Text = "T(23-25)"
            T8.Text = "T(26-28)"
            T9.Text = "T(29-31)"
            T10.Text = "T(32-34)"
            T11.Text = "T(35-37)"
            T12.Text = "T(38-40)"
            T13.Text = "T(41-43)"
            T14.Text = "T(44-46)"
            T15.Text = "T(47-49)"
            T16.Text = "T(50-52)"
        ElseIf Define.Output_Frm_Num = 41 Then              '8路
            Output_Addr = IXVAVIK_PY12
            T1.Text = "T(5-7)"
            T2.Text = "T(8-10)"
            T3.Text = "T(11-13)"
            T4.Text = "T(14-16)"
            T5.Text = "T(17-19)"
            T6.Text = "T(20-22)"
            T7.Text = "T(23-25)"
            T8.Text = "T(26-28)"
            T9.Text = "T(29-31)"
            T10.Text = "T(32-34)"
            T11.Text = "T(35-37)"
            T12.Text = "T(38-40)"
            T13.Text = "T(41-43)"
            T14.Text = "T(44-46)"
            T15.Text = "T(47-49)"
            T16.Text = "T(50-52)"
        ElseIf Define.Output_Frm_Num = 61 Then              'LED
            Output_Addr = IXVAVIK_PY13
            ' Variants 61 and 81 show the print button and Panel2, and take their group title from
            ' InitValue(1): 0 gives the Chinese title, any other value the English one.
            Print_Label_Button.Visible = True
            If Define.InitValue(1) = 0 Then
                GroupBox2.Text = "模块灯输出设置"
            Else
                GroupBox2.Text = "LED Output Set"
            End If
            ' The LED labels run T7 to T23 but skip T15, so row 8 is T14 and row 9 is T16.
            T1.Text = "T7"
            T2.Text = "T8"
            T3.Text = "T9"
            T4.Text = "T10"
            T5.Text = "T11"
            T6.Text = "T12"
            T7.Text = "T13"
            T8.Text = "T14"
            T9.Text = "T16"
            T10.Text = "T17"
            T11.Text = "T18"
            T12.Text = "T19"
            T13.Text = "T20"
            T14.Text = "T21"
            T15.Text = "T22"
            T16.Text = "T23"
            
            ' These labels are shorter than the range labels, so every row label is moved to the
            ' same left edge.
            T1.Left = 49
            T2.Left = 49
            T3.Left = 49
            T4.Left = 49
            T5.Left = 49
            T6.Left = 49
            T7.Left = 49
            T8.Left = 49
            T9.Left = 49
            T10.Left = 49
            T11.Left = 49
            T12.Left = 49
            T13.Left = 49
            T14.Left = 49
            T15.Left = 49
            T16.Left = 49
            Panel2.Visible = True
        ElseIf Define.Output_Frm_Num = 81 Then              'LED
            Output_Addr = IXVAVIK_PY14
            Print_Label_Button.Visible = True
            If Define.InitValue(1) = 0 Then
                GroupBox2.Text = "模块灯输出设置"
            Else
                GroupBox2.Text = "LED Output Set"
            End If
            T1.Text = "T7"
            T2.Text = "T8"
            T3.Text = "T9"
            T4.Text = "T10"
            T5.Text = "T11"
            T6.Text = "T12"
            T7.Text = "T13"
            T8.Text = "T14"
            T9.Text = "T16"
            T10.Text = "T17"
            T11.Text = "T18"
            T12.Text = "T19"
            T13.Text = "T20"
            T14.Text = "T21"
            T15.Text = "T22"
            T16.Text = "T23"
            T1.Left = 49
            T2.Left = 49
            T3.Left = 49
            T4.Left = 49
            T5.Left = 49
            T6.Left = 49
            T7.Left = 49
            T8.Left = 49
            T9.Left = 49
            T10.Left = 49
            T11.Left = 49
            T12.Left = 49
            T13.Left = 49
            T14.Left = 49
            T15.Left = 49
            T16.Left = 49
            Panel2.Visible = True
        End If
        ' With a 1 ms interval the tick still waits until Load has returned and the message loop
        ' runs again, so the form can be shown before the slower list filling starts.
        Timer1.Interval = 1         '一般设置1minseconds
        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' The items must be added before ReadValue sets SelectedIndex, because an index beyond the
    ''' item count throws. AddRange appends, so a second call would duplicate every entry; only the
    ''' one-shot timer tick calls this.
    ''' </summary>
    Private Sub FillListsAndRead()
        ' The three arrays are parallel by row: index n belongs to row n+1. For example,
        ' ComboBox5, ComboBox6 and ComboBox35 all belong to row 3.
        Dim Status_CB() As ComboBox = {ComboBox1, ComboBox3, ComboBox5, ComboBox7, ComboBox9, ComboBox11, ComboBox13, ComboBox15, ComboBox17, ComboBox19, ComboBox21, ComboBox23, ComboBox25, ComboBox27, ComboBox29, ComboBox31}
        Dim Tin_CB() As ComboBox = {ComboBox2, ComboBox4, ComboBox6, ComboBox8, ComboBox10, ComboBox12, ComboBox14, ComboBox16, ComboBox18, ComboBox20, ComboBox22, ComboBox24, ComboBox26, ComboBox28, ComboBox30, ComboBox32}
        Dim Tel_CB() As ComboBox = {ComboBox33, ComboBox34, ComboBox35, ComboBox36, ComboBox37, ComboBox38, ComboBox39, ComboBox40, ComboBox41, ComboBox42, ComboBox43, ComboBox44, ComboBox45, ComboBox46, ComboBox47, ComboBox48}

        ' Lets pending paint and input messages run before the lists are built.
        Application.DoEvents()      '响应其他事件
        ' Repeats the address choice from Load, so Output_Addr ends up with the same value.
        If Define.Output_Frm_Num < 20 Then                      '继电器
            Output_Addr = IXVAVIK_PY7
        ElseIf Define.Output_Frm_Num = 21 Then
            Output_Addr = IXVAVIK_PY11
        ElseIf Define.Output_Frm_Num = 41 Then                  '8口继电器
            Output_Addr = IXVAVIK_PY12
        ElseIf Define.Output_Frm_Num = 61 Then                  'LED
            Output_Addr = IXVAVIK_PY13
            Print_Label_Button.Visible = True
            If Define.InitValue(1) = 0 Then
                ' The third lists get items only for 61 and 81. For other variants they stay
                ' empty, which is safe only because ReadValue and WriteValue touch them just when
                ' Output_Frm_Num is above 60.
                For Each cb As ComboBox In Tel_CB
                    cb.Items.AddRange(ParaSet.LED_C)
                Next
            Else

                For Each cb As ComboBox In Tel_CB
                    cb.Items.AddRange(ParaSet.LED_E)
                Next
            End If
            Panel2.Visible = True
        ElseIf Define.Output_Frm_Num = 81 Then                  'LED
            Output_Addr = IXVAVIK_PY14
            Print_Label_Button.Visible = True
            If Define.InitValue(1) = 0 Then
                For Each cb As ComboBox In Tel_CB
                    cb.Items.AddRange(ParaSet.LED_C)
                Next
            Else
                For Each cb As ComboBox In Tel_CB
                    cb.Items.AddRange(ParaSet.LED_E)
                Next
            End If
            Panel2.Visible = True
        End If
        If Define.InitValue(1) = 0 Then
            For Each cb As ComboBox In Tin_CB       '增加列表
                ' RealTimeData(109) is checked once per list at fill time. At 50 or more the _50
                ' item set is used, so which set appears depends on that value when the form
                ' opens.
                If Define.RealTimeData(109) >= 50 Then
                    cb.Items.AddRange(ParaSet.Output_50_C)
                Else
                    cb.Items.AddRange(ParaSet.Output_C)
                End If
            Next
            For Each cb As ComboBox In Status_CB
                cb.Items.AddRange(ParaSet.OutputAv_C)
            Next
        Else
            For Each cb As ComboBox In Tin_CB       '增加列表
                If Define.RealTimeData(109) >= 50 Then
                    cb.Items.AddRange(ParaSet.Output_50_E)
                Else
                    cb.Items.AddRange(ParaSet.Output_E)
                End If
            Next
            For Each cb As ComboBox In Status_CB
                cb.Items.AddRange(ParaSet.OutputAv_E)
            Next
        End If
        ' Called last, after every list has its items.
        ReadValue()

    End Sub

    ''' <summary>
    ''' The catch covers the whole read, so a stored index outside a list's range stops the loop at
    ''' that row. Earlier rows stay set, the message is shown, and Display_Over is cleared.
    ''' </summary>
    Private Sub ReadValue()

        Dim Status_CB() As ComboBox = {ComboBox1, ComboBox3, ComboBox5, ComboBox7, ComboBox9, ComboBox11, ComboBox13, ComboBox15, ComboBox17, ComboBox19, ComboBox21, ComboBox23, ComboBox25, ComboBox27, ComboBox29, ComboBox31}
        Dim Tin_CB() As ComboBox = {ComboBox2, ComboBox4, ComboBox6, ComboBox8, ComboBox10, ComboBox12, ComboBox14, ComboBox16, ComboBox18, ComboBox20, ComboBox22, ComboBox24, ComboBox26, ComboBox28, ComboBox30, ComboBox32}
        Dim Tel_CB() As ComboBox = {ComboBox33, ComboBox34, ComboBox35, ComboBox36, ComboBox37, ComboBox38, ComboBox39, ComboBox40, ComboBox41, ComboBox42, ComboBox43, ComboBox44, ComboBox45, ComboBox46, ComboBox47, ComboBox48}
        Dim saddr As UShort
        Dim addrItem, Item As UShort
        Dim GroupIndex As Integer
        Try
            ' The panel follows the main form's menu item. WriteValue checks both the item and
            ' this panel's visibility before it stores any levels.
            If FrmMain.操作权限ToolStripMenuItem.Checked Then
                UserLevel_PL.Visible = True
            Else
                UserLevel_PL.Visible = False
            End If
            ' In every listed case Item is the variant number minus that same case value, so it is
            ' 0 and the row offsets come only from addrItem. A variant with no Case, such as 5,
            ' leaves saddr and Item at 0.
            Select Case Define.Output_Frm_Num
                Case 1
                    saddr = 48
                    addrItem = 4
                    Item = Define.Output_Frm_Num - 1
                Case 21
                    saddr = 72
                    addrItem = 4
                    Item = Define.Output_Frm_Num - 21
                Case 41
                    saddr = 76
                    addrItem = 4
                    Item = Define.Output_Frm_Num - 41
                Case 61
                    saddr = 80
                    addrItem = 4
                    Item = Define.Output_Frm_Num - 61
                Case 81
                    saddr = 84
                    addrItem = 4
                    Item = Define.Output_Frm_Num - 81
            End Select
            ' Row k uses offset addrItem*(Item+k-1); with Item 0 and addrItem 4, row 1 gives 0,
            ' row 5 gives 16 and row 16 gives 60. Each row is read twice, once with 1435 and once
            ' with 1574, one result for each of its two checkboxes.
            User1_CB1.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 0) + 0)
            User2_CB1.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 0) + 0)
            User1_CB2.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 1) + 0)
            User2_CB2.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 1) + 0)
            User1_CB3.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 2) + 0)
            User2_CB3.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 2) + 0)
            User1_CB4.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 3) + 0)
            User2_CB4.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 3) + 0)
            User1_CB5.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 4) + 0)
            User2_CB5.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 4) + 0)
            User1_CB6.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 5) + 0)
            User2_CB6.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 5) + 0)
            User1_CB7.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 6) + 0)
            User2_CB7.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 6) + 0)
            User1_CB8.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 7) + 0)
            User2_CB8.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 7) + 0)
            User1_CB9.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 8) + 0)
            User2_CB9.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 8) + 0)
            User1_CB10.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 9) + 0)
            User2_CB10.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 9) + 0)
            User1_CB11.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 10) + 0)
            User2_CB11.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 10) + 0)
            User1_CB12.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 11) + 0)
            User2_CB12.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 11) + 0)
            User1_CB13.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 12) + 0)
            User2_CB13.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 12) + 0)
            User1_CB14.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 13) + 0)
            User2_CB14.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 13) + 0)
            User1_CB15.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 14) + 0)
            User2_CB15.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 14) + 0)
            User1_CB16.Checked = Common.readLevel(1435, saddr, addrItem * (Item + 15) + 0)
            User2_CB16.Checked = Common.readLevel(1574, saddr, addrItem * (Item + 15) + 0)

            GroupIndex = 0
            For Each cb As ComboBox In Status_CB
                ' Each row takes four IndataConfig slots from Output_Addr: +0 for status, +1 for
                ' the time list and +2 for the third list. For example, row 4 (GroupIndex 3) reads
                ' Output_Addr+12, +13 and +14. The stored value goes straight into SelectedIndex,
                ' so it must be -1 or within the item count.
                cb.SelectedIndex = Define.IndataConfig(Output_Addr + 4 * GroupIndex + 0)
                Tin_CB(GroupIndex).SelectedIndex = Define.IndataConfig(Output_Addr + 4 * GroupIndex + 1)
                If Define.Output_Frm_Num > 60 Then
                    Tel_CB(GroupIndex).SelectedIndex = Define.IndataConfig(Output_Addr + 4 * GroupIndex + 2)
                End If

                ' The index follows the For Each over Status_CB and is used to reach the matching
                ' entries in the other two arrays.
                GroupIndex = GroupIndex + 1
            Next
            ' Only a whole load lets closing store the selections.
            Display_Over = True
        Catch ex As Exception      '错误处理
            ' The message joins the form title with the text that Common.Info returns for the
            ' read-error key.
            MsgBox(Me.Text & "   " & Common.Info(ParaSet.info_Text.读取配置数据错误))
            Display_Over = False
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue with the same offsets. The levels are written only when both the menu item
    ''' is checked and the panel is visible, while the selections are always written back.
    ''' </summary>
    Private Sub WriteValue()
        Dim Status_CB() As ComboBox = {ComboBox1, ComboBox3, ComboBox5, ComboBox7, ComboBox9, ComboBox11, ComboBox13, ComboBox15, ComboBox17, ComboBox19, ComboBox21, ComboBox23, ComboBox25, ComboBox27, ComboBox29, ComboBox31}
        Dim Tin_CB() As ComboBox = {ComboBox2, ComboBox4, ComboBox6, ComboBox8, ComboBox10, ComboBox12, ComboBox14, ComboBox16, ComboBox18, ComboBox20, ComboBox22, ComboBox24, ComboBox26, ComboBox28, ComboBox30, ComboBox32}
        Dim Tel_CB() As ComboBox = {ComboBox33, ComboBox34, ComboBox35, ComboBox36, ComboBox37, ComboBox38, ComboBox39, ComboBox40, ComboBox41, ComboBox42, ComboBox43, ComboBox44, ComboBox45, ComboBox46, ComboBox47, ComboBox48}
        Dim saddr As UShort
        Dim addrItem, Item As UShort
        Dim GroupIndex As Integer
        GroupIndex = 0
        Try
            ' VB's And evaluates both sides; both are plain property reads here.
            If FrmMain.操作权限ToolStripMenuItem.Checked And UserLevel_PL.Visible Then
                Select Case Define.Output_Frm_Num
                    Case 1
                        saddr = 48
                        addrItem = 4
                        Item = Define.Output_Frm_Num - 1
                    Case 21
                        saddr = 72
                        addrItem = 4
                        Item = Define.Output_Frm_Num - 21
                    Case 41
                        saddr = 76
                        addrItem = 4
                        Item = Define.Output_Frm_Num - 41
                    Case 61
                        saddr = 80
                        addrItem = 4
                        Item = Define.Output_Frm_Num - 61
                    Case 81
                        saddr = 84
                        addrItem = 4
                        Item = Define.Output_Frm_Num - 81
                End Select

                ' Each call gets the same offset that ReadValue used for that row and that user
                ' code, plus addrItem (4) as the final argument.
                Common.writeLevel(1435, saddr, addrItem * (Item + 0) + 0, User1_CB1.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 0) + 0, User2_CB1.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 1) + 0, User1_CB2.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 1) + 0, User2_CB2.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 2) + 0, User1_CB3.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 2) + 0, User2_CB3.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 3) + 0, User1_CB4.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 3) + 0, User2_CB4.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 4) + 0, User1_CB5.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 4) + 0, User2_CB5.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 5) + 0, User1_CB6.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 5) + 0, User2_CB6.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 6) + 0, User1_CB7.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 6) + 0, User2_CB7.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 7) + 0, User1_CB8.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 7) + 0, User2_CB8.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 8) + 0, User1_CB9.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 8) + 0, User2_CB9.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 9) + 0, User1_CB10.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 9) + 0, User2_CB10.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 10) + 0, User1_CB11.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 10) + 0, User2_CB11.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 11) + 0, User1_CB12.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 11) + 0, User2_CB12.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 12) + 0, User1_CB13.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 12) + 0, User2_CB13.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 13) + 0, User1_CB14.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 13) + 0, User2_CB14.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 14) + 0, User1_CB15.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 14) + 0, User2_CB15.Checked, addrItem)
                Common.writeLevel(1435, saddr, addrItem * (Item + 15) + 0, User1_CB16.Checked, addrItem)
                Common.writeLevel(1574, saddr, addrItem * (Item + 15) + 0, User2_CB16.Checked, addrItem)
            End If
            For Each cb As ComboBox In Status_CB
                ' SelectedIndex is stored unchanged, so a row left with no selection stores -1.
                Define.IndataConfig(Output_Addr + 4 * GroupIndex + 0) = cb.SelectedIndex
                Define.IndataConfig(Output_Addr + 4 * GroupIndex + 1) = Tin_CB(GroupIndex).SelectedIndex
                If Define.Output_Frm_Num > 60 Then
                    ' Only variants above 60 write the +2 slot; for the others it keeps whatever
                    ' value it held.
                    Define.IndataConfig(Output_Addr + 4 * GroupIndex + 2) = Tel_CB(GroupIndex).SelectedIndex
                End If
                GroupIndex = GroupIndex + 1
            Next
        Catch ex As Exception      '错误处理
            ' An exception stops the loop at the failing row, so earlier rows are already stored.
            ' Display_Over is not changed here, so a later close will try the write again.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled before the fill so the tick runs only once; a second FillListsAndRead would
        ' append duplicate items to every list.
        Timer1.Enabled = False
        FillListsAndRead()
    End Sub


    Private Sub Print_Label_Button_Click(sender As Object, e As EventArgs) Handles Print_Label_Button.Click
        ' ShowDialog is modal, so this form stays blocked until Print_label closes.
        Print_label.ShowDialog()
    End Sub
End Class
