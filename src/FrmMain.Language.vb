' Switches the main form's user interface between simplified Chinese and English. The two click
' handlers mirror each other and differ only in the language index, culture name, string tables,
' toolbar image and calibration caption. Each relies on state shared across the form: LFlag
' selects a light path (relabel only) or a full path, fr holds the open child form, the Define
' arrays hold configuration strings, and toolsFolded with Panel1_Width keeps the side panel's fold
' state. On the full path the order is: close the child, call PLC_To_Config_string_define,
' relabel, copy the language table, call Config_string_define_To_PLC, then possibly reopen the
' calibration form.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both Chinese menu entries share this handler, so the two pairs of checkmarks always change
    ''' together.
    ''' </summary>
    Private Sub 中文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文ToolStripMenuItem.Click, 简体中文ToolStripMenuItem.Click
        Try


            英文ToolStripMenuItem.Checked = False
            中文ToolStripMenuItem.Checked = True
            英文EnglishToolStripMenuItem.Checked = False
            简体中文ToolStripMenuItem.Checked = True
            Button3.Image = My.Resources.C_tools


            ' With LFlag False, only the tree and the form's culture change; with it True, the
            ' child form and the configuration strings are also rebuilt.
            If LFlag = False Then
                ' The language index is stored as 0 here and 1 in the English handler, before the
                ' tree routines and changeLanguage run.
                Define.InitValue(1) = 0
                ' Any InitValue(0) other than this exact string falls through to
                ' TreeLanguage_TALDAVEX6BTB.
                If Define.InitValue(0) = "IXVAVIK" Then
                    TreeLanguage()
                Else
                    TreeLanguage_TALDAVEX6BTB()
                End If
                Common.changeLanguage("zh-CN", Me)

            Else
                ' fr is closed first, but its Name is still read below to decide whether to reopen
                ' the calibration form.
                fr.Close()


                ' Keep this call before the copy loop and Config_string_define_To_PLC after it.
                PLC_To_Config_string_define()

                Define.InitValue(1) = 0
                If Define.InitValue(0) = "IXVAVIK" Then
                    TreeLanguage()
                Else
                    TreeLanguage_TALDAVEX6BTB()
                End If
                Common.changeLanguage("zh-CN", Me)

                ' The inclusive bounds 0 to 145 copy 146 entries, so each source and target array
                ' needs at least 146 elements; a shorter one throws, the Catch shows the message,
                ' and earlier entries stay copied.
                For Qrt As Integer = 0 To 145
                    Define.Config_string_define(Qrt) = Define.Config_string_define_CN(Qrt)
                    Define.Config_string_define_dis(Qrt) = Define.Config_string_define_CN_dis(Qrt)
                Next


                Config_string_define_To_PLC()


                If fr.Name = "Frm_Calibrate_VoltCurrent" Then

                    ' fr is pointed at the default instance of Frm_Calibrate_VoltCurrent, which
                    ' Visual Basic recreates once the closed one is disposed.
                    fr = Frm_Calibrate_VoltCurrent
                    fr.Text = "数据校准"
                    Me.Label1.Text = "数据校准"
                    Me.Text = Define.InitValue(0)

                    fr.AutoScroll = True
                    fr.AutoSize = False
                    ' Shown as a maximized MDI child without a control box, so it fills the main
                    ' form's client area.
                    fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    fr.MdiParent = Me
                    fr.ControlBox = False
                    fr.WindowState = FormWindowState.Maximized
                    fr.Show()

                End If

                ' Node 0 must exist; an empty tree throws here and is caught below.
                Me.TreeView1.Nodes(0).Expand()
                Me.TreeView1.SelectedNode = Me.TreeView1.Nodes(0)


            End If

            ' When toolsFolded is set, the left panel collapses to 22 px and its width is kept in
            ' Panel1_Width. Otherwise that saved width is restored.
            If toolsFolded = True Then
                Panel3.Visible = False
                Splitter2.Visible = False
                Panel1_Width = Panel1.Width
                Panel1.Width = 22
                Panel2.Visible = True
                Button2.Text = ">"
            Else
                Button2.Text = "<"
                Panel2.Visible = False
                Panel1.Width = Panel1_Width
                Panel3.Visible = True
                Splitter2.Visible = True
            End If
            ' Runs on both paths, after the language index has been set.
            PLC_Define.InitPLCAlarmStr()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the Chinese handler with index 1, "en-US", the _US tables and the E_tools image.
    ''' </summary>
    Private Sub 英文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英文ToolStripMenuItem.Click, 英文EnglishToolStripMenuItem.Click
        Try


            英文ToolStripMenuItem.Checked = True
            中文ToolStripMenuItem.Checked = False
            英文EnglishToolStripMenuItem.Checked = True
            简体中文ToolStripMenuItem.Checked = False
            Button3.Image = My.Resources.E_tools
            If LFlag = False Then
                Define.InitValue(1) = 1
                If Define.InitValue(0) = "IXVAVIK" Then
                    TreeLanguage()
                Else
                    TreeLanguage_TALDAVEX6BTB()
                End If
                Common.changeLanguage("en-US", Me)
            Else
                fr.Close()


                PLC_To_Config_string_define()

                Define.InitValue(1) = 1
                If Define.InitValue(0) = "IXVAVIK" Then
                    TreeLanguage()
                Else
                    TreeLanguage_TALDAVEX6BTB()
                End If
                Common.changeLanguage("en-US", Me)

                For Qrt As Integer = 0 To 145
                    Define.Config_string_define(Qrt) = Define.Config_string_define_US(Qrt)
                    Define.Config_string_define_dis(Qrt) = Define.Config_string_define_US_dis(Qrt)
                Next


                Config_string_define_To_PLC()

                If fr.Name = "Frm_Calibrate_VoltCurrent" Then

                    fr = Frm_Calibrate_VoltCurrent
                    fr.Text = "Data Adjust"
                    Me.Label1.Text = "Data Adjust"
                    Me.Text = Define.InitValue(0)

                    fr.AutoScroll = True
                    fr.AutoSize = False
                    fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    fr.MdiParent = Me
                    fr.ControlBox = False
                    fr.WindowState = FormWindowState.Maximized
                    fr.Show()

                End If

                Me.TreeView1.Nodes(0).Expand()
                Me.TreeView1.SelectedNode = Me.TreeView1.Nodes(0)

            End If


            ' Same fold-or-restore step as in the Chinese handler.
            If toolsFolded = True Then
                Panel3.Visible = False
                Splitter2.Visible = False
                Panel1_Width = Panel1.Width
                Panel1.Width = 22
                Panel2.Visible = True
                Button2.Text = ">"
            Else
                Button2.Text = "<"
                Panel2.Visible = False
                Panel1.Width = Panel1_Width
                Panel3.Visible = True
                Splitter2.Visible = True
            End If
            PLC_Define.InitPLCAlarmStr()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
