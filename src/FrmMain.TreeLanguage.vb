' Builds the form's navigation tree for the selected controller model, in Chinese when
' InitValue(1) is 0 or English when 1, and gives each page node an integer Tag so the same page
' carries the same number in both languages. The IXVAVIK builder adds some nodes only when certain
' RealTimeData, ModConfig, PNodeIndex and ChildIndex values hold, and its tagging step repeats
' those tests because it finds nodes by index. The model menu handler stores the model name,
' rebuilds the tree with the matching builder, then expands the configuration root and selects the
' monitoring root. The other handlers toggle the operate-permission menu item after a password
' dialog, confirm a cancel request, and compare this assembly's version with a version string
' fetched from the web.
Imports System
Imports System.Runtime.CompilerServices
Imports System.Math

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "树状结构英汉切换"
    ''' <summary>
    ''' Rebuilds the IXVAVIK tree in one of two language branches, then tags nodes by fixed index.
    ''' The tagging step assumes both branches add the same nodes in the same order, so a page added
    ''' to one language must be added at the same position in the other. InitValue(1) must be 0 or
    ''' 1; for any other value nothing is cleared or added, and the tags are written onto whatever
    ''' tree is already shown.
    ''' </summary>
    Public Sub TreeLanguage()
        If InitValue(1) = 0 Then
            ' The tree is cleared on every call, so earlier selection and expansion are lost and
            ' the caller must set them again.
            ' Unselecting first keeps the clear from selecting other nodes on the way (Mono's
            ' TreeView does, and AfterSelect then reads nodes already removed).
            TreeView1.SelectedNode = Nothing
            TreeView1.Nodes.Clear()
            TreeView1.BeginUpdate()
            '添加根节点
            TreeView1.Nodes.Add("模块配置")
            '添加根节点的子节点
            With TreeView1.Nodes(0).Nodes
                ' The order of these fourteen children fixes their indexes 0 to 13, which the
                ' tagging step relies on; inserting one shifts every later Tag and the Nodes(9),
                ' Nodes(10) and Nodes(11) lookups below.
                .Add("母排设置") 'BUS_SET
                .Add("发电设置") 'GENSET_SET
                .Add("定时器设置") 'TIMER_SET
                .Add("开关量输入口设置") 'DINPUT_SET
                .Add("继电器输出口设置") 'ROUTPUT_SET
                .Add("GB设置") 'GB_SET
                .Add("模块设置") 'MODULE_SET
                .Add("机旁设置") 'LOCAL_SET
                .Add("控制器电源设置") 'POWER_SET
                .Add("同步设置") 'SYNC_SET
                .Add("同步校准") 'SYNC_CRT
                .Add("扩展模块配置") 'EXT_SET
                .Add("PLC")
                .Add("用户自定义协议")
            End With
            '添加子节点的子节点
            With TreeView1.Nodes(0).Nodes(0).Nodes
                .Add("母排选项") 'BUS_SEL
                .Add("母排电压") 'BUS_VT
                .Add("母排频率") 'BUS_FRQ
            End With
            With TreeView1.Nodes(0).Nodes(1).Nodes
                .Add("发电机选项") 'GENSET_SEL
                .Add("发电机电压") 'GENSET_VOL
                .Add("发电机频率") 'GENSET_FRQ
                .Add("带载选项") 'LOAD_SEL
                .Add("过流保护") 'HC_SET2
                .Add("功率保护") 'IP_SET
                .Add("非重要负载脱扣") 'IL_SET
                .Add("模拟输入控制") 'ANA_CTL
                ' The HC node becomes the ninth child, at index 8, only when this test holds. With
                ' RealTimeData(109) at 62 it is added whatever RealTimeData(41) is, but with 70
                ' and 71 it is left out. The same test guards its pages and both tagging steps,
                ' and all copies must stay identical or Nodes(8) is read when it does not exist.
                If (RealTimeData(109) = 0) Or (RealTimeData(109) = 62) Or (RealTimeData(41) >= 72) Then
                    .Add("重载") 'HC_SET1
                End If
            End With
            If (RealTimeData(109) = 0) Or (RealTimeData(109) = 62) Or (RealTimeData(41) >= 72) Then
                ' Nodes(8) is the HC node just added, because the eight unconditional children
                ' before it take indexes 0 to 7.
                With TreeView1.Nodes(0).Nodes(1).Nodes(8).Nodes '"HC_SET1"
                    .Add("重载(1-4)")
                    .Add("重载(5-8)")
                    .Add("重载(9-12)")
                    .Add("重载(13-16)")
                    .Add("重载(17-20)")

                End With
            End If

            ' Index 9 counts among the root's configuration children, not the generation list, so
            ' it is SYNC_SET whether or not the HC node exists.
            With TreeView1.Nodes(0).Nodes(9).Nodes '"SYNC_SET"
                .Add("自动同步") 'AUTO_SYNC
                .Add("同步检测") 'CHECK_SYNC 
                .Add("多机同步") ',"MULTI_SET"
            End With
            With TreeView1.Nodes(0).Nodes(10).Nodes '"SYNC_CRT"
                .Add("多机通讯") ',"MSC"
                .Add("同步控制")
                .Add("负载控制")
                .Add("负载大小")
                .Add("GOV/AVR")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes '"EXT_SET"
                .Add("DIN16(输入口扩展模块)")
                .Add("DOUT16(输出口扩展模块)")
                .Add("LA16(LED显示扩展模块)")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes '"EXT_SET->EXT_DIN"
                .Add("DIN16-1")
                .Add("DIN16-2")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(1).Nodes '"EXT_SET->EXT_DOUT"
                .Add("DOUT16-1")
                .Add("DOUT16-2")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(2).Nodes '"EXT_SET->EXT_LA"
                .Add("LA16-1")
                .Add("LA16-2")
            End With
            ' Only the two DIN16 instances get page children; the DOUT16 and LA16 instances stay
            ' leaves.
            With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes(0).Nodes '"EXT_SET->EXT_DIN->DICFG"
                .Add("输入口(1-8)设置")
                .Add("输入口(9-16)设置")
            End With
            ' Nodes(0).Nodes(1) is the second DIN16 instance, which gets the same two input pages
            ' as the first.
            With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes(1).Nodes '"EXT_SET->EXT_DIN->DICFG"
                .Add("输入口(1-8)设置")
                .Add("输入口(9-16)设置")
            End With
            TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                ' This node at index 0 of the monitoring root is the only one that gets children
                ' below; the extension nodes after it stay leaves.
                .Add("TALDAVEX6数据监控")
                If (ModConfig(272) Or ModConfig(275)) Then
                    .Add("DIN16数据显示")
                    ' Extension monitoring nodes are tagged through LastNode right after being
                    ' added, because their positions depend on which ModConfig entries are set.
                    ' Only the IXVAVIK node at index 0 has a fixed position. Each node is added when
                    ' either of its two ModConfig entries is nonzero.
                    TreeView1.Nodes(1).LastNode.Tag = &H111000
                End If
                If (ModConfig(278) Or ModConfig(281)) Then
                    .Add("DOUT16数据显示")
                    TreeView1.Nodes(1).LastNode.Tag = &H112000
                End If
                If (ModConfig(284) Or ModConfig(287)) Then
                    .Add("LA16数据显示")
                    TreeView1.Nodes(1).LastNode.Tag = &H113000
                End If
            End With
            ' Pages 0 to 4 always exist; the HC state page, when added, is index 5.
            With TreeView1.Nodes(1).Nodes(0).Nodes
                .Add("模拟监控")
                .Add("状态监控")
                .Add("电力监控")
                .Add("历史记录")
                .Add("谐波")
                ' This test is stricter than the configuration HC test. With RealTimeData(109) at
                ' 62 and RealTimeData(41) at 72, the configuration HC node is shown but this page
                ' is not, since 62 is not above 69. And on two Booleans gives a logical and, so
                ' both parts must hold.
                If (RealTimeData(109) > 69) And (RealTimeData(41) >= 72) Then
                    .Add("重载状态")
                End If
            End With
            TreeView1.Nodes.Add("模块校准")
            TreeView1.Nodes(2).Nodes.Add("日期/时间及累计数据")
            ' The data calibration page is added only for this PNodeIndex and ChildIndex pair, and
            ' the tagging step tests the same pair before it touches Nodes(2).Nodes(1).
            If (PNodeIndex = 2) And (ChildIndex = 1) Then
                TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If

        ElseIf InitValue(1) = 1 Then
            ' Builds the same shape as the Chinese branch with English texts, using the same tests
            ' for every conditional node so that the indexes line up for tagging.
            TreeView1.SelectedNode = Nothing
            TreeView1.Nodes.Clear()
            TreeView1.Nodes.Add("Edit Config")
            With TreeView1.Nodes(0).Nodes
                ' Must match the Chinese list position by position, since the tags below are
                ' assigned by index.
                .Add("Bus") 'BUS_SET
                .Add("Generate") 'GENSET_SET
                .Add("Timers") 'TIMER_SET
                .Add("Digital Inputs") 'DINPUT_SET
                .Add("Relay Outputs") 'ROUTPUT_SET
                .Add("GB") 'GB_SET
                .Add("Module") 'MODULE_SET
                .Add("Local Module") 'LOCAL_SET
                .Add("Controler Power") 'POWER_SET
                .Add("Sync") 'SYNC_SET
                .Add("Sync Calibration") 'SYNC_CRT
                .Add("Extension Module Config") 'EXT_SET
                .Add("PLC")
                .Add("Custom Protocol")
            End With
            '添加子节点的子节点
            With TreeView1.Nodes(0).Nodes(0).Nodes
                .Add("Bus Options") 'BUS_SEL
                .Add("Bus Voltage") 'BUS_VT
                .Add("Bus Frequency") 'BUS_FRQ
            End With
            With TreeView1.Nodes(0).Nodes(1).Nodes
                .Add("Gens Options") 'GENSET_SEL
                .Add("Gens Voltage") 'GENSET_VOL
                .Add("Gens Frequency") 'GENSET_FRQ
                .Add("Load Options") 'LOAD_SEL
                .Add("Current Protection") 'HC_SET2
                .Add("Power Protection") 'IP_SET
                .Add("NEL") 'IL_SET
                .Add("Analog Input Control") 'ANA_CTL
                If (RealTimeData(109) = 0) Or (RealTimeData(109) = 62) Or (RealTimeData(41) >= 72) Then
                    .Add("HC") 'HC_SET1
                End If
            End With
            If (RealTimeData(109) = 0) Or (RealTimeData(109) = 62) Or (RealTimeData(41) >= 72) Then
                With TreeView1.Nodes(0).Nodes(1).Nodes(8).Nodes '"HC_SET1"
                    .Add("HC(1-4)")
                    .Add("HC(5-8)")
                    .Add("HC(9-12)")
                    .Add("HC(13-16)")
                    .Add("HC(17-20)")
                End With
            End If

            With TreeView1.Nodes(0).Nodes(9).Nodes '"SYNC_SET"
                .Add("Auto Sync") 'AUTO_SYNC
                .Add("Check Sync") 'CHECK_SYNC 
                .Add("Multi-Set") ',"MULTI_SET"
            End With
            With TreeView1.Nodes(0).Nodes(10).Nodes '"SYNC_CRT"
                .Add("MSC") ',"MSC"
                .Add("Sync Control")
                .Add("Load Control")
                .Add("Load Levels")
                .Add("GOV/AVR")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes '"EXT_SET"
                .Add("DIN16(Input Module)")
                .Add("DOUT16(Output Module)")
                .Add("LA16(LED Display Module)")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes '"EXT_SET->EXT_DIN"
                .Add("DIN16-1")
                .Add("DIN16-2")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(1).Nodes '"EXT_SET->EXT_DOUT"
                .Add("DOUT16-1")
                .Add("DOUT16-2")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(2).Nodes '"EXT_SET->EXT_LA"
                .Add("LA16-1")
                .Add("LA16-2")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes(0).Nodes '"EXT_SET->EXT_DIN->DICFG"
                .Add("Digital Inputs(1-8)")
                .Add("Digital Inputs(9-16)")
            End With
            With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes(1).Nodes '"EXT_SET->EXT_DIN->DICFG"
                .Add("Digital Inputs(1-8)")
                .Add("Digital Inputs(9-16)")
            End With
            TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes
                .Add("IXVAVIK Monitoring")
                If (ModConfig(272) Or ModConfig(275)) Then
                    .Add("DIN16 Monitoring")
                    TreeView1.Nodes(1).LastNode.Tag = &H111000
                End If
                If (ModConfig(278) Or ModConfig(281)) Then
                    .Add("DOUT16 Monitoring")
                    TreeView1.Nodes(1).LastNode.Tag = &H112000
                End If
                If (ModConfig(284) Or ModConfig(287)) Then
                    .Add("LA16 Monitoring")
                    TreeView1.Nodes(1).LastNode.Tag = &H113000
                End If
            End With
            With TreeView1.Nodes(1).Nodes(0).Nodes
                .Add("Remote Control")
                .Add("State Display")
                .Add("Data Display")
                .Add("Event Log")
                .Add("THD")
                If (RealTimeData(109) > 69) And (RealTimeData(41) >= 72) Then
                    .Add("HC")
                End If
            End With
            With TreeView1.Nodes(1).Nodes(0).Nodes
            End With
            TreeView1.Nodes.Add("Module Adjust")
            TreeView1.Nodes(2).Nodes.Add("Data/Time And Accumulation")
            If (PNodeIndex = 2) And (ChildIndex = 1) Then
                TreeView1.Nodes(2).Nodes.Add("Data Adjust")
            End If
        End If
        ' Configuration child n gets &H100000 plus n times &H1000, so Bus is &H100000, Sync is
        ' &H109000 and PLC is &H10C000. A group's first child shares its parent's tag, so the
        ' root, Bus and Bus Options all carry &H100000.
        TreeView1.Nodes(0).Tag = &H100000
        TreeView1.Nodes(0).Nodes(0).Tag = &H100000
        TreeView1.Nodes(0).Nodes(1).Tag = &H101000
        TreeView1.Nodes(0).Nodes(2).Tag = &H102000
        TreeView1.Nodes(0).Nodes(3).Tag = &H103000
        TreeView1.Nodes(0).Nodes(4).Tag = &H104000
        TreeView1.Nodes(0).Nodes(5).Tag = &H105000
        TreeView1.Nodes(0).Nodes(6).Tag = &H106000
        TreeView1.Nodes(0).Nodes(7).Tag = &H107000
        TreeView1.Nodes(0).Nodes(8).Tag = &H108000
        TreeView1.Nodes(0).Nodes(9).Tag = &H109000
        TreeView1.Nodes(0).Nodes(10).Tag = &H10A000
        TreeView1.Nodes(0).Nodes(11).Tag = &H10B000
        TreeView1.Nodes(0).Nodes(12).Tag = &H10C000
        ' The custom protocol node breaks the &H1000 step and takes &H122000.
        TreeView1.Nodes(0).Nodes(13).Tag = &H122000
        '二级节点
        TreeView1.Nodes(0).Nodes(0).Nodes(0).Tag = &H100000
        ' Third-level pages add &H100 per index to their parent's tag: Bus Voltage at index 1 gets
        ' &H100100, and the frequency page at index 2 of Generate gets &H101200.
        TreeView1.Nodes(0).Nodes(0).Nodes(1).Tag = &H100100
        TreeView1.Nodes(0).Nodes(0).Nodes(2).Tag = &H100200
        TreeView1.Nodes(0).Nodes(1).Nodes(0).Tag = &H101000
        TreeView1.Nodes(0).Nodes(1).Nodes(1).Tag = &H101100
        TreeView1.Nodes(0).Nodes(1).Nodes(2).Tag = &H101200
        TreeView1.Nodes(0).Nodes(1).Nodes(3).Tag = &H101300
        TreeView1.Nodes(0).Nodes(1).Nodes(4).Tag = &H101400
        TreeView1.Nodes(0).Nodes(1).Nodes(5).Tag = &H101500
        TreeView1.Nodes(0).Nodes(1).Nodes(6).Tag = &H101600
        TreeView1.Nodes(0).Nodes(1).Nodes(7).Tag = &H101700
        ' Runs under the same test that created the HC node; without it, Nodes(8) would be out of
        ' range whenever that node was left out.
        If (RealTimeData(109) = 0) Or (RealTimeData(109) = 62) Or (RealTimeData(41) >= 72) Then
            TreeView1.Nodes(0).Nodes(1).Nodes(8).Tag = &H101800
        End If

        TreeView1.Nodes(0).Nodes(9).Nodes(0).Tag = &H109000
        TreeView1.Nodes(0).Nodes(9).Nodes(1).Tag = &H109100
        ' The third sync page skips &H109200 and takes &H109300.
        TreeView1.Nodes(0).Nodes(9).Nodes(2).Tag = &H109300

        If (RealTimeData(109) = 0) Or (RealTimeData(109) = 62) Or (RealTimeData(41) >= 72) Then
            With TreeView1.Nodes(0).Nodes(1).Nodes(8)
                ' HC pages step by 1 instead of &H100: HC(1-4) shares &H101800 with its parent,
                ' and HC(17-20) gets &H101804.
                .Nodes(0).Tag = &H101800
                .Nodes(1).Tag = &H101801
                .Nodes(2).Tag = &H101802
                .Nodes(3).Tag = &H101803
                .Nodes(4).Tag = &H101804
            End With
        End If

        With TreeView1.Nodes(0).Nodes(10)
            .Nodes(0).Tag = &H10A000
            .Nodes(1).Tag = &H10A100
            .Nodes(2).Tag = &H10A200
            .Nodes(3).Tag = &H10A300
            .Nodes(4).Tag = &H10A400
        End With
        With TreeView1.Nodes(0).Nodes(11)
            ' Extension module types step by &H100, their two instances by &H10, and the DIN16
            ' input pages by 1. The second DIN16 instance's second page, inputs 9 to 16, gets
            ' &H10B011.
            .Nodes(0).Tag = &H10B000
            .Nodes(1).Tag = &H10B100
            .Nodes(2).Tag = &H10B200
        End With
        With TreeView1.Nodes(0).Nodes(11).Nodes(0)
            .Nodes(0).Tag = &H10B000
            .Nodes(1).Tag = &H10B010
        End With
        With TreeView1.Nodes(0).Nodes(11).Nodes(1)
            .Nodes(0).Tag = &H10B100
            .Nodes(1).Tag = &H10B110
        End With
        With TreeView1.Nodes(0).Nodes(11).Nodes(2)
            .Nodes(0).Tag = &H10B200
            .Nodes(1).Tag = &H10B210
        End With
        With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes(0)
            .Nodes(0).Tag = &H10B000
            .Nodes(1).Tag = &H10B001
        End With
        With TreeView1.Nodes(0).Nodes(11).Nodes(0).Nodes(1)
            .Nodes(0).Tag = &H10B010
            .Nodes(1).Tag = &H10B011
        End With
        ' When RealTimeData(129) is 2, the monitoring root, the IXVAVIK monitoring node and its first
        ' page all take &H110001 instead of &H110000.
        If RealTimeData(129) = 2 Then
            TreeView1.Nodes(1).Tag = &H110001
            TreeView1.Nodes(1).Nodes(0).Tag = &H110001
            TreeView1.Nodes(1).Nodes(0).Nodes(0).Tag = &H110001
        Else
            TreeView1.Nodes(1).Tag = &H110000
            TreeView1.Nodes(1).Nodes(0).Tag = &H110000
            TreeView1.Nodes(1).Nodes(0).Nodes(0).Tag = &H110000
        End If

        ' Later monitoring pages step by &H100 from &H110000 even when the first page took
        ' &H110001, so State Display is &H110100 either way.
        TreeView1.Nodes(1).Nodes(0).Nodes(1).Tag = &H110100
        TreeView1.Nodes(1).Nodes(0).Nodes(2).Tag = &H110200
        TreeView1.Nodes(1).Nodes(0).Nodes(3).Tag = &H110300
        TreeView1.Nodes(1).Nodes(0).Nodes(4).Tag = &H110400
        ' Uses the same test that created the page, because the HC monitoring page is index 5 only
        ' when it exists.
        If RealTimeData(109) > 69 And RealTimeData(41) >= 72 Then
            TreeView1.Nodes(1).Nodes(0).Nodes(5).Tag = &H110500
        End If

        ' The calibration root and its always-present first child share &H120000; the optional
        ' second page takes &H121000.
        TreeView1.Nodes(2).Tag = &H120000
        TreeView1.Nodes(2).Nodes(0).Tag = &H120000

        If (PNodeIndex = 2) And (ChildIndex = 1) Then
            TreeView1.Nodes(2).Nodes(1).Tag = &H121000
        End If

        TreeView1.EndUpdate()
    End Sub
    ''' <summary>
    ''' Builds the reduced BTB tree: three configuration pages, one monitoring page and, only for
    ''' the PNodeIndex and ChildIndex pair below, a calibration root with one page. InitValue(1)
    ''' must be 0 or 1, because the tagging below indexes Nodes(0) and Nodes(1) unconditionally.
    ''' </summary>
    Public Sub TreeLanguage_TALDAVEX6BTB()
        TreeView1.SelectedNode = Nothing
        TreeView1.Nodes.Clear()
        TreeView1.BeginUpdate()
        If InitValue(1) = 0 Then
            '添加根节点
            TreeView1.Nodes.Add("模块配置")
            '添加根节点的子节点
            With TreeView1.Nodes(0).Nodes
                .Add("RPU560选项")
                .Add("RPU560I/O设置")
                .Add("电池设置")
            End With
            TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                .Add("RPU560数据显示")
            End With
            ' Without this pair there is no third root, so the tagging step checks the same pair
            ' before it touches Nodes(2).
            If (PNodeIndex = 2) And (ChildIndex = 1) Then
                TreeView1.Nodes.Add("模块校准")
                TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf InitValue(1) = 1 Then
            '添加根节点
            TreeView1.Nodes.Add("Edit Config")
            '添加根节点的子节点
            With TreeView1.Nodes(0).Nodes
                .Add("RPU560 Options")
                .Add("RPU560I/O Setting")
                .Add("Battery Settings")
            End With
            TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes
                .Add("Data Display(RPU560)")
            End With
            If (PNodeIndex = 2) And (ChildIndex = 1) Then
                TreeView1.Nodes.Add("Module Adjust")
                TreeView1.Nodes(2).Nodes.Add("Data Adjust")
            End If
        End If
        '一级节点
        TreeView1.Nodes(0).Tag = &H107000
        ' These configuration tags reuse the &H107000 value that the IXVAVIK tree gives its
        ' local-module node, with children stepping by &H10.
        TreeView1.Nodes(0).Nodes(0).Tag = &H107000
        TreeView1.Nodes(0).Nodes(1).Tag = &H107010
        TreeView1.Nodes(0).Nodes(2).Tag = &H107020

        ' The monitoring root and its page both take &H111000, the value the IXVAVIK tree gives
        ' its DIN16 monitoring node.
        TreeView1.Nodes(1).Tag = &H111000
        TreeView1.Nodes(1).Nodes(0).Tag = &H111000

        If (PNodeIndex = 2) And (ChildIndex = 1) Then
            ' Here the calibration root and its only page both take &H121000, the value the
            ' IXVAVIK tree gives its second calibration page, not &H120000.
            TreeView1.Nodes(2).Tag = &H121000
            TreeView1.Nodes(2).Nodes(0).Tag = &H121000
        End If
        TreeView1.EndUpdate()
    End Sub
    ''' <summary>
    ''' Builds exactly the same tree and tags as TreeLanguage_TALDAVEX6BTB.
    ''' </summary>
    Public Sub TreeLanguage_TALDAVEX6EDG()
        TreeView1.SelectedNode = Nothing
        TreeView1.Nodes.Clear()
        TreeView1.BeginUpdate()
        ' The language branch decides only the labels; tags are set once afterwards and are the
        ' same in both languages.
        If InitValue(1) = 0 Then
            '添加根节点
            TreeView1.Nodes.Add("模块配置")
            '添加根节点的子节点
            With TreeView1.Nodes(0).Nodes
                .Add("RPU560选项")
                .Add("RPU560I/O设置")
                .Add("电池设置")
            End With
            TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                .Add("RPU560数据显示")
            End With
            If (PNodeIndex = 2) And (ChildIndex = 1) Then
                TreeView1.Nodes.Add("模块校准")
                TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf InitValue(1) = 1 Then
            '添加根节点
            TreeView1.Nodes.Add("Edit Config")
            '添加根节点的子节点
            With TreeView1.Nodes(0).Nodes
                .Add("RPU560 Options")
                .Add("RPU560I/O Setting")
                .Add("Battery Settings")
            End With
            TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes
                .Add("Data Display(RPU560)")
            End With
            If (PNodeIndex = 2) And (ChildIndex = 1) Then
                TreeView1.Nodes.Add("Module Adjust")
                TreeView1.Nodes(2).Nodes.Add("Data Adjust")
            End If
        End If
        '一级节点
        TreeView1.Nodes(0).Tag = &H107000
        TreeView1.Nodes(0).Nodes(0).Tag = &H107000
        TreeView1.Nodes(0).Nodes(1).Tag = &H107010
        TreeView1.Nodes(0).Nodes(2).Tag = &H107020

        TreeView1.Nodes(1).Tag = &H111000
        TreeView1.Nodes(1).Nodes(0).Tag = &H111000

        If (PNodeIndex = 2) And (ChildIndex = 1) Then
            TreeView1.Nodes(2).Tag = &H121000
            TreeView1.Nodes(2).Nodes(0).Tag = &H121000
        End If
        TreeView1.EndUpdate()
    End Sub
#End Region
    '控制器型号设置选择菜单
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Frm_About.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shared by the three model menu items. It unchecks all three, checks the clicked one, stores
    ''' its model name in InitValue(0) and the window title, and rebuilds the tree with that model's
    ''' builder. The match is on the Name string, so an item whose Name differs falls through the
    ''' Select with all three unchecked and the old tree kept, while the expand and select steps
    ''' still run.
    ''' </summary>
    Private Sub ToolStripMenuItemNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TALDAVEX6DGMenuItem.Click, TALDAVEX6BTBMenuItem.Click, TALDAVEX6EDGMenuItem.Click
        Dim strModelName As String = ""
        Dim menuItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        TALDAVEX6DGMenuItem.Checked = False
        TALDAVEX6BTBMenuItem.Checked = False
        TALDAVEX6EDGMenuItem.Checked = False
        Select Case menuItem.Name
            Case "TALDAVEX6DGMenuItem"
                TALDAVEX6DGMenuItem.Checked = True
                strModelName = "IXVAVIK"
                InitValue(0) = strModelName
                Me.Text = strModelName
                TreeLanguage()
            Case "TALDAVEX6BTBMenuItem"
                TALDAVEX6BTBMenuItem.Checked = True
                strModelName = "IXVAVIK-BTB"
                InitValue(0) = strModelName
                Me.Text = strModelName
                TreeLanguage_TALDAVEX6BTB()
            Case "TALDAVEX6EDGMenuItem"
                TALDAVEX6EDGMenuItem.Checked = True
                strModelName = "IXVAVIK-EDG"
                InitValue(0) = strModelName
                Me.Text = strModelName
                TreeLanguage_TALDAVEX6EDG()
        End Select
        ' Nodes(0) and Nodes(1) exist in every model's tree, so these lines hold for all three.
        ' Setting SelectedNode raises the TreeView's selection events on the newly built tree.
        TreeView1.Nodes(0).Expand()
        TreeView1.SelectedNode = TreeView1.Nodes(1)
    End Sub
    ''' <summary>
    ''' Shows the password dialog, then sets the operate-permission item's Checked and Tag together,
    ''' with Tag 1 when checked and 0 when not. Only OperatePower 4 or 5 can switch it on. A
    ''' cancelled dialog leaves the state alone for those two values, and any other value clears the
    ''' item whether or not the dialog was cancelled.
    ''' </summary>
    Private Sub 密码修改ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 操作权限ToolStripMenuItem.Click
        If InPW.ShowDialog() = Windows.Forms.DialogResult.Cancel Then  '控制器权限密码修改
            If OperatePower = 4 Or OperatePower = 5 Then
            Else
                '消除选中
                操作权限ToolStripMenuItem.Checked = 0
                操作权限ToolStripMenuItem.Tag = 0
            End If
        Else
            ' Toggles only a matched pair: unchecked with Tag 0 becomes checked with Tag 1, and
            ' checked with Tag 1 becomes unchecked with Tag 0. Any mismatched pair is reset to
            ' unchecked with Tag 0.
            If OperatePower = 4 Or OperatePower = 5 Then
                '操作权限切换
                If 操作权限ToolStripMenuItem.Checked = 0 And 操作权限ToolStripMenuItem.Tag = 0 Then
                    操作权限ToolStripMenuItem.Checked = 1
                    操作权限ToolStripMenuItem.Tag = 1
                ElseIf 操作权限ToolStripMenuItem.Checked = True And 操作权限ToolStripMenuItem.Tag = 1 Then
                    操作权限ToolStripMenuItem.Checked = 0
                    操作权限ToolStripMenuItem.Tag = 0
                Else
                    操作权限ToolStripMenuItem.Checked = 0
                    操作权限ToolStripMenuItem.Tag = 0
                End If
            Else
                '消除选中
                操作权限ToolStripMenuItem.Checked = 0
                操作权限ToolStripMenuItem.Tag = 0
            End If

        End If
        ' ReadWriteFlag is 1 only while fr is disabled and re-enabled, and it is back to 0 before
        ' the handler returns.
        ReadWriteFlag = 1
        fr.Enabled = 0
        fr.Enabled = 1
        ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Choosing Cancel changes nothing. On OK, CancelFlag becomes 0 and DoEvents processes
        ' pending window messages before the handler returns.
        If MsgBox(Info(ParaSet.info_Text.确定要取消), MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok Then
            CancelFlag = 0
            Application.DoEvents()
        End If
    End Sub


    ''' <summary>
    ''' Fetches a version string from the web, compares it numerically with this assembly's version,
    ''' and on the user's OK opens the matching download link. NetErr is checked only after GetPage
    ''' returns. When no network is available, the request is skipped and the same failure text is
    ''' shown.
    ''' </summary>
    Private Sub 在线更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线更新ToolStripMenuItem.Click
        Dim ServerUrl As String
        Dim CurVer As String
        Dim Result As MsgBoxResult
        CurVer = My.Application.Info.Version.ToString
        If My.Computer.Network.IsAvailable Then
            ServerUrl = GetPage("http://www.vendor.example/ziliao.html") '向server所在的目录发一个GetPage请求
            CurVer = CurVer.Replace(".", "")
            If NetErr Then
                MsgBox(Info(ParaSet.info_Text.网络检测失败))
            Else
                ' An empty reply means no version string came back. The message is chosen by
                ' InitValue(1), so values other than 0 and 1 show nothing.
                If Len(ServerUrl) = 0 Then
                    If InitValue(1) = 0 Then
                        MsgBox("该型号控制器的测试软件尚未上传," & vbCrLf & "请通知厂商添加!")
                    ElseIf InitValue(1) = 1 Then
                        MsgBox("Doesn't upload this type of module's test soft," & vbCrLf & "and please inform vendors to add!")
                    End If
                Else
                    ' Both versions compare as numbers, so "990" is older and "10000" newer than
                    ' "1320". The reply's first character is dropped, so a reply of "V1204" compares
                    ' as 1204. A one-character reply compares as 0 and counts as up to date.
                    If Val(CurVer) < Val(ServerUrl.Substring(1, Len(ServerUrl) - 1)) Then
                        ' If InitValue(1) is neither 0 nor 1, Result keeps its default of 0 and
                        ' matches neither OK nor Cancel, so no link is opened.
                        If InitValue(1) = 0 Then
                            Result = MsgBox("当前版本:V" & CurVer & vbCrLf & "最新版本:" & ServerUrl & vbCrLf & "您确定要更新吗?", MsgBoxStyle.OkCancel)
                        ElseIf InitValue(1) = 1 Then
                            Result = MsgBox("Current Version:V" & CurVer & vbCrLf & "Latest Version:" & ServerUrl & vbCrLf & "Are you sure you want to update it?", MsgBoxStyle.OkCancel)
                        End If
                        If Result = vbOK Then
                            ' The link joins the fixed base, "IXVAVIK", the escaped full reply (first
                            ' character included) and ".rar". Shell passes it to explorer.exe,
                            ' which opens it with the system's default handler for links.
                            Shell("explorer.exe" & " http://www.vendor.example/soft/shuomingshu/" & "IXVAVIK" & Uri.EscapeDataString(ServerUrl) & ".rar", AppWinStyle.MinimizedFocus)
                        ElseIf Result = vbCancel Then
                        End If
                    Else
                        ' The up-to-date message shows the server's reply as the current version,
                        ' not CurVer.
                        If InitValue(1) = 0 Then
                            MsgBox("当前版本:" & ServerUrl & vbCrLf & "您的测试软件已经是最新版本!")
                        ElseIf InitValue(1) = 1 Then
                            MsgBox("Current Version:" & ServerUrl & vbCrLf & "Your test software is the latest version!")
                        End If
                    End If
                End If
            End If
        Else
            MsgBox(Info(ParaSet.info_Text.网络检测失败))
        End If
    End Sub
End Class
