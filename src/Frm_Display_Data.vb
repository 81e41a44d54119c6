' Shows a form of input and output captions with picture-box indicators, and sets those captions
' and the layout when the form loads. Load picks Chinese text when InitValue(1) is 0 and English
' text otherwise. When RealTimeData(109) is below 50, it swaps in a different set of output
' captions, shows an extra input row, moves the rows below it down and hides the last three. Both
' values are read each time Load runs. Load ends by enabling TmrDisplay and FormClosing disables
' it, so the timer runs only between those two events.
Partial Public Class Frm_Display_Data
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Enabled as the last step of Load, after every caption and position is set, and disabled
    ''' again in FormClosing.
    ''' </summary>
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    ''' <summary>
    ''' GroupBox17 and Panel3 get fixed sizes in Load when RealTimeData(109) is below 50: 290 by 203
    ''' for the group box and 36 by 186 for the panel.
    ''' </summary>
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' In the layout where RealTimeData(109) is below 50, PictureBox2 is made visible, PictureBox3
    ''' through PictureBox13 move down 18 pixels, and PictureBox11 to PictureBox13 are then hidden.
    ''' </summary>
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label

    ''' <summary>
    ''' Disabling the timer here means it raises no more Tick events once closing has started, so
    ''' nothing driven by the timer keeps running while the form is torn down.
    ''' </summary>
    Private Sub Frm_Display_Data_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        TmrDisplay.Enabled = False

    End Sub

    ''' <summary>
    ''' Runs in three steps: captions by language, then layout, then the timer. The language branch
    ''' first sets every caption to its default text. Its nested check then overwrites only the
    ''' output captions that differ in the alternate set, so the defaults must come before that
    ''' check.
    ''' </summary>
    Private Sub Frm_实时1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a value of exactly 0 selects the Chinese captions; any other value, positive or
        ' negative, falls through to the English branch.
        If InitValue(1) = 0 Then
            Label56.Text = "合闸输入"
            Label66.Text = "发动机运行"
            Label55.Text = "手动模式输入"
            Label54.Text = "机组故障输入"
            Label53.Text = "输入口 1"
            Label52.Text = "输入口 2"
            Label51.Text = "输入口 3"
            Label50.Text = "输入口 4"
            Label49.Text = "输入口 5"
            Label69.Text = "输入口 6"
            Label41.Text = "输入口 7"
            Label48.Text = "输入口 8"
            Label57.Text = "输入口 9"
            Label42.Text = "输出口 1"
            Label21.Text = "输出口 2"
            Label22.Text = "输出口 3"
            Label23.Text = "升速输出"
            Label24.Text = "降速输出"
            Label82.Text = "发动机起动"
            Label81.Text = "发动机停机"
            Label80.Text = "合闸输出"
            Label59.Text = "分闸输出"
            Label63.Text = "输出口 4"
            Label64.Text = "输出口 5"
            Label65.Text = "输出口 6"
            Label6.Text = "输出口 7"
            Label7.Text = "输出口 8"
            Label8.Text = "输出口 9"
            GroupBox4.Text = "远程控制"

            ' With RealTimeData(109) below 50, the output captions shift. Label82 and Label81
            ' become the voltage raise/drop pair. Engine start/stop move to Label80 and Label59,
            ' and closing/opening move to Label63 and Label64. Label65 gets the audible output.
            ' Label6 to Label8 then show numbered outputs 4 to 6 rather than 7 to 9.
            If (RealTimeData(109) < 50) Then
                Label23.Text = "升速输出"
                Label24.Text = "降速输出"
                Label82.Text = "升压输出"
                Label81.Text = "降压输出"
                Label80.Text = "发动机起动"
                Label59.Text = "发动机停机"
                Label63.Text = "合闸输出"
                Label64.Text = "分闸输出"
                Label65.Text = "音响输出"
                Label6.Text = "输出口 4"
                Label7.Text = "输出口 5"
                Label8.Text = "输出口 6"
            End If

        Else
            ' Mirrors the Chinese branch caption for caption, including the same override under
            ' the same RealTimeData(109) test, so a caption changed in one branch needs the
            ' matching change in the other.
            Label56.Text = "Closing Input"
            Label66.Text = "Engine Normal Running"
            Label55.Text = "Manuel Mode Input"
            Label54.Text = "Gens Fault"
            Label53.Text = "Input 1"
            Label52.Text = "Input 2"
            Label51.Text = "Input 3"
            Label50.Text = "Input 4"
            Label49.Text = "Input 5"
            Label69.Text = "Input 6"
            Label41.Text = "Input 7"
            Label48.Text = "Input 8"
            Label57.Text = "Input 9"
            Label42.Text = "Output 1"
            Label21.Text = "Output 2"
            Label22.Text = "Output 3"
            Label23.Text = "Speed Raise Output"
            Label24.Text = "Speed Drop Output"
            Label82.Text = "Engine Start"
            Label81.Text = "Engine Stop"
            Label80.Text = "Close Gen Output"
            Label59.Text = "Open Gen Output"
            Label63.Text = "Output 4"
            Label64.Text = "Output 5"
            Label65.Text = "Output 6"
            Label6.Text = "Output 7"
            Label7.Text = "Output 8"
            Label8.Text = "Output 9"
            GroupBox4.Text = "Remote Control"
            ' Same threshold and same labels as the Chinese override. For example, a value of 49
            ' gives Label82 "Volt Raise Output", while 50 leaves it at "Engine Start".
            If (RealTimeData(109) < 50) Then
                Label23.Text = "Speed Raise Output"
                Label24.Text = "Speed Drop Output"
                Label82.Text = "Volt Raise Output"
                Label81.Text = "Volt Drop Output"
                Label80.Text = "Engine Start"
                Label59.Text = "Engine Stop"
                Label63.Text = "Close Gen Output"
                Label64.Text = "Open Gen Output"
                Label65.Text = "Audio Output"
                Label6.Text = "Output 4"
                Label7.Text = "Output 5"
                Label8.Text = "Output 6"
            End If
        End If


        ' Applies whatever the language. Label66 and PictureBox2 are shown as an extra input row,
        ' and every caption and indicator below them moves down 18 pixels to make room. The moves
        ' use +=, so they build on the designer positions and assume a single pass per form
        ' instance; a second pass would shift the rows another 18 pixels.
        If (RealTimeData(109) < 50) Then
            Label66.Visible = True
            PictureBox2.Visible = True
            Label55.Top += 18
            Label54.Top += 18
            Label53.Top += 18
            Label52.Top += 18
            Label51.Top += 18
            Label50.Top += 18
            Label49.Top += 18
            Label69.Top += 18
            Label41.Top += 18
            Label48.Top += 18
            Label57.Top += 18
            PictureBox3.Top += 18
            PictureBox4.Top += 18
            PictureBox5.Top += 18
            PictureBox6.Top += 18
            PictureBox7.Top += 18
            PictureBox8.Top += 18
            PictureBox9.Top += 18
            PictureBox10.Top += 18
            PictureBox11.Top += 18
            PictureBox12.Top += 18
            PictureBox13.Top += 18
            ' These labels get fixed literal texts that are the same in both languages, replacing
            ' whatever the designer set; only this layout changes them.
            Label2.Text = "T52"
            Label3.Text = "T53"
            Label4.Text = "T54"
            Label9.Text = "T55"
            Label10.Text = "T56"
            Label26.Text = "T57"
            Label25.Text = "T58"
            Label20.Text = "T59"
            Label14.Text = "T60"
            Label34.Text = "T10"
            Label38.Text = "T12"
            Label30.Text = "T13"
            Label32.Text = "T15"
            Label28.Text = "T17"
            ' Label27 gets the same text as Label34 in this layout.
            Label27.Text = "T10"
            Label29.Text = "T23"
            Label40.Text = "T65"
            Label39.Text = "T66"
            Label43.Text = "T67"

            ' The group box and panel are set to fixed sizes rather than grown to cover the
            ' 18-pixel shift. The bottom rows (Label41, Label48, Label57 with PictureBox11 to
            ' PictureBox13), along with Label11 and Label12, are hidden, so the moved rows that
            ' remain visible stay inside the new bounds.
            GroupBox17.Size = New Size(290, 203)
            Panel3.Size = New Size(36, 186)
            Label41.Visible = False
            Label48.Visible = False
            Label57.Visible = False
            Label11.Visible = False
            Label12.Visible = False
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
        End If

        ' Enabled last, once captions and layout are final; FormClosing turns it off again.
        TmrDisplay.Enabled = True
    End Sub

End Class
