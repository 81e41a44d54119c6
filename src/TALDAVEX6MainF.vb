' Keeps module-wide arrays in step with the registers of a controller on a serial port, and drives
' the tool's reads and writes. Works allocates the arrays, loads defaults and names, sets up the
' port and baud menu, then enables the main timer. IXVAVIK_Main runs one WorkNum case per call:
' open the port, read the mode words, poll real-time data, then serve whichever ComCmd request is
' pending. Configuration flows from InitConfig through InData into ModConfig (device copy) and
' IndataConfig (edited copy). WriteConfig sends only entries that differ and are permitted. The
' 146 function names sit ten words each at 2213 and 3673.
Imports IXVAVIK.Common
Module TALDAVEX6MainF
#Region " 工作"
    '**************************************************************
    '* 描述    ： 工作
    '* 入口参数：
    ''' <summary>
    ''' 工作
    ''' </summary>
    '* 返回值  ：
    '**************************************************************
    Public Sub Works()
        ' Upper bounds, not lengths: 5132 gives entries 0 to 5132, which is exactly the range
        ' WriteConfig walks and its last band (i < 5133). RealTimeData(900) holds the 901 words
        ' read per poll. JZSJData(48) holds the 49 words read at &H9000.
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ReDim BitData(535)
        ReDim RealTimeData(900)
        ReDim JZSJData(48)
        ReDim GetName(5132)
        ReDim InitConfig(5132)
        ReDim InData(5132)
        '初始化值
        ReadInitValue()
        '读取文字
        ReadWords()
        '设置初始值
        InitConfig_Init()
        ' The names and defaults loaded above must be in place before the copies below, because
        ' Config_To_String and AlarmName read from the arrays these calls fill.
        InitPLCAlarmStr()

        '将设置的initconfig数组的值赋给indataconfig及modconfig数组
        InitConfig.CopyTo(IndataConfig, 0)
        ' Both copies start equal to InitConfig, so WriteConfig sees no differing entry until a
        ' read or an edit changes one of them.
        InitConfig.CopyTo(ModConfig, 0)
        '字符串转换
        Config_To_String()

        '初始化跳闸报警名向量
        AlarmName()
        '给端口赋初值
        COM.BaudRate = CInt(InitValue(3))
        ' CInt on InitValue(3) throws if the stored rate is not numeric, so a bad settings value
        ' stops start-up before the menu below is touched.
        COM.DataBits = 8
        COM.StopBits = IO.Ports.StopBits.Two
        ' All four rate items are cleared first so that at most one ends up checked; a rate
        ' outside the four listed leaves all unchecked while the port still runs at that rate.
        FrmMain.ToolStripMenuItem1.Checked = False
        FrmMain.ToolStripMenuItem2.Checked = False
        FrmMain.ToolStripMenuItem3.Checked = False
        FrmMain.ToolStripMenuItem4.Checked = False
        ' The match is on the text, so a stored "09600" gives BaudRate 9600 through CInt yet
        ' checks no menu item.
        Select Case InitValue(3)
            Case "2400"
                FrmMain.ToolStripMenuItem1.Checked = True
            Case "4800"
                FrmMain.ToolStripMenuItem2.Checked = True
            Case "9600"
                FrmMain.ToolStripMenuItem3.Checked = True
            Case "19200"
                FrmMain.ToolStripMenuItem4.Checked = True
            Case Else

        End Select
        ' Enabling the main timer is the last step, after every array, string table and port
        ' setting above is ready.
        FrmMain.TmrMain.Enabled = True
    End Sub
#End Region

#Region "PLc字符定义数组转换"
    ''' <summary>
    ''' Copies the 20 function display strings from Config_string into slots 106 to 125 of the
    ''' working name table and into the Chinese or US table chosen by InitValue(1).
    ''' String_To_IndataConfig calls it during a PLC write so these names are packed and sent with
    ''' the rest.
    ''' </summary>
    Public Sub PLC_To_Config_string_define()

        Config_string_define(106) = Config_string.函数1显示字符串
        Config_string_define(107) = Config_string.函数2显示字符串
        Config_string_define(108) = Config_string.函数3显示字符串
        Config_string_define(109) = Config_string.函数4显示字符串
        Config_string_define(110) = Config_string.函数5显示字符串
        Config_string_define(111) = Config_string.函数6显示字符串
        Config_string_define(112) = Config_string.函数7显示字符串
        Config_string_define(113) = Config_string.函数8显示字符串
        Config_string_define(114) = Config_string.函数9显示字符串
        Config_string_define(115) = Config_string.函数10显示字符串
        Config_string_define(116) = Config_string.函数11显示字符串
        Config_string_define(117) = Config_string.函数12显示字符串
        Config_string_define(118) = Config_string.函数13显示字符串
        Config_string_define(119) = Config_string.函数14显示字符串
        Config_string_define(120) = Config_string.函数15显示字符串
        Config_string_define(121) = Config_string.函数16显示字符串
        Config_string_define(122) = Config_string.函数17显示字符串
        Config_string_define(123) = Config_string.函数18显示字符串
        Config_string_define(124) = Config_string.函数19显示字符串
        Config_string_define(125) = Config_string.函数20显示字符串

        ' InitValue(1) = 0 selects the Chinese table and any other value selects the US one; the
        ' table not chosen keeps its old text in slots 106 to 125.
        If InitValue(1) = 0 Then

            Config_string_define_CN(106) = Config_string.函数1显示字符串
            Config_string_define_CN(107) = Config_string.函数2显示字符串
            Config_string_define_CN(108) = Config_string.函数3显示字符串
            Config_string_define_CN(109) = Config_string.函数4显示字符串
            Config_string_define_CN(110) = Config_string.函数5显示字符串
            Config_string_define_CN(111) = Config_string.函数6显示字符串
            Config_string_define_CN(112) = Config_string.函数7显示字符串
            Config_string_define_CN(113) = Config_string.函数8显示字符串
            Config_string_define_CN(114) = Config_string.函数9显示字符串
            Config_string_define_CN(115) = Config_string.函数10显示字符串
            Config_string_define_CN(116) = Config_string.函数11显示字符串
            Config_string_define_CN(117) = Config_string.函数12显示字符串
            Config_string_define_CN(118) = Config_string.函数13显示字符串
            Config_string_define_CN(119) = Config_string.函数14显示字符串
            Config_string_define_CN(120) = Config_string.函数15显示字符串
            Config_string_define_CN(121) = Config_string.函数16显示字符串
            Config_string_define_CN(122) = Config_string.函数17显示字符串
            Config_string_define_CN(123) = Config_string.函数18显示字符串
            Config_string_define_CN(124) = Config_string.函数19显示字符串
            Config_string_define_CN(125) = Config_string.函数20显示字符串


        Else
            Config_string_define_US(106) = Config_string.函数1显示字符串
            Config_string_define_US(107) = Config_string.函数2显示字符串
            Config_string_define_US(108) = Config_string.函数3显示字符串
            Config_string_define_US(109) = Config_string.函数4显示字符串
            Config_string_define_US(110) = Config_string.函数5显示字符串
            Config_string_define_US(111) = Config_string.函数6显示字符串
            Config_string_define_US(112) = Config_string.函数7显示字符串
            Config_string_define_US(113) = Config_string.函数8显示字符串
            Config_string_define_US(114) = Config_string.函数9显示字符串
            Config_string_define_US(115) = Config_string.函数10显示字符串
            Config_string_define_US(116) = Config_string.函数11显示字符串
            Config_string_define_US(117) = Config_string.函数12显示字符串
            Config_string_define_US(118) = Config_string.函数13显示字符串
            Config_string_define_US(119) = Config_string.函数14显示字符串
            Config_string_define_US(120) = Config_string.函数15显示字符串
            Config_string_define_US(121) = Config_string.函数16显示字符串
            Config_string_define_US(122) = Config_string.函数17显示字符串
            Config_string_define_US(123) = Config_string.函数18显示字符串
            Config_string_define_US(124) = Config_string.函数19显示字符串
            Config_string_define_US(125) = Config_string.函数20显示字符串
        End If
    End Sub
#End Region

#Region "PLc字符定义数组转换"
    ''' <summary>
    ''' Reverse of PLC_To_Config_string_define. Whatever the first block assigns, each Config_string
    ''' field ends up holding slot 106 to 125 of the Chinese or US table, chosen by InitValue(1).
    ''' Config_To_String calls this after every unpack, so Config_string follows the editable
    ''' language table.
    ''' </summary>
    Public Sub Config_string_define_To_PLC()

        Config_string.函数1显示字符串 = Config_string_define(106)
        Config_string.函数2显示字符串 = Config_string_define(107)
        Config_string.函数3显示字符串 = Config_string_define(108)
        Config_string.函数4显示字符串 = Config_string_define(109)
        Config_string.函数5显示字符串 = Config_string_define(110)
        Config_string.函数6显示字符串 = Config_string_define(111)
        Config_string.函数7显示字符串 = Config_string_define(112)
        Config_string.函数8显示字符串 = Config_string_define(113)
        Config_string.函数9显示字符串 = Config_string_define(114)
        Config_string.函数10显示字符串 = Config_string_define(115)
        Config_string.函数11显示字符串 = Config_string_define(116)
        Config_string.函数12显示字符串 = Config_string_define(117)
        Config_string.函数13显示字符串 = Config_string_define(118)
        Config_string.函数14显示字符串 = Config_string_define(119)
        Config_string.函数15显示字符串 = Config_string_define(120)
        Config_string.函数16显示字符串 = Config_string_define(121)
        Config_string.函数17显示字符串 = Config_string_define(122)
        Config_string.函数18显示字符串 = Config_string_define(123)
        Config_string.函数19显示字符串 = Config_string_define(124)
        Config_string.函数20显示字符串 = Config_string_define(125)
        If InitValue(1) = 0 Then
            Config_string.函数1显示字符串 = Config_string_define_CN(106)
            Config_string.函数2显示字符串 = Config_string_define_CN(107)
            Config_string.函数3显示字符串 = Config_string_define_CN(108)
            Config_string.函数4显示字符串 = Config_string_define_CN(109)
            Config_string.函数5显示字符串 = Config_string_define_CN(110)
            Config_string.函数6显示字符串 = Config_string_define_CN(111)
            Config_string.函数7显示字符串 = Config_string_define_CN(112)
            Config_string.函数8显示字符串 = Config_string_define_CN(113)
            Config_string.函数9显示字符串 = Config_string_define_CN(114)
            Config_string.函数10显示字符串 = Config_string_define_CN(115)
            Config_string.函数11显示字符串 = Config_string_define_CN(116)
            Config_string.函数12显示字符串 = Config_string_define_CN(117)
            Config_string.函数13显示字符串 = Config_string_define_CN(118)
            Config_string.函数14显示字符串 = Config_string_define_CN(119)
            Config_string.函数15显示字符串 = Config_string_define_CN(120)
            Config_string.函数16显示字符串 = Config_string_define_CN(121)
            Config_string.函数17显示字符串 = Config_string_define_CN(122)
            Config_string.函数18显示字符串 = Config_string_define_CN(123)
            Config_string.函数19显示字符串 = Config_string_define_CN(124)
            Config_string.函数20显示字符串 = Config_string_define_CN(125)
        Else
            Config_string.函数1显示字符串 = Config_string_define_US(106)
            Config_string.函数2显示字符串 = Config_string_define_US(107)
            Config_string.函数3显示字符串 = Config_string_define_US(108)
            Config_string.函数4显示字符串 = Config_string_define_US(109)
            Config_string.函数5显示字符串 = Config_string_define_US(110)
            Config_string.函数6显示字符串 = Config_string_define_US(111)
            Config_string.函数7显示字符串 = Config_string_define_US(112)
            Config_string.函数8显示字符串 = Config_string_define_US(113)
            Config_string.函数9显示字符串 = Config_string_define_US(114)
            Config_string.函数10显示字符串 = Config_string_define_US(115)
            Config_string.函数11显示字符串 = Config_string_define_US(116)
            Config_string.函数12显示字符串 = Config_string_define_US(117)
            Config_string.函数13显示字符串 = Config_string_define_US(118)
            Config_string.函数14显示字符串 = Config_string_define_US(119)
            Config_string.函数15显示字符串 = Config_string_define_US(120)
            Config_string.函数16显示字符串 = Config_string_define_US(121)
            Config_string.函数17显示字符串 = Config_string_define_US(122)
            Config_string.函数18显示字符串 = Config_string_define_US(123)
            Config_string.函数19显示字符串 = Config_string_define_US(124)
            Config_string.函数20显示字符串 = Config_string_define_US(125)

        End If
    End Sub
#End Region

#Region "字符串转换数值"
    ''' <summary>
    ''' Packs all 146 name pairs back into the configuration words before WriteConfig compares them.
    ''' Name i goes to 2213 + 10*i (Chinese) and 3673 + 10*i (US); for i = 5 that is 2263 and 3723.
    ''' With 146 names the Chinese words fill 2213 to 3672 and the US words fill 3673 to 5132, the
    ''' two string bands WriteConfig maps to &amp;H8000 and &amp;H4000.
    ''' </summary>
    Public Sub String_To_IndataConfig()
        Dim i As UShort
        ' During a PLC write the PLC's 20 display strings are pulled in first, so slots 106 to 125
        ' pack the PLC text rather than older edits.
        If ComCmd.WritePLC Then
            PLC_To_Config_string_define()
        End If
        For i = 0 To 145
            ' Each of the three tables is normalised with Str_sd before packing, so the working
            ' table, which is not packed, stays consistent with the two that are.
            Config_string_define(i) = Str_sd(Config_string_define(i), , 20)
            Config_string_define_CN(i) = Str_sd(Config_string_define_CN(i), , 20)
            Config_string_define_US(i) = Str_sd(Config_string_define_US(i), , 20)
            Set_Str_Name(2213 + 10 * i, Config_string_define_CN(i), 2)
            Set_Str_Name(3673 + 10 * i, Config_string_define_US(i), 2)
        Next

    End Sub
#End Region

#Region "配置数值转换字符串"
    ''' <summary>
    ''' Unpacks the 146 name pairs from word indexes 2213 + 10*i and 3673 + 10*i and passes the flag
    ''' on to Get_Str_Name. Flag 1 (after a device read) fills only the _dis display tables. Flag 2
    ''' (file opened, or configuration read in step 5) fills only the editable tables. Any other
    ''' value (initialisation) fills the editable tables and the display table of the active
    ''' language. Every path ends by pushing the editable text into Config_string.
    ''' </summary>
    Public Sub Config_To_String(Optional ByVal Config_flag As Byte = 0)
        Dim i As UShort
        ' Flag 1 leaves the editable tables as they were, so an edit still pending survives a
        ' fresh read from the device.
        If Config_flag = 1 Then '读取配置
            For i = 0 To 145
                Config_string_define_CN_dis(i) = Get_Str_Name(2213 + 10 * i, Config_flag)
                Config_string_define_US_dis(i) = Get_Str_Name(3673 + 10 * i, Config_flag)
                If InitValue(1) = 0 Then
                    Config_string_define_dis(i) = Config_string_define_CN_dis(i)
                Else
                    Config_string_define_dis(i) = Config_string_define_US_dis(i)
                End If
            Next
        ElseIf Config_flag = 2 Then '文件打开
            For i = 0 To 145
                Config_string_define_CN(i) = Get_Str_Name(2213 + 10 * i, Config_flag)
                Config_string_define_US(i) = Get_Str_Name(3673 + 10 * i, Config_flag)
                If InitValue(1) = 0 Then
                    Config_string_define(i) = Config_string_define_CN(i)
                Else
                    Config_string_define(i) = Config_string_define_US(i)
                End If
            Next
        Else '初始化
            ' Only the _dis table of the current language is filled here; the other language's
            ' display table keeps whatever it held before.
            For i = 0 To 145
                Config_string_define_CN(i) = Get_Str_Name(2213 + 10 * i, Config_flag)
                Config_string_define_US(i) = Get_Str_Name(3673 + 10 * i, Config_flag)
                If InitValue(1) = 0 Then
                    Config_string_define_CN_dis(i) = Config_string_define_CN(i)
                    Config_string_define_dis(i) = Config_string_define_CN(i)
                    Config_string_define(i) = Config_string_define_CN(i)

                Else
                    Config_string_define_US_dis(i) = Config_string_define_US(i)
                    Config_string_define_dis(i) = Config_string_define_US(i)
                    Config_string_define(i) = Config_string_define_US(i)

                End If
            Next

        End If
        ' Runs for every flag. After flag 1 it pushes the unchanged editable names, not the ones
        ' just read.
        Config_string_define_To_PLC()
        If RealTimeData(109) >= 26 Then '非DGMOD
        End If
    End Sub
