' Runs the main MDI window. At load it fills the address list, calls TALDAVEX6MainF.Works,
' rebuilds the port lists and builds the tree. After that, TmrMain polls through
' TALDAVEX6MainF.IXVAVIK_Main and updates the connection and alarm status. TreeViewEvents turns
' the global Tag_treeview into a child form, keeps it in the shared field fr and shows it
' maximized. Port, address and baud choices go into the shared InitValue array (index 2 is the
' port name, index 3 the baud) and into ModAddr. The read and write buttons raise ComCmd flags and
' set WorkNum, which the tick also uses to pick its interval.
Imports System.IO.Ports
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the current Tag_treeview value to one child form, keeps it in fr, then shows it as a
    ''' maximized MDI child without a control box. Several tags share one form and differ only by a
    ''' page number set first. For example, 1054722 sets HC_Frm_Num to 2 before choosing Frm_HC, and
    ''' 1093649 sets Input_Frm_Num to 49 before choosing Frm_Input. Tag_treeview must be set before
    ''' this call.
    ''' </summary>
    Sub TreeViewEvents(ByVal TextStr As String)
        Select Case Tag_treeview
            Case 1048576
                fr = Frm_Bus
            ' These seven tags all open Frm_VF_Set, and no page number is set for any of them.
            Case 1048832, 1049088, 1052928, 1053184, 1053696, 1053952, 1054208
                fr = Frm_VF_Set
            Case 1052672 ' 发电机
                fr = Frm_Gens
            Case 1053440
                fr = Frm_Loads
            Case 1054464
                fr = Frm_Ain_FQ
            Case 1054720
                HC_Frm_Num = 0
                fr = Frm_HC
            Case 1054721
                HC_Frm_Num = 1
                fr = Frm_HC
            Case 1054722
                HC_Frm_Num = 2
                fr = Frm_HC
            Case 1054723
                HC_Frm_Num = 3
                fr = Frm_HC
            Case 1054724
                HC_Frm_Num = 4
                fr = Frm_HC
            Case 1056768
                fr = Frm_StateDelay
            Case 1060864 '开关量输入
                Input_Frm_Num = 1
                fr = Frm_Input
            Case 1061120 '开关量输入
                Input_Frm_Num = 9
                fr = Frm_Input
            Case 1064960 '开关量输出
                Output_Frm_Num = 1
                fr = Frm_Out_Relay
            Case 1069056
                fr = Frm_GB
            Case 1073152
                fr = Frm_Module
            Case 1077248
                fr = Frm_Local
            Case 1081344 '电池电源
                Bat_Frm_Num = 1
                fr = Frm_Bat
            Case 1085440
                fr = Frm_AutoSync1
            Case 1085696
                fr = Frm_SyncCheck
            Case 1085952
                fr = Frm_LoadDistribution
            Case 1086208
                fr = Frm_MultiSet
            Case 1089536
                fr = Frm_MSC
            Case 1089792
                fr = Frm_SyncControl
            Case 1090048
                fr = Frm_LoadControl
            Case 1090304
                fr = Frm_LoadLevels
            Case 1090560
                fr = Frm_GOVAVR
            Case 1093632
                Input_Frm_Num = 21
                fr = Frm_Input
            Case 1093633
                Input_Frm_Num = 29
                fr = Frm_Input
            Case 1093648
                Input_Frm_Num = 41
                fr = Frm_Input
            Case 1093649
                Input_Frm_Num = 49
                fr = Frm_Input
            Case 1093888
                Output_Frm_Num = 21
                fr = Frm_Output_Exp
            Case 1093904
                Output_Frm_Num = 41
                fr = Frm_Output_Exp
            Case 1094144
                Output_Frm_Num = 61
                fr = Frm_Output_Exp
            Case 1094160
                Output_Frm_Num = 81
                fr = Frm_Output_Exp
            Case 1097728
                fr = Frm_PLC
            Case 1114112
                fr = Frm_Display_MC
            Case 1114113
                fr = Frm_Display_MC1
            Case 1114368
                fr = Frm_Display_Data
            Case 1114624
                fr = Frm_Display_电量
            Case 1114880
                fr = Frm_Display_Event
            Case 1118208
                fr = Frm_DIN16_Data
            Case 1122304
                fr = Frm_DOUT16_Data
            Case 1126400
                fr = Frm_LA16_Data
            Case 1179648
                fr = Frm_Calibrate_DateTime
            Case 1183744
                fr = Frm_Calibrate_VoltCurrent
            Case 1187840
                fr = Frm_DefXY
            Case 1115136
                fr = Frm_XB
            Case 1115392
                fr = Frm_Display_HC
            ' An unknown tag leaves fr, Label1 and the window title untouched and shows nothing.
            Case Else
                Exit Sub
        End Select

        ' A click anywhere on the page's own surface calls RefoldToolsPanel.
        AddHandler fr.Click, AddressOf RefoldToolsPanel
        Label1.Text = TextStr
        If Tag_treeview < 1114112 Then
            Me.Text = InitValue(0) + " V" + Application.ProductVersion
        Else
            Me.Text = InitValue(0) + " V" + Application.ProductVersion
        End If

        ' The page caption and Label1 both take TextStr.
        fr.Text = TextStr
        fr.AutoScroll = True
        ' A maximized page needs no auto-size, and Mono's WinForms resizes a maximized, scrolling,
        ' auto-sized MDI child without end (the window hangs), so AutoSize stays off.
        fr.AutoSize = False
        ' AutoSizeMode only takes effect if AutoSize is turned back on.
        fr.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        ' MdiParent is set before Show so the page opens inside this window rather than as a
        ' top-level form.
        fr.MdiParent = Me
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()

    End Sub
    ''' <summary>
    ''' The configuration is saved before the question is asked, so it is written even when the user
    ''' then cancels. OK confirms the exit; Cancel sets e.Cancel so the window stays open.
    ''' </summary>
    Public Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Common.SaveConfig()
        Select Case MsgBox(Common.Info(ParaSet.info_Text.退出), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.警告))
            Case MsgBoxResult.Ok
                e.Cancel = False
                End
            Case MsgBoxResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Watches for Ctrl+J followed directly by Ctrl+Z (key chars 10 and 26). Any other key clears
    ''' KeyName, so the two keys must come one after the other. On a match it toggles the
    ''' calibration entry under root node 2 of TreeView1.
    ''' </summary>
    Private Sub FrmMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(10) Then
            KeyName = KeyName + "J"
        ElseIf e.KeyChar = Chr(26) Then
            KeyName = KeyName + "Z"
        Else
            KeyName = ""
        End If
        ' When root node 2 exists there are three cases. With two or more children, the second
        ' child is removed. With exactly one child on a model other than IXVAVIK, the child and
        ' root node 2 are both removed. Otherwise a data-adjust child is added and selected.
        ' Without root node 2, the node and its child are created, both tagged 1183744.
        If KeyName = "JZ" Then
            If TreeView1.Nodes().Count > 2 Then
                If TreeView1.Nodes(2).Nodes.Count > 1 Then
                    TreeView1.Nodes(2).Nodes(1).Remove()
                    ChildIndex = 0
                    PNodeIndex = 0
                    TreeView1.SelectedNode = TreeView1.Nodes(1)
                ElseIf TreeView1.Nodes(2).Nodes.Count > 0 And InitValue(0) <> "IXVAVIK" Then
                    TreeView1.Nodes(2).Nodes(0).Remove()
                    ChildIndex = 0
                    PNodeIndex = 0
                    TreeView1.Nodes(2).Remove()
                    TreeView1.SelectedNode = TreeView1.Nodes(1)
                Else
                    ' InitValue(1) is the language switch: 0 picks the Chinese captions, any other
                    ' value the English ones.
                    If InitValue(1) = 0 Then
                        TreeView1.Nodes(2).Nodes.Add("数据校准")
                    Else
                        TreeView1.Nodes(2).Nodes.Add("Data Adjust")
                    End If

                    ' On other models the new child is addressed as index 0. On IXVAVIK it is
                    ' addressed as index 1, after the existing first child.
                    If InitValue(0) <> "IXVAVIK" Then
                        TreeView1.Nodes(2).Tag = 1183744
                        TreeView1.Nodes(2).Nodes(0).Tag = 1183744
                        TreeView1.SelectedNode = TreeView1.Nodes(2).Nodes(0)
                    Else
                        ' These tags are read back in TreeViewEvents: 1179648 opens
                        ' Frm_Calibrate_DateTime and 1183744 opens Frm_Calibrate_VoltCurrent.
                        ' IXVAVIK-BTB gets only the volt/current page.
                        TreeView1.Nodes(2).Tag = 1179648
                        TreeView1.Nodes(2).Nodes(1).Tag = 1183744
                        TreeView1.SelectedNode = TreeView1.Nodes(2).Nodes(1)

                    End If
                    ChildIndex = 1
                    PNodeIndex = 2
                End If

            Else
                If InitValue(1) = 0 Then
                    TreeView1.Nodes.Add("模块校准")
                    TreeView1.Nodes(2).Nodes.Add("数据校准")
                Else
                    TreeView1.Nodes.Add("Module Adjust")
                    TreeView1.Nodes(2).Nodes.Add("Data Adjust")
                End If
                ChildIndex = 1
                PNodeIndex = 2
                TreeView1.Nodes(2).Tag = 1183744
                TreeView1.Nodes(2).Nodes(0).Tag = 1183744
                TreeView1.SelectedNode = TreeView1.Nodes(2)
            End If
            ' Clearing KeyName after a match means the next toggle needs a fresh Ctrl+J, Ctrl+Z
            ' pair.
            KeyName = ""
        End If

    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strThisProcessName As String = Process.GetCurrentProcess.ProcessName

        ' More than one process with this name means another copy is already running, so the user
        ' is told and the form is closed.
        If Process.GetProcessesByName(strThisProcessName).Length > 1 Then
            MsgBox(Common.Info(ParaSet.info_Text.是否打开此应用程序))
            Me.Close()
        End If

        Dim i As Integer, j As Integer
        i = 0 : j = 0
        Me.ToolStripTextBox3.BeginUpdate()
        ' Fills the address drop-down with 1 to 254, the same range that
        ' ToolStripTextBox3_TextChanged enforces. BeginUpdate and EndUpdate stop the list from
        ' redrawing 254 times.
        For j = 1 To 254
            Me.ToolStripTextBox3.Items.Add(j)
        Next
        Me.ToolStripTextBox3.EndUpdate()
        TALDAVEX6MainF.Works()
        ' Ports are found, and possibly opened, before the tree is built.
        ComCheck()
        Select Case InitValue(0)
            Case "IXVAVIK"
                TALDAVEX6DGMenuItem.Checked = True
                TALDAVEX6BTBMenuItem.Checked = False
            Case "IXVAVIK-BTB"
                TALDAVEX6DGMenuItem.Checked = False
                TALDAVEX6BTBMenuItem.Checked = True
        End Select
        ' The tree is cleared and then the language menu item is clicked in code. The lines after
        ' it index Nodes(0) and Nodes(1), so that click must have filled the tree again.
        TreeView1.Nodes.Clear()
        If InitValue(1) = 0 Then
            中文ToolStripMenuItem.PerformClick()
        ElseIf InitValue(1) = 1 Then
            英文ToolStripMenuItem.PerformClick()
        End If

        LFlag = True
        ' If the first node has no children, the tool adds the config node and falls back to the
        ' plain IXVAVIK model.
        If TreeView1.Nodes(0).Nodes.Count = 0 Then
            If InitValue(1) = 0 Then
                TreeView1.Nodes.Add("模块配置")
            Else
                TreeView1.Nodes.Add("Edit Config")
            End If

            ' Falling back to IXVAVIK also hides ToolStripTextBox4 and its label and clears its
            ' text before TALDAVEX6DGMenuItem is clicked in code.
            InitValue(0) = "IXVAVIK"
            ToolStripTextBox4.Visible = False
            ToolStripLabel4.Visible = False
            TALDAVEX6DGMenuItem.Checked = True
            ToolStripTextBox4.Text = ""
            TALDAVEX6DGMenuItem.PerformClick()
        Else

        End If

        TreeView1.Nodes(0).Expand()
        ' Selection starts on root node 1, not on root node 0, which was just expanded.
        TreeView1.SelectedNode = TreeView1.Nodes(1)
        Me.WindowState = FormWindowState.Maximized

    End Sub
    Private Sub ToolStripTextBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.SelectedIndexChanged
        ' Picking a list entry copies it straight into ModAddr. Typed text goes through the
        ' TextChanged handler below, which also checks the range.
        ModAddr = ToolStripTextBox3.Text
    End Sub
    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        ' Val reads the leading digits, and any value outside 1 to 254 falls back to 1. For
        ' example, "300" gives 1 and the box shows "1", "0" gives 1, and "12a" gives 12 and the
        ' box shows "12". Rewriting the box raises TextChanged again, but the text then equals
        ' ModAddr, so it stops there.
        ModAddr = IIf(Val(ToolStripTextBox3.Text) > 254 Or Val(ToolStripTextBox3.Text) < 1, 1, Val(ToolStripTextBox3.Text))
        ' The box is rewritten only when its text is not already the plain number (input that fell
        ' back or had trailing characters), so a digit being typed stays where it is typed.
        If ToolStripTextBox3.Text <> CStr(ModAddr) Then
            ToolStripTextBox3.Text = ModAddr
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the port lists in both the menu and the drop-down, with "USB" first and then each
    ''' serial port name, so index n names the same entry in both lists. On Error Resume Next makes
    ''' any failing statement be skipped while the rest still runs.
    ''' </summary>
    Sub ComCheck()
        On Error Resume Next
        端口UToolStripMenuItem.DropDownItems.Clear()
        ToolStripSplitButton1.Items.Clear()
        端口UToolStripMenuItem.DropDownItems.Add("USB")
        ToolStripSplitButton1.Items.Add("USB")
        ToolStripSplitButton1.Items.AddRange(SerialPort.GetPortNames)
        ' A nonzero port count converts to True; with no ports, only USB is listed.
        If SerialPort.GetPortNames.GetLongLength(0) Then

            For l As Byte = 0 To SerialPort.GetPortNames.GetLongLength(0) - 1
                端口UToolStripMenuItem.DropDownItems.Add(SerialPort.GetPortNames(l))
            Next

        End If

        If ToolStripSplitButton1.Items.Count > 0 Then
            ' With no saved port name, index 0 (USB) is chosen. A saved name that is no longer
            ' listed leaves SelectedItem as Nothing and also falls back to USB. A change of
            ' selection raises ToolStripSplitButton1_SelectedIndexChanged, which stores the name
            ' and calls OpenCom.
            If Len(InitValue(2)) = 0 Then
                ToolStripSplitButton1.SelectedIndex = 0
                端口UToolStripMenuItem.DropDownItems().Item(0).Select()
            Else
                ToolStripSplitButton1.SelectedItem = InitValue(2)
                If ToolStripSplitButton1.SelectedItem Is Nothing Then
                    ToolStripSplitButton1.SelectedIndex = 0
                End If
            End If

            ' OpenCom is called here only when USB_Com is False.
            If USB_Com = False Then
                OpenCom()
            End If


        End If


    End Sub
    ''' <summary>
    ''' Copies the index of the highlighted menu entry to the drop-down. This relies on both lists
    ''' holding USB and then the same port names in the same order. The drop-down's change handler
    ''' then stores the name and opens the port.
    ''' </summary>
    Private Sub 端口UToolStripMenuItem_DropDownItemClicked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 端口UToolStripMenuItem.DropDownItemClicked

        For l As Byte = 0 To 端口UToolStripMenuItem.DropDownItems.Count
            If 端口UToolStripMenuItem.DropDownItems.Item(l).Selected = True Then
                ToolStripSplitButton1.SelectedIndex = l
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Works the other way round: when the menu opens, it highlights the entry that matches the
    ''' drop-down's current selection.
    ''' </summary>
    Private Sub 端口UToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles 端口UToolStripMenuItem.DropDownOpening
        端口UToolStripMenuItem.DropDownItems().Item(ToolStripSplitButton1.SelectedIndex).Select()
    End Sub
    ''' <summary>
    ''' Stores the chosen name in InitValue(2), which ComCheck restores as the selection. The
    ''' address box and its label are hidden for USB and shown for serial ports, and OpenCom runs on
    ''' every change.
    ''' </summary>
    Private Sub ToolStripSplitButton1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.SelectedIndexChanged
        InitValue(2) = ToolStripSplitButton1.Text
        If InitValue(2) = "USB" Then
            ToolStripLabel3.Visible = False
            ToolStripTextBox3.Visible = False
        Else
            ToolStripLabel3.Visible = True
            ToolStripTextBox3.Visible = True
        End If
        OpenCom()
    End Sub

    ''' <summary>
    ''' Four menu items share this handler and set 2400, 4800, 9600 or 19200 baud on both COM and
    ''' InitValue(3), checking only the clicked item. With USB selected, nothing changes. COM is
    ''' closed first and this handler does not reopen it.
    ''' </summary>
    Private Sub ToolStripMenuItemNum1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem1.Click, ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click
        If InitValue(2) = "USB" Then
            Exit Sub
        End If
        Dim tsmi As ToolStripMenuItem = sender
        If COM.IsOpen Then COM.Close()
        ToolStripMenuItem1.Checked = False
        ToolStripMenuItem2.Checked = False
        ToolStripMenuItem3.Checked = False
        ToolStripMenuItem4.Checked = False
        Select Case tsmi.Name
            Case "ToolStripMenuItem1"
                COM.BaudRate = 2400
                InitValue(3) = 2400
                ToolStripMenuItem1.Checked = True
            Case "ToolStripMenuItem2"
                COM.BaudRate = 4800
                InitValue(3) = 4800
                ToolStripMenuItem2.Checked = True
            Case "ToolStripMenuItem3"
                COM.BaudRate = 9600
                InitValue(3) = 9600
                ToolStripMenuItem3.Checked = True
            Case "ToolStripMenuItem4"
                COM.BaudRate = 19200
                InitValue(3) = 19200
                ToolStripMenuItem4.Checked = True
        End Select

        ' The frame uses 8 data bits. The stop bits follow IndataConfig(644): 1 gives one stop
        ' bit, any other value gives two.
        COM.DataBits = 8

        If IndataConfig(644) = 1 Then
            COM.StopBits = StopBits.One
        Else
            COM.StopBits = StopBits.Two
        End If

    End Sub

    ''' <summary>
    ''' Each tick runs one IXVAVIK_Main step and then sets the next interval. It is 500 ms while
    ''' ComData_Err or Com_Err is set; otherwise it is 5 ms, or 500 ms when WorkNum is 2.
    ''' </summary>
    Private Sub TmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrMain.Tick
        ' The timer is stopped while IXVAVIK_Main runs so a slow exchange cannot overlap the next
        ' tick. It is restarted on the last line.
        TmrMain.Stop()
        TALDAVEX6MainF.IXVAVIK_Main()
        ' On a link error the read and write controls are disabled. The status image swaps between
        ' two pictures on every tick, using .Tag as a flip bit, so it blinks at the 500 ms
        ' interval.
        If ComData_Err Or Com_Err Then
            TmrMain.Interval = 500
            With Me.ToolStripStatusLabel2
                .Text = Common.Info(ParaSet.info_Text.未连接)
                ToolStripButton9.Enabled = False
                ToolStripButton8.Enabled = False
                写入配置WToolStripMenuItem.Enabled = False
                读取配置RToolStripMenuItem.Enabled = False
                If .Tag = 1 Then
                    .Image = My.Resources.通讯连接
                    .Tag = 0
                Else
                    .Image = My.Resources.通讯故障
                    .Tag = 1
                End If
            End With
            ' If a configuration read mode or write is active when the link drops, its progress
            ' bar and Button1 are hidden.
            If ComCmd.RModeConfig Or ComCmd.WConfig Then
                Me.ToolStripProgressBar1.Visible = False
                Me.Button1.Visible = False
            End If
            With Me.ToolStripStatusLabel6
                .Visible = False
            End With
        Else
            If WorkNum <> 2 Then
                TmrMain.Interval = 5
            Else
                TmrMain.Interval = 500
            End If
            Me.ToolStripStatusLabel2.Text = Common.Info(ParaSet.info_Text.已连接)
            Me.ToolStripStatusLabel2.Image = My.Resources.通讯正常
            ToolStripButton9.Enabled = True
            读取配置RToolStripMenuItem.Enabled = True
            ' Writing stays disabled while fr is one of the two real-time pages named here. fr
            ' must already hold a form when this runs.
            If fr.Name = "Frm_实时1" Or fr.Name = "Frm_实时" Then
                ToolStripButton8.Enabled = False
                写入配置WToolStripMenuItem.Enabled = False
            Else
                ToolStripButton8.Enabled = True
                写入配置WToolStripMenuItem.Enabled = True
            End If
            ' The alarm banner is used only for controller type TALDAVEX6DGNum. The bits are
            ' checked in a fixed order and the first one set wins: BitData(0) bit 6, BitData(1)
            ' bit 4, BitData(0) bit 7, BitData(1) bit 5, BitData(0) bit 8, then BitData(0) bit 5.
            ' For example, with bits 5 and 7 of BitData(0) both set, the purple banner for bit 7
            ' shows, not the yellow one.
            If ControllerType = TALDAVEX6DGNum Then
                With Me.ToolStripStatusLabel6
                    If BitDataN(BitData(0), 6) Then
                        .Visible = True
                        .Text = Common.Info(ParaSet.info_Text.跳闸停机)
                        .ForeColor = Color.White
                        .BackColor = Color.Red
                    ElseIf BitDataN(BitData(1), 4) Then
                        .Visible = True
                        .Text = Common.Info(ParaSet.info_Text.安全停机)
                        .ForeColor = Color.White
                        .BackColor = Color.DarkRed
                    ElseIf BitDataN(BitData(0), 7) Then
                        .Visible = True
                        .Text = Common.Info(ParaSet.info_Text.分闸报警)
                        .ForeColor = Color.White
                        .BackColor = Color.Purple
                    ElseIf BitDataN(BitData(1), 5) Then
                        .Visible = True
                        .Text = Common.Info(ParaSet.info_Text.安全跳闸)
                        .ForeColor = Color.White
                        .BackColor = Color.MediumVioletRed
                    ElseIf BitDataN(BitData(0), 8) Then
                        .Visible = True
                        .Text = Common.Info(ParaSet.info_Text.闭锁报警滚动条)
                        .ForeColor = Color.White
                        .BackColor = Color.Olive
                    ElseIf BitDataN(BitData(0), 5) Then
                        .Visible = True
                        .Text = Common.Info(ParaSet.info_Text.警告报警)
                        .ForeColor = Color.Black
                        .BackColor = Color.Yellow
                    Else
                        .Text = ""
                        .Visible = False
                    End If
                End With
            End If
        End If
        TmrMain.Start()
    End Sub


    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        OpenHelp()
    End Sub

    ''' <summary>
    ''' Picks the help file from the startup folder by InitValue(1): 0 opens Help_CN.chm, and 1 or
    ''' any other value opens Help_US.chm.
    ''' </summary>
    Public Sub OpenHelp()
        Dim SHelpFileName As String
        SHelpFileName = ""
        If InitValue(1) = 0 Then
            SHelpFileName = Application.StartupPath + "\Help_CN.chm"
        ElseIf InitValue(1) = 1 Then
            SHelpFileName = Application.StartupPath + "\Help_US.chm"

        Else
            SHelpFileName = Application.StartupPath + "\Help_US.chm"

        End If

        Help.ShowHelp(Me, SHelpFileName)
    End Sub

    ''' <summary>
    ''' A read request sets ComCmd.RConfig and WorkNum 4, then resets and shows the progress bar.
    ''' Because WorkNum is not 2, healthy ticks then run at 5 ms.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读取配置RToolStripMenuItem.Click, ToolStripButton9.Click
        ComCmd.RConfig = True
        WorkNum = 4
        Me.ToolStripProgressBar1.Value = 0
        Me.ToolStripProgressBar1.Visible = True
    End Sub

    ''' <summary>
    ''' A write is requested only if IfWriteConfig is True after the FrmWarning dialog closes.
    ''' ShowDialog blocks, so the flag is read only after the user has answered. The request then
    ''' sets ComCmd.WConfig and WorkNum 5.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写入配置WToolStripMenuItem.Click, ToolStripButton8.Click
        Dim ff As New FrmWarning
        ff.ShowDialog()
        If IfWriteConfig = False Then
            Exit Sub
        Else
            ComCmd.WConfig = True
            WorkNum = 5
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds both port lists and may open the port again through ComCheck.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ComCheck()
    End Sub
End Class
