' Rebuilds the form's alarm and indication lists from packed status bits each time AlarmsDisplay
' runs. The method walks several fixed bit ranges, some of them only when RealTimeData(109) or
' RealTimeData(41) reach given values. It tests each bit through BitData and BitDataN and files
' the name from GetActionName into the group chosen by ActionType. The field ActionStr carries the
' previous pass's names between calls, so a list box is rebuilt only when its group changed. Each
' non-empty group then shows a heading whose colours swap on every call so it flashes, while
' ComData_Err or Com_Err being set instead hides every list and heading.
Partial Public Class Frm_Display_MC1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Names filed on the previous pass, indexed by group 0 to 7 and slot 0 to 50. Each pass
    ''' compares against it slot by slot and then replaces it with the new array, and it is left as
    ''' it was while ComData_Err or Com_Err is set.
    ''' </summary>
    Public ActionStr(7, 50) As String
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer

    Public Sub AlarmsDisplay()
        ' Setting Enabled to False here and back to True at the end restarts this Windows Forms
        ' timer's interval, so the next tick is counted from the end of this pass rather than its
        ' start.
        TmrDisplay.Enabled = False
        ' Built fresh on each call with every slot Nothing. Slots past a group's count stay
        ' Nothing, and VB string comparison treats Nothing as equal to Nothing, so unused slots
        ' never force a rebuild.
        Dim CurActionStr(7, 50) As String
        ' Running count per group, which is also the next free slot in CurActionStr. It is a Byte,
        ' but the checks below keep it at 51 or less.
        Dim ActionNum(7) As Byte
        Dim j, K As UInt16
        Dim ActionIndex As Integer = 0

        ' All lists and headings are hidden, and the opened line shapes replace the closed ones.
        ' The lists keep their items and ActionStr is not updated, so on the next normal pass an
        ' unchanged group is shown again without being refilled.
        If ComData_Err Or Com_Err Then
            ListBox1.Visible = False
            ListBox2.Visible = False
            ListBox3.Visible = False
            ListBox4.Visible = False
            ListBox5.Visible = False
            ListBox6.Visible = False
            ListBox7.Visible = False
            Label43.Visible = False
            Label44.Visible = False
            Label45.Visible = False
            Label46.Visible = False
            Label47.Visible = False
            Label9.Visible = False
            Label15.Visible = False
            Line_Closed.Visible = False
            Line_Opened.Visible = True
            LineShape5.Visible = False
            LineShape4.Visible = True
        Else
            '有效AB为0~575
            For j = 32 To 575
                '有效实际报警及指示个数目小于50
                If ActionNum(ActionType(j)) <= 50 Then
                    '有效实际报警及指示
                    If BitDataN(BitData(j \ 16), j Mod 16) Then
                        ' Bit j lives in word j \ 16 at position j Mod 16, so j = 37 reads bit 5
                        ' of BitData(2). ActionType(j) picks the group, and that group's current
                        ' count is the slot.
                        CurActionStr(ActionType(j), ActionNum(ActionType(j))) = GetActionName(j)
                        ActionNum(ActionType(j)) += 1
                    End If
                Else
                    ' The check passes up to count 50, so a group holds at most 51 names. Once the
                    ' current bit's group is full, Continue For skips only this bit, so the other
                    ' groups keep filling.
                    Continue For
                End If
            Next j


            ' Bits 720 to 735, all of word BitData(45), are read only when RealTimeData(109) is at
            ' least &H43.
            If RealTimeData(109) >= &H43 Then
                ''LCU报警及指示 2016-09-02添加
                For j = 720 To 720 + 15
                    '有效实际报警及指示个数目小于50
                    If ActionNum(2) <= 50 Then
                        If BitDataN(BitData(j \ 16), j Mod 16) Then
                            ' Names from 720 to 735 always go into group 2, the Warn list in
                            ' ListBox4. ActionType(j) is not read here.
                            CurActionStr(2, ActionNum(2)) = GetActionName(j)
                            ' ActionNum(2) is the same counter used when ActionType sends a bit to
                            ' group 2, so these bits share the same 51 slots with other Warn
                            ' entries.
                            ActionNum(2) += 1
                        End If
                    Else
                        Continue For
                    End If
                Next j
            End If

            ' Bits 576 to 719 and 736 to 783 are not scanned. This range covers words 49 to 63,
            ' with names and groups indexed by j itself.
            For j = 784 To 1023
                '有效实际报警及指示个数目小于50
                If ActionNum(ActionType(j)) <= 50 Then
                    '有效实际报警及指示
                    If BitDataN(BitData(j \ 16), j Mod 16) Then
                        CurActionStr(ActionType(j), ActionNum(ActionType(j))) = GetActionName(j)
                        ActionNum(ActionType(j)) += 1
                    End If
                Else
                    Continue For
                End If
            Next j

            ''WCO报警及指示 2017-09-19添加
            If RealTimeData(109) >= &H44 Then
                ' From here on the bit position and the name index differ: the bit is still j, but
                ' ActionType and GetActionName use ActionIndex + j. So j = 1030 reads bit 6 of
                ' BitData(64) and takes name entry 6502.
                ActionIndex = 5472          '从5472 开始.

                ' 1024 + 271 gives 272 bits in words 64 to 80, read only when RealTimeData(109) is
                ' at least &H44.
                For j = 1024 To 1024 + 271
                    '有效实际报警及指示个数目小于50
                    If ActionNum(ActionType(ActionIndex + j)) <= 50 Then
                        ' The bit is tested only after its group passes the count check, so a bit
                        ' whose group is full is skipped without being read.
                        If BitDataN(BitData(j \ 16), j Mod 16) Then
                            CurActionStr(ActionType(ActionIndex + j), ActionNum(ActionType(ActionIndex + j))) = GetActionName(ActionIndex + j)
                            ActionNum(ActionType(ActionIndex + j)) += 1
                        End If
                    Else
                        Continue For
                    End If
                Next j
            End If
            ''2018-07-17 add MC5
            If RealTimeData(41) >= &H48 Then
                ' Gated on RealTimeData(41) rather than RealTimeData(109). The 32 bits 1312 to
                ' 1343 in words 82 and 83 take names 8480 to 8511.
                ActionIndex = 7168
                For j = 1312 To 1312 + 31
                    '有效实际报警及指示个数目小于50
                    If ActionNum(ActionType(ActionIndex + j)) <= 50 Then
                        If BitDataN(BitData(j \ 16), j Mod 16) Then
                            CurActionStr(ActionType(ActionIndex + j), ActionNum(ActionType(ActionIndex + j))) = GetActionName(ActionIndex + j)
                            ActionNum(ActionType(ActionIndex + j)) += 1
                        End If
                    Else
                        Continue For
                    End If
                Next j
            End If
            ''Cmmon 2018-12-31
            If RealTimeData(41) >= &H52 Then
                ' The upper bound 1312 + 47 is 1359, so this loop covers the 16 bits 1344 to 1359
                ' in word 84, with names 8560 to 8575.
                ActionIndex = 7216
                For j = 1344 To 1312 + 47
                    '有效实际报警及指示个数目小于50
                    If ActionNum(ActionType(ActionIndex + j)) <= 50 Then
                        If BitDataN(BitData(j \ 16), j Mod 16) Then
                            CurActionStr(ActionType(ActionIndex + j), ActionNum(ActionType(ActionIndex + j))) = GetActionName(ActionIndex + j)
                            ActionNum(ActionType(ActionIndex + j)) += 1
                        End If
                    Else
                        Continue For
                    End If
                Next j
            End If

            ' All 51 slots are compared. A list is cleared and refilled only when one
            ' of them differs from the previous pass, so an unchanged list keeps its items and
            ' selection.
            For j = 0 To 50
                '将动作Alarms 转为名字
                If ActionStr(0, j) <> CurActionStr(0, j) Then
                    ' The refill copies slots 0 to ActionNum(0) - 1 in scan order, so list order
                    ' follows bit order. When the count is 0 the K loop does not run and the list
                    ' stays empty.
                    ListBox1.Items.Clear()
                    For K = 1 To ActionNum(0)
                        ListBox1.Items.Add(CurActionStr(0, K - 1))
                    Next K
                    ' One differing slot is enough, so the comparison stops once the list has been
                    ' rebuilt.
                    Exit For
                End If
            Next j

            '将同声报警集合转为名字
            For j = 0 To 50
                If ActionStr(1, j) <> CurActionStr(1, j) Then
                    ListBox2.Items.Clear()
                    For K = 1 To ActionNum(1)
                        ListBox2.Items.Add(CurActionStr(1, K - 1))
                    Next K
                    Exit For
                End If
            Next j
            '将阻止报警集合转为名字                                         3.记忆Alarms变化为名字
            For j = 0 To 50
                ' Group 3 fills ListBox3 and group 2 fills ListBox4, so list numbers stop matching
                ' group numbers after group 1.
                If ActionStr(3, j) <> CurActionStr(3, j) Then
                    ListBox3.Items.Clear()
                    For K = 1 To ActionNum(3)
                        ListBox3.Items.Add(CurActionStr(3, K - 1))
                    Next K
                    Exit For
                End If
            Next j

            '将警示报警集合转为名字                                         3.记忆Alarms变化为名字
            For j = 0 To 50
                If ActionStr(2, j) <> CurActionStr(2, j) Then
                    ListBox4.Items.Clear()
                    For K = 1 To ActionNum(2)
                        ListBox4.Items.Add(CurActionStr(2, K - 1))
                    Next K
                    Exit For
                End If
            Next j

            '将状态指示集合转为名字                                         3.记忆Alarms变化为名字
            For j = 0 To 50
                If ActionStr(4, j) <> CurActionStr(4, j) Then
                    ListBox5.Items.Clear()
                    For K = 1 To ActionNum(4)
                        ListBox5.Items.Add(CurActionStr(4, K - 1))
                    Next K
                    Exit For
                End If
            Next j
            '将安全报警集合转为名字                                         3.记忆Alarms变化为名字
            For j = 0 To 50
                ' Groups 5 and 6 fill ListBox6 and ListBox7. Group 7 has storage in both arrays
                ' but no list on this form.
                If ActionStr(5, j) <> CurActionStr(5, j) Then
                    ListBox6.Items.Clear()
                    For K = 1 To ActionNum(5)
                        ListBox6.Items.Add(CurActionStr(5, K - 1))
                    Next K
                    Exit For
                End If
            Next j
            '将(安全跳闸 _FATAL_SAFETY_TRIP)报警集合转为名字                                         3.记忆Alarms变化为名字
            For j = 0 To 50
                If ActionStr(6, j) <> CurActionStr(6, j) Then
                    ListBox7.Items.Clear()
                    For K = 1 To ActionNum(6)
                        ListBox7.Items.Add(CurActionStr(6, K - 1))
                    Next K
                    Exit For
                End If
            Next j

            ' Array assignment makes ActionStr refer to this pass's array. Because CurActionStr is
            ' created anew on every call, these names stay intact for the next pass to compare
            ' against.
            ActionStr = CurActionStr
            '******************动作跳闸报警显示
            If ListBox1.Items.Count = 0 Then
                ' An empty list hides both the list and its heading. Items.Count is read after the
                ' rebuild step above, so it matches this pass's names.
                Label43.Visible = False
                ListBox1.Visible = False
            Else
                ' InitValue(1) picks the language. A value of 0 gives the Chinese heading with the
                ' item count in brackets, 1 gives the English heading without a count, and any
                ' other value keeps the text from an earlier call.
                If InitValue(1) = 0 Then
                    Label43.Text = "跳闸停机" & "(" & ListBox1.Items.Count & ")"
                ElseIf InitValue(1) = 1 Then
                    Label43.Text = "Shutdown"
                End If

                Label43.Visible = True
                ' Each call swaps the background between red and white, with the text in the
                ' opposite colour, so the heading flashes once per pass while the group is
                ' non-empty.
                If Label43.BackColor = System.Drawing.Color.Red Then
                    Label43.BackColor = System.Drawing.Color.White
                    Label43.ForeColor = System.Drawing.Color.Red
                Else
                    Label43.BackColor = System.Drawing.Color.Red
                    Label43.ForeColor = System.Drawing.Color.White
                End If
                ListBox1.Visible = True
            End If
            '************************************************- 闭锁报警是什么?
            '闭锁报警在跳闸报警里显示(20111129)
            '                       报警 2
            If ListBox2.Items.Count = 0 Then
                Label44.Visible = False
                ListBox2.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label44.Text = "跳闸报警" & "(" & ListBox2.Items.Count & ")"
                ElseIf InitValue(1) = 1 Then
                    Label44.Text = "Trip"
                End If

                Label44.Visible = True

                If Label44.BackColor = System.Drawing.Color.Purple Then
                    Label44.BackColor = System.Drawing.Color.White
                    Label44.ForeColor = System.Drawing.Color.Purple
                Else
                    Label44.BackColor = System.Drawing.Color.Purple
                    Label44.ForeColor = System.Drawing.Color.White
                End If
                ListBox2.Visible = True
            End If

            '************************************************
            '                       安全跳闸报警
            If ListBox6.Items.Count = 0 Then
                Label9.Visible = False
                ListBox6.Visible = False
            Else
                If InitValue(1) = 0 Then
                    ' Unlike the other Chinese headings, this one carries no count.
                    Label9.Text = "安全跳闸停机"
                ElseIf InitValue(1) = 1 Then
                    Label9.Text = "Safety Stop"
                End If

                Label9.Visible = True
                If Label9.BackColor = System.Drawing.Color.DarkRed Then
                    Label9.BackColor = System.Drawing.Color.White
                    Label9.ForeColor = System.Drawing.Color.DarkRed
                Else
                    Label9.BackColor = System.Drawing.Color.DarkRed
                    Label9.ForeColor = System.Drawing.Color.White
                End If
                ListBox6.Visible = True
            End If

            '2010-11-08 조종실 Emer Trip추가
            '                       安全跳闸(紧急跳闸报警)
            '************************************************
            If ListBox7.Items.Count = 0 Then
                Label15.Visible = False
                ListBox7.Visible = False

            Else
                If InitValue(1) = 0 Then
                    Label15.Text = "安全跳闸" & "(" & ListBox7.Items.Count & ")"
                ElseIf InitValue(1) = 1 Then
                    Label15.Text = "Safety Trip"
                End If

                Label15.Visible = True
                If Label15.BackColor = System.Drawing.Color.MediumVioletRed Then
                    Label15.BackColor = System.Drawing.Color.White
                    Label15.ForeColor = System.Drawing.Color.MediumVioletRed
                Else
                    Label15.BackColor = System.Drawing.Color.MediumVioletRed
                    Label15.ForeColor = System.Drawing.Color.White
                End If
                ListBox7.Visible = True
            End If

            '                       报警 3
            If ListBox3.Items.Count = 0 Then
                Label45.Visible = False
                ListBox3.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label45.Text = "闭锁报警" & "(" & ListBox3.Items.Count & ")"
                ElseIf InitValue(1) = 1 Then
                    Label45.Text = "Block"
                End If
                Label45.Visible = True
                If Label45.BackColor = System.Drawing.Color.Olive Then
                    Label45.BackColor = System.Drawing.Color.White
                    Label45.ForeColor = System.Drawing.Color.Olive
                Else
                    Label45.BackColor = System.Drawing.Color.Olive
                    Label45.ForeColor = System.Drawing.Color.White
                End If
                ListBox3.Visible = True
            End If

            '                       报警 4
            If ListBox4.Items.Count = 0 Then
                Label46.Visible = False
                ListBox4.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label46.Text = "警告" & "(" & ListBox4.Items.Count & ")"
                ElseIf InitValue(1) = 1 Then
                    Label46.Text = "Warn"
                End If
                Label46.Visible = True
                ' Only the background alternates here, between Yellow and White; the text is black
                ' in both states.
                If Label46.BackColor = System.Drawing.Color.Yellow Then
                    Label46.BackColor = System.Drawing.Color.White
                    Label46.ForeColor = System.Drawing.Color.Black
                Else
                    Label46.BackColor = System.Drawing.Color.Yellow
                    Label46.ForeColor = System.Drawing.Color.Black
                End If
                ListBox4.Visible = True
            End If

            '                       报警 5
            If ListBox5.Items.Count = 0 Then
                Label47.Visible = False
                ListBox5.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label47.Text = "指示" & "(" & ListBox5.Items.Count & ")"
                ElseIf InitValue(1) = 1 Then
                    Label47.Text = "Indication"
                End If
                Label47.Visible = True
                If Label47.BackColor = System.Drawing.Color.LimeGreen Then
                    Label47.BackColor = System.Drawing.Color.White
                    Label47.ForeColor = System.Drawing.Color.LimeGreen
                Else
                    Label47.BackColor = System.Drawing.Color.LimeGreen
                    Label47.ForeColor = System.Drawing.Color.White
                End If
                ListBox5.Visible = True
            End If
        End If
        ' Reached on both the error path and the normal path, so the timer is restarted either
        ' way.
        TmrDisplay.Enabled = True
    End Sub
End Class