#End Region

#Region "读取配置"
    '****************************************************************************
    '* 描述    ： 读取配置
    '* 入口参数
    ''' <summary>
    ''' 读取配置
    ''' </summary>
    ''' <returns>
    ''' 返回True代表成功，False代表失败
    ''' </returns>
    '* 返回值  ：
    '* 调用子程序   ReadModConfig
    '****************************************************************************
    Function ReadConfig() As Boolean

        ' Returns False with no message when Com_Hold is set. It returns False with a message when
        ' the device read fails.
        ReadConfig = False
        If Com_Hold Then Exit Function
        ' No ReadWriteFlag request here: the toggle after a good read makes its own, and under Mono
        ' the failure box below would serve one left pending on the open page.
        ' InData is preloaded with the defaults, so any entry ReadModConfig does not overwrite
        ' holds its default rather than data from an earlier read.
        InitConfig.CopyTo(InData, 0)
        ' On failure ModConfig and the name tables stay as they were, so the last good device copy
        ' remains the basis for comparison.
        If Not ReadModConfig() Then
            MsgBox(Common.Info(ParaSet.info_Text.读取数据失败), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Exit Function
        End If
        ' Only ModConfig and the display names are updated here. IndataConfig is left to the
        ' caller, and step 5 copies InData into it after a successful read.
        InData.CopyTo(ModConfig, 0)
        Config_To_String(1)
        ReadConfig = True
        Exit Function
    End Function
#End Region

#Region "配置地址初始化"
    ''' <summary>
    ''' Builds the 146-entry write permission table for the function names; WriteConfig writes a
    ''' name's ten words only where the entry is exactly 1. Entries 0 to 41 come from configuration
    ''' words and are zeroed for OperatePower 1 or 2 when readLevelModconfig returns 0. Entries 42
    ''' to 105 are always 0, entries 106 to 125 come from PLC_Function_Data only during a PLC write,
    ''' and entries 126 to 145 are always 1. A configuration word holding any nonzero value other
    ''' than 1 also blocks its name.
    ''' </summary>
    Private Sub Config_string_addr_init()
        Dim i As UShort
        Dim tempflag As Boolean

        '前60个交流为配置设置，只读不写
        For i = 0 To 9
            If i = 0 Then
                ' Entries 0 to 2 take fixed words 461, 476 and 326. From entry 3 the source is 311
                ' + 15*i, so entry 3 reads word 356 and entry 9 reads word 446.
                Config_string_addr(i) = IndataConfig(461)
            ElseIf i = 1 Then
                Config_string_addr(i) = IndataConfig(476)
            ElseIf i = 2 Then
                Config_string_addr(i) = IndataConfig(326)
            Else
                Config_string_addr(i) = IndataConfig(311 + 15 * i + 0)
            End If
            '密码级别操作控制
            If OperatePower = 1 Then
                ' Level 1 checks the table based at 1435 and level 2 the one at 1574, the same
                ' bases as the two password bands in WriteConfig. A result of 0 removes the right
                ' to write this name; other levels keep the configuration value.
                tempflag = readLevelModconfig(1435, 1, (i - 0) * 15 + 0) = 0
                If tempflag Then
                    Config_string_addr(i) = 0
                End If
            ElseIf OperatePower = 2 Then
                tempflag = readLevelModconfig(1574, 1, (i - 0) * 15 + 0) = 0
                If tempflag Then
                    Config_string_addr(i) = 0
                End If
            Else

            End If
        Next
        '11-26,不能控制
        For i = 10 To 25
            ' Five words per entry: entry 10 reads word 651 and entry 25 reads word 726. The level
            ' offset restarts at 0 for this group.
            Config_string_addr(i) = IndataConfig(651 + 5 * (i - 10) + 0)
            '密码级别操作控制
            If OperatePower = 1 Then
                tempflag = readLevelModconfig(1435, 1, (i - 10) * 5 + 0) = 0
                If tempflag Then
                    Config_string_addr(i) = 0
                End If
            ElseIf OperatePower = 2 Then
                tempflag = readLevelModconfig(1574, 1, (i - 10) * 5 + 0) = 0
                If tempflag Then
                    Config_string_addr(i) = 0
                End If
            Else

            End If
        Next
        '27-42,不能控制
        For i = 26 To 41
            ' Entry 26 reads word 731 and entry 41 reads word 806; the level offset again restarts
            ' at 0.
            Config_string_addr(i) = IndataConfig(731 + 5 * (i - 26) + 0)
            '密码级别操作控制
            If OperatePower = 1 Then
                tempflag = readLevelModconfig(1435, 1, (i - 26) * 5 + 0) = 0
                If tempflag Then
                    Config_string_addr(i) = 0
                End If
            ElseIf OperatePower = 2 Then
                tempflag = readLevelModconfig(1574, 1, (i - 26) * 5 + 0) = 0
                If tempflag Then
                    Config_string_addr(i) = 0
                End If
            Else

            End If
        Next
        ' Entries 42 to 105 are cleared in four groups of 16, so none of those names is ever
        ' written.
        For i = 42 To 57
            Config_string_addr(i) = 0
        Next
        For i = 58 To 73
            Config_string_addr(i) = 0
        Next
        For i = 74 To 89
            Config_string_addr(i) = 0
        Next
        For i = 90 To 105
            Config_string_addr(i) = 0
        Next
        ' PLC entries use a stride of 30 in PLC_Function_Data: entry 106 reads element 0 and entry
        ' 125 reads element 570.
        If ComCmd.WritePLC Then
            For i = 106 To 125
                Config_string_addr(i) = PLC_Function_Data(30 * (i - 106))
            Next
        Else

            For i = 106 To 125
                Config_string_addr(i) = 0
            Next
        End If
        ' Names 126 to 145 are always allowed by this table, though WriteConfig still applies its
        ' RealTimeData(41) address limits to them.
        For i = 126 To 145
            Config_string_addr(i) = 1
        Next


    End Sub
#End Region

#Region "写入配置"
    '******************************************************************************
    '* 描述    ： 写入配置
    '* 入口参数
    ''' <summary>
    ''' 写入配置
    ''' </summary>
    ''' <returns>
    ''' 返回True代表成功，False代表失败
    ''' </returns>
    '* 返回值  ：
    '* 调用子程序   ReadWriteData
    '******************************************************************************
    Function WriteConfig() As Boolean
        ' Walks all 5133 configuration entries. Each entry whose ModConfig value differs from
        ' IndataConfig is mapped to a register address by band, checked against the operator's
        ' level and the device mode words, and written on its own with function &H6. A failed
        ' check sets ErrFlag, which skips just that write; some checks also move i forward to skip
        ' the rest of a band or a name. Retry repeats the same entry, and Cancel stops the walk.
        ' The result is True only when the progress bar reached 100.
        Dim Addr As UShort
        Dim i As Integer
        Dim ErrFlag As Boolean
        Dim tempflag As Boolean
        Dim notdisflag As Boolean '是否显示提示框，取消写入时不显示
        ' ErrFlag is a one-entry skip: it is set by a failed check and cleared again after the
        ' skipped write.
        ErrFlag = False
        notdisflag = False
        ' Returns False when the port is held, because notdisflag is still False.
        If Com_Hold Then Exit Function
        ' Writing happens only after step 2 or step 5 of IXVAVIK_Main has set InitValue(0) to "IXVAVIK".
        ' Otherwise no register is sent.
        If InitValue(0) = "IXVAVIK" Then
            ' The permission table is rebuilt on every write from the current IndataConfig and
            ' OperatePower, so an edit to a permission word takes effect in the same pass.
            Config_string_addr_init()
            For i = 0 To 5132
                ' Equal entries send nothing. CancelFlag = 0 sends the loop to the Else branch
                ' below, so a Cancel takes effect at the next entry visited.
                If ModConfig(i) <> IndataConfig(i) And CancelFlag <> 0 Then '配置与前次不同则更新，另加注释，不写入数据不能点cancel
                    ' Entries 0 to 60 go to &H1000 + i, so entry 5 goes to &H1005; the level
                    ' offset is i itself.
                    If i < 61 Then
                        Addr = &H1000 + i
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 1, i - 0) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 1, i - 0) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 122 Then
                        ' Entries 61 to 121 go to &H1100 + (i - 61); entry 61 goes to &H1100.
                        Addr = &H1100 + i - 61
                        If OperatePower = 1 Then
                            tempflag = (readLevelModconfig(1435, 8, i - 61) = 0)
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 8, i - 61) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                        ' With RealTimeData(41) below 71, only addresses up to &H1114 (offset 20)
                        ' are writable, so entries 82 to 121 are skipped.
                        If RealTimeData(41) < 71 Then '非控制模式，不能写入并联，辅助泵配置
                            If Addr > &H1114 Then
                                ErrFlag = True
                            End If
                        End If
                    ElseIf i < 188 Then
                        ' Entries 122 to 187 go to &H1200 + (i - 122), checked at row 13 of the
                        ' level tables.
                        Addr = &H1200 + i - 122
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 13, i - 122) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 13, i - 122) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 259 Then '跳闸停机和输入输出
                        ' Entries 188 to 258 go to &H1300 + (i - 188).
                        Addr = &H1300 + i - 188
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 20, i - 188) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 20, i - 188) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 264 Then '跳闸和一般报警配置及输入输出
                        ' Entries 259 to 263 go to &H1400 + (i - 259).
                        Addr = &H1400 + i - 259
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 27, i - 259) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 27, i - 259) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 290 Then '闭锁报警配置
                        ' Entries 264 to 289 go to &H1500 + (i - 264).
                        Addr = &H1500 + i - 264
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 31, i - 264) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 31, i - 264) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                        ' Unless RealTimeData(109) is at least 1000 or RealTimeData(41) is 82,
                        ' entry 267 (&H1503) is written only at OperatePower 4 or 5, on top of the
                        ' level check above.
                        If RealTimeData(109) >= 1000 Or RealTimeData(41) = 82 Then
                        ElseIf i = 267 Then
                            tempflag = ((OperatePower = 4) Or (OperatePower = 5))
                            If tempflag Then
                            Else
                                ErrFlag = True
                            End If
                        End If
                    ElseIf i < 311 Then '调试模式
                        ' Entries 290 to 310 go to &H1550 + (i - 290).
                        Addr = &H1550 + i - 290
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 34, i - 290) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 34, i - 290) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 491 Then '调试模式
                        ' Entries 311 to 490, 180 words, go to &H1600 to &H16B3.
                        Addr = &H1600 + i - 311
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 38, i - 311) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 38, i - 311) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 551 Then '调试模式
                        ' Entries 491 to 550 go to &H1800 + (i - 491).
                        Addr = &H1800 + i - 491
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 48, i - 491) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 48, i - 491) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 651 Then '调试模式
                        ' Entries 551 to 650 go to &H2000 to &H2063. This is the band whose
                        ' ModConfig copy IXVAVIK_Main refreshes on the configuration pages, so the
                        ' comparison for it follows the device closely.
                        Addr = &H2000 + i - 551
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 55, i - 551) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 55, i - 551) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 731 Then '每组最大，最小电压等级
                        ' Entries 651 to 730 go to &H5000 + (i - 651).
                        Addr = &H5000 + i - 651
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 62, i - 651) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 62, i - 651) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 811 Then '每组第二，第一韧性接地
                        ' Entries 731 to 810 go to &H5100 + (i - 731).
                        Addr = &H5100 + i - 731
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 67, i - 731) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 67, i - 731) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 875 Then '故障录录波
                        ' Entries 811 to 874 go to &H6000 + (i - 811).
                        Addr = &H6000 + i - 811
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 72, i - 811) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 72, i - 811) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 939 Then '系统
                        ' Entries 875 to 938 go to &H6100 + (i - 875).
                        Addr = &H6100 + i - 875
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 76, i - 875) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 76, i - 875) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 1003 Then '系统
                        ' Entries 939 to 1002 go to &H7000 + (i - 939).
                        Addr = &H7000 + i - 939
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 80, i - 939) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 80, i - 939) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                    ElseIf i < 1067 Then '系统
                        ' Entries 1003 to 1066 go to &H7100 + (i - 1003).
                        Addr = &H7100 + i - 1003
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 84, i - 1003) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 84, i - 1003) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If

                    ElseIf i < 1259 Then '系统
                        ' Entries 1067 to 1258 go to &H2300 + (i - 1067), with no level-table
                        ' check. Only when RealTimeData(109) is at least 1000 or RealTimeData(41)
                        ' is 82 do entries 1188 to 1190, 1191 to 1193 and 1194 to 1196 (&H2379 to
                        ' &H2381) need the listed levels plus their IFWriteContrPassword flag.
                        ' Otherwise every entry here is written.
                        Addr = &H2300 + i - 1067
                        If RealTimeData(109) >= 1000 Or RealTimeData(41) = 82 Then
                            If i >= 1188 And i <= 1190 Then
                                tempflag = (((OperatePower = 4) Or (OperatePower = 5)) And IFWriteContrPassword)
                                If tempflag Then
                                Else
                                    ErrFlag = True
                                End If

                            End If
                            If i >= 1191 And i <= 1193 Then
                                tempflag = (((OperatePower = 1) Or (OperatePower = 4) Or (OperatePower = 5)) And IFWriteContrPassword1)
                                If tempflag Then
                                Else
                                    ErrFlag = True
                                End If

                            End If
                            If i >= 1194 And i <= 1196 Then
                                tempflag = (((OperatePower = 2) Or (OperatePower = 4) Or (OperatePower = 5)) And IFWriteContrPassword2)
                                If tempflag Then
                                Else
                                    ErrFlag = True
                                End If
                            End If

                        End If
                    ElseIf i < 1435 Then '系统
                        ' Entries 1259 to 1434 go to &H2500 + (i - 1259). On top of the level
                        ' check, the whole band is skipped while RealTimeData(41) is below 72.
                        Addr = &H2500 + i - 1259
                        If OperatePower = 1 Then
                            tempflag = readLevelModconfig(1435, 88, i - 1259) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        ElseIf OperatePower = 2 Then
                            tempflag = readLevelModconfig(1574, 88, i - 1259) = 0
                            If tempflag Then
                                ErrFlag = True
                            End If
                        Else

                        End If
                        tempflag = RealTimeData(41) < 72
                        If tempflag Then
                            ErrFlag = True
                        End If

                    ElseIf i < 1574 Then
                        '设置密码页
                        Addr = &H2100 + i - 1435
                        ' Password band, entries 1435 to 1573 at &H2100 onward. Below mode 42, i
                        ' jumps to 2212, so Next resumes at 2213 and skips this band, the software
                        ' password band and the &H7700 band. Levels 4 and 5 write any entry. Level
                        ' 1 writes only entry 1435 (&H2100). Any other differing entry for levels
                        ' other than 4 and 5 moves i to 1573, ending this band. Jumps happen only
                        ' at an entry that differs.
                        tempflag = (RealTimeData(109) < 42)
                        If tempflag Then
                            ErrFlag = True
                            i = 2212
                        Else
                            tempflag = ((OperatePower = 4) Or (OperatePower = 5))

                            If tempflag Then
                            Else
                                tempflag = OperatePower = 1
                                If tempflag Then
                                    tempflag = (i = 1435)
                                    If tempflag Then
                                    Else
                                        ErrFlag = True
                                        i = 1573
                                    End If
                                Else
                                    tempflag = (OperatePower = 2)
                                    If tempflag Then
                                        ErrFlag = True
                                        i = 1573
                                    Else
                                        ErrFlag = True
                                        i = 1573
                                    End If
                                End If
                            End If
                        End If
                    ElseIf i < 1713 Then
                        '设置软件密码
                        Addr = &H2200 + i - 1574
                        ' Software password band, entries 1574 to 1712 at &H2200 onward, mirroring
                        ' the band above with the levels swapped. Level 2 writes only entry 1574,
                        ' level 1 and others skip the rest of the band, and below mode 42 the loop
                        ' jumps past the &H7700 band as well.
                        tempflag = (RealTimeData(109) < 42)
                        If tempflag Then
                            ErrFlag = True
                            i = 1712
                        Else
                            tempflag = ((OperatePower = 4) Or (OperatePower = 5))
                            If tempflag Then
                            Else
                                tempflag = OperatePower = 1
                                If tempflag Then
                                    ErrFlag = True
                                    i = 1712
                                Else
                                    tempflag = OperatePower = 2
                                    If tempflag Then
                                        tempflag = (i = 1574)
                                        If tempflag Then
                                        Else
                                            ErrFlag = True
                                            i = 1712
                                        End If
                                    Else
                                        ErrFlag = True
                                        i = 1712
                                    End If
                                End If
                            End If
                        End If
                    ElseIf i < 2213 Then
                        ' Entries 1713 to 2212 go to &H7700 onward. Below mode 50, or with
                        ' RealTimeData(41) under 71 and an address past &H77F9 (offset 249, entry
                        ' 1962), i jumps to 2212, so the rest of this band is skipped.
                        Addr = &H7700 + i - 1713
                        tempflag = ((RealTimeData(109) < 50) Or ((RealTimeData(41) < 71) And (Addr > &H77F9)))
                        If tempflag Then
                            ErrFlag = True
                            i = 2212
                        End If
                    ElseIf i < 3673 Then '功能字符串设置
                        ' Addr briefly holds the name number: entry 2237 belongs to name 2. If
                        ' that name is not allowed, i becomes (2 + 1)*10 + 2213 - 1 = 2242, the
                        ' name's last word, so Next resumes at the next name. The register address
                        ' is then taken from the adjusted i, but the write is already skipped.
                        Addr = (i - 2213) \ 10
                        If Config_string_addr(Addr) <> 1 Then '1为可以配置
                            ErrFlag = True
                            i = ((i - 2213) \ 10 + 1) * 10 + 2213 - 1
                        End If
                        Addr = &H8000 + i - 2213
                        ' &H84EC is offset 1260, the first word of name 126, so with
                        ' RealTimeData(41) under 71 the rest from its second word on is skipped.
                        ' &H8514 is offset 1300, the first word of name 130, which is the limit
                        ' below 72.
                        tempflag = ((RealTimeData(41) < 71) And (Addr > &H84EC))
                        If tempflag Then
                            ErrFlag = True
                        End If

                        tempflag = ((RealTimeData(41) < 72) And (Addr > &H8514))
                        If tempflag Then
                            ErrFlag = True
                        End If
                    ElseIf i < 5133 Then '功能字符串设置
                        ' US names, entries 3673 to 5132 at &H4000 onward, with the same name
                        ' permission and skip logic as the Chinese band. The limits &H44EC and
                        ' &H4514 are again offsets 1260 and 1300.
                        Addr = (i - 3673) \ 10 '按照序号
                        '显示功能字符在address的前145个
                        If Config_string_addr(Addr) <> 1 Then '1为可以配置
                            ErrFlag = True
                            i = ((i - 3673) \ 10 + 1) * 10 + 3673 - 1
                        End If
                        Addr = &H4000 + i - 3673
                        tempflag = ((RealTimeData(41) < 71) And (Addr > &H44EC))
                        If tempflag Then
                            ErrFlag = True
                        End If
                        tempflag = ((RealTimeData(41) < 72) And (Addr > &H4514))
                        If tempflag Then
                            ErrFlag = True
                        End If
                    Else
                        ErrFlag = True
                    End If
                    ' A failed write asks Retry or Cancel. Retry lowers i so Next repeats the same
                    ' entry. Cancel leaves the loop with later entries unsent and ModConfig
                    ' untouched, and the progress bar stays below 100, so False is returned.
                    If Not (ErrFlag) Then
                        If Not ReadWriteData(ModAddr, &H6, Addr, IndataConfig(i), 0) Then
                            If MsgBox(Common.Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.RetryCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question) = MsgBoxResult.Retry Then
                                i = i - 1
                            Else
                                Exit For
                            End If
                        End If
                    Else
                        ' Clearing here confines the skip to this entry, so the next differing
                        ' entry is checked from scratch.
                        ErrFlag = False
                    End If

                Else
                    ' Reached when an entry matches or CancelFlag is 0. Only the latter exits,
                    ' hiding the progress bar and the cancel button and returning False.
                    If CancelFlag = 0 Then '点cancel直接退出
                        notdisflag = False
                        FrmMain.ToolStripProgressBar1.Visible = False
                        FrmMain.Button1.Visible = False
                        Exit Function
                    End If
                End If
                ' The integer division runs after the multiply. Without a PLC write, entry 2566
                ' gives 30 + 35 = 65 and entry 5132 gives 100. With a PLC write the bar stops at
                ' 80 on the last entry.
                If ComCmd.WritePLC Then
                    FrmMain.ToolStripProgressBar1.Value = 30 + i * 50 \ 5132
                Else
                    FrmMain.ToolStripProgressBar1.Value = 30 + i * 70 \ 5132
                End If
            Next
            ' PLC data goes out after all registers, and WritePLC is cleared so the next write
            ' does not resend it.
            If ComCmd.WritePLC Then
                WritePLCData()
                ComCmd.WritePLC = False
            End If
        Else '不是hmc6

        End If
        ' Outside a PLC write a finished walk leaves the bar at 100, so True means every entry was
        ' visited. A Cancel, or a skipped write pass when InitValue(0) is not "IXVAVIK", leaves it
        ' lower and gives False.
        If FrmMain.ToolStripProgressBar1.Value = 100 Then
            notdisflag = True
        End If
        Return notdisflag
    End Function

