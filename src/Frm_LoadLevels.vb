''' <summary>
''' Edits load-level and fixed-power settings held in IndataConfig, in a block starting at
''' Start_Add, along with a set of fixed-index parameters and per-user permission checkboxes.
''' ReadValue copies stored values into the sliders, MyControl fields and checkboxes, and WriteValue
''' copies them back; EnabledChanged picks one of the two by ReadWriteFlag, and closing the form
''' also writes. TrackBar2 holds active power, and TrackBar3 holds either reactive power or a power
''' factor, depending on whether RadioButton3 or RadioButton4 is checked. The change handlers derive
''' the other quantity, clamp it to the kvar rating and pass the result between modes through
''' kvarPer and PFFloat, while Start_chuli lets ReadValue set controls without running that math.
''' Buttons 1 to 4 fill JZDataBuf with values for sending, and Timer1 redraws current-value labels
''' from ModConfig.
''' </summary>
Public Class Frm_LoadLevels
    ''' <summary>
    ''' Power factor computed in kvar mode, rounded to 3 or 4 decimals. RadioButton_Process uses it
    ''' to seed TrackBar3 when switching to power-factor mode, so the operating point carries over.
    ''' </summary>
    Private PFFloat As Single
    ''' <summary>
    ''' Reactive setpoint in tenths of a percent of the offset-62 rating, so 1000 means 100.0%.
    ''' ReadValue loads it from offset 54, power-factor mode recomputes it and caps it at 1000, and
    ''' WriteValue stores it back to offset 54 when RadioButton4 is checked.
    ''' </summary>
    Private kvarPer As UInt16
    ''' <summary>
    ''' Base index for every Start_Add + n access into IndataConfig and ModConfig. It must be set in
    ''' Load before any handler that indexes with it runs.
    ''' </summary>
    Private Start_Add As Integer
    ''' <summary>
    ''' When False, the TrackBar2, TrackBar3 and radio Click handlers skip their recalculation.
    ''' ReadValue clears it while it seeds the radio choice and TrackBar3.
    ''' </summary>
    Private Start_chuli As Boolean = True
    ''' <summary>
    ''' Uses the Enabled toggle as a load/save trigger: a ReadWriteFlag of 1 reloads the controls
    ''' from IndataConfig, and any other value stores the control values into it.
    ''' </summary>
    Private Sub Frm_LoadLevels_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadWriteFlag = 1 Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub
    Private Sub Frm_LoadLevels_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is stopped before the final WriteValue so that no further tick refreshes
        ' labels on the closing form.
        Timer1.Enabled = False
        WriteValue()
    End Sub

    ''' <summary>
    ''' The order matters here. Start_Add is set before ComboBox1_SelectedIndexChanged and ReadValue
    ''' index with it, and the combo handler raises TrackBar2.Minimum to 0 before TrackBar2 is
    ''' assigned.
    ''' </summary>
    Private Sub Frm_LoadLevels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Start_chuli = True
        Linguister()
        Start_Add = IXVAVIK_PY8
        Timer1.Enabled = True
        GroupBox8.Visible = True
        GroupBox7.Visible = True
        GroupBox18.Visible = True
        GroupBox17.Visible = True
        ComboBox1_SelectedIndexChanged(sender, e)
        ' If TrackBar2 rejects the converted stored value, for example a negative number below its
        ' Minimum of 0, the absolute value is assigned instead.
        Try
            TrackBar2.Value = Cint16(IndataConfig(Start_Add + 52))
        Catch ex As Exception
            TrackBar2.Value = Math.Abs(Cint16(IndataConfig(Start_Add + 52)))
        End Try
        ReadValue()
    End Sub
    ''' <summary>
    ''' When InitValue(1) is 0, sets Chinese captions on the labels, group boxes, buttons, combo
    ''' items and MyControl names. Otherwise it sets English text on CheckBox30, MyControl19 and
    ''' MyControl18 and leaves every other caption unchanged.
    ''' </summary>
    Private Sub Linguister()
        If InitValue(1) = 0 Then
            Label13.Text = "输出"
            Label14.Text = "输入"
            GroupBox3.Text = "负载大小控制"
            GroupBox4.Text = "最小带载百分比"
            GroupBox14.Text = "设置值"
            GroupBox6.Text = "固定功率输出模式"
            GroupBox8.Text = "有功功率"
            GroupBox7.Text = "无功功率"
            GroupBox13.Text = "模式选择"
            GroupBox9.Text = "当前数值"
            GroupBox12.Text = "当前数值"
            GroupBox10.Text = "当前数值"
            GroupBox11.Text = "当前数值"
            Button1.Text = "设置"
            Button2.Text = "设置"
            Button3.Text = "设置"
            Button4.Text = "设置"
            ' The list is cleared first so that repeated calls do not duplicate the entries. The
            ' order of the three items fixes the SelectedIndex that Button2 sends.
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("发电控制模式")
            ComboBox1.Items.Add("市电控制模式")
            ComboBox1.Items.Add("负载接收模式")
            MyControl1.CName = "SG-DG最大并网时间"
            MyControl2.CName = "非固定功率主发最小带载百分比"
            MyControl3.CName = "固定功率最大带载百分比"
            MyControl4.CName = "负载接收最大带载百分比"
            MyControl5.CName = "SG带载时DG停机卸载百分比"
            MyControl6.CName = "轴发最大并联主发机组数"
            MyControl7.CName = "降功率设置"
            MyControl8.CName = "岸电接收最大带载百分比"
            MyControl9.CName = "发电接收最大带载百分比"
            MyControl10.CName = "岸电分闸设置值"
            MyControl11.CName = "岸电额定无功功率"
            MyControl12.CName = "岸电额定有功功率"
            MyControl13.CName = "岸电最大并联主发机组数"
            MyControl14.CName = "SC-DG最大并网时间SC_DG"
            MyControl15.CName = "模式转换失败延时"
            MyControl17.CName = "功率不足SG开机%"
            MyControl16.CName = "功率充足SG停机%"
            CheckBox30.Text = "卸载失败分闸"
            MyControl19.CName = "设置值"
            MyControl18.CName = "延时值"
        Else
            CheckBox30.Text = "Unload Fault Open"
            MyControl19.CName = "SetVal"
            MyControl18.CName = "Delay"
        End If
    End Sub
    ''' <summary>
    ''' Reads from ModConfig rather than IndataConfig, so these labels stay independent of slider
    ''' edits. P is activeSetpoint/10 percent of offset 61, Q is reactiveSetpoint/10 percent of
    ''' offset 62, and PF = P/sqrt(P²+Q²). Example: activeSetpoint 800, ratedKw 1000, ratedKvar 600
    ''' and reactiveSetpoint 500 give P 800 kW, Q 300 kvar and PF 800/854.4 ≈ 0.94.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim ratedKvar As Single = ModConfig(Start_Add + 62)
        Dim ratedKw As UInt16 = ModConfig(Start_Add + 61)
        Dim activeSetpoint As UInt16 = ModConfig(Start_Add + 52)
        Dim reactiveSetpoint As UInt16 = ModConfig(Start_Add + 54)
        Dim PF As Single
        ' If both products are zero the formula would divide 0 by 0, so PF stays at 0 and shows as
        ' 0.00.
        If (ratedKw * (activeSetpoint / 10) <> 0) Or (ratedKvar * (reactiveSetpoint / 10) <> 0) Then
            PF = (activeSetpoint / 10) * ratedKw / 100 / Math.Sqrt((activeSetpoint / 10 * ratedKw / 100) ^ 2 + (ratedKvar * reactiveSetpoint / 1000) ^ 2)
        End If
        ' Both branches show the same numbers. Reactive mode leads with the percent, and
        ' power-factor mode leads with the PF.
        If RadioButton3.Checked Then
            Label20.Text = Format(reactiveSetpoint / 10, "###0.0") & "%(" & Format(ratedKvar * reactiveSetpoint / 1000, "0.0") & "kvar " & Format(PF, "0.00") & " lag)"
        Else
            Label20.Text = Format(PF, "0.00") & " lag (" & Format(ratedKvar * reactiveSetpoint / 1000, "0.0") & "kvar " & Format(reactiveSetpoint / 10, "###0.0") & "%)"
        End If
        ' Label16 shows offset 40 and Label19 shows offset 52, each as tenths of a percent plus kW
        ' of the offset-61 rating.
        Label16.Text = Format(ModConfig(Start_Add + 40) / 10, "###0.0") & "%(" & Format(Val(ratedKw) * ModConfig(Start_Add + 40) / 1000, "###0.0") & "kW)"
        Label19.Text = Format(Cint16(activeSetpoint) / 10, "###0.0") & "%(" & Format(ratedKw * Cint16(activeSetpoint) / 1000, "###0.0") & " kW)"
    End Sub
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' Example: a Value of 350 with a rating of 2000 at offset 61 shows "35.0%(700.0 kW)".
        Label18.Text = Format(TrackBar1.Value / 10, "###0.0") & "%(" & Format(IndataConfig(Start_Add + 61) * TrackBar1.Value / 1000, "0.0") & " kW)"
    End Sub
    ''' <summary>
    ''' Called on a radio click and from ReadValue. In reactive mode it restores TrackBar3 from
    ''' kvarPer, computes the PF from TrackBar2 and TrackBar3, and keeps it in PFFloat. In PF mode
    ''' it seeds TrackBar3 with PFFloat × 1000, derives the kvar and clamps it to the rating.
    ''' </summary>
    Public Sub RadioButton_Process()
        Dim WuGong As Single
        Dim PF As Single
        Dim RatedWuGong As UInt16
        Dim YouGong As UInt16
        If RadioButton3.Checked Then
            TrackBar3.Value = kvarPer
            ' Only a negative TrackBar2 is limited here: if its magnitude exceeds TrackBar1, it is
            ' pulled to one step inside it. Example: TrackBar1 300 and TrackBar2 −400 give −299.
            ' Positive values are left unchanged.
            If TrackBar2.Value > 0 Then
            ElseIf Math.Abs(TrackBar2.Value) > TrackBar1.Value Then
                TrackBar2.Value = -1 * TrackBar1.Value + 1
            End If
            WuGong = IndataConfig(Start_Add + 62)
            If (TrackBar2.Value * IndataConfig(Start_Add + 61) <> 0) Or (TrackBar3.Value * WuGong <> 0) Then
                PF = TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000 / Math.Sqrt((TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2 + (WuGong * TrackBar3.Value / 1000) ^ 2)
            End If
            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") & "%(" & Format(WuGong * TrackBar3.Value / 1000, "###0.0") & "kvar " & Format(PF, "###0.00") & " lag)"
            ' Example: CInt(PF × 10000)/10000 keeps four decimals, so 0.93633 becomes 0.9363.
            PFFloat = CInt(PF * 10000) / 10000

        ElseIf RadioButton4.Checked Then
            ' Math.Abs covers a negative PFFloat, which kvar mode produces when TrackBar2 is
            ' negative.
            TrackBar3.Value = Math.Abs(PFFloat) * 1000
            RatedWuGong = IndataConfig(Start_Add + 62)
            YouGong = IndataConfig(Start_Add + 61)
            ' Q = sqrt(P²/pf² − P²), with P = TrackBar2 × YouGong/1000 and pf = TrackBar3/1000.
            ' Example: TrackBar2 800, YouGong 1000 and TrackBar3 800 give P 800 kW and Q =
            ' sqrt(1,000,000 − 640,000) = 600 kvar. If TrackBar3 is 0, WuGong stays at 0.
            If TrackBar3.Value / 10 <> 0 Then
                WuGong = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong / 1000) ^ 2)
            End If
            ' With a zero kvar rating no percent can be formed, so Label22 shows "---".
            If RatedWuGong <> 0 Then
                If (WuGong / RatedWuGong * 100) <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "###0.00") & " lag(" & Format(WuGong, "###0.0") & " kvar:" & Format(WuGong / RatedWuGong * 100, "0.0") & "%)"
                    kvarPer = WuGong / RatedWuGong * 1000
                ElseIf (WuGong / RatedWuGong * 100) > 100 Then
                    If (YouGong <> 0) And (TrackBar3.Value <> 100) Then
                        TrackBar2.Value = RatedWuGong * TrackBar3.Value * 1000 / (YouGong * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                    End If
                    ' Here the label shows the rating itself, and kvarPer is capped at 1000, which
                    ' is 100.0%.
                    If WuGong > RatedWuGong Then
                        Label22.Text = Format(TrackBar3.Value / 1000, "###0.00") & " lag(" & Format(RatedWuGong, "###0.0") & " kvar: 100.0%)"
                        kvarPer = 1000
                    Else
                        If TrackBar3.Value / 10 <> 0 Then
                            WuGong = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong / 1000) ^ 2)
                        End If
                        Label22.Text = Format(TrackBar3.Value / 1000, "###0.00") & " lag(" & Format(WuGong, "###0.0") & " kvar: 100.0%)"
                        kvarPer = 1000
                    End If
                End If
            Else
                Label22.Text = "---"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so setting Checked in code, as ReadValue does,
    ''' does not run this handler. That is why ReadValue calls RadioButton_Process itself.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.Click, RadioButton4.Click
        If Start_chuli Then RadioButton_Process()
    End Sub
    ''' <summary>
    ''' Recalculates Label22, kvarPer or PFFloat when TrackBar3 moves. Reactive mode matches
    ''' RadioButton_Process without the TrackBar2 limit. PF mode first enforces a lower bound on the
    ''' power factor and then applies the same kvar clamp.
    ''' </summary>
    Public Sub TrackBar3_process()
        Dim WuGong As Single, PF As Single
        Dim RatedWuGong As UInt16, YouGong As UInt16
        If RadioButton3.Checked Then
            WuGong = IndataConfig(Start_Add + 62)
            If (TrackBar2.Value * IndataConfig(Start_Add + 61) <> 0) Or (TrackBar3.Value * WuGong <> 0) Then
                PF = TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000 / Math.Sqrt((TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2 + (WuGong * TrackBar3.Value / 1000) ^ 2)
            End If
            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") & "%(" & Format(WuGong * TrackBar3.Value / 1000, "0.0") & "kvar " & Format(PF, "0.00") & " lag)"
            PFFloat = CInt(PF * 10000) / 10000
        ElseIf RadioButton4.Checked Then
            Dim kvarPercent As Single
            RatedWuGong = IndataConfig(Start_Add + 62)
            YouGong = IndataConfig(Start_Add + 61)
            If (TrackBar2.Value * YouGong <> 0) Or (YouGong <> 0) Then
                ' The value computed is the lowest power factor at which the current active power
                ' stays within the kvar rating: P/sqrt(P²+Qrated²). Example: P 800 and a rating of
                ' 600 give 0.8, so a TrackBar3 below 800 is raised to 800. That assignment raises
                ' TrackBar3_ValueChanged and runs this method again with the new value.
                kvarPercent = TrackBar2.Value * YouGong / 1000 / Math.Sqrt((TrackBar2.Value * YouGong / 1000) ^ 2 + (RatedWuGong) ^ 2)
                If kvarPercent * 1000 > TrackBar3.Value Then TrackBar3.Value = kvarPercent * 1000
                ' When TrackBar3 is 0 or this expression comes out as zero, the square root is
                ' skipped and WuGong stays at 0.
                If ((TrackBar2.Value * YouGong) ^ 2 / ((TrackBar3.Value / 100) ^ 2) - (TrackBar2.Value * YouGong) ^ 2 <> 0) And (TrackBar3.Value / 100 <> 0) Then
                    WuGong = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong / 1000) ^ 2)
                End If
            End If
            If RatedWuGong <> 0 Then
                If (WuGong / RatedWuGong * 100) <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(WuGong, "0.0") & " kvar:" & Format(WuGong / RatedWuGong * 100, "0.0") & "%)"
                    kvarPer = WuGong / RatedWuGong * 1000
                ElseIf (WuGong / RatedWuGong * 100) > 100 Then
                    If (YouGong <> 0) And (TrackBar3.Value <> 100) Then
                        ' This is the same active-power cut as in RadioButton_Process, and
                        ' assigning TrackBar2 here runs its ValueChanged handler as well.
                        TrackBar2.Value = RatedWuGong * TrackBar3.Value * 1000 / (YouGong * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                    End If
                    If WuGong > RatedWuGong Then
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(RatedWuGong, "0.0") & " kvar: 100.0%)"
                        kvarPer = 1000
                    Else
                        If ((TrackBar2.Value * YouGong) ^ 2 / ((TrackBar3.Value / 100) ^ 2) - (TrackBar2.Value * YouGong) ^ 2 <> 0) And (TrackBar3.Value / 100 <> 0) Then
                            WuGong = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong / 1000) ^ 2)
                        End If
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(WuGong, "0.0") & " kvar: 100.0%)"
                        kvarPer = 1000
                    End If
                End If
            Else
                Label22.Text = "---"
            End If
        End If
    End Sub
    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        If Start_chuli Then TrackBar3_process()
    End Sub

    ''' <summary>
    ''' 输入功率
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        Dim WuGong As Single
        Dim PF As Single
        ' Does nothing while Start_chuli is False. Otherwise it redraws Label24 with the active
        ' percent and kW, then redoes the Label22 calculation for whichever mode is checked.
        If Start_chuli = False Then Exit Sub
        If RadioButton3.Checked Then
            WuGong = IndataConfig(Start_Add + 62)
            If (TrackBar2.Value * IndataConfig(Start_Add + 61) <> 0) Or (TrackBar3.Value * WuGong <> 0) Then
                PF = TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000 / Math.Sqrt((TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2 + (TrackBar3.Value * WuGong / 1000) ^ 2)
            End If
            ' Negative values format with a sign. Example: TrackBar2 −150 with a rating of 2000
            ' shows "-15.0%(-300.0kW)".
            Label24.Text = Format(TrackBar2.Value / 10, "###0.0") & "%(" & Format(IndataConfig(Start_Add + 61) * TrackBar2.Value / 1000, "0.0") & "kW)"
            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") & "%(" & Format(WuGong * TrackBar3.Value / 1000, "0.0") & "kvar " & Format(PF, "0.00") & " lag)"
            ' Rounded to three decimals.
            PFFloat = CInt(PF * 1000) / 1000
        ElseIf RadioButton4.Checked Then
            ' In PF mode, derives the kvar for the new active power at the pf held in TrackBar3,
            ' reading the ratings at offsets 61 and 62 directly each time.
            If ((TrackBar2.Value * IndataConfig(Start_Add + 61)) ^ 2 / ((TrackBar3.Value / 100) ^ 2) - (TrackBar2.Value * IndataConfig(Start_Add + 61)) ^ 2 <> 0) And (TrackBar3.Value / 100 <> 0) Then
                WuGong = Math.Sqrt(((TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2)
            End If
            Label24.Text = Format(TrackBar2.Value / 10, "###0.0") & "%(" & Format(IndataConfig(Start_Add + 61) * TrackBar2.Value / 1000, "0.0") & "kW)"
            If IndataConfig(Start_Add + 62) <> 0 Then
                If (WuGong / IndataConfig(Start_Add + 62) * 100) <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(WuGong, "0.0") & " kvar:" & Format(WuGong / IndataConfig(Start_Add + 62) * 100, "0.0") & "%)"
                    kvarPer = WuGong / IndataConfig(Start_Add + 62) * 1000
                ElseIf (WuGong / IndataConfig(Start_Add + 62) * 100) > 100 Then
                    If (IndataConfig(Start_Add + 61) <> 0) And (TrackBar3.Value <> 100) Then
                        ' Assigning TrackBar2 inside its own ValueChanged handler re-enters this
                        ' handler with the reduced value before the outer call goes on.
                        TrackBar2.Value = IndataConfig(Start_Add + 62) * TrackBar3.Value * 1000 / (IndataConfig(Start_Add + 61) * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                    End If
                    If WuGong > IndataConfig(Start_Add + 62) Then
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(IndataConfig(Start_Add + 62), "0.0") & " kvar: 100.0%)"
                        kvarPer = 1000
                    Else
                        If ((TrackBar2.Value * IndataConfig(Start_Add + 61)) ^ 2 / ((TrackBar3.Value / 100) ^ 2) - (TrackBar2.Value * IndataConfig(Start_Add + 61)) ^ 2 <> 0) And (TrackBar3.Value / 100 <> 0) Then
                            WuGong = Math.Sqrt(((TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2)
                        End If
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(WuGong, "0.0") & " kvar: 100.0%)"
                        kvarPer = 1000
                    End If
                End If
            Else
                Label22.Text = "---"
            End If
        End If
    End Sub
    ''' <summary>
    ''' 功率与负载方式共同处理
    ''' </summary>
    ''' <param name="WuGong"></param>
    ''' <param name="YouGong"></param>
    ''' <remarks></remarks>
    Private Sub CommanSub(ByVal WuGong As Integer, ByVal YouGong As Integer)
        ' By use, WuGong is the kvar rating and YouGong the kW rating. The local PF first holds
        ' that rating and, in PF mode, the derived kvar, while PFValue holds the power factor. The
        ' zero checks use TrackBar3/1000 and a full-scale value of 1000.
        Dim PF As Single
        Dim PFValue As Single
        If RadioButton3.Checked Then
            PF = WuGong
            If (TrackBar2.Value * YouGong <> 0) Or (TrackBar3.Value * PF <> 0) Then
                PFValue = TrackBar2.Value * YouGong / 1000 / Math.Sqrt((TrackBar2.Value * YouGong / 1000) ^ 2 + (PF * TrackBar3.Value / 1000) ^ 2)
            End If
            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") & "%(" & Format(PF * TrackBar3.Value / 1000, "0.0") & "kvar " & Format(PFValue, "0.00") & " lag)"
            ' Three decimals, as in TrackBar2_ValueChanged and ComboBox1_SelectedIndexChanged.
            PFFloat = CInt(PFValue * 1000) / 1000
        ElseIf RadioButton4.Checked Then
            If ((TrackBar2.Value * YouGong) ^ 2 / ((TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong) ^ 2 <> 0) And (TrackBar3.Value / 1000 <> 0) Then
                PF = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong / 1000) ^ 2)
            End If
            If WuGong <> 0 Then
                If (PF / WuGong * 100) <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(PF, "0.0") & " kvar:" & Format(PF / WuGong * 100, "0.0") & "%)"
                    kvarPer = PF / WuGong * 1000
                ElseIf (PF / WuGong * 100) > 100 Then
                    If (YouGong <> 0) And (TrackBar3.Value <> 1000) Then
                        ' Keeps the sign of TrackBar2 when clamping: a negative value becomes the
                        ' negative of the clamped magnitude, and a zero value is left unchanged.
                        If TrackBar2.Value > 0 Then
                            TrackBar2.Value = WuGong * TrackBar3.Value * 1000 / (YouGong * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                        ElseIf TrackBar2.Value < 0 Then
                            TrackBar2.Value = -1 * CInt(WuGong * TrackBar3.Value * 1000 / (YouGong * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value)))
                        End If
                    End If
                    If ((TrackBar2.Value * YouGong) ^ 2 / ((TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong) ^ 2 <> 0) And (TrackBar3.Value / 1000 <> 0) Then
                        PF = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2 / (TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong / 1000) ^ 2)
                    End If

                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") & " lag(" & Format(PF, "0.0") & " kvar: 100.0%)"
                    kvarPer = 1000
                End If
            Else
                Label22.Text = "---"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs on a new selection and once from Load. It sets TrackBar2.Minimum to 0, which also lifts
    ''' a negative TrackBar2 to 0, and it writes Label22 in the reactive-mode format whichever radio
    ''' button is checked.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim YouGong As Single
        GroupBox8.Visible = True
        GroupBox7.Visible = True
        GroupBox18.Visible = True
        GroupBox17.Visible = True
        Label13.Visible = False
        Label14.Visible = False
        TrackBar2.Minimum = 0
        Label18.Text = Format(TrackBar1.Value / 10, "###0.0") & "%(" & Format(IndataConfig(Start_Add + 61) * TrackBar1.Value / 1000, "0.0") & " KW)"
        Label24.Text = Format(TrackBar2.Value / 10, "###0.0") & "%(" & Format(IndataConfig(Start_Add + 61) * TrackBar2.Value / 1000, "0.0") & "kW)"
        ' YouGong here holds the offset-62 kvar rating, and WuGong receives the power factor.
        YouGong = IndataConfig(Start_Add + 62)
        Dim WuGong As Single
        If (TrackBar2.Value * IndataConfig(Start_Add + 61) <> 0) Or (TrackBar3.Value * YouGong <> 0) Then
            WuGong = TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000 / Math.Sqrt((TrackBar2.Value * IndataConfig(Start_Add + 61) / 1000) ^ 2 + (YouGong * TrackBar3.Value / 1000) ^ 2)
        End If
        Label22.Text = Format(TrackBar3.Value / 10, "###0.0") & "%(" & Format(YouGong * TrackBar3.Value / 1000, "0.0") & "kvar " & Format(WuGong, "0.00") & " lag)"
        ' The PF is kept to three decimals and becomes the seed for TrackBar3 if the user switches
        ' to PF mode next.
        PFFloat = CInt(WuGong * 1000) / 1000
    End Sub
    Private Sub ReadValue()
        Try
            ' The panel's visibility follows the menu item, and WriteValue saves the permission
            ' checkboxes only while the panel is visible. Each row below reads one flag for two
            ' users, at 1435 and 1574, with the same pair of further arguments.
            If FrmMain.操作权限ToolStripMenuItem.Checked Then UserLevel_PL.Visible = True Else UserLevel_PL.Visible = False

            '======================================================================
            User1_CB1.Checked = readLevel(1435, 55, 40) : User2_CB1.Checked = readLevel(1574, 55, 40)
            User1_CB2.Checked = readLevel(1435, 55, 52) : User2_CB2.Checked = readLevel(1574, 55, 52)
            User1_CB3.Checked = readLevel(1435, 55, 53) : User2_CB3.Checked = readLevel(1574, 55, 53)

            User1_CB5.Checked = readLevel(1435, 88, 50) : User2_CB5.Checked = readLevel(1574, 88, 50)
            User1_CB6.Checked = readLevel(1435, 88, 51) : User2_CB6.Checked = readLevel(1574, 88, 51)
            User1_CB7.Checked = readLevel(1435, 88, 52) : User2_CB7.Checked = readLevel(1574, 88, 52)
            User1_CB8.Checked = readLevel(1435, 88, 53) : User2_CB8.Checked = readLevel(1574, 88, 53)
            User1_CB9.Checked = readLevel(1435, 88, 54) : User2_CB9.Checked = readLevel(1574, 88, 54)
            User1_CB10.Checked = readLevel(1435, 88, 56) : User2_CB10.Checked = readLevel(1574, 88, 56)
            User1_CB11.Checked = readLevel(1435, 88, 57) : User2_CB11.Checked = readLevel(1574, 88, 57)
            User1_CB12.Checked = readLevel(1435, 88, 102) : User2_CB12.Checked = readLevel(1574, 88, 102)
            User1_CB13.Checked = readLevel(1435, 88, 103) : User2_CB13.Checked = readLevel(1574, 88, 103)
            User1_CB14.Checked = readLevel(1435, 88, 104) : User2_CB14.Checked = readLevel(1574, 88, 104)
            User1_CB15.Checked = readLevel(1435, 88, 105) : User2_CB15.Checked = readLevel(1574, 88, 105)
            User1_CB16.Checked = readLevel(1435, 88, 106) : User2_CB16.Checked = readLevel(1574, 88, 106)
            User1_CB17.Checked = readLevel(1435, 88, 111) : User2_CB17.Checked = readLevel(1574, 88, 111)
            User1_CB18.Checked = readLevel(1435, 88, 110) : User2_CB18.Checked = readLevel(1574, 88, 110)
            User1_CB19.Checked = readLevel(1435, 88, 99) : User2_CB19.Checked = readLevel(1574, 88, 99)
            User1_CB20.Checked = readLevel(1435, 88, 100) : User2_CB20.Checked = readLevel(1574, 88, 100)
            User1_CB21.Checked = readLevel(1435, 88, 101) : User2_CB21.Checked = readLevel(1574, 88, 101)

            CheckBox4.Checked = readLevel(1435, 88, 41) : CheckBox3.Checked = readLevel(1574, 88, 41)
            '======================================================================

            Start_chuli = False
            ' Start_chuli was cleared just above, so checking RadioButton3 and loading TrackBar3
            ' from offset 54 run no recalculation, and the stored tenths-of-percent value lands in
            ' TrackBar3 as kvar.
            RadioButton3.Checked = True
            kvarPer = IndataConfig(Start_Add + 54)
            TrackBar3.Value = kvarPer
            Start_chuli = True
            ' Assigning TrackBar2 runs TrackBar2_ValueChanged in reactive mode, which fills
            ' Label24 and Label22 and sets PFFloat.
            TrackBar1.Value = IndataConfig(Start_Add + 40)
            TrackBar2.Value = IndataConfig(Start_Add + 52)
            ' Run in reactive mode first so that PFFloat reflects the loaded values. If offset 53
            ' is 1, switching to RadioButton4 and running the method again turns that PF into the
            ' TrackBar3 position. Setting Checked raises no Click, so the calls are made
            ' explicitly.
            RadioButton_Process()
            If IndataConfig(Start_Add + 53) = 1 Then
                RadioButton4.Checked = True
                RadioButton_Process()
            Else
                RadioButton3.Checked = True
                ' In reactive mode, TrackBar3 is set back to the stored kvar percent.
                TrackBar3.Value = kvarPer
            End If

            Start_chuli = True
            MyControl1.CTrackValue = IndataConfig(1117)
            MyControl2.CTrackValue = IndataConfig(1118)
            MyControl3.CTrackValue = IndataConfig(1119)
            MyControl4.CTrackValue = IndataConfig(1120)
            MyControl5.CTrackValue = IndataConfig(1121)
            ' A stored value outside 1 to 16 is shown as 16.
            If IndataConfig(1123) < 1 Or IndataConfig(1123) > 16 Then
                MyControl6.CTrackValue = 16
            Else
                MyControl6.CTrackValue = IndataConfig(1123)
            End If
            MyControl7.CTrackValue = IndataConfig(1124)

            MyControl8.CTrackValue = IndataConfig(1169)
            MyControl9.CTrackValue = IndataConfig(1170)
            MyControl10.CTrackValue = IndataConfig(1171)
            MyControl12.CTrackValue = IndataConfig(1172)
            MyControl11.CTrackValue = IndataConfig(1173)
            MyControl13.CTrackValue = IndataConfig(1178)
            MyControl14.CTrackValue = IndataConfig(1177)

            ' These three fields load only under this condition, and WriteValue saves them under
            ' the same test, so a round trip keeps them consistent.
            If RealTimeData(109) >= 68 Or ComData_Err Or Com_Err Then
                MyControl17.CTrackValue = IndataConfig(1167)
                MyControl15.CTrackValue = IndataConfig(1166)
                MyControl16.CTrackValue = IndataConfig(1168)
            End If

            ' The stored number converts to Boolean, so any nonzero value checks the box.
            CheckBox30.Checked = IndataConfig(1108)
            MyControl19.CTrackValue = IndataConfig(1109)
            MyControl18.CTrackValue = IndataConfig(1110)

        Catch ex As Exception
            ' The error text is shown in a message box. Controls set before the failure keep their
            ' new values, and the rest keep their old ones.
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub WriteValue()
        Try

            ' Both conditions are needed: the menu item must be checked and ReadValue must have
            ' made the permission panel visible.
            If FrmMain.操作权限ToolStripMenuItem.Checked And UserLevel_PL.Visible Then
                '======================================================================
                writeLevel(1435, 55, 40, User1_CB1.Checked, 1) : writeLevel(1574, 55, 40, User2_CB1.Checked, 1)
                writeLevel(1435, 55, 52, User1_CB2.Checked, 1) : writeLevel(1574, 55, 52, User2_CB2.Checked, 1)
                writeLevel(1435, 55, 53, User1_CB3.Checked, 2) : writeLevel(1574, 55, 53, User2_CB3.Checked, 2)

                writeLevel(1435, 88, 50, User1_CB5.Checked, 1) : writeLevel(1574, 88, 50, User2_CB5.Checked, 1)
                writeLevel(1435, 88, 51, User1_CB6.Checked, 1) : writeLevel(1574, 88, 51, User2_CB6.Checked, 1)
                writeLevel(1435, 88, 52, User1_CB7.Checked, 1) : writeLevel(1574, 88, 52, User2_CB7.Checked, 1)
                writeLevel(1435, 88, 53, User1_CB8.Checked, 1) : writeLevel(1574, 88, 53, User2_CB8.Checked, 1)
                writeLevel(1435, 88, 54, User1_CB9.Checked, 1) : writeLevel(1574, 88, 54, User2_CB9.Checked, 1)
                writeLevel(1435, 88, 56, User1_CB10.Checked, 1) : writeLevel(1574, 88, 56, User2_CB10.Checked, 1)
                writeLevel(1435, 88, 57, User1_CB11.Checked, 1) : writeLevel(1574, 88, 57, User2_CB11.Checked, 1)
                writeLevel(1435, 88, 102, User1_CB12.Checked, 1) : writeLevel(1574, 88, 102, User2_CB12.Checked, 1)
                writeLevel(1435, 88, 103, User1_CB13.Checked, 1) : writeLevel(1574, 88, 103, User2_CB13.Checked, 1)
                writeLevel(1435, 88, 104, User1_CB14.Checked, 1) : writeLevel(1574, 88, 104, User2_CB14.Checked, 1)
                writeLevel(1435, 88, 105, User1_CB15.Checked, 1) : writeLevel(1574, 88, 105, User2_CB15.Checked, 1)
                writeLevel(1435, 88, 106, User1_CB16.Checked, 1) : writeLevel(1574, 88, 106, User2_CB16.Checked, 1)
                writeLevel(1435, 88, 111, User1_CB17.Checked, 1) : writeLevel(1574, 88, 111, User2_CB17.Checked, 1)
                writeLevel(1435, 88, 110, User1_CB18.Checked, 1) : writeLevel(1574, 88, 110, User2_CB18.Checked, 1)
                writeLevel(1435, 88, 99, User1_CB19.Checked, 1) : writeLevel(1574, 88, 99, User2_CB19.Checked, 1)
                writeLevel(1435, 88, 100, User1_CB20.Checked, 1) : writeLevel(1574, 88, 100, User2_CB20.Checked, 1)
                writeLevel(1435, 88, 101, User1_CB21.Checked, 1) : writeLevel(1574, 88, 101, User2_CB21.Checked, 1)
                writeLevel(1435, 88, 41, CheckBox4.Checked, 3) : writeLevel(1574, 88, 41, CheckBox3.Checked, 3)
                '======================================================================
            End If
            ' Slider values are stored as raw integers. Offset 53 records the mode, and offset 54
            ' always receives a kvar percent: kvarPer in PF mode and TrackBar3 in reactive mode.
            IndataConfig(Start_Add + 40) = TrackBar1.Value
            IndataConfig(Start_Add + 52) = TrackBar2.Value
            If RadioButton4.Checked Then
                IndataConfig(Start_Add + 53) = 1
                IndataConfig(Start_Add + 54) = kvarPer
            Else
                IndataConfig(Start_Add + 53) = 0
                IndataConfig(Start_Add + 54) = TrackBar3.Value
            End If
        Catch ex As Exception
        End Try
        ' These lines sit outside the Try, so they still run when the block above threw. An
        ' exception here reaches the caller.
        IndataConfig(1117) = MyControl1.CTrackValue
        IndataConfig(1118) = MyControl2.CTrackValue
        IndataConfig(1119) = MyControl3.CTrackValue
        IndataConfig(1120) = MyControl4.CTrackValue
        IndataConfig(1121) = MyControl5.CTrackValue
        IndataConfig(1123) = MyControl6.CTrackValue
        IndataConfig(1124) = MyControl7.CTrackValue

        IndataConfig(1169) = MyControl8.CTrackValue
        IndataConfig(1170) = MyControl9.CTrackValue
        IndataConfig(1171) = MyControl10.CTrackValue
        IndataConfig(1172) = MyControl12.CTrackValue
        IndataConfig(1173) = MyControl11.CTrackValue
        IndataConfig(1178) = MyControl13.CTrackValue
        IndataConfig(1177) = MyControl14.CTrackValue

        If RealTimeData(109) >= 68 Or ComData_Err Or Com_Err Then
            IndataConfig(1167) = MyControl17.CTrackValue
            IndataConfig(1166) = MyControl15.CTrackValue
            IndataConfig(1168) = MyControl16.CTrackValue
        End If
        ' IIf maps the checkbox to 1 or 0, which ReadValue turns back into Checked.
        IndataConfig(1108) = IIf(CheckBox30.Checked, 1, 0)
        IndataConfig(1109) = MyControl19.CTrackValue
        IndataConfig(1110) = MyControl18.CTrackValue
    End Sub
    ''' <summary>
    ''' Fills a one-element buffer with TrackBar1, sets ComCmd.WriteJZData to 8232 and sets WorkNum
    ''' to 8 last, after the data is in place.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = TrackBar1.Value
        ComCmd.WriteJZData = 8232
        WorkNum = 8
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ReDim JZDataBuf(0)
        ' Sends the combo index, 0 to 2, in the order Linguister adds the items.
        JZDataBuf(0) = ComboBox1.SelectedIndex
        WorkNum = 8
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = TrackBar2.Value
        ComCmd.WriteJZData = 8244
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Sends two words, the mode flag and then TrackBar3. Example: reactive mode at 50.0% sends {0,
    ''' 500}.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ReDim JZDataBuf(1)
        If RadioButton3.Checked Then
            JZDataBuf(0) = 0
            JZDataBuf(1) = TrackBar3.Value
        Else
            JZDataBuf(0) = 1
            ' TrackBar3 already holds PF times 1000 in this mode. Example: PF 0.8 is sent as 800.
            JZDataBuf(1) = TrackBar3.Value
        End If
        ComCmd.WriteJZData = 8245
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' The step buttons move a slider by one unit, which is 0.1% for TrackBar1 and TrackBar2. They
    ''' check the bounds first because TrackBar.Value throws outside Minimum to Maximum, and each
    ''' change raises ValueChanged.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If TrackBar1.Value > TrackBar1.Minimum Then TrackBar1.Value -= 1
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If TrackBar1.Value < TrackBar1.Maximum Then TrackBar1.Value += 1
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If TrackBar2.Value < TrackBar2.Maximum Then TrackBar2.Value += 1
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If TrackBar2.Value > TrackBar2.Minimum Then TrackBar2.Value -= 1
    End Sub
    ''' <summary>
    ''' TrackBar3 moves by one unit, which is 0.1% of rated kvar in reactive mode or 0.001 PF in PF
    ''' mode, and the move runs TrackBar3_process through its ValueChanged handler.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If TrackBar3.Value > TrackBar3.Minimum Then TrackBar3.Value -= 1
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If TrackBar3.Value < TrackBar3.Maximum Then TrackBar3.Value += 1
    End Sub

End Class
