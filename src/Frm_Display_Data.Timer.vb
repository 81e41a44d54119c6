' Refreshes the form on each TmrDisplay tick from shared status words (BitData, RealTimeData,
' ModConfig, IndataConfig), and sends a remote switch command when one of the first nine output
' buttons is clicked. On each tick it either blanks the panel when ComData_Err or Com_Err is set,
' or draws lamps and digit images bit by bit. In the drawing case, RealTimeData(109) chooses the
' button layout and extra groups, with thresholds at 50 and 67, and RealTimeData(41) decides
' whether a fan and damper group is shown. The click handler reads the same bit of BitData(39)
' that the tick shows on the clicked button, so both must agree on the bit layout. It leaves its
' result in RemoteContorlFlag and ComCmd.RemoteControl and then sets WorkNum to 3.
Partial Public Class Frm_Display_Data
    Inherits System.Windows.Forms.Form

    '-------------
    '/// <summary>
    '/// 显示定时器的响应函数
    '/// </summary>
    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TmrDisplay.Tick

        ' Or evaluates both flags, and either one puts the panel into its blank state for this
        ' tick. The data branch runs only on ticks where both flags are clear.
        If ComData_Err Or Com_Err Then
            ' Only Button1 to Button15 are disabled here. Buttons 16 to 33 and the digit images
            ' keep whatever the last data tick gave them.
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button11.Enabled = False
            Button12.Enabled = False
            Button13.Enabled = False
            Button14.Enabled = False
            Button15.Enabled = False
            ' Each lamp gets the unlit image of its own colour, so the red and yellow lamps below
            ' look switched off rather than green.
            PictureBox26.Image = My.Resources.Green_Ulight
            PictureBox27.Image = My.Resources.Green_Ulight
            PictureBox28.Image = My.Resources.Green_Ulight
            PictureBox48.Image = My.Resources.Green_Ulight
            PictureBox49.Image = My.Resources.Green_Ulight
            PictureBox29.Image = My.Resources.Green_Ulight

            PictureBox30.Image = My.Resources.Red_Ulight
            PictureBox31.Image = My.Resources.Yellow_Ulight
            PictureBox32.Image = My.Resources.Red_Ulight
            PictureBox33.Image = My.Resources.Red_Ulight

            PictureBox14.Image = My.Resources.Green_Ulight
            PictureBox47.Image = My.Resources.Green_Ulight
            PictureBox52.Image = My.Resources.Green_Ulight

            ' GroupBox4 is not in this list, so it stays as the last data tick left it.
            GroupBox1.Visible = False
            GroupBox2.Visible = False
            GroupBox3.Visible = False
            GroupBox5.Visible = False
            GroupBox6.Visible = False

        Else
            ' Each call names a lamp, a status word and a bit number within that word. For
            ' example, PictureBox26 follows bit 9 of BitData(0).
            LedDisplayN_Green(PictureBox26, BitData(0), 9)
            LedDisplayN_Green(PictureBox27, BitData(0), 10)
            LedDisplayN_Green(PictureBox28, BitData(0), 11)
            LedDisplayN_Green(PictureBox48, BitData(0), 13)
            LedDisplayN_Green(PictureBox49, BitData(0), 15)

            ' PictureBox29 and PictureBox14 both follow bit 14 of BitData(36), so they always show
            ' the same state.
            LedDisplayN_Green(PictureBox29, BitData(36), 14)

            LedDisplayN_Red(PictureBox30, BitData(0), 0)
            LedDisplayN_Yellow(PictureBox31, BitData(0), 1)
            LedDisplayN_Red(PictureBox32, BitData(0), 3)
            LedDisplayN_Red(PictureBox33, BitData(0), 2)

            LedDisplayN_Green(PictureBox14, BitData(36), 14)  '节能

            LedDisplayN_Green(PictureBox47, BitData(44), 15)
            ' This lamp reads RealTimeData rather than BitData, using bit 15 of element 472.
            LedDisplayN_Green(PictureBox52, RealTimeData(472), 15)

            ' Digit images PictureBox1 to PictureBox12 follow bits 1 to 12 of BitData(36) in
            ' order, and most are followed by a caption from Get_Input_String. The first argument
            ' of those calls steps by 15 from 371 to 476, with 326 for the last.
            DigitalDisplayN(PictureBox1, BitData(36), 1)
            DigitalDisplayN(PictureBox2, BitData(36), 2)
            DigitalDisplayN(PictureBox3, BitData(36), 3)
            DigitalDisplayN(PictureBox4, BitData(36), 4)
            Label53.Text = Get_Input_String(371, 4, True)
            DigitalDisplayN(PictureBox5, BitData(36), 5)
            Label52.Text = Get_Input_String(386, 5, True)
            DigitalDisplayN(PictureBox6, BitData(36), 6)
            Label51.Text = Get_Input_String(401, 6, True)
            DigitalDisplayN(PictureBox7, BitData(36), 7)
            Label50.Text = Get_Input_String(416, 7, True)
            DigitalDisplayN(PictureBox8, BitData(36), 8)
            Label49.Text = Get_Input_String(431, 8, True)
            DigitalDisplayN(PictureBox9, BitData(36), 9)
            Label69.Text = Get_Input_String(446, 9, True)
            DigitalDisplayN(PictureBox10, BitData(36), 10)
            Label41.Text = Get_Input_String(461, 0, True)
            DigitalDisplayN(PictureBox11, BitData(36), 11)
            Label48.Text = Get_Input_String(476, 1, True)
            DigitalDisplayN(PictureBox12, BitData(36), 12)
            Label57.Text = Get_Input_String(326, 2, True)
            ' PictureBox13 takes bit 2, as PictureBox3 does, so the two show the same state.
            DigitalDisplayN(PictureBox13, BitData(36), 2)

            ' Both layouts write Label42, Label21, Label22 and Button1 to Button5 the same way and
            ' differ from Button6 on. Below 50, Button6 to Button15 follow bits 5 to 14 in order,
            ' and Label6 to Label8 caption Buttons 13 to 15 from entries 540, 544 and 548.
            If RealTimeData(109) < 50 Then '实时数据  多联机型  传感器4-7
                Label42.Text = Get_Output_String(492, 0, False)
                LedDisplayN_Green_L(Button1, BitData(39), 0)
                Label21.Text = Get_Output_String(496, 0, False)
                LedDisplayN_Green_L(Button2, BitData(39), 1)
                Label22.Text = Get_Output_String(500, 0, False)
                LedDisplayN_Green_L(Button3, BitData(39), 2)

                LedDisplayN_Green_L(Button4, BitData(39), 3)
                LedDisplayN_Green_L(Button5, BitData(39), 4)
                LedDisplayN_Green_L(Button6, BitData(39), 5)   '这个传感器不用
                LedDisplayN_Green_L(Button7, BitData(39), 6)   '这个传感器不用
                LedDisplayN_Green_L(Button8, BitData(39), 7)   '这个传感器不用

                LedDisplayN_Green_L(Button9, BitData(39), 8)
                LedDisplayN_Green_L(Button10, BitData(39), 9)
                LedDisplayN_Green_L(Button11, BitData(39), 10)
                LedDisplayN_Green_L(Button12, BitData(39), 11)
                Label6.Text = Get_Output_String(540, 0, False)
                LedDisplayN_Green_L(Button13, BitData(39), 12)
                Label7.Text = Get_Output_String(544, 0, False)
                LedDisplayN_Green_L(Button14, BitData(39), 13)
                Label8.Text = Get_Output_String(548, 0, False)
                LedDisplayN_Green_L(Button15, BitData(39), 14)

            ElseIf RealTimeData(109) >= 50 Then
                Label42.Text = Get_Output_String(492, 0, False)
                LedDisplayN_Green_L(Button1, BitData(39), 0)
                Label21.Text = Get_Output_String(496, 0, False)
                LedDisplayN_Green_L(Button2, BitData(39), 1)
                Label22.Text = Get_Output_String(500, 0, False)

                LedDisplayN_Green_L(Button3, BitData(39), 2)
                LedDisplayN_Green_L(Button4, BitData(39), 3)
                LedDisplayN_Green_L(Button5, BitData(39), 4)

                ' From 50 up, bits 7 to 10 move onto Button6 to Button9, and bits 12 to 14 move
                ' onto Button10 to Button12, captioned by Label63 to Label65. Bits 5, 6 and 11
                ' move onto Button13 to Button15 with new captions. Label63 to Label65 are written
                ' only in this branch, so below 50 they keep their last text.
                LedDisplayN_Green_L(Button6, BitData(39), 7)
                LedDisplayN_Green_L(Button7, BitData(39), 8)
                LedDisplayN_Green_L(Button8, BitData(39), 9)
                LedDisplayN_Green_L(Button9, BitData(39), 10)
                Label63.Text = Get_Output_String(540, 0, False)
                LedDisplayN_Green_L(Button10, BitData(39), 12)
                Label64.Text = Get_Output_String(544, 0, False)
                LedDisplayN_Green_L(Button11, BitData(39), 13)
                Label65.Text = Get_Output_String(548, 0, False)
                LedDisplayN_Green_L(Button12, BitData(39), 14)

                Label6.Text = Get_Output_String(512, 0, False)
                LedDisplayN_Green_L(Button13, BitData(39), 5)
                Label7.Text = Get_Output_String(516, 0, False)
                LedDisplayN_Green_L(Button14, BitData(39), 6)
                Label8.Text = Get_Output_String(536, 0, False)
                LedDisplayN_Green_L(Button15, BitData(39), 11)

            End If
            ' From 50 up, each pair of buttons is shown only when ModConfig at its output's label
            ' index holds &H50. Below 50 they are hidden.
            Button16.Visible = RealTimeData(109) >= 50 And ModConfig(492) = &H50
            ' And evaluates both sides, so ModConfig is read even below 50. Example: with
            ' ModConfig(492) at &H50, Button16 and Button17 show when RealTimeData(109) is 55 but
            ' are hidden when it is 49.
            Button17.Visible = RealTimeData(109) >= 50 And ModConfig(492) = &H50
            Button18.Visible = RealTimeData(109) >= 50 And ModConfig(496) = &H50
            Button19.Visible = RealTimeData(109) >= 50 And ModConfig(496) = &H50
            Button20.Visible = RealTimeData(109) >= 50 And ModConfig(500) = &H50
            Button21.Visible = RealTimeData(109) >= 50 And ModConfig(500) = &H50
            Button22.Visible = RealTimeData(109) >= 50 And ModConfig(540) = &H50
            Button23.Visible = RealTimeData(109) >= 50 And ModConfig(540) = &H50
            Button24.Visible = RealTimeData(109) >= 50 And ModConfig(544) = &H50
            Button25.Visible = RealTimeData(109) >= 50 And ModConfig(544) = &H50
            Button26.Visible = RealTimeData(109) >= 50 And ModConfig(548) = &H50
            Button27.Visible = RealTimeData(109) >= 50 And ModConfig(548) = &H50
            Button28.Visible = RealTimeData(109) >= 50 And ModConfig(512) = &H50
            Button29.Visible = RealTimeData(109) >= 50 And ModConfig(512) = &H50
            Button30.Visible = RealTimeData(109) >= 50 And ModConfig(516) = &H50
            Button31.Visible = RealTimeData(109) >= 50 And ModConfig(516) = &H50
            Button32.Visible = RealTimeData(109) >= 50 And ModConfig(536) = &H50
            Button33.Visible = RealTimeData(109) >= 50 And ModConfig(536) = &H50

            ' From 67 up, the five group boxes appear and 24 digit images follow bits 0 to 15 of
            ' RealTimeData(303) and then bits 0 to 7 of RealTimeData(304). Below 67 the boxes are
            ' hidden and those images are not updated. Because 67 is above 50, these values always
            ' appear together with the second button layout.
            If RealTimeData(109) >= 67 Then  '实时数据   应该和功能码的74冲突

                GroupBox1.Visible = True
                GroupBox2.Visible = True
                GroupBox3.Visible = True
                GroupBox5.Visible = True
                GroupBox6.Visible = True

                ' Label58 and PictureBox19 appear only when IndataConfig(1136) is exactly 1, and
                ' PictureBox19 then shows bit 0 of BitData(44).
                If IndataConfig(1136) = 1 Then
                    Label58.Visible = True
                    PictureBox19.Visible = True
                    DigitalDisplayN(PictureBox19, BitData(44), 0)
                Else
                    Label58.Visible = False
                    PictureBox19.Visible = False
                End If


                DigitalDisplayN(PictureBox15, RealTimeData(303), 0)
                DigitalDisplayN(PictureBox16, RealTimeData(303), 1)
                DigitalDisplayN(PictureBox17, RealTimeData(303), 2)
                DigitalDisplayN(PictureBox18, RealTimeData(303), 3)
                DigitalDisplayN(PictureBox21, RealTimeData(303), 4)
                DigitalDisplayN(PictureBox25, RealTimeData(303), 5)
                DigitalDisplayN(PictureBox34, RealTimeData(303), 6)
                DigitalDisplayN(PictureBox35, RealTimeData(303), 7)
                DigitalDisplayN(PictureBox36, RealTimeData(303), 8)
                DigitalDisplayN(PictureBox37, RealTimeData(303), 9)
                DigitalDisplayN(PictureBox38, RealTimeData(303), 10)
                DigitalDisplayN(PictureBox39, RealTimeData(303), 11)
                DigitalDisplayN(PictureBox40, RealTimeData(303), 12)
                DigitalDisplayN(PictureBox41, RealTimeData(303), 13)
                DigitalDisplayN(PictureBox42, RealTimeData(303), 14)
                DigitalDisplayN(PictureBox43, RealTimeData(303), 15)
                DigitalDisplayN(PictureBox44, RealTimeData(304), 0)
                DigitalDisplayN(PictureBox45, RealTimeData(304), 1)
                DigitalDisplayN(PictureBox46, RealTimeData(304), 2)
                DigitalDisplayN(PictureBox54, RealTimeData(304), 3)
                DigitalDisplayN(PictureBox55, RealTimeData(304), 4)
                DigitalDisplayN(PictureBox56, RealTimeData(304), 5)
                DigitalDisplayN(PictureBox50, RealTimeData(304), 6)
                DigitalDisplayN(PictureBox51, RealTimeData(304), 7)
            Else
                GroupBox1.Visible = False
                GroupBox2.Visible = False
                GroupBox3.Visible = False
                GroupBox5.Visible = False
                GroupBox6.Visible = False
            End If

            ' This test uses RealTimeData(41) rather than index 109, so GroupBox4 can appear with
            ' either button layout.
            If RealTimeData(41) >= 71 Then  '实时数据   厂家机型
                GroupBox4.Visible = True

                ' Buttons 66 down to 55 follow bits 0 to 11 of RealTimeData(391) in order.
                LedDisplayN_Green_L(Button66, RealTimeData(391), 0) '风扇转速9风
                LedDisplayN_Green_L(Button65, RealTimeData(391), 1) '风门开关
                LedDisplayN_Green_L(Button64, RealTimeData(391), 2)
                LedDisplayN_Green_L(Button63, RealTimeData(391), 3)
                LedDisplayN_Green_L(Button62, RealTimeData(391), 4)
                LedDisplayN_Green_L(Button61, RealTimeData(391), 5)
                LedDisplayN_Green_L(Button60, RealTimeData(391), 6)
                LedDisplayN_Green_L(Button59, RealTimeData(391), 7)  '加湿模式
                LedDisplayN_Green_L(Button58, RealTimeData(391), 8)  '加湿模式
                LedDisplayN_Green_L(Button57, RealTimeData(391), 9)  '加湿模式
                LedDisplayN_Green_L(Button56, RealTimeData(391), 10)  '加湿模式
                LedDisplayN_Green_L(Button55, RealTimeData(391), 11)  '加湿模式
            Else
                ' While the group is hidden, its twelve lamps are left as last drawn.
                GroupBox4.Visible = False

            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles the eighteen paired buttons whose visibility the tick sets. Leaving one sets its
    ''' cursor to Hand and hides any ToolTip1 text shown for it.
    ''' </summary>
    Private Sub Button17_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.MouseLeave, Button17.MouseLeave, Button18.MouseLeave, Button19.MouseLeave, Button20.MouseLeave, Button21.MouseLeave, Button22.MouseLeave, Button23.MouseLeave, Button24.MouseLeave, Button25.MouseLeave, Button26.MouseLeave, Button27.MouseLeave, Button28.MouseLeave, Button29.MouseLeave, Button30.MouseLeave, Button31.MouseLeave, Button32.MouseLeave, Button33.MouseLeave
        Dim B1 As Button
        B1 = CType(sender, Button)
        B1.Cursor = Cursors.Hand
        ToolTip1.Hide(B1)
    End Sub
    '-------------------------------------------

    Private Sub ButtonNum_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click

        ' This local shadows the form's Button1 field, so within this method Button1 means
        ' whichever of the nine buttons raised the click.
        Dim Button1 As Button
        Button1 = CType(sender, Button)
        ' From 50 up Button6 to Button9 show bits 7 to 10, two above their place below 50.
        Dim Shift As Integer = If(RealTimeData(109) >= 50, 2, 0)
        ' Cases match on the control Name, so renaming a button in the designer stops its case
        ' from running. With no Case Else, such a click changes neither RemoteContorlFlag nor
        ' ComCmd.RemoteControl but still sets WorkNum. Clicks on Button10 to Button15 are not
        ' handled by this method.
        Select Case Button1.Name

            Case "Button1"
                ' The flag asks for the opposite of the state now shown. If bit 0 of BitData(39)
                ' is set, the flag is 0; if it is clear, the flag is 1.
                If BitDataN(BitData(39), 0) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ' The command code is &H15 plus the bit shown: Button1 is &H15 on bit 0, through
                ' Button9 as &H1D on bit 8, or &H1F on bit 10 from 50 up.
                ComCmd.RemoteControl = &H15
            Case "Button2"

                If BitDataN(BitData(39), 1) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H16

            Case "Button3"
                If BitDataN(BitData(39), 2) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H17

            Case "Button4"
                If BitDataN(BitData(39), 3) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H18

            Case "Button5"
                If BitDataN(BitData(39), 4) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H19

            Case "Button6"
                ' Example: with RealTimeData(109) at 60, Shift is 2, so Button6 reads bit 7 and
                ' sends &H1C, the same code Button8 sends below 50.
                If BitDataN(BitData(39), 5 + Shift) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H1A + Shift

            Case "Button7"
                If BitDataN(BitData(39), 6 + Shift) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H1B + Shift
            Case "Button8"
                If BitDataN(BitData(39), 7 + Shift) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H1C + Shift

            Case "Button9"
                If BitDataN(BitData(39), 8 + Shift) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

                ComCmd.RemoteControl = &H1D + Shift
        End Select

        ' Set last, after the command code and flag, on every click, including one whose name
        ' matched no case.
        WorkNum = &H3  '远程操作只有几个，这样可以不用反应那么慢 直接通过写命令读取寄存器

    End Sub


End Class