#End Region

#Region "主程序"
    '****************************************************************************
    '* 描述    ： 主程序
    '* 入口参数
    ''' <summary>
    ''' 主程序
    ''' </summary>
    '* 返回值  
    '* 调用子程序   ReadWriteData
    '* 备注：
    '****************************************************************************
    Public Sub IXVAVIK_Main()
        ' WorkNum is raised at the start of every call, so a case that leaves WorkNum alone runs
        ' the next case on the following call. Setting it to 2 makes the next call poll in case 3.
        ' Setting it to 0 makes the next call reopen the port in case 1. A value past 9 resets to
        ' 1, so the next call re-reads the mode words in case 2. Each request case hands on only
        ' when the next request flag is set.
        Dim r As Integer
        Dim i As Integer
        Dim Addr As Integer
        Dim tempflag1 As Boolean
        ' Any failed exchange sets WorkNum to 0, so the retry always starts over from opening the
        ' port.
        WorkNum += 1
        Select Case WorkNum
            ' Resets all command flags and gives RealTimeData(109) a starting value of 62 until
            ' case 2 reads the real one. If the port cannot be opened, the next call tries again.
            Case 1 '打开通讯口
                ComCmd.RConfig = False  '默认无读配置命令
                ComCmd.WConfig = False  '默认无写配置命令
                ComCmd.RData = True         '默认上电读数据
                ComCmd.RModeConfig = True   '默认读取6000配置
                ComCmd.WriteJZData = 0 '默认无校正数据命令
                ComCmd.RemoteControl = 0    '默认无远程控制命令
                RealTimeData(109) = 62
                ReDim JZAddrBuf(0)
                If Not Com_Err Then
                    If Not OpenCom() Then WorkNum = 0
                Else '无法打开串口，转入故障
                    WorkNum = 0
                End If
            Case 2 '读工作模式
                ' With no mode request, the sub exits leaving WorkNum at 2, so the next call
                ' polls. Case 1 sets RModeConfig, so the first pass after opening always reads.
                If ComCmd.RModeConfig = False Then Exit Sub
                ' Function &H3 reads two words from &HAC. The second becomes RealTimeData(109),
                ' one of the mode values that gate writes in WriteConfig.
                If Not ReadWriteData(ModAddr, &H3, &HAC, 2, 0) Then
                    WorkNum = 0
                    Exit Sub
                End If
                ' &H1770 is 6000. Both branches set ControllerType to 6000.
                tempflag1 = (InData(0) = &H1770)
                If tempflag1 Then
                    ControllerType = TALDAVEX6DGNum
                Else
                    ControllerType = TALDAVEX6DGNum '不是6000全部为6000
                End If
                RealTimeData(109) = InData(1)

                ' One word at &H69 becomes RealTimeData(41), the other mode value used by the
                ' write checks.
                If Not ReadWriteData(ModAddr, &H3, &H69, 1, 0) Then
                    WorkNum = 0
                    Exit Sub
                End If
                RealTimeData(41) = InData(0)
                ' The two lines after this If run whether or not ReadModConfig succeeded.
                If Not ReadModConfig() Then
                    WorkNum = 0
                Else
                    InData.CopyTo(ModConfig, 0)
                    Config_To_String(1)
                    AlarmName()
                End If
                InitValue(0) = "IXVAVIK"
                ComCmd.RModeConfig = False

            Case 3 '读实时数据
                ' Debug words are read in one block at &HFE00, sized by PLC_Debug_Data, then
                ' copied element by element.
                If ComCmd.ReadPLCDebugData Then '试运行状态
                    If Not ReadWriteData(ModAddr, &H3, &HFE00, PLC_Debug_Data.Length, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    For r = 0 To PLC_Debug_Data.Length - 1
                        PLC_Debug_Data(r) = InData(r)
                    Next
                End If

                ' On the PLC page with no configuration request pending, only word 0 is read and
                ' WorkNum stays at 3, so the next call runs case 4.
                If (FrmMain.fr Is My.Forms.m_Frm_PLC) And Not ComCmd.RConfig And Not ComCmd.WConfig Then
                    If Not (ReadWriteData(ModAddr, &H3, &H0, 1, 0)) Then
                        WorkNum = 0
                    End If
                Else
                    '6000读取实时和突变地址
                    If ControllerType = TALDAVEX6DGNum Then
                        ' Reads 901 words from address 0, then rebuilds BitData with 85 entries,
                        ' discarding the 536 set in Works. Entries 0 to 63 come from words 0 to
                        ' 63. Entries 64 to 81 come from &H156 + r, words 406 to 423. Entries 82
                        ' and 83 come from &H1C0 + r, words 530 and 531. Entry 84 comes from word
                        ' 471.
                        If Not ReadWriteData(ModAddr, &H3, &H0, 901, 0) Then
                            WorkNum = 0
                            Exit Sub
                        End If

                        ReDim BitData(84)
                        For r = 0 To 63
                            BitData(r) = InData(r)
                        Next
                        For r = 64 To 81
                            BitData(r) = InData(&H156 + r)
                        Next
                        For r = 82 To 83
                            BitData(r) = InData(&H1C0 + r)
                        Next
                        BitData(84) = InData(471)
                    End If
                    ' The open page's tree tag picks any further reads; a tag not listed adds
                    ' none. RealTimeData(r) is filled from a block starting at address 64, so it
                    ' holds device word 64 + r. This replaces the RealTimeData(41) and (109)
                    ' values read in case 2.
                    Select Case Tag_treeview
                        Case &H110000, &H110100, &H110200, _
                             &H110300, &H110400, &H110001, _
                             &H110500
                            '实时数据
                            If Not (ControllerType = TALDAVEX6DGNum) Then Exit Select
                            If Not ReadWriteData(ModAddr, &H3, 64, 901, 0) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            For r = 0 To 900
                                RealTimeData(r) = InData(r)
                            Next
                        ' The records page also reads 49 words at &H9000 into JZSJData.
                        Case &H121000 '记录
                            If ControllerType = TALDAVEX6DGNum Then
                                If Not ReadWriteData(ModAddr, &H3, 64, 901, 0) Then
                                    WorkNum = 0
                                    Exit Sub
                                End If
                                For r = 0 To 900
                                    RealTimeData(r) = InData(r)
                                Next
                                If Not ReadWriteData(ModAddr, &H3, &H9000, 49, 0) Then
                                    WorkNum = 0
                                    Exit Sub
                                End If
                                For r = 0 To 48
                                    JZSJData(r) = InData(r)
                                Next
                            End If


                        Case &H120000
                            If Not (ControllerType = TALDAVEX6DGNum) Then Exit Select
                            If Not ReadWriteData(ModAddr, &H3, 64, 901, 0) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            For r = 0 To 900
                                RealTimeData(r) = InData(r)
                            Next
                        ' Configuration pages also copy InData(551 to 650) into the matching
                        ' ModConfig entries. This is the band WriteConfig maps to &H2000, so the
                        ' comparison for those entries follows the device.
                        Case &H10A000, &H10A100, &H10A200, _
                             &H10A300, &H10A400
                            '配置
                            If Not (ControllerType = TALDAVEX6DGNum) Then Exit Select
                            If Not ReadWriteData(ModAddr, &H3, 64, 901, 0) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            For r = 0 To 900
                                RealTimeData(r) = InData(r)
                            Next
                            ComCmd.RModeConfig = True
                            If Not ReadWriteData(ModAddr, &H3, &H2000, 100, 0) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            For r = 0 To 99
                                ModConfig(551 + r) = InData(551 + r)
                            Next
                            ComCmd.RModeConfig = False
                    End Select
                    ' With no remote command pending, the next call polls again.
                    If WorkNum = 3 And ComCmd.RemoteControl = 0 Then WorkNum = 2
                End If
            Case 4
                ' RemoteControl stores the coil address plus one, so 0 means no request; a value
                ' of 3 forces coil 2. Function &H5 sends 0 when RemoteContorlFlag is 0 and &HFF00
                ' otherwise. The flag is then set to 1, so later commands send &HFF00 unless
                ' something resets it.
                If ComCmd.RemoteControl = 0 Then
                    WorkNum = 2
                Else
                    If RemoteContorlFlag = 0 Then
                        If Not ReadWriteData(ModAddr, &H5, ComCmd.RemoteControl - 1, 0, 0) Then '强制置0
                            WorkNum = 0
                            Exit Sub
                        End If
                    Else
                        If Not ReadWriteData(ModAddr, &H5, ComCmd.RemoteControl - 1, &HFF00, 0) Then '强制置1
                            WorkNum = 0
                            Exit Sub
                        End If
                    End If
                    RemoteContorlFlag = 1
                    ComCmd.RemoteControl = 0
                    If WorkNum = 4 And Not ComCmd.RConfig Then WorkNum = 2
                End If

            Case 5 '读配置
                ' Re-reads the same mode words as case 2, but sets ControllerType without testing
                ' the first word. Display_Output_Custom stays set for the duration of this case.
                If Not ComCmd.RConfig Then
                    WorkNum = 2
                    Exit Sub
                End If
                If Not ReadWriteData(ModAddr, &H3, &HAC, 2, 0) Then
                    WorkNum = 0
                    Exit Sub
                End If
                '设置红外口显示
                Display_Output_Custom = True
                ControllerType = TALDAVEX6DGNum
                RealTimeData(109) = InData(1)
                If Not ReadWriteData(ModAddr, &H3, &H69, 1, 0) Then
                    WorkNum = 0
                    Exit Sub
                End If
                RealTimeData(41) = InData(0)
                ' On a successful read the edited copy is replaced by the device data, and then
                ' template defaults are written over it for mode values below 52. Those
                ' overwritten entries then differ from ModConfig, so the next write sends them.
                If ReadConfig() Then '是否设置红外口取消
                    FrmMain.ToolStripProgressBar1.Value = 100
                    FrmMain.ToolStripProgressBar1.Visible = False
                    FrmMain.ToolStripProgressBar1.Value = 0
                    InData.CopyTo(IndataConfig, 0)
                    '建立配置文件（初始化新模版语句）
                    If RealTimeData(109) < 52 Then
                        '主配置
                        '额定电气值
                        IndataConfig(1103) = 50
                        '额定功率因素
                        IndataConfig(1104) = 1
                        '额定频率
                        IndataConfig(1105) = 0
                        '发电机定子
                        IndataConfig(1106) = 1
                        '发电机出口变压器
                        IndataConfig(1107) = 0

                    ElseIf RealTimeData(109) < 50 Then
                        '控制系统选择，3支持的功能
                        IndataConfig(326) = &H31
                        '故障电压
                        Addr = 420
                        ' Fills two 15-word groups, starting at 420 and at 435: five words, the
                        ' fifth being 20, followed by ten words of &H2020.
                        For i = 1 To 2
                            IndataConfig(Addr + 0) = 0
                            IndataConfig(Addr + 1) = 0
                            IndataConfig(Addr + 2) = 0
                            IndataConfig(Addr + 3) = 0
                            IndataConfig(Addr + 4) = 20
                            IndataConfig(Addr + 5) = &H2020
                            IndataConfig(Addr + 6) = &H2020
                            IndataConfig(Addr + 7) = &H2020
                            IndataConfig(Addr + 8) = &H2020
                            IndataConfig(Addr + 9) = &H2020
                            IndataConfig(Addr + 10) = &H2020
                            IndataConfig(Addr + 11) = &H2020
                            IndataConfig(Addr + 12) = &H2020
                            IndataConfig(Addr + 13) = &H2020
                            IndataConfig(Addr + 14) = &H2020
                            Addr += 15
                        Next

                        '旋转方向，最大电压，最小电压
                        IndataConfig(512) = 3
                        IndataConfig(516) = 4
                        '旋转
                        IndataConfig(536) = 8
                        '故障录波
                        IndataConfig(1067) = 0 '时间
                        IndataConfig(1068) = 100
                        IndataConfig(1069) = 50
                        IndataConfig(1070) = 0
                        IndataConfig(1071) = 100
                        IndataConfig(1072) = 80
                        IndataConfig(1073) = 0
                        IndataConfig(1074) = 100
                        IndataConfig(1075) = 100
                        IndataConfig(1076) = 16
                        IndataConfig(1077) = 0
                        IndataConfig(1078) = 10
                        IndataConfig(1079) = 180
                        IndataConfig(1080) = 0
                        IndataConfig(1081) = 20
                        IndataConfig(1082) = 100
                        IndataConfig(1083) = 0
                        IndataConfig(1084) = 500
                        IndataConfig(1085) = 0
                        IndataConfig(1086) = 20
                        IndataConfig(1087) = 100
                        IndataConfig(1088) = 0
                        IndataConfig(1089) = 500
                        IndataConfig(1090) = 30
                        IndataConfig(1091) = 30
                        IndataConfig(1092) = 15
                        IndataConfig(1093) = 1
                        IndataConfig(1094) = 20
                        IndataConfig(1095) = 600
                        IndataConfig(1096) = 1
                        IndataConfig(1097) = 1
                        IndataConfig(1098) = 20
                        IndataConfig(1099) = 600
                        IndataConfig(1100) = 1
                        IndataConfig(1101) = 0
                        '旋转复位时间
                        IndataConfig(1102) = 0
                        '旋转定时器旋转时间
                        IndataConfig(1103) = 50
                        '额定功率
                        IndataConfig(1104) = 1
                        '额定频率
                        IndataConfig(1105) = 0
                        '发电机定子
                        IndataConfig(1106) = 0
                        '发电机出口变压器
                        IndataConfig(1107) = 0
                        ' Words 1306 to 1317 and 1406 to 1417 are all set to &HFFFF.
                        For i = 1 To 12
                            IndataConfig(1305 + i) = &HFFFF '允许自动停机
                            IndataConfig(1405 + i) = &HFFFF
                        Next

                    End If
                    ' Flag 2 fills the editable name tables from the new IndataConfig, so the edit
                    ' screens show the device names.
                    Config_To_String(2)
                    AlarmName()
                    OpenFileNowFlag = True
                    ' The value 1 exists only while the open page's Enabled is toggled off and on,
                    ' and is cleared right after.
                    ReadWriteFlag = 1 '转成写文字
                    FrmMain.fr.Enabled = False
                    FrmMain.fr.Enabled = True '刷新数据
                    ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
                    ' The labels test InitValue(1) = 1 for English, whereas the name tables test
                    ' InitValue(1) = 0 for Chinese. Any other value therefore gives US names with
                    ' Chinese labels.
                    FrmMain.ToolStripLabel4.Text = IIf(InitValue(1) = 1, "Current Module:", "当前模块：")
                    FrmMain.ToolStripLabel4.Visible = True
                    OpenFileNowFlag = True
                    ' ControllerType was set just above, so this takes the first branch. Setting
                    ' InitValue(0) to "IXVAVIK" is what lets WriteConfig send registers.
                    If ControllerType = TALDAVEX6DGNum Then
                        FrmMain.ToolStripTextBox4.Text = IIf(InitValue(1) = 1, "TALDAVEX6Module", "TALDAVEX6模块")

                        FrmMain.TALDAVEX6DGMenuItem.Checked = True
                        FrmMain.TALDAVEX6BTBMenuItem.Checked = False
                        FrmMain.TALDAVEX6DGMenuItem.PerformClick()

                        InitValue(0) = "IXVAVIK" '6000模块
                    Else
                        FrmMain.ToolStripTextBox4.Text = IIf(InitValue(1) = 1, "RPU560Module", "RPU560模块")
                        FrmMain.TALDAVEX6DGMenuItem.Checked = False
                        FrmMain.TALDAVEX6BTBMenuItem.Checked = True
                        FrmMain.TALDAVEX6BTBMenuItem.PerformClick()
                        InitValue(0) = "IXVAVIK-BTB" 'RPU560模块
                    End If
                    FrmMain.ToolStripTextBox4.Visible = True
                    MsgBox(Common.Info(ParaSet.info_Text.读取配置完成), vbInformation, Info(ParaSet.info_Text.提示))
                Else
                    MsgBox(Common.Info(ParaSet.info_Text.读取数据失败), vbInformation, Info(ParaSet.info_Text.提示))
                End If

                ' Both flags are cleared whether or not the read worked. Only a pending write
                ' request carries on to case 6.
                ComCmd.RConfig = False
                Display_Output_Custom = False
                If WorkNum = 5 And Not ComCmd.WConfig Then WorkNum = 2
            ' Levels 0 and 3 are asked for a password first, and OperatePower is tested again once
            ' the dialog closes. Only levels 1, 2, 4 and 5 may write.
            Case 6 '写配置
                If Not ComCmd.WConfig Then
                    WorkNum = 2
                Else
                    '设置密码处理
                    If OperatePower = 0 Or OperatePower = 3 Then
                        InPW.ShowDialog()
                    End If

                    If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 4 Or OperatePower = 5 Then
                        FrmMain.ToolStripProgressBar1.Value = 0
                        FrmMain.ToolStripProgressBar1.Visible = True
                        FrmMain.Button1.Text = IIf(InitValue(1) = 1, "Cancel", "取消")
                        FrmMain.Button1.Visible = True
                        ' Value 2 lives only across the Enabled toggle below, then returns to 0.
                        ReadWriteFlag = 2
                        FrmMain.fr.Enabled = False
                        FrmMain.fr.Enabled = True
                        ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
                        ' The name strings must be packed into IndataConfig before WriteConfig
                        ' compares it with ModConfig; otherwise name edits would not count as
                        ' differences.
                        String_To_IndataConfig()
                        ' After a completed write the whole configuration is read back so
                        ' ModConfig matches the device. If that read fails, WorkNum 0 forces a
                        ' reconnect.
                        If WriteConfig() Then
                            ComCmd.RModeConfig = True
                            If Not ReadModConfig() Then
                                MsgBox(Common.Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Common.Info(ParaSet.info_Text.提示))
                                WorkNum = 0
                            Else

                                InData.CopyTo(ModConfig, 0)
                                Config_To_String(1)
                                AlarmName()
                                FrmMain.ToolStripProgressBar1.Visible = False
                                FrmMain.Button1.Visible = False
                                MsgBox(Common.Info(ParaSet.info_Text.模块配置写入完成), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Common.Info(ParaSet.info_Text.提示))
                            End If
                            ComCmd.RModeConfig = False
                        Else
                            FrmMain.ToolStripProgressBar1.Visible = False
                            FrmMain.Button1.Visible = False
                            MsgBox(Common.Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Common.Info(ParaSet.info_Text.提示))
                        End If
                    Else
                        MsgBox(Common.Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Common.Info(ParaSet.info_Text.提示))
                        FrmMain.ToolStripProgressBar1.Visible = False
                        FrmMain.Button1.Visible = False
                        FrmMain.ToolStripProgressBar1.Value = 0
                    End If
                    ' CancelFlag is restored after every attempt, so a Cancel during one write
                    ' does not stop the next.
                    CancelFlag = 1
                    ComCmd.WConfig = False
                    If WorkNum = 6 And Not ComCmd.ReadEventLog Then WorkNum = 2 '读取告警或事件记录命令，优先级最后 
                End If
            Case 7
                '读取log
                If Not ComCmd.ReadEventLog Then
                    WorkNum = 2
                Else
                    ' ReadAlarmOrEventLog set reads the alarm log; cleared reads the event log.
                    ' Both readers leave the progress bar visible, so it is hidden here.
                    If ComCmd.ReadAlarmOrEventLog Then
                        If ReadAlarmlog() Then
                            MsgBox(Common.Info(ParaSet.info_Text.读记录成功), MsgBoxStyle.OkOnly)

                        Else
                            MsgBox(Common.Info(ParaSet.info_Text.读记录失败))
                        End If
                    ElseIf Not ComCmd.ReadAlarmOrEventLog Then
                        If ReadEventlog() Then
                            MsgBox(Common.Info(ParaSet.info_Text.读记录成功), MsgBoxStyle.OkOnly)

                        Else
                            MsgBox(Common.Info(ParaSet.info_Text.读记录失败))
                        End If
                    End If
                    FrmMain.ToolStripProgressBar1.Visible = False
                    FrmMain.ToolStripProgressBar1.Value = 0
                    ComCmd.ReadEventLog = False
                    If WorkNum = 7 And Not ComCmd.ClrEventLog Then WorkNum = 2 '清除记录命令
                End If
            Case 8
                '清除log
                If Not ComCmd.ClrEventLog Then
                    WorkNum = 2
                Else
                    '设置密码处理
                    If OperatePower = 0 Then
                        InPW.ShowDialog()
                    End If
                    '密码
                    If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                        If ComCmd.ReadAlarmOrEventLog Then
                            ' A value of 0 is written first to &HA000 and then to &HA001, the two
                            ' header words ReadAlarmlog reads. The grid is cleared only after both
                            ' writes succeed.
                            If Not ReadWriteData(ModAddr, &H6, &HA000, 0, 0) Then

                                MsgBox(Common.Info(ParaSet.info_Text.清除记录失败))
                            Else
                                If Not ReadWriteData(ModAddr, &H6, &HA001, 0, 0) Then
                                    MsgBox(Common.Info(ParaSet.info_Text.清除记录失败))
                                Else

                                    Frm_Display_Event.DataGridView1.Rows.Clear()
                                    Frm_Display_Event.DataGridView1.Refresh()
                                    MsgBox(Common.Info(ParaSet.info_Text.清除记录成功))
                                End If
                            End If
                        ElseIf Not ComCmd.ReadAlarmOrEventLog Then
                            ' The event log is cleared the same way through &HB000 and &HB001, and
                            ' then the second grid is emptied.
                            If Not ReadWriteData(ModAddr, &H6, &HB000, 0, 0) Then

                                MsgBox(Common.Info(ParaSet.info_Text.清除记录失败))
                            Else
                                If Not ReadWriteData(ModAddr, &H6, &HB001, 0, 0) Then
                                    MsgBox(Common.Info(ParaSet.info_Text.清除记录失败))
                                Else
                                    Frm_Display_Event.DataGridView2.Rows.Clear()
                                    Frm_Display_Event.DataGridView2.Refresh()
                                    MsgBox(Common.Info(ParaSet.info_Text.清除记录成功))
                                End If
                            End If
                        End If
                    End If


                    ComCmd.ClrEventLog = False
                    If WorkNum = 8 And ComCmd.WriteJZData = 0 Then WorkNum = 2 '校正命令
                End If

            Case 9
                If ComCmd.WriteJZData = 0 Then
                    WorkNum = 2
                Else
                    ' Levels 0 and 2 are asked for a password; levels 1, 3, 4 and 5 may write
                    ' calibration values.
                    If OperatePower = 0 Or OperatePower = 2 Then
                        InPW.ShowDialog()
                    End If

                    If (OperatePower = 1) Or (OperatePower = 3) Or (OperatePower = 4) Or (OperatePower = 5) Then
                        For i = 0 To JZDataBuf.Length - 1
                            ' With JZAddrBuf holding one entry or not matching JZDataBuf in
                            ' length, values go to consecutive addresses from the low 16 bits of
                            ' WriteJZData. For &H12345 and i = 2 that is &H2347. Otherwise each
                            ' value goes to its own address in JZAddrBuf.
                            If JZAddrBuf.Length = 1 Or (JZAddrBuf.Length <> JZDataBuf.Length) Then
                                If Not (ReadWriteData(ModAddr, &H6, (ComCmd.WriteJZData And &HFFFF) + i, JZDataBuf(i), 0)) Then
                                    ReDim JZAddrBuf(0)
                                    WorkNum = 0
                                    ComCmd.WriteJZData = 0
                                    Exit Sub
                                End If
                            Else
                                If Not (ReadWriteData(ModAddr, &H6, JZAddrBuf(i), JZDataBuf(i), 0)) Then
                                    ReDim JZAddrBuf(0)
                                    WorkNum = 0
                                    ComCmd.WriteJZData = 0
                                    Exit Sub
                                End If
                            End If

                        Next
                        ' JZAddrBuf goes back to one entry after every run, success or failure, so
                        ' the next command uses consecutive addresses unless its caller fills the
                        ' buffer again.
                        ReDim JZAddrBuf(0)
                    Else
                    End If
                    ComCmd.WriteJZData = 0
                    If WorkNum = 9 Then WorkNum = 2
                End If

            Case Else '重新开始
                ' Resets to 1, so the following call re-reads the mode words in case 2 without
                ' reopening the port.
                WorkNum = 1
        End Select
    End Sub
#End Region

#Region "读取告警记录"
    '******************************************************************************
    '* 描述    ： 读取告警记录
    '* 入口参数:
    ''' <summary>
    ''' 读取告警记录
    ''' </summary>
    ''' <returns>
    ''' 返回True代表成功，False代表失败
    ''' </returns>
    '* 返回值  ：
    '* 调用子程序   操作连接端口
    '******************************************************************************
    Function ReadAlarmlog() As Boolean
        ' Reads the alarm log into EventLog, five columns per record: type, name, value, date,
        ' time. The two header words at &HA000 give the stored count (AlarmPoint) and a wrap
        ' position (AlarmRecord), and records are five words each from &HA002. With the default
        ' overflow checking, a header word above 255 throws when assigned to these Byte variables.
        Dim i As Byte
        Dim k As Byte
        Dim temp As String
        Dim btemp As Byte
        Dim dwTemp As UInt32
        Dim AlarmPoint As Byte
        Dim AlarmRecord As Byte
        ReadAlarmlog = False
        '"告警"
        If Not (ReadWriteData(ModAddr, &H3, &HA000, 2, 0)) Then Exit Function
        FrmMain.ToolStripProgressBar1.Value = 2
        FrmMain.ToolStripProgressBar1.Visible = True
        AlarmPoint = InData(0)
        AlarmRecord = InData(1)
        ' An empty log gives a one-cell EventLog and True, without a call to the display.
        If (AlarmPoint = 0) Then
            ReDim EventLog(0, 0)
            ReadAlarmlog = True
            Exit Function
        End If

        ReDim EventLog(AlarmPoint - 1, 4)
        k = 0
        ' Below 99 records, slots are read from last to first. With AlarmPoint = 3 the reads go to
        ' &HA00C, &HA007, then &HA002.
        If AlarmPoint < 99 Then
            For i = 1 To AlarmPoint
                If Not (ReadWriteData(ModAddr, &H3, &HA002 + (5 * (AlarmPoint - i)), 5, 0)) Then Exit Function
                FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                ' The high byte of word 0 is the alarm type, which picks the label for types 1 to
                ' 6; the low byte is the item code.
                btemp = InData(0) >> 8
                Select Case btemp
                    Case 6
                        EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸报警)

                    Case 5
                        EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸停机报警)
                    Case 4
                        EventLog(k, 0) = Common.Info(ParaSet.info_Text.警告)
                    Case 3
                        EventLog(k, 0) = Common.Info(ParaSet.info_Text.闭锁报警)
                    Case 2
                        EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸报警)
                    Case 1
                        EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸停机报警)
                    Case Else
                        EventLog(k, 0) = " "
                End Select

                temp = AlarmLogName(btemp, InData(0) Mod 256)
                ' An empty name stops the loop. The rows after it stay blank, and the function
                ' still displays and returns True.
                If Len(temp) = 0 Then Exit For
                EventLog(k, 1) = temp
                btemp = InData(0) Mod 256
                ' The value word is byte-swapped: &H3412 gives &H1234, which is 4660. For item
                ' code 6 this shows as 46.60Hz.
                dwTemp = ((InData(4) Mod 256) * 256 + (InData(4) >> 8))
                ' Item codes pick the scale and unit: 6 to 11 and 17 to 22 are divided by 100 as
                ' Hz; 23 to 28 and 38 by 10 as A; 29 to 32 by 10 as kW; 40 by 10 as kvar; 0 to 5
                ' and 12 to 16 are whole volts. Any other code stores the raw number.
                If (btemp >= 6 And btemp <= 11) Or (btemp >= 17 And btemp <= 22) Then
                    EventLog(k, 2) = Format(dwTemp / 100, "0.00") & "Hz"
                ElseIf (btemp >= 23 And btemp <= 28) Or (btemp = 38) Then
                    EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "A"
                ElseIf (btemp >= 29 And btemp <= 32) Then
                    EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kW"
                ElseIf (btemp = 40) Then
                    EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kvar"
                ElseIf (btemp >= 0 And btemp <= 5) Or (btemp >= 12 And btemp <= 16) Then
                    EventLog(k, 2) = Format(dwTemp, "0") & "V"
                Else
                    EventLog(k, 2) = (InData(4) Mod 256) * 256 + (InData(4) >> 8)
                End If
                ' Date and time come from single bytes. Word 1's high byte, after "20", and its
                ' low byte, with word 2's high byte, form the date. Word 2's low byte and both
                ' bytes of word 3 form the time.
                EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                k += 1
            Next
        Else
            ' From 99 records on, the log is treated as a ring. A zero position reads slots from
            ' last to first, just like the shorter case.
            If AlarmRecord = 0 Then
                For i = 1 To AlarmPoint
                    If Not (ReadWriteData(ModAddr, &H3, &HA002 + (5 * (AlarmPoint - i)), 5, 0)) Then Exit Function
                    FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                    btemp = InData(0) >> 8
                    Select Case btemp
                        Case 6
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸报警)

                        Case 5
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸停机报警)
                        Case 4
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.警告)
                        Case 3
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.闭锁报警)
                        Case 2
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸报警)
                        Case 1
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸停机报警)
                        Case Else
                            EventLog(k, 0) = " "
                    End Select

                    temp = AlarmLogName(btemp, InData(0) Mod 256)
                    If Len(temp) = 0 Then Exit For
                    EventLog(k, 1) = temp
                    btemp = InData(0) Mod 256
                    dwTemp = ((InData(4) Mod 256) * 256 + (InData(4) >> 8))
                    If (btemp >= 6 And btemp <= 11) Or (btemp >= 17 And btemp <= 22) Then
                        EventLog(k, 2) = Format(dwTemp / 100, "0.00") & "Hz"
                    ElseIf (btemp >= 23 And btemp <= 28) Or (btemp = 38) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "A"
                    ElseIf (btemp >= 29 And btemp <= 32) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kW"
                    ElseIf (btemp = 40) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kvar"
                    ElseIf (btemp >= 0 And btemp <= 5) Or (btemp >= 12 And btemp <= 16) Then
                        EventLog(k, 2) = Format(dwTemp, "0") & "V"
                    Else
                        EventLog(k, 2) = (InData(4) Mod 256) * 256 + (InData(4) >> 8)
                    End If
                    EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    k += 1
                Next
            Else
                ' With a nonzero position the ring is read in two runs: slots from AlarmRecord - 1
                ' down to 0, then from AlarmPoint - 1 down to AlarmRecord. With 100 records and
                ' position 40, that is slots 39 to 0 and then 99 to 40.
                For i = 1 To AlarmRecord
                    If Not (ReadWriteData(ModAddr, &H3, &HA002 + (5 * (AlarmRecord - i)), 5, 0)) Then Exit Function
                    ' The progress bar divides by AlarmPoint in both runs, so the bar carries on
                    ' from where the first run stopped rather than starting again.
                    FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                    btemp = InData(0) >> 8
                    Select Case btemp
                        Case 6
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸报警)

                        Case 5
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸停机报警)
                        Case 4
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.警告)
                        Case 3
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.闭锁报警)
                        Case 2
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸报警)
                        Case 1
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸停机报警)
                        Case Else
                            EventLog(k, 0) = " "
                    End Select

                    temp = AlarmLogName(btemp, InData(0) Mod 256)
                    If Len(temp) = 0 Then Exit For
                    EventLog(k, 1) = temp
                    btemp = InData(0) Mod 256
                    dwTemp = ((InData(4) Mod 256) * 256 + (InData(4) >> 8))
                    If (btemp >= 6 And btemp <= 11) Or (btemp >= 17 And btemp <= 22) Then
                        EventLog(k, 2) = Format(dwTemp / 100, "0.00") & "Hz"
                    ElseIf (btemp >= 23 And btemp <= 28) Or (btemp = 38) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "A"
                    ElseIf (btemp >= 29 And btemp <= 32) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kW"
                    ElseIf (btemp = 40) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kvar"
                    ElseIf (btemp >= 0 And btemp <= 5) Or (btemp >= 12 And btemp <= 16) Then
                        EventLog(k, 2) = Format(dwTemp, "0") & "V"
                    Else
                        EventLog(k, 2) = (InData(4) Mod 256) * 256 + (InData(4) >> 8)
                    End If
                    EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    k += 1
                Next
                For i = AlarmRecord + 1 To AlarmPoint
                    ' With i running from AlarmRecord + 1, the slot (AlarmPoint - i) + AlarmRecord
                    ' starts at AlarmPoint - 1 and ends at AlarmRecord.
                    If Not (ReadWriteData(ModAddr, &H3, &HA002 + (5 * ((AlarmPoint - i) + AlarmRecord)), 5, 0)) Then Exit Function
                    FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                    btemp = InData(0) >> 8
                    Select Case btemp
                        Case 6
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸报警)

                        Case 5
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.安全跳闸停机报警)
                        Case 4
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.警告)
                        Case 3
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.闭锁报警)
                        Case 2
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸报警)
                        Case 1
                            EventLog(k, 0) = Common.Info(ParaSet.info_Text.跳闸停机报警)
                        Case Else
                            EventLog(k, 0) = " "
                    End Select

                    temp = AlarmLogName(btemp, InData(0) Mod 256)
                    If Len(temp) = 0 Then Exit For
                    EventLog(k, 1) = temp
                    btemp = InData(0) Mod 256
                    dwTemp = ((InData(4) Mod 256) * 256 + (InData(4) >> 8))
                    If (btemp >= 6 And btemp <= 11) Or (btemp >= 17 And btemp <= 22) Then
                        EventLog(k, 2) = Format(dwTemp / 100, "0.00") & "Hz"
                    ElseIf (btemp >= 23 And btemp <= 28) Or (btemp = 38) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "A"
                    ElseIf (btemp >= 29 And btemp <= 32) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kW"
                    ElseIf (btemp = 40) Then
                        EventLog(k, 2) = Format(dwTemp / 10, "0.0") & "kvar"
                    ElseIf (btemp >= 0 And btemp <= 5) Or (btemp >= 12 And btemp <= 16) Then
                        EventLog(k, 2) = Format(dwTemp, "0") & "V"
                    Else
                        EventLog(k, 2) = (InData(4) Mod 256) * 256 + (InData(4) >> 8)
                    End If
                    EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    k += 1
                Next
            End If
        End If

        ' Reached after a complete read or an early stop on an empty name. A failed register read
        ' returns False before the display is shown.
        Frm_Display_Event.ReadAlarmLog_Dis()

        ReadAlarmlog = True
    End Function
#End Region

#Region "读取事件记录"
    '******************************************************************************
    '* 描述    ： 读取事件记录
    '* 入口参数:
    ''' <summary>
    ''' 读取事件记录
    ''' </summary>
    ''' <returns>
    ''' 返回True代表成功，False代表失败
    ''' </returns>
    '* 返回值  ：
    '* 调用子程序   操作连接端口
    '******************************************************************************
    Function ReadEventlog() As Boolean
        ' Reads the event log the same way as ReadAlarmlog, through the header at &HB000 and
        ' five-word records from &HB002, including the same ring order for 99 or more records.
        ' Only columns 0, 3 and 4 are filled. Column 0 is the name that EventLogName gives for the
        ' low byte of word 0. An empty name does not stop the loop here.
        Dim i As Byte
        Dim k As Byte
        Dim AlarmPoint As Byte
        Dim AlarmRecord As Byte
        ReadEventlog = False
        '"事件"
        If Not (ReadWriteData(ModAddr, &H3, &HB000, 2, 0)) Then Exit Function
        FrmMain.ToolStripProgressBar1.Value = 2
        FrmMain.ToolStripProgressBar1.Visible = True
        AlarmPoint = InData(0)
        AlarmRecord = InData(1)
        ' An empty log gives a one-cell EventLog and True, and no display call is made.
        If (AlarmPoint = 0) Then
            ReDim EventLog(0, 0)
            ReadEventlog = True
            Exit Function
        End If

        ReDim EventLog(AlarmPoint - 1, 4)
        k = 0
        If AlarmPoint < 99 Then
            For i = 1 To AlarmPoint
                ' Slots are read from last to first; with 4 records the reads go to &HB011,
                ' &HB00C, &HB007 and &HB002.
                If Not (ReadWriteData(ModAddr, &H3, &HB002 + (5 * (AlarmPoint - i)), 5, 0)) Then Exit Function
                FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                EventLog(k, 0) = EventLogName(0, InData(0) Mod 256)
                EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                k += 1
            Next

        Else
            If AlarmRecord = 0 Then
                For i = 1 To AlarmPoint
                    If Not (ReadWriteData(ModAddr, &H3, &HB002 + (5 * (AlarmPoint - i)), 5, 0)) Then Exit Function
                    FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                    EventLog(k, 0) = EventLogName(0, InData(0) Mod 256)
                    EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    k += 1
                Next
            Else
                ' The wrapped log is read in two runs, the same way as the alarm log: first the
                ' slots below AlarmRecord, then the slots from the end down to AlarmRecord.
                For i = 1 To AlarmRecord
                    If Not (ReadWriteData(ModAddr, &H3, &HB002 + (5 * (AlarmRecord - i)), 5, 0)) Then Exit Function
                    FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                    EventLog(k, 0) = EventLogName(0, InData(0) Mod 256)
                    EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    k += 1
                Next
                For i = AlarmRecord + 1 To AlarmPoint
                    If Not (ReadWriteData(ModAddr, &H3, &HB002 + (5 * ((AlarmPoint - i) + AlarmRecord)), 5, 0)) Then Exit Function
                    FrmMain.ToolStripProgressBar1.Value = i * 100 \ AlarmPoint
                    EventLog(k, 0) = EventLogName(0, InData(0) Mod 256)
                    EventLog(k, 3) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(k, 4) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    k += 1
                Next

            End If

        End If

        ' Shows the filled rows; a failed register read returns False before this point, leaving
        ' the caller to hide the progress bar.
        Frm_Display_Event.ReadEventLog_Dis()

        ReadEventlog = True

    End Function

#End Region
End Module
