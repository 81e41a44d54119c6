Partial Public Class Frm_Display_MC1   '---------With Genset 202007010-----------
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label57 is filled from the GB1State tables and made visible only when RealTimeData(41) is at
    ''' least 72. Nothing in this handler hides it again.
    ''' </summary>
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label56 shows the test-mode text chosen from BitData(1) bits 13 to 15.
    ''' </summary>
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' PictureBox9 is the green lamp driven by BitData(44), bit 13.
    ''' </summary>
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' GroupBox4's visibility is set only in the Chinese branch. It is shown for RealTimeData(129)
    ''' of 2 and hidden for 0, 1, 3 and 4. The English branch never touches it, so it keeps its last
    ''' state.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Label25 receives Cint16(RealTimeData(372)) / 100 as two-decimal text on every tick. Its
    ''' visibility follows BitData(44), bit 10.
    ''' </summary>
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label33, Label52 and Label54 show three-register averages taken from RealTimeData(375) to
    ''' (387). Label39, Label41 and Label48 show power values built from the register pairs 366 to
    ''' 371. Label49 shows RealTimeData(384) / 100.
    ''' </summary>
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label20's text comes from the SCState tables only when RealTimeData(129) is 2. Its
    ''' visibility at the end of a tick follows BitData(39), bit 15.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label19 holds the mode text chosen from BitData(1) bits 6 to 10.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button10 and Button11 serve only as indicators in this handler, and only their BackColor
    ''' changes.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' PictureBox6 is a red lamp driven by BitData(36), bit 14. The same bit drives the green
    ''' PictureBox8 and the Line_Opened/Line_Closed swap.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox26 is the red lamp driven by BitData(44), bit 2.
    ''' </summary>
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Label27 and Label29 show power values built from RealTimeData(104)/(105) and (106)/(107).
    ''' </summary>
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

