''' <summary>
''' Message texts and the value-to-text tables of the settings pages, the monitoring page and the
''' configuration print. Every *_C table is Simplified Chinese and every *_E table English; element
''' i is the text of stored value i, so a table must hold as many elements as the values its
''' callers index it with. A Module, so callers reach the members with or without "ParaSet.".
''' The arrays are set when the module is first touched, so Info works before Works() runs.
''' </summary>
Module ParaSet

    ''' <summary>
    ''' Index into info_Text_C / info_Text_E. 输入显示内容 must stay 47: Frm_Input indexes
    ''' info_Text_C(47) and info_Text_E(47) directly. 40 to 46 are unused.
    ''' </summary>
    Public Enum info_Text
        提示 = 0
        警告
        错误
        保存
        新建
        退出
        已连接
        未连接
        读取数据失败
        写入数据失败
        读取配置完成
        读取配置数据错误
        模块配置写入完成
        密码错误或无权操作
        读记录成功
        读记录失败
        清除记录成功
        清除记录失败
        文件类型错误
        打开文件时出错
        文件保存成功
        打印发生错误
        网络检测失败
        确定要取消
        是否打开此应用程序
        误差太大_不能写入
        跳闸停机
        安全停机
        分闸报警
        安全跳闸
        闭锁报警滚动条
        警告报警
        跳闸停机报警
        跳闸报警
        闭锁报警
        安全跳闸报警
        安全跳闸停机报警
        同样的设置已经存在输入口
        同样的设置已经存在DIN16_1输入口
        同样的设置已经存在DIN16_2输入口
        输入显示内容 = 47
    End Enum

    Public info_Text_C() As String = {"提示", "警告", "错误", "保存",
        "确定要新建配置文件吗？当前配置将被初始值替换。", "确定要退出程序吗？",
        "已连接", "未连接", "读取数据失败", "写入数据失败", "读取配置完成", "读取配置数据错误",
        "模块配置写入完成", "密码错误或无权操作", "读记录成功", "读记录失败", "清除记录成功", "清除记录失败",
        "文件类型错误", "打开文件时出错", "文件保存成功", "打印发生错误", "网络检测失败", "确定要取消吗？",
        "此应用程序已经打开", "误差太大，不能写入",
        "跳闸停机", "安全停机", "分闸报警", "安全跳闸", "闭锁报警", "警告报警",
        "跳闸停机报警", "跳闸报警", "闭锁报警", "安全跳闸报警", "安全跳闸停机报警",
        "同样的设置已经存在输入口", "同样的设置已经存在DIN16-1输入口", "同样的设置已经存在DIN16-2输入口",
        "", "", "", "", "", "", "",
        "输入显示内容"}

    Public info_Text_E() As String = {"Information", "Warning", "Error", "Save",
        "Create a new configuration file? The current configuration will be replaced by the initial values.", "Exit the program?",
        "Connected", "Not connected", "Failed to read data", "Failed to write data", "Configuration read complete", "Error reading configuration data",
        "Module configuration written", "Wrong password or no permission", "Records read", "Failed to read records", "Records cleared", "Failed to clear records",
        "Wrong file type", "Error opening the file", "File saved", "Printing error", "Network check failed", "Are you sure you want to cancel?",
        "This application is already running", "Error too large, cannot write",
        "Shutdown", "Safety Stop", "Open Alarm", "Safety Trip", "Block Alarm", "Warning Alarm",
        "Shutdown Alarm", "Trip Alarm", "Block Alarm", "Safety Trip Alarm", "Safety Shutdown Alarm",
        "The same setting already exists on input", "The same setting already exists on DIN16-1 input", "The same setting already exists on DIN16-2 input",
        "", "", "", "", "", "", "",
        "Enter display text"}

    ''' <summary>Alarm action, in the order of Define.Action (跳闸停机 0 … 安全跳闸 6).</summary>
    Public AlarmType_C() As String = {"跳闸停机", "跳闸", "警告", "闭锁", "指示", "安全跳闸停机", "安全跳闸"}
    Public AlarmType_E() As String = {"Shutdown", "Trip", "Warn", "Block", "Indication", "Safety Stop", "Safety Trip"}

    ''' <summary>Controller display language (word 266), valued as Define.Language.</summary>
    Public Language_C() As String = {"简体中文", "英文", "其它", "繁体中文"}
    Public Language_E() As String = {"Simplified Chinese", "English", "Other", "Traditional Chinese"}

    ''' <summary>
    ''' Module type (word 1111, RealTimeData(129)), in the order the module settings page lists the
    ''' names: 0 DG, 1 SG (SG work mode shown), 2 SC (shore breaker state shown), 3 BG, 4 BTB.
    ''' </summary>
    Public ModuleType_C() As String = {"主发DG", "轴发SG", "岸电SC", "停泊BG", "母联开关BTB"}
    Public ModuleType_E() As String = {"DG", "SG", "SC", "BG", "BTB"}

    ''' <summary>
    ''' Local-side module type (word 290). Frm_DefXY picks the TALDAVEX9000 address list for 0, 6 and
    ''' 7, the IXVAVIK000S/E list for 1 and 2 and the IXVAVIK000A/ED/EG list for the rest.
    ''' </summary>
    Public Local_Type_C() As String = {"TALDAVEX9000", "IXVAVIK000S", "IXVAVIK000E", "IXVAVIK000A", "IXVAVIK000ED", "IXVAVIK000EG", "TALDAVEX9000(6)", "TALDAVEX9000(7)"}
    Public Local_Type_E() As String = Local_Type_C

    ''' <summary>
    ''' Settings whose values nothing in the program names or bounds: power-on mode (word 264),
    ''' start mode (268), SG work mode (1112), engine type (292) and input active range (word +2
    ''' of an input block). Numbered 0 to 7, as many as the other small unnamed lists.
    ''' </summary>
    Public ShangDianModule_C() As String = Numbered("模块上电模式", 8)
    Public ShangDianModule_E() As String = Numbered("Power On Mode ", 8)
    Public KaiJiModule_C() As String = Numbered("开机模式", 8)
    Public KaiJiModule_E() As String = Numbered("Start Mode ", 8)
    Public SGWorkMode_C() As String = Numbered("轴带工作模式", 8)
    Public SGWorkMode_E() As String = Numbered("SG Work Mode ", 8)
    Public EngineType_C() As String = Numbered("发动机类型", 8)
    Public EngineType_E() As String = Numbered("Engine Type ", 8)
    Public InputRange_C() As String = Numbered("有效范围", 8)
    Public InputRange_E() As String = Numbered("Active Range ", 8)

    ''' <summary>Controller RS485 baud rate (word 643), the rates the PC side offers.</summary>
    Public Com_C() As String = {"2400", "4800", "9600", "19200"}
    ''' <summary>RS485 stop bits (word 644): 1 gives one stop bit, any other value two.</summary>
    Public ComSTOPBit_C() As String = {"2", "1"}

    ''' <summary>
    ''' Transducer quantity of the GOV/AVR analogue output (words 1080 and 1085). Frm_AutoSync1 hides
    ''' the range for 0, 6, 19 and 20 and sets the unit and reference from the others: 1 V against
    ''' the bus rating, 2 Hz, 3-5 kW/kvar/kVA, 7-11 the same against the generator ratings, 12 the
    ''' power factor, 13-16 A against the rated current, 17-18 kW.
    ''' </summary>
    Public Transmission_C() As String = {"无", "直流电压", "频率", "有功功率", "无功功率", "视在功率", "保留",
        "发电电压", "发电频率", "发电有功功率", "发电无功功率", "发电视在功率", "功率因素",
        "电流A", "电流B", "电流C", "电流N", "有功功率1", "有功功率2", "保留", "保留"}
    Public Transmission_E() As String = {"None", "DC Voltage", "Frequency", "Active Power", "Reactive Power", "Apparent Power", "Reserved",
        "Gen Voltage", "Gen Frequency", "Gen Active Power", "Gen Reactive Power", "Gen Apparent Power", "Power Factor",
        "Current A", "Current B", "Current C", "Current N", "Active Power 1", "Active Power 2", "Reserved", "Reserved"}

    ''' <summary>GOV/AVR output and adjust mode, the lists Frm_AutoSync1 fills its own boxes with.</summary>
    Public GOV_C() As String = {"内部继电器", "内部模拟量", "无"}
    Public GOV_E() As String = {"Internal Relays", "Internal Analogue", "None"}
    Public AVR_C() As String = GOV_C
    Public AVR_E() As String = GOV_E
    Public GOV_ADJ_C() As String = {"无", "调整额定频率", "调整中心点"}
    Public GOV_ADJ_E() As String = {"None", "Adjust to Rated Frequency", "Adjust to Center Point"}
    Public AVR_ADJ_C() As String = {"无", "调整额定电压", "调整中心点"}
    Public AVR_ADJ_E() As String = {"None", "Adjust to Rated Voltage", "Adjust Center Point"}

    ''' <summary>
    ''' Input function (word +0 of an input block). 0 and 1 may repeat on several inputs
    ''' (Frm_Input.JC_ITEM), and 1 is the input with its own display text. The new configuration
    ''' puts &amp;H31 (49) at word 326, so the list runs to 49.
    ''' </summary>
    Public Input_C() As String = Numbered("输入功能", 50, "不使用", "用户自定义")
    Public Input_E() As String = Numbered("Input Function ", 50, "Not Used", "User Defined")
    Public Input_50_C() As String = Input_C
    Public Input_50_E() As String = Input_E
    ''' <summary>Input and output active type, valued as Enum_NodePolarity.</summary>
    Public InputAv_C() As String = {"常开", "常闭"}
    Public InputAv_E() As String = {"Normally Open", "Normally Closed"}
    Public OutputAv_C() As String = InputAv_C
    Public OutputAv_E() As String = InputAv_E

    ''' <summary>
    ''' Output function (word +1 of an output block). From version 50 on, &amp;H50 is the output
    ''' switched from the PC (Frm_Display_Data shows its off/on buttons). The new configuration
    ''' puts 3, 4 and 8 at words 512, 516 and 536, so the older list runs to 8.
    ''' </summary>
    Public Output_C() As String = Numbered("输出功能", 9, "不使用")
    Public Output_E() As String = Numbered("Output Function ", 9, "Not Used")
    Public Output_50_C() As String = OutputList("不使用", "输出功能", "遥控输出")
    Public Output_50_E() As String = OutputList("Not Used", "Output Function ", "Remote Control Output")

    ''' <summary>LA16 lamp colour (slot +2 of an LED block), the colours the program's lamps use.</summary>
    Public LED_C() As String = {"绿色", "红色", "黄色"}
    Public LED_E() As String = {"Green", "Red", "Yellow"}

    ''' <summary>Engine state (RealTimeData(83)), in the order of Mod_Enum.AvTime.</summary>
    Public EngState_C() As String = [Enum].GetNames(GetType(AvTime))
    Public EngState_E() As String = {"Not Used", "Standby", "Preheat", "Fuel Output", "Cranking", "Crank Rest", "Safety Delay", "Start Idle",
        "Warming Up", "Wait for Load", "Running", "Cooling", "Stop Idle", "Energize to Stop", "Wait to Stop", "Fail to Stop"}

    ''' <summary>
    ''' Breaker states on the monitoring page; the page appends the countdown to states 1, 5 and 8
    ''' up, and reads 0 to 7 itself.
    ''' </summary>
    Public ATSState_C() As String = Numbered("ATS状态", 8)
    Public ATSState_E() As String = Numbered("ATS State ", 8)
    Public SCState_C() As String = Numbered("岸电SCB状态", 8)
    Public SCState_E() As String = Numbered("SCB State ", 8)
    Public GB1State_C() As String = Numbered("GB1状态", 8)
    Public GB1State_E() As String = Numbered("GB1 State ", 8)
    ''' <summary>Remote start state (RealTimeData(87)); the page shows 1 to 3.</summary>
    Public RemoteStartState_C() As String = Numbered("远程开机状态", 4)
    Public RemoteStartState_E() As String = Numbered("Remote Start State ", 4)
    ''' <summary>Mode from BitData(0): 0 bit 10 (semi-auto), 1 bit 9 (auto), 2 bit 11 (manual).</summary>
    Public Start_Mode_State_C() As String = {"半自动模式", "自动模式", "手动模式"}
    Public Start_Mode_State_E() As String = {"Semi Mode", "Auto Mode", "Manual Mode"}

    ''' <summary>Operand type of a PLC variable, valued as Variable_Type.</summary>
    Public Str_VarType_C() As String = {"变量", "常量", "测量量", "配置量", "通信量"}
    Public Str_VarType_E() As String = {"Variable", "Constant", "Measurement", "Parameter", "Communication"}
    ''' <summary>
    ''' Operator of a PLC variable, valued as Variable_Operator (大于 12, 小于 13, 等于 14, 同或 15);
    ''' one list serves both languages.
    ''' </summary>
    Public Str_Variable_Operator_C() As String = {"+", "-", "*", "/", "%", "ABS", "MAX", "MIN", "AVG", "OR", "AND", "NOT", ">", "<", "=", "XNOR"}
    ''' <summary>Measured quantity of a PLC variable: the controller's real-time data addresses.</summary>
    Public Str_Instrument_C() As Object = Def_XY_HGM9420N_Str_RC
    Public Str_Instrument_TW() As Object = Def_XY_HGM9420N_Str_RC
    Public Str_Instrument_E() As Object = Def_XY_HGM9420N_Str_RE
    Public Str_CommRT() As String = {"CommRT0"}

    ''' <summary>Texts name &amp; 0 … name &amp; (count - 1); the first ones replaced by first().</summary>
    Private Function Numbered(ByVal name As String, ByVal count As Integer, ByVal ParamArray first() As String) As String()
        Dim s(count - 1) As String
        For i As Integer = 0 To count - 1
            s(i) = If(i < first.Length, first(i), name & i)
        Next
        Return s
    End Function

    ''' <summary>81 output functions: 0 unused, &amp;H50 remote control, the rest numbered.</summary>
    Private Function OutputList(ByVal unused As String, ByVal name As String, ByVal remote As String) As String()
        Dim s() As String = Numbered(name, &H51, unused)
        s(&H50) = remote
        Return s
    End Function

End Module
