' Copies the settings shown on the form into the shared IndataConfig word array, and checks
' password input as it is typed. WriteValue reads checkboxes, combo boxes, track controls and text
' boxes and stores each value at a fixed config index. Text fields go through String2Config, which
' packs two characters per word, with getStrAsc supplying a space for any missing character;
' Config2String unpacks the same layout back into a text box. Two password formats run through
' WriteValue and the key handlers: six-character strings when RealTimeData(109) is at least 1000
' or RealTimeData(41) equals 100, otherwise numbers from 0 to 65535.
Imports System.Runtime.InteropServices
Partial Public Class Frm_Module
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All writes run inside a single Try, so the first exception shows its text in a message box
    ''' and skips every later assignment, while entries written before it stay updated.
    ''' </summary>
    Public Sub WriteValue()

        Try
            Dim i As Integer
            Dim str As String
            ' The level writes run only when the menu option is checked and the user-level panel
            ' is visible. Each pair sends the same arguments once with 1435 and once with 1574,
            ' taking the flag from the matching User1 or User2 checkbox.
            If FrmMain.操作权限ToolStripMenuItem.Checked And UserLevel_PL.Visible Then
                writeLevel(1435, 31, 0, User1_CB1.Checked, 1)
                writeLevel(1574, 31, 0, User2_CB1.Checked, 1)

                writeLevel(1435, 31, 4, User1_CB1.Checked, 1)
                writeLevel(1574, 31, 4, User2_CB1.Checked, 1)

                writeLevel(1435, 31, 1, User1_CB2.Checked, 1)
                writeLevel(1574, 31, 1, User2_CB2.Checked, 1)

                writeLevel(1435, 31, 2, User1_CB3.Checked, 1)
                writeLevel(1574, 31, 2, User2_CB3.Checked, 1)

                ' This is the same format test used for the passwords below. When it holds, the
                ' fourth checkbox pair goes to (88, 121); otherwise it goes to (31, 3).
                If (RealTimeData(109) >= 1000) Or (RealTimeData(41) = 100) Then
                    writeLevel(1435, 88, 121, User1_CB4.Checked, 1)
                    writeLevel(1574, 88, 121, User2_CB4.Checked, 1)
                Else
                    writeLevel(1435, 31, 3, User1_CB4.Checked, 1)
                    writeLevel(1574, 31, 3, User2_CB4.Checked, 1)
                End If

                ' For this run of six checkbox pairs the last argument is 3. Their third arguments
                ' step by three from 8 to 23, the same spacing as the Start_Add+8 to Start_Add+23
                ' flags written further down.
                writeLevel(1435, 31, 8, User1_CB5.Checked, 3)
                writeLevel(1574, 31, 8, User2_CB5.Checked, 3)

                writeLevel(1435, 31, 11, User1_CB6.Checked, 3)
                writeLevel(1574, 31, 11, User2_CB6.Checked, 3)

                writeLevel(1435, 31, 14, User1_CB7.Checked, 3)
                writeLevel(1574, 31, 14, User2_CB7.Checked, 3)

                writeLevel(1435, 31, 17, User1_CB8.Checked, 3)
                writeLevel(1574, 31, 17, User2_CB8.Checked, 3)

                writeLevel(1435, 31, 20, User1_CB9.Checked, 3)
                writeLevel(1574, 31, 20, User2_CB9.Checked, 3)

                writeLevel(1435, 31, 23, User1_CB10.Checked, 3)
                writeLevel(1574, 31, 23, User2_CB10.Checked, 3)

                writeLevel(1435, 55, 92, User1_CB11.Checked, 1)
                writeLevel(1574, 55, 92, User2_CB11.Checked, 1)

                writeLevel(1435, 55, 93, User1_CB12.Checked, 1)
                writeLevel(1574, 55, 93, User2_CB12.Checked, 1)


                writeLevel(1435, 88, 35, User1_CB13.Checked, 1)

                writeLevel(1574, 88, 35, User2_CB13.Checked, 1)

                ' This pair is the only one that passes 4 as the last argument.
                writeLevel(1435, 88, 40, User1_CB14.Checked, 4)
                writeLevel(1574, 88, 40, User2_CB14.Checked, 4)

                writeLevel(1435, 88, 34, User1_CB15.Checked, 1)
                writeLevel(1574, 88, 34, User2_CB15.Checked, 1)

                writeLevel(1435, 88, 44, User1_CB16.Checked, 1)
                writeLevel(1574, 88, 44, User2_CB16.Checked, 1)

                writeLevel(1435, 88, 45, User1_CB17.Checked, 1)
                writeLevel(1574, 88, 45, User2_CB17.Checked, 1)

                writeLevel(1435, 31, 4, User1_CB18.Checked, 1)
                writeLevel(1574, 31, 4, User2_CB18.Checked, 1)

                writeLevel(1435, 88, 61, User1_CB19.Checked, 1)
                writeLevel(1574, 88, 61, User2_CB19.Checked, 1)

                writeLevel(1435, 88, 62, User1_CB20.Checked, 1)
                writeLevel(1574, 88, 62, User2_CB20.Checked, 1)

                writeLevel(1435, 88, 63, User1_CB21.Checked, 1)
                writeLevel(1574, 88, 63, User2_CB21.Checked, 1)

                writeLevel(1435, 88, 65, User1_CB22.Checked, 1)
                writeLevel(1574, 88, 65, User2_CB22.Checked, 1)

                writeLevel(1435, 88, 112, User1_CB23.Checked, 1)
                writeLevel(1574, 88, 112, User2_CB23.Checked, 1)

                writeLevel(1435, 88, 130, User1_CB24.Checked, 1)
                writeLevel(1574, 88, 130, User2_CB24.Checked, 1)
            End If

            ' Combo boxes store their SelectedIndex, so -1 is written when nothing is selected.
            IndataConfig(Start_Add + 0) = ComboBox1.SelectedIndex         '第一级温控图标选择

            IndataConfig(Start_Add + 4) = ComboBox2.SelectedIndex         '第一级温控探头选择
            IndataConfig(Start_Add + 1) = MyControl7.CTrackValue  '第一级温控背灯设定

            IndataConfig(Start_Add + 2) = ComboBox3.SelectedIndex         '第一级热管理类型
            '************设置密码防写保护*************
            IFWriteContrPassword = CheckBox15.Checked                          '设定/取消1级热管理写保护
            IFWriteContrPassword1 = CheckBox16.Checked                         '设定/取消2级热管理写保护
            IFWriteContrPassword2 = CheckBox17.Checked                         '设定/取消3级热管理写保护

            ' IIf turns a Checked state into 1 or 0 for the word array.
            IndataConfig(1197) = IIf(CheckBox14.Checked = True, 1, 0) '自动热管理和手动热管理切换

            '******************设置密码及其他功能*************
            i = 0
            str = ""
            ' This is the six-character format. OperatePower 4 or 5 writes all three text boxes.
            ' OperatePower 1 writes only TextBox2 and OperatePower 2 writes only TextBox3, each
            ' into the same words that the 4/5 case uses.
            If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
                If (OperatePower = 4) Or (OperatePower = 5) Then
                    i = TextBox1.TextLength
                    str = TextBox1.Text
                    Dim j As Integer
                    ' Left-pads with '0' to six characters. The loop runs 6 minus the length
                    ' times: length 4 gives two passes, so '1234' becomes '001234'. Text of six or
                    ' more characters skips the loop, and only its first six characters are used.
                    For j = 0 To 5 - i
                        str = "0" & str
                    Next
                    ' Packs two characters per word with the first character in the high byte,
                    ' filling 1190 down to 1188. For '001234': 1190 = 48*256+48 = 12336, 1189 =
                    ' 49*256+50 = 12594, 1188 = 51*256+52 = 13108. This byte order is the reverse
                    ' of String2Config.
                    IndataConfig(1190) = AscW(Mid(str, 1, 1)) * 256 + AscW(Mid(str, 2, 1))
                    IndataConfig(1189) = AscW(Mid(str, 3, 1)) * 256 + AscW(Mid(str, 4, 1))
                    IndataConfig(1188) = AscW(Mid(str, 5, 1)) * 256 + AscW(Mid(str, 6, 1))

                    i = TextBox2.TextLength
                    str = TextBox2.Text
                    Dim i0 As Integer
                    For i0 = 0 To 5 - i
                        str = "0" & str
                    Next
                    IndataConfig(1193) = AscW(Mid(str, 1, 1)) * 256 + AscW(Mid(str, 2, 1))
                    IndataConfig(1192) = AscW(Mid(str, 3, 1)) * 256 + AscW(Mid(str, 4, 1))
                    IndataConfig(1191) = AscW(Mid(str, 5, 1)) * 256 + AscW(Mid(str, 6, 1))

                    i = TextBox3.TextLength
                    str = TextBox3.Text
                    Dim i1 As Integer
                    For i1 = 0 To 5 - i
                        str = "0" & str
                    Next
                    IndataConfig(1196) = AscW(Mid(str, 1, 1)) * 256 + AscW(Mid(str, 2, 1))
                    IndataConfig(1195) = AscW(Mid(str, 3, 1)) * 256 + AscW(Mid(str, 4, 1))
                    IndataConfig(1194) = AscW(Mid(str, 5, 1)) * 256 + AscW(Mid(str, 6, 1))
                ElseIf OperatePower = 1 Then
                    i = TextBox2.TextLength
                    str = TextBox2.Text
                    Dim i0 As Integer
                    For i0 = 0 To 5 - i
                        str = "0" & str
                    Next
                    IndataConfig(1193) = AscW(Mid(str, 1, 1)) * 256 + AscW(Mid(str, 2, 1))
                    IndataConfig(1192) = AscW(Mid(str, 3, 1)) * 256 + AscW(Mid(str, 4, 1))
                    IndataConfig(1191) = AscW(Mid(str, 5, 1)) * 256 + AscW(Mid(str, 6, 1))
                ElseIf OperatePower = 2 Then
                    i = TextBox3.TextLength
                    str = TextBox3.Text
                    Dim i1 As Integer
                    For i1 = 0 To 5 - i
                        str = "0" & str
                    Next
                    IndataConfig(1196) = AscW(Mid(str, 1, 1)) * 256 + AscW(Mid(str, 2, 1))
                    IndataConfig(1195) = AscW(Mid(str, 3, 1)) * 256 + AscW(Mid(str, 4, 1))
                    IndataConfig(1194) = AscW(Mid(str, 5, 1)) * 256 + AscW(Mid(str, 6, 1))


                End If
            ElseIf (RealTimeData(109) >= 42) Then
                If (OperatePower = 4) Or (OperatePower = 5) Then
                    If password_lab1.Tag = 1 Then
                        IndataConfig(Start_Add + 3) = Val(TextBox1.Text)    '密码设置
                    End If
                    If password_lab2.Tag = 1 Then
                        IndataConfig(1435) = Val(TextBox2.Text)    '密码设置
                    End If
                    If password_lab3.Tag = 1 Then
                        IndataConfig(1574) = Val(TextBox3.Text)    '密码设置
                    End If
                ElseIf OperatePower = 1 Then
                    If (password_lab1.Tag = 1) Then
                        IndataConfig(1435) = Val(TextBox1.Text)    '密码设置
                    End If
                ElseIf OperatePower = 2 Then
                    If (password_lab1.Tag = 1) Then
                        IndataConfig(1574) = Val(TextBox1.Text)    '密码设置
                    End If
                End If
            Else
                ' Below 42, only the single password at Start_Add+3 is written, and only when
                ' OperatePower is positive.
                If (password_lab1.Tag = 1 And OperatePower > 0) Then
                    IndataConfig(Start_Add + 3) = Val(TextBox1.Text)    '密码设置
                End If
            End If
            IndataConfig(643) = ComboBox9.SelectedIndex
            IndataConfig(644) = ComboBox11.SelectedIndex

            ' These six flags pair up as CheckBox1/2, 3/4 and 6/5 in CheckBoxNum_CheckedChanged,
            ' where clearing the first box of a pair also clears the second before these values
            ' are read here.
            IndataConfig(Start_Add + 8) = IIf(CheckBox1.Checked = True, 1, 0)

            IndataConfig(Start_Add + 11) = IIf(CheckBox2.Checked = True, 1, 0)

            IndataConfig(Start_Add + 14) = IIf(CheckBox3.Checked = True, 1, 0)

            IndataConfig(Start_Add + 17) = IIf(CheckBox4.Checked = True, 1, 0)

            IndataConfig(Start_Add + 20) = IIf(CheckBox6.Checked = True, 1, 0)

            IndataConfig(Start_Add + 23) = IIf(CheckBox5.Checked = True, 1, 0)

            IndataConfig(1102) = IIf((CheckBox7.Checked = True), 1, 0)

            ' Each track value goes in the slot right after its flag: +9 after +8, +12 after +11,
            ' and so on up to +24.
            IndataConfig(Start_Add + 9) = MyControl4.CTrackValue

            IndataConfig(Start_Add + 12) = MyControl1.CTrackValue

            IndataConfig(Start_Add + 15) = MyControl2.CTrackValue

            IndataConfig(Start_Add + 18) = MyControl3.CTrackValue

            IndataConfig(Start_Add + 21) = MyControl5.CTrackValue

            IndataConfig(Start_Add + 24) = MyControl6.CTrackValue

            IndataConfig(1103) = MyControl8.CTrackValue

            IndataConfig(1107) = ComboBox13.SelectedIndex
            IndataConfig(1101) = IIf(CheckBox8.Checked = True, 1, 0)
            IndataConfig(1111) = ComboBox14.SelectedIndex
            IndataConfig(1112) = ComboBox15.SelectedIndex

            IndataConfig(1128) = IIf(CheckBox9.Checked = True, 1, 0)

            IndataConfig(1129) = IIf(CheckBox10.Checked = True, 1, 0)

            IndataConfig(1130) = IIf(CheckBox11.Checked = True, 1, 0)

            IndataConfig(1132) = IIf(CheckBox12.Checked = True, 1, 0)

            IndataConfig(1179) = IIf(CheckBox13.Checked = True, 1, 0)
            'WordValue varible to Config value
            String2Config(TextBox4, 1199, 2)
            ' TextBox4 to TextBox7 hold two characters each, so each fills one word at consecutive
            ' addresses.
            String2Config(TextBox5, 1200, 2)
            String2Config(TextBox6, 1201, 2)
            String2Config(TextBox7, 1202, 2)
            ' A strNum of 3 behaves like 4 and fills both 1203 and 1204, which is why TextBox9
            ' starts at 1205.
            String2Config(TextBox8, 1203, 3)

            ' Each of these fields holds four characters across two words, so the addresses step
            ' by two.
            String2Config(TextBox9, 1205, 4)
            String2Config(TextBox10, 1207, 4)
            String2Config(TextBox11, 1209, 4)
            String2Config(TextBox12, 1211, 4)
            String2Config(TextBox13, 1213, 4)
            String2Config(TextBox14, 1215, 4)
            String2Config(TextBox15, 1217, 4)
            String2Config(TextBox16, 1219, 4)
            String2Config(TextBox17, 1221, 4)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Reverses String2Config. The low byte (Mod 256) becomes the first character and the high byte
    ''' (&gt;&gt; 8) the second. Any strNum above 2 adds the next word, so 3 and 4 both give four
    ''' characters. Trim strips the padding spaces; for example, 16961 gives 'A' then 'B'.
    ''' </summary>
    Public Sub Config2String(ByVal textbox As TextBox, ByVal addr As UInt16, Optional ByVal strNum As UShort = 2)
        Dim str As String
        str = ChrW(InDataConfig(addr) Mod 256) + ChrW(InDataConfig(addr) >> 8)
        If strNum > 2 Then str = str + ChrW(InDataConfig(addr + 1) Mod 256) + ChrW(InDataConfig(addr + 1) >> 8)
        textbox.Text = Trim(str)
    End Sub
    ''' <summary>
    ''' Stores characters 1 and 2 in the low and high byte of addr, and characters 3 and 4 in addr+1
    ''' when strNum is above 2. For example, 'AB' gives 66*256+65 = 16961. Characters past the
    ''' fourth are not stored.
    ''' </summary>
    Public Sub String2Config(ByVal textbox As TextBox, ByVal addr As UInt16, Optional ByVal strNum As UInt16 = 2)
        Dim str As String
        str = textbox.Text
        InDataConfig(addr) = getStrAsc(str, 2, 1) * 256 + getStrAsc(str, 1, 1)
        If strNum > 2 Then
            InDataConfig(addr + 1) = getStrAsc(str, 4, 1) * 256 + getStrAsc(str, 3, 1)
        End If
    End Sub
    ''' <summary>
    ''' Returns the character code at a 1-based position. Past the end of the text, Mid yields an
    ''' empty string and AscW throws, so 32 is returned and short text is padded with spaces.
    ''' </summary>
    Public Function getStrAsc(ByVal str As String, ByVal start As Integer, ByVal length As Integer) As UInt16
        Try
            getStrAsc = AscW(Mid(str, start, length))
        Catch ex As Exception
            getStrAsc = 32
        End Try
    End Function

    ''' <summary>
    ''' Runs after each key in TextBox1. In the numeric format, once the text is exactly five
    ''' characters it is clamped and the range tooltip is shown, in Chinese when InitValue(1) is 0
    ''' and in English when it is 1.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox1.KeyUp
        Dim str As String = ""

        ToolTip1.Hide(TextBox1)

        If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
            ToolTip1.Hide(TextBox1)
            If (Len(TextBox1.Text) = 5) Then
                TextBox1.Focus()
            End If
        Else
            If (Len(TextBox1.Text) = 5) Then
                ' Five digits can exceed one word; for example, 70000 is replaced by 65535.
                If (Val(TextBox1.Text) > UInt16.MaxValue) Then
                    TextBox1.Text = UInt16.MaxValue.ToString
                End If
                If InitValue(1) = 0 Then
                    ToolTip1.Show("密码范围(0-65535)", TextBox1)
                ElseIf InitValue(1) = 1 Then
                    ToolTip1.Show("Password range(0-65535)", TextBox1)
                End If
                TextBox1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a key by setting e.Handled. A character passes only if charSet1 (six-character
    ''' format) or charSet (numeric format) contains it. Backspace always passes, and '%' and the
    ''' apostrophe are rejected even if the set lists them.
    ''' </summary>
    Private Sub textbox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
            If (charSet1.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
                e.Handled = True
            End If
        Else
            If (charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same as TextBox1_KeyUp, applied to TextBox2.
    ''' </summary>
    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox2.KeyUp
        Dim str As String = ""

        ToolTip1.Hide(TextBox2)

        If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
            ToolTip1.Hide(TextBox2)
            If (Len(TextBox2.Text) = 5) Then
                TextBox2.Focus()
            End If
        Else
            If (Len(TextBox2.Text) = 5) Then
                If (Val(TextBox2.Text) > UInt16.MaxValue) Then
                    TextBox2.Text = UInt16.MaxValue.ToString
                End If
                If InitValue(1) = 0 Then
                    ToolTip1.Show("密码范围(0-65535)", TextBox2)
                ElseIf InitValue(1) = 1 Then
                    ToolTip1.Show("Password range(0-65535)", TextBox2)
                End If
                TextBox2.Focus()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Uses the same filtering as textbox1_KeyPress, for TextBox2.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox2.KeyPress
        If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
            If (charSet1.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
                e.Handled = True
            End If
        Else
            If (charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Does the same as TextBox1_KeyUp, applied to TextBox3.
    ''' </summary>
    Private Sub TextBox3_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox3.KeyUp

        Dim str As String = ""

        ToolTip1.Hide(TextBox3)

        If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
            ToolTip1.Hide(TextBox3)
            If (Len(TextBox3.Text) = 5) Then
                TextBox3.Focus()
            End If
        Else
            If (Len(TextBox3.Text.ToString) = 5) Then
                If (Val(TextBox3.Text) > UInt16.MaxValue) Then
                    TextBox3.Text = UInt16.MaxValue.ToString
                End If
                If InitValue(1) = 0 Then
                    ToolTip1.Show("密码范围(0-65535)", TextBox3)
                ElseIf InitValue(1) = 1 Then
                    ToolTip1.Show("Password range(0-65535)", TextBox3)
                End If
                TextBox3.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filtering as textbox1_KeyPress, for TextBox3.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox3.KeyPress
        If RealTimeData(109) >= 1000 Or (RealTimeData(41) = 100) Then
            If (charSet1.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
                e.Handled = True
            End If
        Else
            If (charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps panels in step with the checkbox that enables them. Unchecking CheckBox1, 3 or 6 sets
    ''' CheckBox2, 4 or 5 to False. That raises this handler again, which also disables the second
    ''' box's own panel.
    ''' </summary>
    Private Sub CheckBoxNum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, CheckBox4.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged, CheckBox7.CheckedChanged
        Dim tb1check As CheckBox = CType(sender, CheckBox)
        Select Case tb1check.Name
            Case "CheckBox1"
                Panel4.Enabled = tb1check.Checked
                Panel9.Enabled = tb1check.Checked
                If tb1check.Checked = False Then
                    CheckBox2.Checked = False
                Else

                End If
            Case "CheckBox2"
                Panel2.Enabled = tb1check.Checked
            Case "CheckBox3"
                Panel3.Enabled = tb1check.Checked
                Panel11.Enabled = tb1check.Checked
                If tb1check.Checked = False Then
                    CheckBox4.Checked = False
                Else
                End If
            Case "CheckBox4"
                Panel5.Enabled = tb1check.Checked
            Case "CheckBox6"
                Panel6.Enabled = tb1check.Checked
                Panel13.Enabled = tb1check.Checked
                If tb1check.Checked = False Then
                    CheckBox5.Checked = False
                Else
                End If
            Case "CheckBox5"
                Panel7.Enabled = tb1check.Checked
            Case "CheckBox7"
                Panel25.Enabled = tb1check.Checked
        End Select
    End Sub
End Class