#Region "   TmrDisplay "

    ''' <summary>
    ''' Timer handler that redraws the whole screen from RealTimeData, BitData and ModConfig. Text
    ''' comes from the _C tables when InitValue(1) is 0 and from the _E tables when it is 1. Any
    ''' other InitValue(1) skips the state texts but still refreshes the buttons, speeds, readings
    ''' and lamps.
    ''' </summary>
    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' Any exception is caught and dropped, which ends the tick early. Controls not yet reached
        ' keep the previous tick's text and lamps until the next tick.
        Try

            ' The call sits inside the Try. An exception it throws therefore ends the tick before
            ' any label below is touched.
            Call AlarmsDisplay()

            ' AlarmsDisplay runs before this check, so alarms keep refreshing during a
            ' communication error. Everything below is skipped, and the other controls keep their
            ' last values.
            If ComData_Err Or Com_Err Then Exit Sub

            ' valstate is reused three times: first for the ATS state, then for the start-mode
            ' index, then for the GB1 state. Label103 reads the start-mode index, so the GB1 block
            ' must stay after the Label103 assignments.
            Dim valstate As UInt16
            ' Label20's state goes into this separate variable so that the start-mode index in
            ' valstate survives until Label103 reads it.
            Dim valstate2 As UInt16

            ' --- 开关量显示 ---
            If InitValue(1) = 0 Then '中文
                '-- ATS auto/manual state --
                valstate = RealTimeData(85)
                Me.Label8.Text = ATSState_C(valstate) '' ATSState

                ' States 0, 2, 3, 4, 6 and 7 show the state text only. Every other state appends
                ' the RealTimeData(86) countdown, for example " 15s".
                Select Case valstate '' 增加对应的计时
                    Case 0, 2, 3, 4, 6, 7
                    Case Else
                        Me.Label8.Text &= " " & RealTimeData(86) & "s"
                End Select

                '' 启动状态 
                If BitDataN(BitData(0), 10) Then
                    ' Bit 10 is tested first. With bits 9 and 10 both set, the index is 0, not 1.
                    ' No bit set also gives 0, so entry 0 of Start_Mode_State covers both cases.
                    valstate = 0
                ElseIf BitDataN(BitData(0), 9) Then
                    valstate = 1
                ElseIf BitDataN(BitData(0), 11) Then
                    valstate = 2
                Else
                    valstate = 0
                End If

            ' Mode text is refreshed only when RealTimeData(109) is at least 68. Below that,
            ' Label19, GroupBox4 and Label20's text are left as they were.
            If RealTimeData(109) >= 68 Then
                If RealTimeData(129) = 0 Then
                    Me.GroupBox4.Visible = False
                    ' Only the first set bit among BitData(1) bits 6 to 10 counts. With bits 7 and
                    ' 9 both set, Label19 shows 进出港模式. With none set, it shows the normal-mode
                    ' text.
                    If BitDataN(BitData(0), 9) Then
                        If BitDataN(BitData(1), 6) Then
                            Me.Label19.Text = "停泊模式"
                        ElseIf BitDataN(BitData(1), 7) Then
                            Me.Label19.Text = "进出港模式"
                        ElseIf BitDataN(BitData(1), 8) Then
                            Me.Label19.Text = "航行模式"
                        ElseIf BitDataN(BitData(1), 9) Then
                            Me.Label19.Text = "海上作业模式"
                        ElseIf BitDataN(BitData(1), 10) Then
                            Me.Label19.Text = "PTH模式"
                        Else '常速
                            Me.Label19.Text = "正常模式"
                        End If
                    Else
                        Me.Label19.Text = ""
                    End If

                ElseIf RealTimeData(129) = 1 Or RealTimeData(129) = 3 Or RealTimeData(129) = 4 Then
                    Me.GroupBox4.Visible = False
                    ' For RealTimeData(129) of 1, 3 or 4, either the BitData(0), 9 test or the 10
                    ' test enables the mode text. For 0 and 2 only the 9 test does. Any other
                    ' value of RealTimeData(129) leaves Label19 and GroupBox4 unchanged.
                    If BitDataN(BitData(0), 9) Or BitDataN(BitData(0), 10) Then
                        If BitDataN(BitData(1), 6) Then
                            Me.Label19.Text = "停泊模式"
                        ElseIf BitDataN(BitData(1), 7) Then
                            Me.Label19.Text = "进出港模式"
                        ElseIf BitDataN(BitData(1), 8) Then
                            Me.Label19.Text = "航行模式"
                        ElseIf BitDataN(BitData(1), 9) Then
                            Me.Label19.Text = "海上作业模式"
                        ElseIf BitDataN(BitData(1), 10) Then
                            Me.Label19.Text = "PTH模式"
                        Else '常速
                            Me.Label19.Text = "正常模式"
                        End If
                    Else
                        Me.Label19.Text = ""
                    End If
                ElseIf RealTimeData(129) = 2 Then
                    ' GroupBox4 is shown only when RealTimeData(129) is 2, and it is hidden for 0,
                    ' 1, 3 and 4.
                    Me.GroupBox4.Visible = True
                    If BitDataN(BitData(0), 9) Then
                        If BitDataN(BitData(1), 6) Then
                            Me.Label19.Text = "停泊模式"
                        ElseIf BitDataN(BitData(1), 7) Then
                            Me.Label19.Text = "进出港模式"
                        ElseIf BitDataN(BitData(1), 8) Then
                            Me.Label19.Text = "航行模式"
                        ElseIf BitDataN(BitData(1), 9) Then
                            Me.Label19.Text = "海上作业模式"
                        ElseIf BitDataN(BitData(1), 10) Then
                            Me.Label19.Text = "PTH模式"
                        Else '常速
                            Me.Label19.Text = "正常模式"
                        End If
                    Else
                        Me.Label19.Text = ""
                    End If
                End If

                ' Label20's text is refreshed only inside the RealTimeData(109) >= 68 block.
                ' States other than 0, 2, 3, 4, 6 and 7 append RealTimeData(90) seconds. For
                ' example, state 1 with a value of 12 appends " 12s".
                If RealTimeData(129) = 2 Then
                    Label20.Visible = True
                    valstate2 = RealTimeData(89)
                    Me.Label20.Text = SCState_C(valstate2)
                    Select Case valstate2
                        Case 0, 2, 3, 4, 6, 7
                        Case Else
                            Me.Label20.Text &= " " & RealTimeData(90) & "s"
                    End Select
                Else
                    Me.Label20.Visible = False
                End If
            End If

                '  remote Start state
                If (BitDataN(BitData(0), 9)) Then  ' remote start by modbus 
                    ' Remote start states 1 and 2 append the RealTimeData(88) countdown, and 3
                    ' shows the text alone. Any other value falls back to the start-mode text
                    ' chosen above from valstate.
                    If RealTimeData(87) = 1 Then
                        ' States 1 and 2 build identical text: the table entry, a space,
                        ' RealTimeData(88) formatted with "0" as a whole number, then "s".
                        Me.Label103.Text = RemoteStartState_C(RealTimeData(87)) & " " & Format(RealTimeData(88), "0") & "s"
                    ElseIf RealTimeData(87) = 2 Then
                        Me.Label103.Text = RemoteStartState_C(RealTimeData(87)) & " " & Format(RealTimeData(88), "0") & "s"
                    ElseIf RealTimeData(87) = 3 Then
                        Me.Label103.Text = RemoteStartState_C(RealTimeData(87))
                    Else
                        ' Here valstate is still the start-mode index from the bit tests above,
                        ' not the ATS state read at the top of the branch.
                        Me.Label103.Text = Start_Mode_State_C(valstate)
                    End If

                Else  '""本地Local start by HDI33~HDI35"
                    Me.Label103.Text = Start_Mode_State_C(valstate)
                End If


                '--- start/stop state ---
                If RealTimeData(83) = 0 Or RealTimeData(83) = 4 Or RealTimeData(83) = 6 Or RealTimeData(83) = 10 Then
                    Me.Label105.Text = EngState_C(RealTimeData(83))
                Else
                    Me.Label105.Text = EngState_C(RealTimeData(83)) & " " & RealTimeData(84) & "s"
                End If

                '--- work type ---
                If RealTimeData(129) = 1 Then
                    Me.Label14.Text = SGWorkMode_C(ModConfig(1112))
                Else
                    Me.Label14.Text = KaiJiModule_C(ModConfig(268))
                End If

                '--- Test mode ---
                If BitDataN(BitData(1), 13) Then
                    Me.Label56.Text = "正常模式"
                ElseIf BitDataN(BitData(1), 14) Then
                    Me.Label56.Text = "带载试验模式"
                ElseIf BitDataN(BitData(1), 15) Then
                    Me.Label56.Text = "不带载试验模式"
                Else
                    Me.Label56.Text = "---"
                End If

                '--GB1----------||
                If RealTimeData(41) >= 72 Then
                    ' The GB1 state overwrites valstate. This is harmless only because Label103
                    ' has already been set above.
                    Me.Label57.Visible = True
                    valstate = RealTimeData(474)
                    Me.Label57.Text = GB1State_C(valstate)
                    Select Case valstate
                        Case 0, 2, 3, 4, 6, 7
                        Case Else
                            Me.Label57.Text &= " " & RealTimeData(475).ToString & "s"
                    End Select
                End If

            ElseIf InitValue(1) = 1 Then '英文
                '-- ATS auto/manual state --
                valstate = RealTimeData(85)
                Me.Label8.Text = ATSState_E(valstate) '' ATSState

                Select Case valstate '' 增加对应的计时 
                    Case 0, 2, 3, 4, 6, 7
                    Case Else
                        Me.Label8.Text &= " " & RealTimeData(86) & "s"
                End Select

                '' 启动状态 
                If BitDataN(BitData(0), 10) Then
                    valstate = 0
                ElseIf BitDataN(BitData(0), 9) Then
                    valstate = 1
                ElseIf BitDataN(BitData(0), 11) Then
                    valstate = 2
                Else
                    valstate = 0
                End If

            ' Unlike the Chinese branch, this block handles only RealTimeData(129) of 0 and 1 for
            ' Label19. Values 2, 3 and 4 leave Label19 unchanged, and GroupBox4 is never shown or
            ' hidden here.
            If RealTimeData(109) >= 68 Then
                If RealTimeData(129) = 0 Then
                    If BitDataN(BitData(0), 9) Then
                        If BitDataN(BitData(1), 6) Then
                            Me.Label19.Text = "Berth Mode"
                        ElseIf BitDataN(BitData(1), 7) Then
                            Me.Label19.Text = "In/Out Port Mode"
                        ElseIf BitDataN(BitData(1), 8) Then
                            Me.Label19.Text = "Voyage Mode"
                        ElseIf BitDataN(BitData(1), 9) Then
                            Me.Label19.Text = "Working Mode"
                        ElseIf BitDataN(BitData(1), 10) Then
                            Me.Label19.Text = "PTH Mode"
                        Else '常速
                            ' When no BitData(1) bit from 6 to 10 is set, Label19 is left blank
                            ' here, whereas the Chinese branch shows a normal-mode text.
                            Me.Label19.Text = ""
                        End If
                    Else
                        Me.Label19.Text = ""
                    End If
                ElseIf RealTimeData(129) = 1 Then
                    ' As in the Chinese branch for value 1, either start bit 9 or bit 10 enables
                    ' the mode text.
                    If BitDataN(BitData(0), 9) Or BitDataN(BitData(0), 10) Then
                        If BitDataN(BitData(1), 6) Then
                            Me.Label19.Text = "Berth Mode"
                        ElseIf BitDataN(BitData(1), 7) Then
                            Me.Label19.Text = "In/Out Port Mode"
                        ElseIf BitDataN(BitData(1), 8) Then
                            Me.Label19.Text = "Voyage Mode"
                        ElseIf BitDataN(BitData(1), 9) Then
                            Me.Label19.Text = "Working Mode"
                        ElseIf BitDataN(BitData(1), 10) Then
                            Me.Label19.Text = "PTH Mode"
                        Else '常速
                            Me.Label19.Text = ""
                        End If
                    Else
                        Me.Label19.Text = ""
                    End If
                End If

                ' Same rule as the Chinese branch, reading the SCState_E table and the
                ' RealTimeData(90) countdown.
                If RealTimeData(129) = 2 Then
                    Label20.Visible = True
                    valstate2 = RealTimeData(89)
                    Me.Label20.Text = SCState_E(valstate2)
                    Select Case valstate2
                        Case 0, 2, 3, 4, 6, 7
                        Case Else
                            Me.Label20.Text &= " " & RealTimeData(90) & "s"
                    End Select
                Else
                    Me.Label20.Visible = False
                End If
            End If
                '  remote Start state
                If (BitDataN(BitData(0), 9)) Then  ' remote start by modbus 
                    ' Same rule as the Chinese branch: states 1 and 2 append the RealTimeData(88)
                    ' countdown, and 3 shows text only. Any other state falls back to the
                    ' start-mode index in valstate.
                    If RealTimeData(87) = 1 Then
                        Me.Label103.Text = RemoteStartState_E(RealTimeData(87)) & " " & Format(RealTimeData(88), "0") & "s"
                    ElseIf RealTimeData(87) = 2 Then
                        Me.Label103.Text = RemoteStartState_E(RealTimeData(87)) & " " & Format(RealTimeData(88), "0") & "s"
                    ElseIf RealTimeData(87) = 3 Then
                        Me.Label103.Text = RemoteStartState_E(RealTimeData(87))
                    Else
                        Me.Label103.Text = Start_Mode_State_E(valstate)
                    End If

                Else  '""本地Local start by HDI33~HDI35"
                    Me.Label103.Text = Start_Mode_State_E(valstate)
                End If


                '--- start/stop state ---
                If RealTimeData(83) = 0 Or RealTimeData(83) = 4 Or RealTimeData(83) = 6 Or RealTimeData(83) = 10 Then
                    Me.Label105.Text = EngState_E(RealTimeData(83))
                Else
                    Me.Label105.Text = EngState_E(RealTimeData(83)) & " " & RealTimeData(84) & "s"
                End If

                '--- work type ---
                If RealTimeData(129) = 1 Then
                    Me.Label14.Text = SGWorkMode_E(ModConfig(1112))
                Else
                    Me.Label14.Text = KaiJiModule_E(ModConfig(268))
                End If

                '--- Test mode ---
                If BitDataN(BitData(1), 13) Then
                    Me.Label56.Text = "Normal Mode"
                ElseIf BitDataN(BitData(1), 14) Then
                    Me.Label56.Text = "OnLoad Mode"
                ElseIf BitDataN(BitData(1), 15) Then
                    Me.Label56.Text = "OffLoad Mode"
                Else
                    Me.Label56.Text = "---"
                End If

                '--GB1----------||
                If RealTimeData(41) >= 72 Then
                    Me.Label57.Visible = True
                    valstate = RealTimeData(474)
                    Me.Label57.Text = GB1State_E(valstate)
                    Select Case valstate
                        Case 0, 2, 3, 4, 6, 7
                        Case Else
                            Me.Label57.Text &= " " & RealTimeData(475).ToString & "s"
                    End Select
                End If

            End If

            ' Button10 follows the BitData(0), 13 test and Button11 the 15 test. Each is
            ' highlighted when its test holds and transparent otherwise.
            If BitDataN(BitData(0), 13) Then '' 旁路
                Me.Button10.BackColor = Color.CornflowerBlue
            Else
                Me.Button10.BackColor = Color.Transparent
            End If

            If BitDataN(BitData(0), 15) Then '' 远控
                Me.Button11.BackColor = Color.CornflowerBlue
            Else
                Me.Button11.BackColor = Color.Transparent
            End If

            '--转速--||
            Me.Label11.Text = RealTimeData(123)
            ' When the BitData(44), 7 test holds, "-" is prefixed to the raw RealTimeData(124)
            ' value. Otherwise the value goes through Cint16.
            If BitDataN(BitData(44), 7) Then '负转速
                Me.Label12.Text = "-" & RealTimeData(124)
            Else
                Me.Label12.Text = Cint16(RealTimeData(124))
            End If

            ''------------------------显示名称修改 20170726-------start-----||
            'Genset 1 C/D/E
            If (ModConfig(122) = 1) Then
                Me.Lbl_Txt1.Visible = True
                Me.Label38.Visible = True
                Me.Lbl_Val1.Visible = True
                Me.Label37.Visible = True

                Me.Lbl_Txt2.Visible = False
                Me.Label36.Visible = False
                Me.Lbl_Val4.Visible = False
                Me.Label35.Visible = False

            ElseIf (ModConfig(122) = 3) Then

                Me.Lbl_Txt1.Visible = False
                Me.Label38.Visible = False
                Me.Lbl_Val1.Visible = False
                Me.Label37.Visible = False

                Me.Lbl_Txt2.Visible = True
                Me.Label36.Visible = True
                Me.Lbl_Val4.Visible = True
                Me.Label35.Visible = True
            Else

                Me.Lbl_Txt1.Visible = True
                Me.Label38.Visible = True
                Me.Lbl_Val1.Visible = True
                Me.Label37.Visible = True

                Me.Lbl_Txt2.Visible = True
                Me.Label36.Visible = True
                Me.Lbl_Val4.Visible = True
                Me.Label35.Visible = True
            End If
            ''------------------------显示名称修改 20170726-------end-----||
            '电压电流
            If ModConfig(122) = 1 Then
                Me.Lbl_Val1.Text = (RealTimeData(20) + RealTimeData(21) + RealTimeData(22)) / 3
                ' Lbl_Val7 divides the sum by ten times the register count. For example, 1000,
                ' 1010 and 990 give 3000 / 30 = 100.
                Me.Lbl_Val7.Text = (RealTimeData(42) + RealTimeData(43) + RealTimeData(44)) / 30
            ElseIf ModConfig(122) = 2 Then
                Me.Lbl_Val1.Text = RealTimeData(20)
                Me.Lbl_Val4.Text = (RealTimeData(23) + RealTimeData(24)) / 2
                Me.Lbl_Val7.Text = (RealTimeData(42) + RealTimeData(43)) / 20
            ElseIf ModConfig(122) = 3 Then
                Me.Lbl_Val4.Text = RealTimeData(23)
                Me.Lbl_Val7.Text = RealTimeData(42) / 10
            ElseIf ModConfig(122) = 0 Then
                Me.Lbl_Val1.Text = (RealTimeData(20) + RealTimeData(21) + RealTimeData(22)) / 3
                Me.Lbl_Val4.Text = (RealTimeData(23) + RealTimeData(24) + RealTimeData(25)) / 3
                Me.Lbl_Val7.Text = (RealTimeData(42) + RealTimeData(43) + RealTimeData(44)) / 30
            End If
            ' The raw value is in hundredths, so 5000 shows as "50.00".
            Me.Lbl_Val10.Text = Format(RealTimeData(29) / 100, "##0.00")
            '---有功功率
            Dim tmpvalue As String = Format((Cint32(Cuint32(RealTimeData(57)) * 65536 + RealTimeData(56)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Lbl_Val11.Text = CLng(Val(tmpvalue))
            End If
            Me.Lbl_Val11.Text = tmpvalue
            '---无功功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(65)) * 65536 + RealTimeData(64)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Lbl_Val15.Text = CLng(Val(tmpvalue))
            End If
            Me.Lbl_Val15.Text = tmpvalue
            '---视在功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(73)) * 65536 + RealTimeData(72)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Lbl_Val19.Text = CLng(Val(tmpvalue))
            End If
            Me.Lbl_Val19.Text = tmpvalue
            ' Cint16 is applied before the /100 scale, so a raw 85 shows as "0.85".
            Me.Lbl_Val23.Text = Format(Cint16(RealTimeData(77)) / 100, "0.00")


            '电压电流
            If ModConfig(122) = 1 Then
                ' This second reading group follows the same ModConfig(122) pattern as the first,
                ' using registers 0 to 2 for Label37 and 3 to 5 for Label35. Mode 3 takes register
                ' 3 alone.
                Me.Label37.Text = (RealTimeData(0) + RealTimeData(1) + RealTimeData(2)) / 3
            ElseIf ModConfig(122) = 2 Then
                Me.Label37.Text = (RealTimeData(0) + RealTimeData(1)) / 2
                Me.Label35.Text = (RealTimeData(3) + RealTimeData(4)) / 2
            ElseIf ModConfig(122) = 3 Then
                Me.Label35.Text = RealTimeData(3)
            ElseIf ModConfig(122) = 0 Then
                Me.Label37.Text = (RealTimeData(0) + RealTimeData(1) + RealTimeData(2)) / 3
                Me.Label35.Text = (RealTimeData(3) + RealTimeData(4) + RealTimeData(5)) / 3
            End If
            ' Label31 is scaled by 100, so a raw 5000 shows as "50.00".
            Me.Label31.Text = Format(RealTimeData(9) / 100, "##0.00")
            '---有功功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(107)) * 65536 + RealTimeData(106)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Label29.Text = CLng(Val(tmpvalue))
            End If
            Me.Label29.Text = tmpvalue
            '---无功功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(105)) * 65536 + RealTimeData(104)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Label27.Text = CLng(Val(tmpvalue))
            End If
            Me.Label27.Text = tmpvalue
            '-------||------------------------------------燃气开关状态
            If BitDataN(BitData(36), 14) Then
                Me.Line_Opened.Visible = False
                Me.Line_Closed.Visible = True
            Else
                Me.Line_Opened.Visible = True
                Me.Line_Closed.Visible = False
            End If

            ' These averages ignore ModConfig(122) and always use three registers each.
            Me.Label54.Text = (RealTimeData(375) + RealTimeData(376) + RealTimeData(377)) / 3
            Me.Label52.Text = (RealTimeData(378) + RealTimeData(379) + RealTimeData(380)) / 3
            Me.Label33.Text = (RealTimeData(385) + RealTimeData(386) + RealTimeData(387)) / 3

            ' Label49 uses the same hundredths scaling as Lbl_Val10 and Label31.
            Me.Label49.Text = Format(RealTimeData(384) / 100, "##0.00")
            '---有功功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(367)) * 65536 + RealTimeData(366)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Label48.Text = CLng(Val(tmpvalue))
            End If
            Me.Label48.Text = tmpvalue
            '---无功功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(369)) * 65536 + RealTimeData(368)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Label41.Text = CLng(Val(tmpvalue))
            End If
            Me.Label41.Text = tmpvalue
            '---视在功率
            tmpvalue = Format((Cint32(Cuint32(RealTimeData(371)) * 65536 + RealTimeData(370)) / 10), "####0.0")
            If Val(tmpvalue) >= 1000 Then
                Me.Label39.Text = CLng(Val(tmpvalue))
            End If
            Me.Label39.Text = tmpvalue
            Me.Label25.Text = Format(Cint16(RealTimeData(372)) / 100, "0.00")

            '-------||------------------------------------燃气开关状态
            If BitDataN(BitData(44), 14) Then
                Me.LineShape5.Visible = False
                Me.LineShape4.Visible = True
            Else
                Me.LineShape5.Visible = True
                Me.LineShape4.Visible = False
            End If

            '---------------------------
            If BitDataN(BitData(0), 0) Then
                Call LedDisplayN_Red(Me.PictureBox1, BitData(0), 0)
            ElseIf BitDataN(RealTimeData(388), 0) Then
                Call LedDisplayN_Red(Me.PictureBox1, RealTimeData(388), 0)
            End If


            ' Each lamp helper receives the picture box, the source word and the bit number, and
            ' it is called on every tick that reaches this point.
            Call LedDisplayN_Yellow(Me.PictureBox7, BitData(0), 1)

            Call LedDisplayN_Green(Me.PictureBox8, BitData(36), 14)

            Call LedDisplayN_Green(Me.PictureBox9, BitData(44), 13)

            Call LedDisplayN_Red(Me.PictureBox26, BitData(44), 2)
            Call LedDisplayN_Red(Me.PictureBox6, BitData(36), 14)

            ' PictureBox3 and PictureBox4 follow the same BitData(0) bits 9 and 10 used for the
            ' start-mode index. PictureBox5 follows the bit that adds the minus sign to Label12.
            Call LedDisplayN_Red(Me.PictureBox3, BitData(0), 9)
            Call LedDisplayN_Red(Me.PictureBox4, BitData(0), 10)
            Call LedDisplayN_Red(Me.PictureBox5, BitData(44), 7)

            ' PictureBox2 is only refreshed when RealTimeData(109) is at least 44.
            If RealTimeData(109) >= 44 Then
                Call LedDisplayN_Red(Me.PictureBox2, BitData(44), 9)
            End If

            ' This runs after the language block, so the BitData(39), 15 test alone decides
            ' whether Label20 is shown when the tick ends. The earlier Visible assignments only
            ' last if an exception stops the tick before this point.
            If BitDataN(BitData(39), 15) Then
                Me.Label20.Visible = True
            Else
                Me.Label20.Visible = False
            End If

            ' Label25's text is set above regardless of this test, which only decides whether it
            ' is shown.
            If BitDataN(BitData(44), 10) Then
                Me.Label25.Visible = True
            Else
                Me.Label25.Visible = False
            End If


        Catch de As System.Exception

        End Try

    End Sub

#End Region

End Class
