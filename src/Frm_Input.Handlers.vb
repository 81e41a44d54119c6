' Keeps the input-port settings form in step with shared configuration arrays. Trigger-mode combo
' boxes write their index into IndataConfig, show or hide the port's dependent controls, and check
' for a duplicate choice through JC_ITEM against selectindex. Each such combo's Tag holds the last
' accepted index so a rejected choice can be rolled back. Display-text combo boxes show a grey
' placeholder while empty, clear it when clicked, and hand their text to WriteValue, which stores
' it in the CN or US string table. InPortZK collects non-ASCII characters from that text that no
' word list holds yet.
Option Explicit On
Partial Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the combo's trimmed text in Config_string_define_CN, or an empty string when the box
    ''' still shows the placeholder in either language. The trimmed text is also written back to the
    ''' box, which is why it is passed ByRef.
    ''' </summary>
    Private Sub WriteValue(ByRef ComBox As ComboBox, ByVal inputindex As Integer)
        Dim str_copy As String
        If (ComBox.Text <> info_Text_C(47)) And (ComBox.Text <> info_Text_E(47)) Then
            str_copy = Trim(ComBox.Text)
            ComBox.Text = str_copy
        Else
            str_copy = ""
        End If
        ' Three input bands map to three slot ranges: inputindex 1 → slot 4, 21 → slot 10, 41 →
        ' slot 26. An inputindex of 20 fails the first test and lands in the second branch (10 +
        ' 20 - 21 = 9). Values of 60 or more write nothing.
        If (inputindex < 20) Then
            Config_string_define_CN(4 + inputindex - 1) = str_copy
        ElseIf (inputindex < 40) Then
            Config_string_define_CN(10 + inputindex - 21) = str_copy
        ElseIf (inputindex < 60) Then
            Config_string_define_CN(26 + inputindex - 41) = str_copy
        End If
    End Sub
    ''' <summary>
    ''' Same as the two-argument overload but targets Config_string_define_US. The flag argument is
    ''' never read; passing it only selects this overload.
    ''' </summary>
    Private Sub WriteValue(ByRef ComBox As ComboBox, ByVal inputindex As Integer, ByVal flag As Integer)
        Dim str_copy As String
        If (ComBox.Text <> info_Text_C(47)) And (ComBox.Text <> info_Text_E(47)) Then
            str_copy = Trim(ComBox.Text)
            ComBox.Text = str_copy
        Else
            str_copy = ""
        End If
        If (inputindex < 20) Then
            Config_string_define_US(4 + inputindex - 1) = str_copy
        ElseIf (inputindex < 40) Then
            Config_string_define_US(10 + inputindex - 21) = str_copy
        ElseIf (inputindex < 60) Then
            Config_string_define_US(26 + inputindex - 41) = str_copy
        End If
    End Sub
    ''' <summary>
    ''' Shows each filter-time bar's value in the label beside it as seconds. The bar counts tenths,
    ''' so a value of 25 is shown as "2.5s".
    ''' </summary>
    Private Sub TrackBarNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged, TrackBar6.ValueChanged, TrackBar5.ValueChanged, TrackBar4.ValueChanged, TrackBar3.ValueChanged, TrackBar2.ValueChanged, TrackBar9.ValueChanged, TrackBar8.ValueChanged, TrackBar7.ValueChanged
        Dim str_input As TrackBar
        str_input = CType(sender, TrackBar)
        Select Case str_input.Name
            Case "TrackBar1"
                Label19.Text = Format(TrackBar1.Value / 10, "0.0") + "s"
            Case "TrackBar7"
                Label27.Text = Format(TrackBar7.Value / 10, "0.0") + "s"
            Case "TrackBar2"
                Label3.Text = Format(TrackBar2.Value / 10, "0.0") + "s"
            Case "TrackBar3"
                Label5.Text = Format(TrackBar3.Value / 10, "0.0") + "s"
            Case "TrackBar4"
                Label7.Text = Format(TrackBar4.Value / 10, "0.0") + "s"
            Case "TrackBar5"
                Label9.Text = Format(TrackBar5.Value / 10, "0.0") + "s"
            Case "TrackBar6"
                Label11.Text = Format(TrackBar6.Value / 10, "0.0") + "s"
            Case "TrackBar8"
                Label32.Text = Format(TrackBar8.Value / 10, "0.0") + "s"
            Case "TrackBar9"
                Label36.Text = Format(TrackBar9.Value / 10, "0.0") + "s"
        End Select
    End Sub
    '       选择该端口的触发方式
    Private Sub ComboBoxNum_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged, ComboBox22.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox27.SelectedIndexChanged, ComboBox42.SelectedIndexChanged, ComboBox37.SelectedIndexChanged, ComboBox32.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        Dim str_input As ComboBox
        Dim Inputnum As Byte
        Dim Add_XF As Byte
        Dim Add_ZF As Short
        str_input = CType(sender, ComboBox)
        ' Add_ZF is the number of IndataConfig entries per port in the current input group. Groups
        ' 1 and 9 use 15 and groups 21, 29, 41 and 49 use 5. Any other Input_Frm_Num, such as 17,
        ' leaves the Short at its default 0, so every port then writes to Add_Start itself.
        Select Case (Input_Frm_Num)
            Case 1, 9
                Add_ZF = 15
            Case 21, 29, 41, 49
                Add_ZF = 5
        End Select
        Select Case (str_input.Name)
            ' Add_XF is the port's slot within the group and does not follow control-name order:
            ' ComboBox32 is slot 1 and ComboBox7 is slot 2. For example, with Input_Frm_Num 1 and
            ' ComboBox12 (slot 3), the mode goes to IndataConfig(Add_Start + 45).
            Case "ComboBox2"
                Add_XF = 0
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                ' The filter bar, its label and the three edge and duty combos only make sense for
                ' trigger mode index 1, so every other index hides them.
                If (ComboBox2.SelectedIndex <> 1) Then
                    Me.Label1.Visible = False    '正负触发选择框
                    Me.Label19.Visible = False    '正负触发滤波时间
                    Me.TrackBar1.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox1.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox4.Visible = False '正负触发设置，上升沿
                    Me.ComboBox5.Visible = False '正负触发设置，下降沿
                    Me.Label18.Visible = False
                Else
                    Me.Label1.Visible = True    '正负触发选择框
                    Me.Label19.Visible = True    '正负触发滤波时间
                    Me.TrackBar1.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox1.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox4.Visible = True '正负触发设置，上升沿
                    Me.ComboBox5.Visible = True '正负触发设置，下降沿
                    Me.Label18.Visible = True
                End If
            Case "ComboBox7"
                Add_XF = 2
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox7.SelectedIndex <> 1) Then
                    Me.Label2.Visible = False    '正负触发选择框
                    Me.Label3.Visible = False    '正负触发滤波时间
                    Me.TrackBar2.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox6.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox9.Visible = False '正负触发设置，上升沿
                    Me.ComboBox10.Visible = False '正负触发设置，下降沿
                    Me.Label20.Visible = False
                Else
                    Me.Label2.Visible = True    '正负触发选择框
                    Me.Label3.Visible = True    '正负触发滤波时间
                    Me.TrackBar2.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox6.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox9.Visible = True '正负触发设置，上升沿
                    Me.ComboBox10.Visible = True '正负触发设置，下降沿
                    Me.Label20.Visible = True
                End If
            Case "ComboBox12"
                Add_XF = 3
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox12.SelectedIndex <> 1) Then
                    Me.Label4.Visible = False    '正负触发选择框
                    Me.Label5.Visible = False    '正负触发滤波时间
                    Me.TrackBar3.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox11.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox14.Visible = False '正负触发设置，上升沿
                    Me.ComboBox15.Visible = False '正负触发设置，下降沿
                    Me.Label21.Visible = False
                Else
                    Me.Label4.Visible = True    '正负触发选择框
                    Me.Label5.Visible = True    '正负触发滤波时间
                    Me.TrackBar3.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox11.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox14.Visible = True '正负触发设置，上升沿
                    Me.ComboBox15.Visible = True '正负触发设置，下降沿
                    Me.Label21.Visible = True
                End If
            Case "ComboBox17"
                Add_XF = 4
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox17.SelectedIndex <> 1) Then
                    Me.Label6.Visible = False    '正负触发选择框
                    Me.Label7.Visible = False    '正负触发滤波时间
                    Me.TrackBar4.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox16.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox19.Visible = False  '正负触发设置，上升沿
                    Me.ComboBox20.Visible = False  '正负触发设置，下降沿
                    Me.Label22.Visible = False
                Else
                    Me.Label6.Visible = True    '正负触发选择框
                    Me.Label7.Visible = True    '正负触发滤波时间
                    Me.TrackBar4.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox16.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox19.Visible = True  '正负触发设置，上升沿
                    Me.ComboBox20.Visible = True  '正负触发设置，下降沿
                    Me.Label22.Visible = True
                End If
            Case "ComboBox22"
                Add_XF = 5
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox22.SelectedIndex <> 1) Then
                    Me.Label8.Visible = False    '正负触发选择框
                    Me.Label9.Visible = False    '正负触发滤波时间
                    Me.TrackBar5.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox21.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox24.Visible = False  '正负触发设置，上升沿
                    Me.ComboBox25.Visible = False  '正负触发设置，下降沿
                    Me.Label23.Visible = False
                Else
                    Me.Label8.Visible = True    '正负触发选择框
                    Me.Label9.Visible = True    '正负触发滤波时间
                    Me.TrackBar5.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox21.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox24.Visible = True  '正负触发设置，上升沿
                    Me.ComboBox25.Visible = True  '正负触发设置，下降沿
                    Me.Label23.Visible = True
                End If
            Case "ComboBox27"
                Add_XF = 6
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox27.SelectedIndex <> 1) Then
                    Me.Label10.Visible = False    '正负触发选择框
                    Me.Label11.Visible = False    '正负触发滤波时间
                    Me.TrackBar6.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox26.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox29.Visible = False  '正负触发设置，上升沿
                    Me.ComboBox30.Visible = False  '正负触发设置，下降沿
                    Me.Label24.Visible = False
                Else
                    Me.Label10.Visible = True    '正负触发选择框
                    Me.Label11.Visible = True    '正负触发滤波时间
                    Me.TrackBar6.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox26.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox29.Visible = True  '正负触发设置，上升沿
                    Me.ComboBox30.Visible = True  '正负触发设置，下降沿
                    Me.Label24.Visible = True
                End If
            Case "ComboBox32"
                Add_XF = 1
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox32.SelectedIndex <> 1) Then
                    Me.Label25.Visible = False    '正负触发选择框
                    Me.Label27.Visible = False    '正负触发滤波时间
                    Me.TrackBar7.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox31.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox34.Visible = False  '正负触发设置，上升沿
                    Me.ComboBox35.Visible = False  '正负触发设置，下降沿
                    Me.Label26.Visible = False
                Else
                    Me.Label25.Visible = True    '正负触发选择框
                    Me.Label27.Visible = True    '正负触发滤波时间
                    Me.TrackBar7.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox31.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox34.Visible = True  '正负触发设置，上升沿
                    Me.ComboBox35.Visible = True  '正负触发设置，下降沿
                    Me.Label26.Visible = True
                End If
            Case "ComboBox37"
                Add_XF = 7
                IndataConfig(Add_Start + (Add_ZF * Add_XF) + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox37.SelectedIndex <> 1) Then
                    Me.Label30.Visible = False    '正负触发选择框
                    Me.Label32.Visible = False    '正负触发滤波时间
                    Me.TrackBar8.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox36.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox40.Visible = False  '正负触发设置，上升沿
                    Me.ComboBox39.Visible = False  '正负触发设置，下降沿
                    Me.Label31.Visible = False
                Else
                    Me.Label30.Visible = True    '正负触发选择框
                    Me.Label32.Visible = True    '正负触发滤波时间
                    Me.TrackBar8.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox36.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox39.Visible = True  '正负触发设置，下降沿
                    Me.ComboBox40.Visible = True  '正负触发设置，上升沿
                    Me.Label31.Visible = True
                End If
            Case "ComboBox42"
                Add_XF = 8
                ' The last port is stored from the fixed base 311 rather than from Add_Start. With
                ' Add_ZF 15 this is IndataConfig(326), the same entry read back at the selectindex
                ' update below. With Add_ZF 5 it is 316.
                IndataConfig(311 + Add_ZF + 0) = str_input.SelectedIndex '选择该端口的触发方式
                If (ComboBox42.SelectedIndex <> 1) Then
                    Me.Label34.Visible = False    '正负触发选择框
                    Me.Label36.Visible = False    '正负触发滤波时间
                    Me.TrackBar9.Visible = False  '正负触发滤波时间滚动条
                    Me.ComboBox41.Visible = False '正负触发设置，占空比选择
                    Me.ComboBox45.Visible = False  '正负触发设置，上升沿
                    Me.ComboBox44.Visible = False  '正负触发设置，下降沿
                    Me.Label35.Visible = False
                Else
                    Me.Label34.Visible = True    '正负触发选择框
                    Me.Label36.Visible = True    '正负触发滤波时间
                    Me.TrackBar9.Visible = True  '正负触发滤波时间滚动条
                    Me.ComboBox41.Visible = True '正负触发设置，占空比选择
                    Me.ComboBox44.Visible = True  '正负触发设置，下降沿
                    Me.ComboBox45.Visible = True  '正负触发设置，上升沿
                    Me.Label35.Visible = True
                End If
        End Select
        ' The secondary combos 46–54 follow the visibility of each port's duty combo. They are set
        ' after the Select so that they reflect whichever port just changed.
        Me.ComboBox46.Visible = Me.ComboBox1.Visible
        Me.ComboBox47.Visible = Me.ComboBox31.Visible
        Me.ComboBox48.Visible = Me.ComboBox6.Visible
        Me.ComboBox49.Visible = Me.ComboBox11.Visible
        Me.ComboBox50.Visible = Me.ComboBox16.Visible
        Me.ComboBox51.Visible = Me.ComboBox21.Visible
        Me.ComboBox52.Visible = Me.ComboBox26.Visible
        Me.ComboBox53.Visible = Me.ComboBox36.Visible
        Me.ComboBox54.Visible = Me.ComboBox41.Visible
        ' Maps the port to its global slot in selectindex and checks it for duplicates before
        ' recording it. Groups 1, 9 and 17 start at Input_Frm_Num - 1, so group 9 slot 3 → 11.
        ' Groups 21 and 29 start at 18 and 26, and groups 41 and 49 at 34 and 42. Because JC_ITEM
        ' runs first, it compares against the other ports' stored choices. If it reverts the
        ' selection, the SelectedIndexChanged event fires again and this handler re-enters with
        ' the old index.
        Inputnum = Input_Frm_Num
        If (Inputnum = 1) Or (Inputnum = 9) Or (Inputnum = 17) Then
            JC_ITEM(str_input, Input_Frm_Num - 1 + Add_XF)
            If Add_XF = 8 Then
                selectindex(Input_Frm_Num - 1 + Add_XF) = IndataConfig(311 + 15)
            Else
                ' Reads back with a fixed stride of 15 per port rather than Add_ZF.
                selectindex(Input_Frm_Num - 1 + Add_XF) = IndataConfig(Add_Start + (15 * Add_XF) + 0)
            End If
        ElseIf (Inputnum = 21) Or (Inputnum = 29) Then
            JC_ITEM(str_input, Input_Frm_Num - 21 + 18 + Add_XF)
            ' Groups 21 and 29 read back with a fixed stride of 5.
            selectindex(Input_Frm_Num - 21 + 18 + Add_XF) = IndataConfig(Add_Start + (5 * Add_XF) + 0)
        ElseIf (Inputnum = 41) Or (Inputnum = 49) Then
            JC_ITEM(str_input, Input_Frm_Num - 41 + 34 + Add_XF)
            selectindex(Input_Frm_Num - 41 + 34 + Add_XF) = IndataConfig(Add_Start + (5 * Add_XF) + 0)
        End If
        ' Remembers the accepted index so a later duplicate rejection in JC_ITEM has something to
        ' restore.
        str_input.Tag = str_input.SelectedIndex
    End Sub
    ''' <summary>
    ''' Scans the display text for wide characters to add to the label character set, and returns at
    ''' once on blank text or the placeholder. Each new character is appended once to LabelStrWord,
    ''' with its code in LabelStrWordUcode. ByteNum grows by GetZiku's result for that character, Wi
    ''' counts the additions, and WriteChinese is raised.
    ''' </summary>
    Private Sub InPortZK(ByVal ComBox As ComboBox)
        Dim inputvar As String = ""
        Dim DrawStr As String
        Dim kk As Integer
        If Len(Trim(ComBox.Text)) = 0 Then Exit Sub
        ' The placeholder checked here depends on the language setting: InitValue(1) = 0 selects
        ' the Chinese text, anything else the English.
        inputvar = IIf(InitValue(1) = 0, info_Text_C(47), info_Text_E(47)) '输入显示内容
        If ComBox.Text <> inputvar Then
            For kk = 1 To Len(ComBox.Text)
                DrawStr = Mid(ComBox.Text, kk, 1)
                If (Asc(DrawStr) < 0) Or (Asc(DrawStr) >= 128) Then
                    ' Characters with Asc 128 or a UTF-16 code below 247 are passed over with no
                    ' action. Only characters outside the Latin-1 range go on to the word-list
                    ' check.
                    If Asc(DrawStr) = 128 Or AscW(DrawStr) < 247 Then
                    ElseIf (InStr(StrWord, DrawStr, CompareMethod.Text) = 0) And (InStr(OtherStrWord, DrawStr, CompareMethod.Text) = 0) And (InStr(LabelStrWord, DrawStr, CompareMethod.Text) = 0) Then
                        LabelStrWord = LabelStrWord + DrawStr
                        ' Adding &H10000 forces a five-digit hex string, and Mid keeps the last
                        ' four, giving a zero-padded code. For example, &H4E2D becomes "14E2D" and
                        ' then "4E2D".
                        LabelStrWordUcode = LabelStrWordUcode + Mid(Hex(AscW(DrawStr) + &H10000), 2, 4) '得到UNICODE码
                        ByteNum = ByteNum + GetZiku(DrawStr)
                        Wi = CShort(Wi + 1)
                        WriteChinese = True
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Rejects a trigger mode that another port already uses. It walks selectindex and skips the
    ''' port's own slot Num_copy. On the first clash it warns, restores the index held in Tag (an
    ''' unset Tag converts to 0) and stops. Indices 0 and 1 are never treated as clashes, so any
    ''' number of ports may share them.
    ''' </summary>
    Private Sub JC_ITEM(ByRef ComBox1 As ComboBox, ByVal Num_copy As Byte)
        Dim LoopCount1 As Byte = 0
        Dim Input_Num_CH As Byte
        Dim usedIndex As UInteger
        Dim j As Integer
        For j = 0 To selectindex.Length - 1
            usedIndex = selectindex(j)
            ' SelectedIndex is compared to a UInteger, so a combo with no selection (-1) never
            ' matches any entry.
            If ComBox1.SelectedIndex = usedIndex And Num_copy <> LoopCount1 Then
                If (ComBox1.SelectedIndex > 1) Then
                    ' The warning numbers ports within their block, so slot 20 is reported as
                    ' DIN16_1 port 3. Slots 0–17 appear as 1–18, slots 18–33 as DIN16_1 ports
                    ' 1–16, and slots 34 upward as DIN16_2 ports from 1.
                    If (LoopCount1 < 18) Then
                        Input_Num_CH = LoopCount1 + 1
                        MsgBox(Info(info_Text.同样的设置已经存在输入口) + " " + CStr(Input_Num_CH), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Info(info_Text.警告))
                    ElseIf (LoopCount1 < 34) Then
                        Input_Num_CH = LoopCount1 - 17
                        MsgBox(Info(info_Text.同样的设置已经存在DIN16_1输入口) + " " + CStr(Input_Num_CH), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Info(info_Text.警告))
                    Else
                        Input_Num_CH = LoopCount1 - 33
                        MsgBox(Info(info_Text.同样的设置已经存在DIN16_2输入口) + " " + CStr(Input_Num_CH), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Info(info_Text.警告))
                    End If
                    ComBox1.SelectedIndex = CInt(ComBox1.Tag)
                    Exit Sub
                End If
            End If
            LoopCount1 = LoopCount1 + 1
        Next
    End Sub
    ''' <summary>
    ''' Clicking a box that shows the placeholder in either language empties it and switches to
    ''' normal black text so the user can type. This pairs with LostFocus, which puts the
    ''' placeholder back.
    ''' </summary>
    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click, ComboBox6.Click, ComboBox11.Click, ComboBox16.Click, ComboBox21.Click, ComboBox26.Click, ComboBox31.Click, ComboBox36.Click, ComboBox41.Click
        Dim str_input As ComboBox
        str_input = CType(sender, ComboBox)
        If (str_input.Text = info_Text_C(47)) Or (str_input.Text = info_Text_E(47)) Then
            str_input.Text = ""
            str_input.ForeColor = System.Drawing.Color.Black
        End If
    End Sub
    ''' <summary>
    ''' After every key release the text is passed back through Str_sd with True and 20, and the
    ''' result replaces what was typed.
    ''' </summary>
    Private Sub ComboBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyUp, ComboBox6.KeyUp, ComboBox11.KeyUp, ComboBox16.KeyUp, ComboBox21.KeyUp, ComboBox26.KeyUp, ComboBox31.KeyUp, ComboBox36.KeyUp, ComboBox41.KeyUp
        Dim str_input As ComboBox
        str_input = CType(sender, ComboBox)
        str_input.Text = Str_sd(str_input.Text, True, 20)
    End Sub

    ''' <summary>
    ''' Applies the same Str_sd pass after a mouse release, which covers text changed by picking or
    ''' pasting with the mouse.
    ''' </summary>
    Private Sub ComboBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseUp, ComboBox6.MouseUp, ComboBox11.MouseUp, ComboBox16.MouseUp, ComboBox21.MouseUp, ComboBox26.MouseUp, ComboBox31.MouseUp, ComboBox36.MouseUp, ComboBox41.MouseUp
        Dim str_input As ComboBox
        str_input = CType(sender, ComboBox)
        str_input.Text = Str_sd(str_input.Text, True, 20)
    End Sub
    ''' <summary>
    ''' A box left blank or with only spaces gets the localized placeholder back in grey (124, 124,
    ''' 124). This keeps empty and placeholder states visually distinct from real text.
    ''' </summary>
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus, ComboBox6.LostFocus, ComboBox11.LostFocus, ComboBox16.LostFocus, ComboBox21.LostFocus, ComboBox26.LostFocus, ComboBox31.LostFocus, ComboBox36.LostFocus, ComboBox41.LostFocus
        Dim str_input As ComboBox
        str_input = CType(sender, ComboBox)
        If Len(Trim(str_input.Text)) = 0 Then
            str_input.Text = Info(info_Text.输入显示内容) ' "输入显示内容"
            str_input.ForeColor = System.Drawing.Color.FromArgb(124, 124, 124)
        End If
    End Sub
    Private Sub MultiComboBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseClick, ComboBox6.MouseClick, ComboBox11.MouseClick, ComboBox16.MouseClick, ComboBox21.MouseClick, _
                                                                                       ComboBox26.MouseClick, ComboBox31.MouseClick, ComboBox36.MouseClick, ComboBox41.MouseClick
    End Sub

End Class
