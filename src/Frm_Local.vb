''' <summary>
''' Settings form that copies a block of values between its controls and the shared
''' Define.IndataConfig array, and per-user permission flags through Common.readLevel and
''' Common.writeLevel. Load fills both combo lists in the language chosen by Define.InitValue(1)
''' before ReadValue runs, because selecting an index needs a filled list. Whenever Enabled changes,
''' Define.ReadWriteFlag decides whether to reload or store, and closing the form always stores.
''' </summary>
Public Class Frm_Local

    ''' <summary>
    ''' Base index of this form's five IndataConfig entries, at offsets 0 to 4.
    ''' </summary>
    Private Start_Add As Integer = IXVAVIK_PY5_1
#Region "初始化及其他"

    ''' <summary>
    ''' Flag 1 reloads the controls and 2 stores them; any other value does nothing. Resetting it to
    ''' 0 keeps a later Enabled change from repeating the transfer.
    ''' </summary>
    Private Sub Frm_Local_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        Define.ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Local_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    ''' <summary>
    ''' Only 0 and 1 fill the lists. With any other value they stay empty, so setting SelectedIndex
    ''' to 0 or more in ReadValue throws and its Catch shows the read-error message.
    ''' </summary>
    Private Sub Frm_Local_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Define.InitValue(1) = 0 Then
            ComboBox1.Items.AddRange(ParaSet.Local_Type_C)
            ComboBox2.Items.AddRange(ParaSet.EngineType_C)
        ElseIf Define.InitValue(1) = 1 Then
            ComboBox1.Items.AddRange(ParaSet.Local_Type_E)
            ComboBox2.Items.AddRange(ParaSet.EngineType_E)
            CheckBox2.Text = "Enable Without Engine Control"
        End If
        ReadValue()
        MW()
    End Sub
    Public Sub ReadValue()
        Try
            ' WriteValue checks this same visibility, so permission flags are stored only while
            ' the panel is shown.
            If FrmMain.操作权限ToolStripMenuItem.Checked Then
                UserLevel_PL.Visible = True
            Else
                UserLevel_PL.Visible = False
            End If
            ' The first argument separates the two user columns: 1435 for User1 and CheckBox4,
            ' 1574 for User2 and CheckBox3.
            User1_CB1.Checked = Common.readLevel(1435, 34, 0)
            User2_CB1.Checked = Common.readLevel(1574, 34, 0)
            User1_CB2.Checked = Common.readLevel(1435, 34, 2)
            User2_CB2.Checked = Common.readLevel(1574, 34, 2)
            User1_CB3.Checked = Common.readLevel(1435, 34, 3)
            User2_CB3.Checked = Common.readLevel(1574, 34, 3)
            User1_CB4.Checked = Common.readLevel(1435, 34, 4)
            User2_CB4.Checked = Common.readLevel(1574, 34, 4)
            CheckBox4.Checked = Common.readLevel(1435, 88, 117)
            CheckBox3.Checked = Common.readLevel(1574, 88, 117)

            ' A stored index outside the list throws here, skipping every later assignment, so
            ' those controls keep their previous values.
            ComboBox1.SelectedIndex = Define.IndataConfig(Start_Add + 0)
            ComboBox2.SelectedIndex = Define.IndataConfig(Start_Add + 2)
            CheckBox1.Checked = Define.IndataConfig(Start_Add + 1)
            MyControl1.CTrackValue = Define.IndataConfig(Start_Add + 3)
            MyControl2.CTrackValue = Define.IndataConfig(Start_Add + 4)

            CheckBox2.Checked = Define.IndataConfig(1184)
        Catch ex As Exception
            MsgBox(Me.Text + "   " + Common.Info(ParaSet.info_Text.读取配置数据错误))
        End Try
    End Sub
    Public Sub WriteValue()

        Try

            ' The second pair below shows that User?_CB2 drives flag 1 as well as flag 2, although
            ' ReadValue reads back only flag 2.
            If FrmMain.操作权限ToolStripMenuItem.Checked And UserLevel_PL.Visible Then
                Common.writeLevel(1435, 34, 0, User1_CB1.Checked, 1)
                Common.writeLevel(1574, 34, 0, User2_CB1.Checked, 1)
                Common.writeLevel(1435, 34, 2, User1_CB2.Checked, 1)
                Common.writeLevel(1574, 34, 2, User2_CB2.Checked, 1)
                Common.writeLevel(1435, 34, 1, User1_CB2.Checked, 1)
                Common.writeLevel(1574, 34, 1, User2_CB2.Checked, 1)
                Common.writeLevel(1435, 34, 3, User1_CB3.Checked, 1)
                Common.writeLevel(1574, 34, 3, User2_CB3.Checked, 1)
                Common.writeLevel(1435, 34, 4, User1_CB4.Checked, 1)
                Common.writeLevel(1574, 34, 4, User2_CB4.Checked, 1)
                Common.writeLevel(1435, 88, 117, CheckBox4.Checked, 1)
                Common.writeLevel(1574, 88, 117, CheckBox3.Checked, 1)
            End If

            ' With nothing selected, SelectedIndex is -1 and -1 is stored.
            Define.IndataConfig(Start_Add + 0) = ComboBox1.SelectedIndex
            Define.IndataConfig(Start_Add + 2) = ComboBox2.SelectedIndex
            Define.IndataConfig(Start_Add + 1) = IIf(CheckBox1.Checked = True, 1, 0)
            Define.IndataConfig(Start_Add + 3) = MyControl1.CTrackValue
            Define.IndataConfig(Start_Add + 4) = MyControl2.CTrackValue

            ' CheckBox2 uses fixed slot 1184, outside the Start_Add block.
            Define.IndataConfig(1184) = IIf(CheckBox2.Checked, 1, 0)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Public Sub MW()
    End Sub

#End Region

    Private Sub ComboBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseMove
    End Sub

    ''' <summary>
    ''' Selection changes are not saved here; values reach IndataConfig only when WriteValue runs.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave
    End Sub

    Private Sub ComboBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseEnter
    End Sub
End Class
