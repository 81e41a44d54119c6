' Shows, hides and saves three controller passwords, gated by the operator level OperatePower and
' by RealTimeData(109). Clicking an eye label first asks for a password through InPW when
' OperatePower is 0. The click then flips the label's Tag between 0 and 1. Hiding writes the box's
' value back into IndataConfig, and revealing reloads boxes from it. CheckBox15, CheckBox16 and
' CheckBox17 enable TextBox1, TextBox2 and TextBox3 and set the IFWriteContrPassword flags. A
' shared KeyPress handler filters what can be typed into TextBox4 through TextBox17.
Partial Public Class Frm_Module
    Inherits System.Windows.Forms.Form

#Region "页面字体配置"
    ''' <summary>
    ''' Each label's Tag holds its state, 0 for masked and 1 for shown, and a click toggles it. The
    ''' box is enabled only while shown, so an edit is made between a reveal click and the next hide
    ''' click, which commits it.
    ''' </summary>
    Private Sub PasswordEye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles password_lab1.Click, password_lab3.Click, password_lab2.Click
        Dim lab As Label = sender
        ' At level 0 the InPW dialog must be passed first; cancelling leaves the Tag, the box and
        ' IndataConfig untouched.
        If OperatePower = 0 Then
            If InPW.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' The case is chosen by control name, so a label whose name matches no case skips the
        ' toggle.
        Select Case lab.Name
            Case "password_lab1"
                If lab.Tag = 0 Then
                    lab.Tag = 1
                    lab.Image = My.Resources.Resources.睁眼
                    TextBox1.UseSystemPasswordChar = False
                    TextBox1.Enabled = True
                Else
                    ' Hiding stores the text through Val, which reads the leading number and stops
                    ' at the first other character: "123ab" saves 123 and an empty box saves 0.
                    lab.Tag = 0
                    lab.Image = My.Resources.Resources.闭眼
                    TextBox1.UseSystemPasswordChar = True
                    TextBox1.Enabled = False
                    ' The value goes back to the slot it was shown from: Start_Add + 3 for power 4
                    ' or 5, and for every level while RealTimeData(109) is below 42; otherwise
                    ' slot 1435 for power 1 and slot 1574 for power 2. Any other level saves
                    ' nothing. Slots 1435 and 1574 are the same ones TextBox2 and TextBox3 write.
                    If OperatePower = 4 Or OperatePower = 5 Or RealTimeData(109) < 42 Then
                        IndataConfig(Start_Add + 3) = Val(TextBox1.Text)
                    ElseIf OperatePower = 1 Then
                        IndataConfig(1435) = Val(TextBox1.Text)
                    ElseIf OperatePower = 2 Then
                        IndataConfig(1574) = Val(TextBox1.Text)
                    End If
                End If

            Case "password_lab2"
                If lab.Tag = 0 Then
                    lab.Tag = 1
                    lab.Image = My.Resources.Resources.睁眼
                    TextBox2.UseSystemPasswordChar = False
                    TextBox2.Enabled = True
                Else
                    lab.Tag = 0
                    lab.Image = My.Resources.Resources.闭眼
                    TextBox2.UseSystemPasswordChar = True
                    TextBox2.Enabled = False
                    ' TextBox2 and TextBox3 always save to their fixed slots, whatever the level.
                    IndataConfig(1435) = Val(TextBox2.Text)
                End If
            Case "password_lab3"
                If lab.Tag = 0 Then
                    lab.Tag = 1
                    lab.Image = My.Resources.Resources.睁眼
                    TextBox3.UseSystemPasswordChar = False
                    TextBox3.Enabled = True
                Else
                    lab.Tag = 0
                    lab.Image = My.Resources.Resources.闭眼
                    TextBox3.UseSystemPasswordChar = True
                    TextBox3.Enabled = False
                    IndataConfig(1574) = Val(TextBox3.Text)
                End If
        End Select
        ' This runs after a reveal by any of the three labels. Revealing TextBox2 or TextBox3
        ' therefore also reloads TextBox1 from IndataConfig, replacing any text it held.
        If lab.Tag = 1 Then
            ' At 42 or above the slot depends on the level. For example, level 1 with
            ' RealTimeData(109) at 50 loads slot 1435 into TextBox1. Only levels 4 and 5 get
            ' Panel15, Panel16 and all three values.
            If RealTimeData(109) >= 42 Then
                Panel15.Visible = False
                Panel16.Visible = False
                If OperatePower = 4 Or OperatePower = 5 Then
                    TextBox1.Text = IndataConfig(Start_Add + 3)
                    Panel15.Visible = True
                    Panel16.Visible = True
                    TextBox2.Text = IndataConfig(1435)
                    TextBox3.Text = IndataConfig(1574)
                ElseIf OperatePower = 1 Then
                    TextBox1.Text = IndataConfig(1435)
                ElseIf OperatePower = 2 Then
                    TextBox1.Text = IndataConfig(1574)
                End If
            Else
                Panel15.Visible = False
                Panel16.Visible = False
                ' Below 42 every level sees slot Start_Add + 3, the slot TextBox1 saves to in that
                ' case.
                TextBox1.Text = IndataConfig(Start_Add + 3)
            End If

        Else

        End If
    End Sub


    ''' <summary>
    ''' Cancelling the InPW dialog forces this box back to unchecked.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If OperatePower = 0 Then
            If InPW.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' The handler is detached while unchecking, so the change does not re-enter this
                ' method and show the dialog again.
                RemoveHandler CheckBox15.CheckedChanged, AddressOf CheckBox15_CheckedChanged
                CheckBox15.Checked = False
                AddHandler CheckBox15.CheckedChanged, AddressOf CheckBox15_CheckedChanged
                Exit Sub
            End If
        End If
        ' Same panel rule as the reveal path: shown at 42 or above only for levels 4 and 5, hidden
        ' below 42, and left unchanged for other levels at 42 or above.
        If RealTimeData(109) >= 42 Then
            If OperatePower = 4 Or OperatePower = 5 Then
                Me.Panel15.Visible = True
                Me.Panel16.Visible = True
            End If

        Else
            Me.Panel15.Visible = False
            Me.Panel16.Visible = False
        End If

        ' CheckBox15 decides whether TextBox1 and its eye label can be used, while the label
        ' colour and the flag follow CheckBox1. The flag depends on level: IFWriteContrPassword
        ' for 4 and 5, IFWriteContrPassword1 for 1, and IFWriteContrPassword2 for 2.
        If OperatePower = 4 Or OperatePower = 5 Then
            TextBox1.Enabled = (CheckBox15.Checked)
            password_lab1.Enabled = (CheckBox15.Checked)
            If (CheckBox1.Checked) Then
                password_lab1.BackColor = TextBox1.BackColor
                IFWriteContrPassword = True
            Else
                password_lab1.BackColor = Me.BackColor
                IFWriteContrPassword = False
            End If
        ElseIf OperatePower = 1 Then
            TextBox1.Enabled = (CheckBox15.Checked)
            password_lab1.Enabled = (CheckBox15.Checked)
            If (CheckBox1.Checked) Then
                password_lab1.BackColor = TextBox1.BackColor
                IFWriteContrPassword1 = True
            Else
                password_lab1.BackColor = Me.BackColor
                IFWriteContrPassword1 = False
            End If
        ElseIf OperatePower = 2 Then
            TextBox1.Enabled = (CheckBox15.Checked)
            password_lab1.Enabled = (CheckBox15.Checked)
            If (CheckBox1.Checked) Then
                password_lab1.BackColor = TextBox1.BackColor
                IFWriteContrPassword2 = True
            Else
                password_lab1.BackColor = Me.BackColor
                IFWriteContrPassword2 = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike CheckBox15, a cancelled dialog leaves this box as clicked and only skips the updates
    ''' below.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If OperatePower = 0 Then
            If InPW.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' Only levels 4 and 5 act here, setting IFWriteContrPassword1, the same flag level 1 sets
        ' through CheckBox15.
        If OperatePower = 4 Or OperatePower = 5 Then
            TextBox2.Enabled = (CheckBox16.Checked)
            password_lab2.Enabled = (CheckBox16.Checked)
            ' The colour and flag follow CheckBox2, and the colour is copied from TextBox1 as in
            ' the other handlers.
            If (CheckBox2.Checked) Then
                password_lab2.BackColor = TextBox1.BackColor
                IFWriteContrPassword1 = True
            Else
                password_lab2.BackColor = Me.BackColor
                IFWriteContrPassword1 = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like CheckBox16, but for TextBox3: it is driven by CheckBox3 and shares
    ''' IFWriteContrPassword2 with level 2 in CheckBox15.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If OperatePower = 0 Then
            If InPW.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        If OperatePower = 4 Or OperatePower = 5 Then
            TextBox3.Enabled = (CheckBox17.Checked)
            password_lab3.Enabled = (CheckBox17.Checked)
            If (CheckBox3.Checked) Then
                password_lab3.BackColor = TextBox1.BackColor
                IFWriteContrPassword2 = True
            Else
                password_lab3.BackColor = Me.BackColor
                IFWriteContrPassword2 = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting e.Handled drops the typed character before it reaches the box.
    ''' </summary>
    Private Sub textbox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles TextBox4.KeyPress, TextBox5.KeyPress, TextBox6.KeyPress,
     TextBox7.KeyPress, TextBox8.KeyPress, TextBox9.KeyPress, TextBox10.KeyPress,
    TextBox11.KeyPress, TextBox12.KeyPress,
     TextBox13.KeyPress, TextBox14.KeyPress,
     TextBox15.KeyPress, TextBox16.KeyPress, TextBox17.KeyPress
        ' A key passes only if it is in charSet1 or is Backspace, and % and ' are rejected even
        ' when charSet1 contains them.
        If (charSet1.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%" Or e.KeyChar = "'" Then
            e.Handled = True
        End If
    End Sub
#End Region
End Class
