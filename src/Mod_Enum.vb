''' <summary>
''' Defines the fixed numbers the project shares: base values typed UInteger, UShort and ULong, and
''' enums whose members number the entries of fixed-size groups. Nothing here executes. Every value
''' is settled at compile time except the four ULong fields at the end, which are ordinary Public
''' variables. Most enums count their members implicitly from 0, so inserting or deleting a member
''' moves every later member and the closing 总数 that gives the group's size. Some enums write their
''' values out to keep later positions fixed, and every JianKongN enum holds sixteen members, so its
''' 总数 is 16.
''' </summary>
Module Mod_Enum
    ''' <summary>
    ''' The configuration bases from BusAddr to ModuleAddr step by 256: 4096, 4352, 4608, 4864, 5120
    ''' and 5376. Each section's 总数 must stay below the gap to the next base; for example,
    ''' IXVAVIK_Config_Bus 总数 61 is below 256.
    ''' </summary>
    Public Const BusAddr As UInteger = 4096UI
    ''' <summary>
    ''' In VB, adding an Integer such as an enum member to StateAddr or any other UInteger base
    ''' gives a Long. So a sum like StateAddr + 3 needs a conversion before it is stored back into a
    ''' UInteger under Option Strict On.
    ''' </summary>
    Public Const StateAddr As UInteger = 4352UI
    ''' <summary>
    ''' HCAddr is declared out of numeric order. Its value, 9472, is 512 above IXVAVIK_Config_Electric
    ''' at 8960, whose section holds 192 slots. IXVAVIK_Config_HC needs 176.
    ''' </summary>
    Public Const HCAddr As UInteger = 9472UI
    ''' <summary>
    ''' IXVAVIK_Config_Gen 总数 66 puts its last entry at 4608 + 65 = 4673. That leaves 190 of the 256
    ''' values before LoadAddr free for new members.
    ''' </summary>
    Public Const GenAddr As UInteger = 4608UI
    ''' <summary>
    ''' IXVAVIK_Config_Load 总数 71 fills 4864 to 4934, so 185 more members fit before ATSAddr at
    ''' 5120.
    ''' </summary>
    Public Const LoadAddr As UInteger = 4864UI
    ''' <summary>
    ''' IXVAVIK_Config_ATS 总数 5 uses 5120 to 5124 of the 256 values up to ModuleAddr.
    ''' </summary>
    Public Const ATSAddr As UInteger = 5120UI
    ''' <summary>
    ''' IXVAVIK_Config_Module ends at 5376 + 25 = 5401. It can grow by 54 members before it reaches
    ''' EngineAddr at 5456.
    ''' </summary>
    Public Const ModuleAddr As UInteger = 5376UI
    ''' <summary>
    ''' EngineAddr is only 80 above ModuleAddr. IXVAVIK_Config_Module 总数 26 fits below it, and
    ''' IXVAVIK_Config_Engine 总数 21 fits in the 176 up to InputAddr.
    ''' </summary>
    Public Const EngineAddr As UInteger = 5456UI
    ''' <summary>
    ''' InputAddr is 512 below OutputAddr, twice the 256 step used from BusAddr to ModuleAddr, and
    ''' OutputAddr is 2048 below SyncAddr.
    ''' </summary>
    Public Const InputAddr As UInteger = 5632UI
    Public Const OutputAddr As UInteger = 6144UI
    ''' <summary>
    ''' IXVAVIK_Config_Sync 总数 100 ends at 8192 + 99 = 8291, so 156 values remain before
    ''' UserLevel1Addr at 8448.
    ''' </summary>
    Public Const SyncAddr As UInteger = 8192UI
    ''' <summary>
    ''' UserLevel1Addr and UserLevel2Addr are 256 apart. If each holds IXVAVIK_Config_UserLevel 总数
    ''' 139 entries, the second ends at 8704 + 138 = 8842, below the constant at 8960.
    ''' </summary>
    Public Const UserLevel1Addr As UInteger = 8448UI
    Public Const UserLevel2Addr As UInteger = 8704UI
    ''' <summary>
    ''' This UInteger constant carries the IXVAVIK_Config_ prefix, while the 192-slot enum is named
    ''' Config_Electric without it, so a search for one name misses the other. Its last slot is 8960
    ''' + 191 = 9151, and 9152 to 9471 stay free below HCAddr.
    ''' </summary>
    Public Const IXVAVIK_Config_Electric As UInteger = 8960UI
    ''' <summary>
    ''' The three expansion families share one pattern. DIN16Addr1, DOUT16Addr1 and LA16Addr1 step
    ''' by 4096 (20480, 24576, 28672), and each Addr2 sits 256 above its Addr1. A fourth family at
    ''' the same step would land on 32768, which is already StringAddr.
    ''' </summary>
    Public Const DIN16Addr1 As UInteger = 20480UI
    Public Const DIN16Addr2 As UInteger = 20736UI
    Public Const DOUT16Addr1 As UInteger = 24576UI
    Public Const DOUT16Addr2 As UInteger = 24832UI
    Public Const LA16Addr1 As UInteger = 28672UI
    Public Const LA16Addr2 As UInteger = 28928UI
    ''' <summary>
    ''' StringAddr is declared before StringAddrEN but is the larger of the two, 32768 against
    ''' 16384. StringAddrEN in turn lies 4096 below DIN16Addr1.
    ''' </summary>
    Public Const StringAddr As UInteger = 32768UI
    Public Const StringAddrEN As UInteger = 16384UI
    ''' <summary>
    ''' This constant is typed UShort, unlike most bases. The highest IXVAVIK_JianKong index below 总数
    ''' is 900, so 64 + 900 = 964 stays inside UShort.
    ''' </summary>
    Public Const JianKong_TALDAVEX6Addr As UShort = 64US
    ''' <summary>
    ''' AlarmLogAddr and EventLogAddr are 4096 apart. AlarmLogAddr is also 4096 above CompanyJZAddr,
    ''' which is 4096 above StringAddr.
    ''' </summary>
    Public Const AlarmLogAddr As UInteger = 40960UI
    Public Const EventLogAddr As UInteger = 45056UI
    ''' <summary>
    ''' CompanyJZAddr is typed UShort, like JianKong_TALDAVEX6Addr. With CompanyJZ 总数 49 its last
    ''' entry is 36864 + 48 = 36912, inside UShort's limit of 65535. UShort plus an Integer is typed
    ''' Integer in VB, so storing the sum back into a UShort needs an explicit conversion under
    ''' Option Strict On.
    ''' </summary>
    Public Const CompanyJZAddr As UShort = 36864US
    ''' <summary>
    ''' CustomXY 总数 500 added to this value gives 30964, above LA16Addr2 at 28928 and below
    ''' StringAddr at 32768.
    ''' </summary>
    Public Const IXVAVIK_Def_XY As UInteger = 30464UI

    ''' <summary>
    ''' The ten string members run from 字符串1 at 0 to 字符串10 at 9, so 总数 is 10. Input_Config repeats
    ''' the same ten names at 5 to 14.
    ''' </summary>
    Public Enum String_Set
        字符串1 = 0
        字符串2
        字符串3
        字符串4
        字符串5
        字符串6
        字符串7
        字符串8
        字符串9
        字符串10
        总数
    End Enum
    ''' <summary>
    ''' The layout is IXVAVIK inputs at 0 to 9, DIN16 at 10 to 25 and 26 to 41, DOUT16 at 42 to 57 and
    ''' 58 to 73, LA16 at 74 to 89 and 90 to 105, PLC functions at 106 to 125, and heavy consumers
    ''' at 126 to 145, with 总数 146. In each module pair the plain names come before the _1 names.
    ''' </summary>
    Public Enum String_Config
        IXVAVIK_Input1 = 0
        IXVAVIK_Input2
        IXVAVIK_Input3
        IXVAVIK_Input4
        IXVAVIK_Input5
        IXVAVIK_Input6
        IXVAVIK_Input7
        IXVAVIK_Input8
        IXVAVIK_Input9
        IXVAVIK_Input10
        DIN16_Input1
        DIN16_Input2
        DIN16_Input3
        DIN16_Input4
        DIN16_Input5
        DIN16_Input6
        DIN16_Input7
        DIN16_Input8
        DIN16_Input9
        DIN16_Input10
        DIN16_Input11
        DIN16_Input12
        DIN16_Input13
        DIN16_Input14
        DIN16_Input15
        DIN16_Input16
        DIN16_Input1_1
        DIN16_Input2_1
        DIN16_Input3_1
        DIN16_Input4_1
        DIN16_Input5_1
        DIN16_Input6_1
        DIN16_Input7_1
        DIN16_Input8_1
        DIN16_Input9_1
        DIN16_Input10_1
        DIN16_Input11_1
        DIN16_Input12_1
        DIN16_Input13_1
        DIN16_Input14_1
        DIN16_Input15_1
        DIN16_Input16_1
        DOUT16_Output1
        DOUT16_Output2
        DOUT16_Output3
        DOUT16_Output4
        DOUT16_Output5
        DOUT16_Output6
        DOUT16_Output7
        DOUT16_Output8
        DOUT16_Output9
        DOUT16_Output10
        DOUT16_Output11
        DOUT16_Output12
        DOUT16_Output13
        DOUT16_Output14
        DOUT16_Output15
        DOUT16_Output16
        DOUT16_Output1_1
        DOUT16_Output2_1
        DOUT16_Output3_1
        DOUT16_Output4_1
        DOUT16_Output5_1
        DOUT16_Output6_1
        DOUT16_Output7_1
        DOUT16_Output8_1
        DOUT16_Output9_1
        DOUT16_Output10_1
        DOUT16_Output11_1
        DOUT16_Output12_1
        DOUT16_Output13_1
        DOUT16_Output14_1
        DOUT16_Output15_1
        DOUT16_Output16_1
        LA16_Output1
        LA16_Output2
        LA16_Output3
        LA16_Output4
        LA16_Output5
        LA16_Output6
        LA16_Output7
        LA16_Output8
        LA16_Output9
        LA16_Output10
        LA16_Output11
        LA16_Output12
        LA16_Output13
        LA16_Output14
        LA16_Output15
        LA16_Output16
        LA16_Output1_1
        LA16_Output2_1
        LA16_Output3_1
        LA16_Output4_1
        LA16_Output5_1
        LA16_Output6_1
        LA16_Output7_1
        LA16_Output8_1
        LA16_Output9_1
        LA16_Output10_1
        LA16_Output11_1
        LA16_Output12_1
        LA16_Output13_1
        LA16_Output14_1
        LA16_Output15_1
        LA16_Output16_1
        ''' <summary>
        ''' PLC_Function1 to PLC_Function20 take 106 to 125. The JianKong alarm enums name PLC功能1 to
        ''' PLC功能10 at most, so names 11 to 20 here have no bit of the same number in those enums.
        ''' </summary>
        PLC_Function1
        PLC_Function2
        PLC_Function3
        PLC_Function4
        PLC_Function5
        PLC_Function6
        PLC_Function7
        PLC_Function8
        PLC_Function9
        PLC_Function10
        PLC_Function11
        PLC_Function12
        PLC_Function13
        PLC_Function14
        PLC_Function15
        PLC_Function16
        PLC_Function17
        PLC_Function18
        PLC_Function19
        PLC_Function20
        重载1
        重载2
        重载3
        重载4
        重载5
        重载6
        重载7
        重载8
        重载9
        重载10
        重载11
        重载12
        重载13
        重载14
        重载15
        重载16
        重载17
        重载18
        重载19
        重载20
        总数
    End Enum
    ''' <summary>
    ''' Every member up to 主发DG09自定义名称2 at 155 is numbered implicitly, and 总数 is written out as 192.
    ''' Values 156 to 191 are therefore free, and up to 36 members can be added before 总数 without
    ''' changing it. A 37th would take the value 192 and duplicate 总数, which VB accepts without
    ''' error.
    ''' </summary>
    Public Enum Config_Electric
        非重要负载1电流脱扣使能 = 0
        非重要负载1电流脱扣设置值
        非重要负载1电流脱扣延时值

        非重要负载2电流脱扣使能
        非重要负载2电流脱扣设置值
        非重要负载2电流脱扣延时值

        非重要负载3电流脱扣使能
        非重要负载3电流脱扣设置值
        非重要负载3电流脱扣延时值

        最大在网机组数量

        卸载失败分闸使能
        卸载失败分闸设置值
        卸载失败延时

        ''' <summary>
        ''' The GOV group at 13 to 17 and the AVR group at 18 to 22 hold the same five fields in the
        ''' same order. Each AVR field is its GOV counterpart plus 5, for example GOV配置最大值 at 17 and
        ''' AVR配置最大值 at 22.
        ''' </summary>
        GOV变送器配置
        GOV输出最小值
        GOV输出最大值
        GOV配置最小值
        GOV配置最大值

        AVR变送器配置
        AVR输出最小值
        AVR输出最大值
        AVR配置最小值
        AVR配置最大值

        有功功率调节限制
        无功功率调节限制

        当前母排机组

        有功分配不平衡使能
        有功分配不平衡阈值
        有功分配不平衡延时
        有功分配不平衡报警类型

        无功分配不平衡使能
        无功分配不平衡阈值
        无功分配不平衡延时
        无功分配不平衡报警类型

        自检不正常强制回手动使能
        HMP300模块使能
        HMP300通信失败延时
        HMP300通信失败动作
        重载1模拟重载使能

        发电开关失败动作
        发动机故障动作
        ''' <summary>
        ''' SC卸载失败分闸使能, 设置值 and 延时 at 41 to 43 repeat, in the same order, the three 卸载失败 fields at
        ''' 10 to 12, shifted by 31.
        ''' </summary>
        SC卸载失败分闸使能
        SC卸载失败分闸设置值
        SC卸载失败延时
        控制器类型

        轴带工作模式
        发电频率变化率使能
        发电频率变化率阈值
        发电频率变化率延时
        发电频率变化率报警类型


        ''' <summary>
        ''' SG_DG最大并网时间 is 50. The four load-percentage fields after it run to SG带载时DG停机卸载百分比 at 54.
        ''' </summary>
        SG_DG最大并网时间
        非固定功率主发最小带载百分比
        固定功率最大带载百分比
        负载接收最大带载百分比
        SG带载时DG停机卸载百分比

        保留30

        轴发最大并联主发机组数
        降功率设置
        当前母排轴带ID
        轴发电磁阀合闸时间
        轴发电磁阀分闸时间
        安全级报警动作

        半自动模式手动分闸使能
        停机中再起动
        停机百分比剩余

        ''' <summary>
        ''' T54备车完毕使能 is 65. The bus members that follow come in pairs, with bus b's 机组ID at 66 + 2b
        ''' and its 轴带ID at 67 + 2b. For example, 母排2 gives 70 and 71, and 母排5 gives 76 and 77.
        ''' </summary>
        T54备车完毕使能
        重载询问功率4
        重载额定功率4
        母排分段数
        环形母排使能
        母排2机组ID
        母排2轴带ID
        母排3机组ID
        母排3轴带ID
        母排4机组ID
        母排4轴带ID
        母排5机组ID
        母排5轴带ID

        谐波使能
        电压总谐波失真使能
        电压总谐波失真阈值
        电压总谐波失真延时值
        电压总谐波失真报警类型
        电压单次谐波失真使能
        电压单次谐波失真阈值
        电压单次谐波失真延时值
        电压单次谐波失真报警类型
        电流总谐波失真使能
        电流总谐波失真阈值
        电流总谐波失真延时值
        电流总谐波失真报警类型
        电流单次谐波失真使能
        电流单次谐波失真阈值
        电流单次谐波失真延时值
        电流单次谐波失真报警类型

        ''' <summary>
        ''' PTH同步合闸使能 is 95. It follows 谐波使能 at 78 and four harmonic groups of 使能, 阈值, 延时值 and 报警类型
        ''' that start at 79, 83, 87 and 91.
        ''' </summary>
        PTH同步合闸使能
        PTH模式下SGB分闸点使能
        PTH模式下SGB分闸功率
        PTH合闸需求功率
        模式转换失败延时
        功率不足轴发开机百分比
        功率充足轴发停机百分比

        岸电接收最大带载百分比
        发电接收最大带载百分比
        岸电分闸设置值
        岸电额定有功功率
        岸电额定无功功率

        ''' <summary>
        ''' SCB合闸时间, 分闸时间 and 开关失败动作 sit at 107 to 109. The GB1 series-switch trio further on takes
        ''' 113 to 115 with 失败动作 first, so the two trios do not line up field by field.
        ''' </summary>
        SCB合闸时间
        SCB分闸时间
        SCB开关失败动作
        最大并网时间SC_DG
        岸电最大并联主发机组数
        手动模式AVR使能

        发电串联开关GB1失败动作
        发电串联开关GB1合闸时间
        发电串联开关GB1分闸时间
        母排采样在GB1和GB之间

        不控制发动机使能
        带载试验时间
        不带载试验时间
        一端有电自动合闸使能

        密码1_2
        密码3_4
        密码5_6
        用户1密码1_2
        用户1密码3_4
        用户1密码5_6
        用户2密码1_2
        用户2密码3_4
        用户2密码5_6
        ''' <summary>
        ''' USB关闭 is 130 and 加密使能 is 131. The name members then run from 132 to 155, and DGn's first
        ''' name slot is 136 + 2n, so DG01 is at 138 and DG09 at 154.
        ''' </summary>
        USB关闭
        加密使能
        主发DG自定义名称
        轴发SG自定义名称
        岸电SC自定义名称
        停泊BG自定义名称
        母联开关BTB自定义名称1
        母联开关BTB自定义名称2
        主发DG01自定义名称1
        主发DG01自定义名称2
        主发DG02自定义名称1
        主发DG02自定义名称2
        主发DG03自定义名称1
        主发DG03自定义名称2
        主发DG04自定义名称1
        主发DG04自定义名称2
        主发DG05自定义名称1
        主发DG05自定义名称2
        主发DG06自定义名称1
        主发DG06自定义名称2
        主发DG07自定义名称1
        主发DG07自定义名称2
        主发DG08自定义名称1
        主发DG08自定义名称2
        主发DG09自定义名称1
        主发DG09自定义名称2




        总数 = 192

    End Enum
    ''' <summary>
    ''' Only 总数 = 500 is declared, so this enum supplies a size and no named positions.
    ''' </summary>
    Public Enum CustomXY
        总数 = 500
    End Enum
    ''' <summary>
    ''' Five fields at 0 to 4, the same names in the same order as the first five of Input_Config.
    ''' An index below 5 therefore means the same field in either enum.
    ''' </summary>
    Public Enum Ext_Input_Config
        开关量输入口设置 = 0
        开关量输入口有效类型
        开关量输入口有效范围
        开关量输入口有效动作
        开关量输入口输入延时
        总数
    End Enum
    ''' <summary>
    ''' 总数 is 15: the five input fields at 0 to 4 are followed by the ten string slots 字符串1 to 字符串10
    ''' at 5 to 14.
    ''' </summary>
    Public Enum Input_Config
        开关量输入口设置 = 0
        开关量输入口有效类型
        开关量输入口有效范围
        开关量输入口有效动作
        开关量输入口输入延时
        字符串1
        字符串2
        字符串3
        字符串4
        字符串5
        字符串6
        字符串7
        字符串8
        字符串9
        字符串10
        总数
    End Enum
    ''' <summary>
    ''' Two used fields are followed by 保留2 and 保留3, whose suffixes equal their values, so 总数 is 4.
    ''' LED_Output_Config keeps the first two fields at the same values and puts 灯颜色 where this enum
    ''' has 保留2.
    ''' </summary>
    Public Enum Output_Config
        开关量输出口有效类型 = 0
        开关量输出口设置
        保留2
        保留3
        总数
    End Enum
    Public Enum LED_Output_Config
        开关量输出口有效类型 = 0
        开关量输出口设置
        灯颜色
        保留3
        总数
    End Enum
    ''' <summary>
    ''' Five base fields at 0 to 4 are followed by twelve alarm groups of four fields. 过压 levels 1
    ''' to 3 start at 5, 9 and 13, 欠压 at 17, 21 and 25, 过频 at 29, 33 and 37, and 欠频 at 41, 45 and
    ''' 49. 频率变化率 starts at 53 and 矢量漂移 at 57. IXVAVIK_Config_Gen has the same twelve groups, each
    ''' starting five later.
    ''' </summary>
    Public Enum IXVAVIK_Config_Bus

        额定电压 = 0
        额定频率
        电压互感器使能
        电压互感器初级电压
        电压互感器次级电压

        过压报警使能1
        过压报警阈值百分比1
        过压报警延时1
        过压报警类型1

        过压报警使能2
        过压报警阈值百分比2
        过压报警延时2
        过压报警类型2

        过压报警使能3
        过压报警阈值百分比3
        过压报警延时3
        过压报警类型3

        欠压报警使能1
        欠压报警阈值百分比1
        欠压报警延时1
        欠压报警类型1

        欠压报警使能2
        欠压报警阈值百分比2
        欠压报警延时2
        欠压报警类型2

        欠压报警使能3
        欠压报警阈值百分比3
        欠压报警延时3
        欠压报警类型3


        过频报警使能1
        过频报警阈值百分比1
        过频报警延时1
        过频报警类型1

        过频报警使能2
        过频报警阈值百分比2
        过频报警延时2
        过频报警类型2

        过频报警使能3
        过频报警阈值百分比3
        过频报警延时3
        过频报警类型3


        欠频报警使能1
        欠频报警阈值百分比1
        欠频报警延时1
        欠频报警类型1

        欠频报警使能2
        欠频报警阈值百分比2
        欠频报警延时2
        欠频报警类型2

        欠频报警使能3
        欠频报警阈值百分比3
        欠频报警延时3
        欠频报警类型3

        频率变化率报警使能
        频率变化率报警阈值
        频率变化率报警延时
        频率变化率报警类型
        矢量漂移报警使能
        矢量漂移报警阈值
        矢量漂移报警延时
        矢量漂移报警类型
        总数

    End Enum
    ''' <summary>
    ''' 交流供电模式 comes first, so 额定电压 is 1 here against 0 in IXVAVIK_Config_Bus. The fourteen four-field
    ''' groups start at 10: 过压1 at 10, 欠压1 at 22, 过频1 at 34, 欠频1 at 46, 缺相 at 58 and 逆相序 at 62, with
    ''' 总数 66.
    ''' </summary>
    Public Enum IXVAVIK_Config_Gen
        交流供电模式 = 0
        额定电压
        带载电压百分比
        起动成功电压百分比
        额定频率
        带载频率百分比
        起动成功频率百分比
        电压互感器使能
        电压互感器初级电压
        电压互感器次级电压
        过压报警使能1
        过压报警阈值百分比1
        过压报警延时1
        过压报警类型1
        过压报警使能2
        过压报警阈值百分比2
        过压报警延时2
        过压报警类型2
        过压报警使能3
        过压报警阈值百分比3
        过压报警延时3
        过压报警类型3

        欠压报警使能1
        欠压报警阈值百分比1
        欠压报警延时1
        欠压报警类型1
        欠压报警使能2
        欠压报警阈值百分比2
        欠压报警延时2
        欠压报警类型2
        欠压报警使能3
        欠压报警阈值百分比3
        欠压报警延时3
        欠压报警类型3

        过频报警使能1
        过频报警阈值百分比1
        过频报警延时1
        过频报警类型1
        过频报警使能2
        过频报警阈值百分比2
        过频报警延时2
        过频报警类型2
        过频报警使能3
        过频报警阈值百分比3
        过频报警延时3
        过频报警类型3

        欠频报警使能1
        欠频报警阈值百分比1
        欠频报警延时1
        欠频报警类型1
        欠频报警使能2
        欠频报警阈值百分比2
        欠频报警延时2
        欠频报警类型2
        欠频报警使能3
        欠频报警阈值百分比3
        欠频报警延时3
        欠频报警类型3

        缺相报警使能
        缺相报警阈值百分比
        缺相报警延时
        缺相报警类型

        逆相序报警使能
        逆相序报警阈值百分比
        逆相序报警延时
        逆相序报警类型
        总数


    End Enum
    ''' <summary>
    ''' Four base fields at 0 to 3 come first. Then come 过流 levels 1 to 4 at 4, 8, 12 and 16, 快速过流
    ''' at 20 and 24, 过功率 at 28 and 32, 逆功率 at 36 and 40, and 零序电流, 不平衡电流 and 失磁 at 44, 48 and 52.
    ''' Each group is ordered 使能, 阈值百分比, 延时, 类型. The three 重载询问 pairs take 56 to 61 and the three
    ''' 非重要负载 trios take 62 to 70, giving 总数 71.
    ''' </summary>
    Public Enum IXVAVIK_Config_Load

        电流互感器变比 = 0
        额定电流
        额定有功功率
        额定无功功率

        过流报警使能1
        过流报警阈值百分比1
        过流报警延时1
        过流报警类型1
        过流报警使能2
        过流报警阈值百分比2
        过流报警延时2
        过流报警类型2
        过流报警使能3
        过流报警阈值百分比3
        过流报警延时3
        过流报警类型3
        过流报警使能4
        过流报警阈值百分比4
        过流报警延时4
        过流报警类型4


        快速过流报警使能1
        快速过流报警阈值百分比1
        快速过流报警延时1
        快速过流报警类型1
        快速过流报警使能2
        快速过流报警阈值百分比2
        快速过流报警延时2
        快速过流报警类型2

        过功率报警使能1
        过功率报警阈值百分比1
        过功率报警延时1
        过功率报警类型1
        过功率报警使能2
        过功率报警阈值百分比2
        过功率报警延时2
        过功率报警类型2

        逆功率报警使能1
        逆功率报警阈值百分比1
        逆功率报警延时1
        逆功率报警类型1
        逆功率报警使能2
        逆功率报警阈值百分比2
        逆功率报警延时2
        逆功率报警类型2

        零序电流报警使能
        零序电流报警阈值百分比
        零序电流报警延时
        零序电流报警类型
        不平衡电流报警使能
        不平衡电流报警阈值百分比
        不平衡电流报警延时
        不平衡电流报警类型
        失磁报警使能
        失磁报警阈值百分比
        失磁报警延时
        失磁报警类型

        重载询问功率设置1
        重载询问额定功率设置1

        重载询问功率设置2
        重载询问额定功率设置2

        重载询问功率设置3
        重载询问额定功率设置3

        非重要负载脱扣报警使能1
        非重要负载脱扣报警阈值百分比1
        非重要负载脱扣报警延时1
        非重要负载脱扣报警使能2
        非重要负载脱扣报警阈值百分比2
        非重要负载脱扣报警延时2
        非重要负载脱扣报警使能3
        非重要负载脱扣报警阈值百分比3
        非重要负载脱扣报警延时3
        总数

    End Enum
    ''' <summary>
    ''' Eleven named fields sit at 0 to 10, then 保留11 to 保留20, whose suffixes equal their values. A
    ''' field inserted above them shifts all ten and breaks that match. Renaming a 保留 member in
    ''' place keeps 总数 at 21.
    ''' </summary>
    Public Enum IXVAVIK_Config_Engine
        机旁模块类型 = 0
        CAN调速使能
        发动机类型
        开机怠速延时
        停机怠速延时
        飞轮齿数
        额定转速
        带载转速

        起动成功次数
        起动成功选择
        起动成功转速

        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        保留17
        保留18
        保留19
        保留20
        总数
    End Enum
    ''' <summary>
    ''' 合闸时间 is 0 and 分闸时间 is 1; 保留2 to 保留4 pad the enum so 总数 is 5.
    ''' </summary>
    Public Enum IXVAVIK_Config_ATS

        合闸时间 = 0
        分闸时间
        保留2
        保留3
        保留4
        总数
    End Enum
    ''' <summary>
    ''' Eight module fields sit at 0 to 7. Then come six expansion modules of three fields each,
    ''' ordered 使能, 通讯失败延时, 通讯失败报警类型. DIN16模块1 and 2 start at 8 and 11, DOUT16 at 14 and 17, and
    ''' LA16 at 20 and 23, so module k, counted from 0 in this order, starts at 8 + 3k.
    ''' </summary>
    Public Enum IXVAVIK_Config_Module
        模块上电模式 = 0
        模块地址
        语言选择
        口令设置
        开机模式
        额定电源电压
        电源过压阈值百分比
        电源欠压阈值百分比

        DIN16模块1使能
        DIN16模块1通讯失败延时
        DIN16模块1通讯失败报警类型

        DIN16模块2使能
        DIN16模块2通讯失败延时
        DIN16模块2通讯失败报警类型
        DOUT16模块1使能
        DOUT16模块1通讯失败延时
        DOUT16模块1通讯失败报警类型

        DOUT16模块2使能
        DOUT16模块2通讯失败延时
        DOUT16模块2通讯失败报警类型

        LA16模块1使能
        LA16模块1通讯失败延时
        LA16模块1通讯失败报警类型

        LA16模块2使能
        LA16模块2通讯失败延时
        LA16模块2通讯失败报警类型

        总数

    End Enum
    ''' <summary>
    ''' Named fields run implicitly up to the RS485 pair at 92 and 93, and 总数 is 100. Every 保留N
    ''' member sits at value N, for example 保留41 at 41, 保留57 at 57 and 保留94 to 保留99 at 94 to 99.
    ''' After an edit, a 保留 member whose suffix no longer equals its value shows that something
    ''' above it was added or removed.
    ''' </summary>
    Public Enum IXVAVIK_Config_Sync
        不带电母排电压 = 0
        同步电压差
        同步正频差
        同步负频差
        同步相角差
        滑动差频
        调速板接口类型
        ''' <summary>
        ''' The governor block at 6 to 13 and the regulator block at 14 to 21 share one layout, so
        ''' each regulator field is its governor counterpart plus 8. For example, GOV电压输出中心 is 7 and
        ''' AVR电压输出中心 is 15, and 调速输出反选择 is 9 and 调压输出反选择 is 17.
        ''' </summary>
        GOV电压输出中心
        GOV电压输出范围
        调速输出反选择
        同步频率增益
        同步频率稳定度
        有功功率负载增益
        有功功率负载稳定度
        调压板接口类型
        ''' <summary>
        ''' After the regulator block, four relay groups of 不工作区, 增益, 稳定 and 响应 start at 22, 26, 30
        ''' and 34, for 同步频率, 有功功率, 同步电压 and 无功功率. They are followed by the two 装载类型 fields at 38
        ''' and 39.
        ''' </summary>
        AVR电压输出中心
        AVR电压输出范围
        调压输出反选择
        同步电压增益
        同步电压稳定度
        无功功率负载增益
        无功功率负载稳定度
        同步频率继电器不工作区
        同步频率继电器增益
        同步频率继电器稳定
        同步频率继电器响应
        有功功率继电器不工作区
        有功功率继电器增益
        有功功率继电器稳定
        有功功率继电器响应
        同步电压继电器不工作区
        同步电压继电器增益
        同步电压继电器稳定
        同步电压继电器响应
        无功功率继电器不工作区
        无功功率继电器增益
        无功功率继电器稳定
        无功功率继电器响应
        调速输出装载类型
        调压输出装载类型
        最小带载百分比

        保留41
        循环开机运行周期

        发电机组带载斜率
        未能同步时间
        未能同步报警动作
        保留46
        调度其它发电机组开机的最大负载百分比
        调度其它发电机组停机的最小负载百分比
        多机通讯数量
        多机通讯太少报警动作
        保留51
        负载并联输出功率百分比
        无功功率与功率因数控制设置
        无功功率与功率因数控制幅值
        发电容量不足报警延时
        发电容量不足报警动作
        保留57
        ''' <summary>
        ''' MSC通信波特率 is 58. Further on, each 电压 adjustment field sits 4 after its 频率 counterpart:
        ''' 频率输入调整频率范围 is 65 and 电压输入调整电压范围 is 69, and 频率调整范围最大值 is 68 and 电压调整输入范围最大值 is 72.
        ''' </summary>
        MSC通信波特率
        模块ID
        模块优先级
        额定有功功率
        额定无功功率
        带载斜率延时点
        带载斜率延时

        频率输入调整频率范围
        频率输入调整有功功率范围
        频率调整范围最小值
        频率调整范围最大值

        电压输入调整电压范围
        电压输入调整无功功率范围
        电压调整输入范围最小值
        电压调整输入范围最大值

        负载有功均分百分比
        负载无功均分百分比
        同步相位补偿
        GOVSW1补偿
        负载有功反馈系数
        负载无功反馈系数
        保留运行机组数

        母排失电开机运行时间
        母排失电开机总数
        禁止全船失电使能
        连续供电使能

        调度开机模式
        调度其它发电机组开机的剩余功率
        调度其它发电机组停机的剩余功率
        调度其它发电机组开机的剩余功率延时
        调度其它发电机组停机的剩余功率延时
        延时优先级动作
        最高优先级使能

        系统模式切换
        ''' <summary>
        ''' RS485通讯速率 at 92 and 停止位 at 93 are the last named fields. Up to six new fields can take
        ''' the place of 保留94 to 保留99 without moving 总数 from 100.
        ''' </summary>
        RS485通讯速率
        RS485通讯停止位
        保留94
        保留95
        保留96
        保留97
        保留98
        保留99
        总数

    End Enum
    ''' <summary>
    ''' Two timing blocks, 0 to 8 and 9 to 14, each end in a 保留 member whose suffix matches its
    ''' value. Four heavy-consumer groups of eleven fields follow, with consumer n starting at 15 +
    ''' 11(n − 1). So 重载3询问功率 is 37 + 2 = 39 and 重载4优先级 is 48 + 10 = 58. 保留59 and 保留60 close the
    ''' list, and 总数 is 61.
    ''' </summary>
    Public Enum IXVAVIK_Config_Timer

        开机延时 = 0
        停机延时
        开机输出延时
        停机输出延时
        开机等待延时
        停机等待延时
        带载稳定延时
        瞬态故障延时
        保留8

        报警开机延时
        触发开机延时
        报警停机延时
        触发停机延时
        高速散热延时
        保留14


        重载1反馈类型选择
        重载1询问信号选择
        重载1询问功率
        重载1额定功率
        重载1稳定延时
        重载1应答延时
        重载1反馈失败时间
        重载1请求失败时间
        重载1请求失败动作
        重载1ID
        重载1优先级

        重载2反馈类型选择
        重载2询问信号选择
        重载2询问功率
        重载2额定功率
        重载2稳定延时
        重载2应答延时
        重载2反馈失败时间
        重载2请求失败时间
        重载2请求失败动作
        重载2ID
        重载2优先级

        重载3反馈类型选择
        重载3询问信号选择
        重载3询问功率
        重载3额定功率
        重载3稳定延时
        重载3应答延时
        重载3反馈失败时间
        重载3请求失败时间
        重载3请求失败动作
        重载3ID
        重载3优先级

        重载4反馈类型选择
        重载4询问信号选择
        重载4询问功率
        重载4额定功率
        重载4稳定延时
        重载4应答延时
        重载4反馈失败时间
        重载4请求失败时间
        重载4请求失败动作
        重载4ID
        重载4优先级

        保留59
        保留60
        总数


    End Enum
    ''' <summary>
    ''' Consumers 5 to 20 use the same 11-field layout as in IXVAVIK_Config_Timer, with consumer n
    ''' starting at 11(n−5). For example, 重载20优先级 is 165 + 10 = 175, and 总数 is 176 = 16 × 11.
    ''' </summary>
    Public Enum IXVAVIK_Config_HC
        重载5反馈类型选择 = 0
        重载5询问信号选择
        重载5询问功率
        重载5额定功率
        重载5稳定延时
        重载5应答延时
        重载5反馈失败时间
        重载5请求失败时间
        重载5请求失败动作
        重载5ID
        重载5优先级

        重载6反馈类型选择
        重载6询问信号选择
        重载6询问功率
        重载6额定功率
        重载6稳定延时
        重载6应答延时
        重载6反馈失败时间
        重载6请求失败时间
        重载6请求失败动作
        重载6ID
        重载6优先级

        重载7反馈类型选择
        重载7询问信号选择
        重载7询问功率
        重载7额定功率
        重载7稳定延时
        重载7应答延时
        重载7反馈失败时间
        重载7请求失败时间
        重载7请求失败动作
        重载7ID
        重载7优先级

        重载8反馈类型选择
        重载8询问信号选择
        重载8询问功率
        重载8额定功率
        重载8稳定延时
        重载8应答延时
        重载8反馈失败时间
        重载8请求失败时间
        重载8请求失败动作
        重载8ID
        重载8优先级

        重载9反馈类型选择
        重载9询问信号选择
        重载9询问功率
        重载9额定功率
        重载9稳定延时
        重载9应答延时
        重载9反馈失败时间
        重载9请求失败时间
        重载9请求失败动作
        重载9ID
        重载9优先级

        重载10反馈类型选择
        重载10询问信号选择
        重载10询问功率
        重载10额定功率
        重载10稳定延时
        重载10应答延时
        重载10反馈失败时间
        重载10请求失败时间
        重载10请求失败动作
        重载10ID
        重载10优先级

        重载11反馈类型选择
        重载11询问信号选择
        重载11询问功率
        重载11额定功率
        重载11稳定延时
        重载11应答延时
        重载11反馈失败时间
        重载11请求失败时间
        重载11请求失败动作
        重载11ID
        重载11优先级

        重载12反馈类型选择
        重载12询问信号选择
        重载12询问功率
        重载12额定功率
        重载12稳定延时
        重载12应答延时
        重载12反馈失败时间
        重载12请求失败时间
        重载12请求失败动作
        重载12ID
        重载12优先级

        重载13反馈类型选择
        重载13询问信号选择
        重载13询问功率
        重载13额定功率
        重载13稳定延时
        重载13应答延时
        重载13反馈失败时间
        重载13请求失败时间
        重载13请求失败动作
        重载13ID
        重载13优先级

        重载14反馈类型选择
        重载14询问信号选择
        重载14询问功率
        重载14额定功率
        重载14稳定延时
        重载14应答延时
        重载14反馈失败时间
        重载14请求失败时间
        重载14请求失败动作
        重载14ID
        重载14优先级

        重载15反馈类型选择
        重载15询问信号选择
        重载15询问功率
        重载15额定功率
        重载15稳定延时
        重载15应答延时
        重载15反馈失败时间
        重载15请求失败时间
        重载15请求失败动作
        重载15ID
        重载15优先级

        重载16反馈类型选择
        重载16询问信号选择
        重载16询问功率
        重载16额定功率
        重载16稳定延时
        重载16应答延时
        重载16反馈失败时间
        重载16请求失败时间
        重载16请求失败动作
        重载16ID
        重载16优先级

        重载17反馈类型选择
        重载17询问信号选择
        重载17询问功率
        重载17额定功率
        重载17稳定延时
        重载17应答延时
        重载17反馈失败时间
        重载17请求失败时间
        重载17请求失败动作
        重载17ID
        重载17优先级

        重载18反馈类型选择
        重载18询问信号选择
        重载18询问功率
        重载18额定功率
        重载18稳定延时
        重载18应答延时
        重载18反馈失败时间
        重载18请求失败时间
        重载18请求失败动作
        重载18ID
        重载18优先级

        重载19反馈类型选择
        重载19询问信号选择
        重载19询问功率
        重载19额定功率
        重载19稳定延时
        重载19应答延时
        重载19反馈失败时间
        重载19请求失败时间
        重载19请求失败动作
        重载19ID
        重载19优先级

        重载20反馈类型选择
        重载20询问信号选择
        重载20询问功率
        重载20额定功率
        重载20稳定延时
        重载20应答延时
        重载20反馈失败时间
        重载20请求失败时间
        重载20请求失败动作
        重载20ID
        重载20优先级
        总数

    End Enum
    ''' <summary>
    ''' The values are section starts, and each width is the next start minus its own: Password 1,
    ''' Bus 7, Timer 5, Gen 7, Load 7, Ats 4, Modulec 3, Engine 4, Input 10, Output 7, Sync 7,
    ''' Ext1Input and Ext2Input 5 each, the four Ext output and Led sections 4 each, Other 32 and
    ''' Other2 19. These sum to 总数 139. Widening one section means raising every later start and 总数
    ''' by the same amount.
    ''' </summary>
    Public Enum IXVAVIK_Config_UserLevel

        Password

        ''' <summary>
        ''' Bus has no value and so is 1, one past Password. A member inserted between them would
        ''' shift Bus and leave Timer fixed at 8, narrowing Bus's section to six.
        ''' </summary>
        Bus
        Timer = 8
        Gen = 13
        Load = 20
        Ats = 27
        Modulec = 31
        Engine = 34
        Input = 38
        Output = 48
        Sync = 55
        ''' <summary>
        ''' Ext1Input and Ext2Input are 5 wide, equal to Ext_Input_Config 总数. The 4-wide Ext output
        ''' and Led sections equal Output_Config and LED_Output_Config 总数.
        ''' </summary>
        Ext1Input = 62
        Ext2Input = 67
        Ext1Output = 72
        Ext2Output = 76
        Ext1Led = 80
        Ext2Led = 84
        Other = 88
        Other2 = 120
        总数 = 139

    End Enum
        ''' <summary>
        ''' Every member has an explicit value. Remote keys and flags take 0 to 28, system modes 29
        ''' to 34, reserves 35 to 49, and 遥控对外显示自动模式 50. DOUT16 module 1 output k is at 50 + k (51
        ''' to 66), followed by 保留67 to 保留70, and module 2 output k is at 70 + k (71 to 86). The
        ''' 远程控制 outputs take 91 to 102. Nothing is named at 87 to 90, and 总数 103 is one past the
        ''' highest value.
        ''' </summary>
        Public Enum IXVAVIK_Fun05
            遥控开机按键 = 0
            遥控停机按键 = 1
            手动模式 = 2
            遥控自动按键 = 3
            遥控半自动按键 = 4
            遥控合闸按键 = 5
            遥控分闸按键 = 6
            遥控上翻按键 = 7
            遥控下翻按键 = 8
            遥控向左按键 = 9
            遥控向右按键 = 10
            遥控确定按键 = 11
            遥控优先级按键 = 12
            遥控报警应答 = 13
            遥控报警复位 = 14
            保留15 = 15
            保留16 = 16
            遥控报警静音 = 17
            系统轻载有效 = 18
            系统安全模式有效 = 19
            遥控输出口1输出 = 20
            遥控输出口2输出 = 21
            遥控输出口3输出 = 22
            遥控输出口4输出 = 23
            遥控输出口5输出 = 24
            遥控输出口6输出 = 25
            遥控输出口7输出 = 26
            遥控输出口8输出 = 27
            遥控输出口9输出 = 28

            正常模式 = 29
            停泊模式 = 30
            进出港模式 = 31
            航行模式 = 32
            海上作业模式 = 33
            ''' <summary>
            ''' The modes run 正常模式 at 29, then 停泊, 进出港, 航行, 海上作业 and PTH at 30 to 34. JianKong1 and
            ''' JianKong45 list those last five in this same order.
            ''' </summary>
            PTH模式 = 34
            保留35 = 35
            保留36 = 36
            保留37 = 37
            保留38 = 38
            保留39 = 39
            保留40 = 40
            保留41 = 41
            保留42 = 42
            保留43 = 43
            保留44 = 44
            保留45 = 45
            保留46 = 46
            保留47 = 47
            保留48 = 48
            保留49 = 49
            遥控对外显示自动模式 = 50
            DOUT16_1_1输出 = 51
            DOUT16_1_2输出 = 52
            DOUT16_1_3输出 = 53
            DOUT16_1_4输出 = 54
            DOUT16_1_5输出 = 55
            DOUT16_1_6输出 = 56
            DOUT16_1_7输出 = 57
            DOUT16_1_8输出 = 58
            DOUT16_1_9输出 = 59
            DOUT16_1_10输出 = 60
            DOUT16_1_11输出 = 61
            DOUT16_1_12输出 = 62
            DOUT16_1_13输出 = 63
            DOUT16_1_14输出 = 64
            DOUT16_1_15输出 = 65
            DOUT16_1_16输出 = 66
            保留67 = 67
            保留68 = 68
            保留69 = 69
            保留70 = 70
            DOUT16_2_1输出 = 71
            DOUT16_2_2输出 = 72
            DOUT16_2_3输出 = 73
            DOUT16_2_4输出 = 74
            DOUT16_2_5输出 = 75
            DOUT16_2_6输出 = 76
            DOUT16_2_7输出 = 77
            DOUT16_2_8输出 = 78
            DOUT16_2_9输出 = 79
            DOUT16_2_10输出 = 80
            DOUT16_2_11输出 = 81
            DOUT16_2_12输出 = 82
            DOUT16_2_13输出 = 83
            DOUT16_2_14输出 = 84
            DOUT16_2_15输出 = 85
            DOUT16_2_16输出 = 86

            远程控制1_1输出 = 91
            远程控制1_2输出 = 92
            远程控制2_1输出 = 93
            远程控制2_2输出 = 94
            远程控制3_1输出 = 95
            远程控制3_2输出 = 96
            远程控制4_1输出 = 97
            远程控制4_2输出 = 98
            远程控制5输出 = 99
            远程控制6输出 = 100
            远程控制7输出 = 101
            远程控制8输出 = 102
            总数 = 103


        End Enum

    ''' <summary>
    ''' Members up to 发电串联开关GB1延时 are numbered implicitly and end at 475. 主发运行带载机组数 is written as
    ''' 487, TALDAVEX9000数据表 as 600 and 总数 as 901. VB accepts duplicate enum values, so adding
    ''' twelve or more members above 主发运行带载机组数 would silently give an earlier member the value 487.
    ''' After 配置校验码 at 494, up to 105 members fit before 600.
    ''' </summary>
    Public Enum IXVAVIK_JianKong
        BusUAB = 0
        BusUBC
        BusUCA
        BusUA
        BusUB
        BusUC
        Bus相位A
        Bus相位B
        Bus相位C
        Bus频率

        BusUmax
        BusUmin
        Bus频率变化率
        Bus相位变化值

        发电频率变化率
        保留15
        保留16
        保留17
        调频输入电压
        调压输入电压

        ''' <summary>
        ''' The Gen block repeats the first twelve Bus members in the same order, 20 later: BusUAB 0
        ''' and GenUAB 20, Bus频率 9 and Gen频率 29, BusUmin 11 and GenUmin 31.
        ''' </summary>
        GenUAB
        GenUBC
        GenUCA
        GenUA
        GenUB
        GenUC
        Gen相位A
        Gen相位B
        Gen相位C
        Gen频率

        GenUmax
        GenUmin
        电压差
        频率差
        相位差
        当前发电有功功率百分比
        目标发电有功功率百分比
        当前发电无功功率百分比
        目标发电无功功率百分比
        GOV输出百分比
        AVR输出百分比
        下位机修订Build版本号

        ''' <summary>
        ''' IA to I_N take 42 to 45 and their phase angles take 46 to 49, both in A, B, C, N order.
        ''' </summary>
        IA
        IB
        IC
        I_N
        A相电流相位
        B相电流相位
        C相电流相位
        N相电流相位
        ''' <summary>
        ''' Each _L member is followed directly by its _H member. The P, Q and S groups take eight
        ''' indices each: PA_L 50 to PZ_H 57, QA_L 58 to QZ_H 65, and SA_L 66 to SZ_H 73.
        ''' </summary>
        PA_L
        PA_H
        PB_L
        PB_H
        PC_L
        PC_H
        PZ_L
        PZ_H
        QA_L
        QA_H
        QB_L
        QB_H
        QC_L
        QC_H
        QZ_L
        QZ_H
        SA_L
        SA_H
        SB_L
        SB_H
        SC_L
        SC_H
        SZ_L
        SZ_H
        A相功率因数
        B相功率因数
        C相功率因数
        平均功率因数

        不平衡电流百分比
        零序电流百分比
        不平衡电流
        保留81

        模块电源电压
        发动机状态
        发动机状态延时
        ''' <summary>
        ''' Each state member here is followed by its 延时 member: 发动机状态 at 83 and 84, ATS状态 at 85 and
        ''' 86, 远程开机状态 at 87 and 88, and 岸电SCB at 89 and 90.
        ''' </summary>
        ATS状态
        ATS状态延时

        远程开机状态
        远程开机状态延时
        岸电SCB状态
        岸电SCB延时
        保留91

        累计运行小时L
        累计运行小时H
        保留94
        累计开机次数

        累计有功电能_L
        累计有功电能_H
        累计无功电能_L
        累计无功电能_H
        累计视在电能_L
        累计视在电能_H
        累计逆功电能_L
        累计逆功电能_H

        多机组总无功功率_L
        多机组总无功功率_H
        多机组总有功功率_L
        多机组总有功功率_H

        控制器型号
        控制器软件版本号
        控制器硬件版本号
        发布年
        发布月
        发布日
        保留114
        保留115
        控制器时间年
        控制器时间月
        控制器时间日
        控制器时间星期
        控制器时间时
        控制器时间分
        控制器时间秒
        模块MSC_ID
        模块优先级
        模块总数
        运行机组数
        保留127

        母排模块总数
        模块类型
        机组剩余功率
        对应上位机版本号
        机组请求功率
        保留133
        母排剩余功率L
        母排剩余功率H
        母排请求功率L
        母排请求功率H
        母排总功率L
        母排总功率H
        正常机组数
        MSC开机数
        有功不平衡百分比
        无功不平衡百分比
        ''' <summary>
        ''' The four HMP300 members take 144 to 147, between 无功不平衡百分比 at 143 and 模块真实ID at 148.
        ''' </summary>
        HMP300有功百分比
        HMP300无功百分比
        HMP300额定有功
        HMP300额定无功
        模块真实ID
        ''' <summary>
        ''' DG总无功功率1 is 149. Each DG quantity has a 1 member and a 2 member side by side, through
        ''' DG总剩余无功功率2 at 158. The SG, SC and BG blocks further down repeat this ten-member layout.
        ''' </summary>
        DG总无功功率1
        DG总无功功率2
        DG总有功功率1
        DG总有功功率2
        DG总视在功率1
        DG总视在功率2
        DG总剩余有功功率1
        DG总剩余有功功率2
        DG总剩余无功功率1
        DG总剩余无功功率2
        DG目标频率
        DG目标有功
        DG目标电压
        DG目标无功
        ''' <summary>
        ''' SG总数 is 163 and 机组最大输出百分比 is 164, just before the distortion block.
        ''' </summary>
        SG总数
        机组最大输出百分比

        ''' <summary>
        ''' The three voltage distortion members take 165 to 167 and the three current distortion
        ''' members take 168 to 170.
        ''' </summary>
        A相电压波形失真度
        B相电压波形失真度
        C相电压波形失真度
        A相电流波形失真度
        B相电流波形失真度
        C相电流波形失真度
        ''' <summary>
        ''' Each phase has 22 harmonic members. Voltage harmonic k of phase p (0 for A, 1 for B, 2
        ''' for C) is at 170 + 22p + k, so A相电压单次谐波5 is 175 and C相电压单次谐波22 is 236.
        ''' </summary>
        A相电压单次谐波1
        A相电压单次谐波2
        A相电压单次谐波3
        A相电压单次谐波4
        A相电压单次谐波5
        A相电压单次谐波6
        A相电压单次谐波7
        A相电压单次谐波8
        A相电压单次谐波9
        A相电压单次谐波10
        A相电压单次谐波11
        A相电压单次谐波12
        A相电压单次谐波13
        A相电压单次谐波14
        A相电压单次谐波15
        A相电压单次谐波16
        A相电压单次谐波17
        A相电压单次谐波18
        A相电压单次谐波19
        A相电压单次谐波20
        A相电压单次谐波21
        A相电压单次谐波22
        B相电压单次谐波1
        B相电压单次谐波2
        B相电压单次谐波3
        B相电压单次谐波4
        B相电压单次谐波5
        B相电压单次谐波6
        B相电压单次谐波7
        B相电压单次谐波8
        B相电压单次谐波9
        B相电压单次谐波10
        B相电压单次谐波11
        B相电压单次谐波12
        B相电压单次谐波13
        B相电压单次谐波14
        B相电压单次谐波15
        B相电压单次谐波16
        B相电压单次谐波17
        B相电压单次谐波18
        B相电压单次谐波19
        B相电压单次谐波20
        B相电压单次谐波21
        B相电压单次谐波22
        C相电压单次谐波1
        C相电压单次谐波2
        C相电压单次谐波3
        C相电压单次谐波4
        C相电压单次谐波5
        C相电压单次谐波6
        C相电压单次谐波7
        C相电压单次谐波8
        C相电压单次谐波9
        C相电压单次谐波10
        C相电压单次谐波11
        C相电压单次谐波12
        C相电压单次谐波13
        C相电压单次谐波14
        C相电压单次谐波15
        C相电压单次谐波16
        C相电压单次谐波17
        C相电压单次谐波18
        C相电压单次谐波19
        C相电压单次谐波20
        C相电压单次谐波21
        C相电压单次谐波22

        ''' <summary>
        ''' Current harmonic k of phase p is at 236 + 22p + k, so A相电流单次谐波1 is 237 and C相电流单次谐波22 is
        ''' 302.
        ''' </summary>
        A相电流单次谐波1
        A相电流单次谐波2
        A相电流单次谐波3
        A相电流单次谐波4
        A相电流单次谐波5
        A相电流单次谐波6
        A相电流单次谐波7
        A相电流单次谐波8
        A相电流单次谐波9
        A相电流单次谐波10
        A相电流单次谐波11
        A相电流单次谐波12
        A相电流单次谐波13
        A相电流单次谐波14
        A相电流单次谐波15
        A相电流单次谐波16
        A相电流单次谐波17
        A相电流单次谐波18
        A相电流单次谐波19
        A相电流单次谐波20
        A相电流单次谐波21
        A相电流单次谐波22
        B相电流单次谐波1
        B相电流单次谐波2
        B相电流单次谐波3
        B相电流单次谐波4
        B相电流单次谐波5
        B相电流单次谐波6
        B相电流单次谐波7
        B相电流单次谐波8
        B相电流单次谐波9
        B相电流单次谐波10
        B相电流单次谐波11
        B相电流单次谐波12
        B相电流单次谐波13
        B相电流单次谐波14
        B相电流单次谐波15
        B相电流单次谐波16
        B相电流单次谐波17
        B相电流单次谐波18
        B相电流单次谐波19
        B相电流单次谐波20
        B相电流单次谐波21
        B相电流单次谐波22
        C相电流单次谐波1
        C相电流单次谐波2
        C相电流单次谐波3
        C相电流单次谐波4
        C相电流单次谐波5
        C相电流单次谐波6
        C相电流单次谐波7
        C相电流单次谐波8
        C相电流单次谐波9
        C相电流单次谐波10
        C相电流单次谐波11
        C相电流单次谐波12
        C相电流单次谐波13
        C相电流单次谐波14
        C相电流单次谐波15
        C相电流单次谐波16
        C相电流单次谐波17
        C相电流单次谐波18
        C相电流单次谐波19
        C相电流单次谐波20
        C相电流单次谐波21
        C相电流单次谐波22
        ''' <summary>
        ''' DG开关合闸状态 is 303 and SG is 304. After the pointer at 305 and the count at 306, 备用机组IDk is
        ''' at 306 + k and 机组排序kID at 322 + k, ending at 338.
        ''' </summary>
        DG开关合闸状态
        SG开关合闸状态
        备用机组排序指针
        备用机组个数
        备用机组ID1
        备用机组ID2
        备用机组ID3
        备用机组ID4
        备用机组ID5
        备用机组ID6
        备用机组ID7
        备用机组ID8
        备用机组ID9
        备用机组ID10
        备用机组ID11
        备用机组ID12
        备用机组ID13
        备用机组ID14
        备用机组ID15
        备用机组ID16
        机组排序1ID
        机组排序2ID
        机组排序3ID
        机组排序4ID
        机组排序5ID
        机组排序6ID
        机组排序7ID
        机组排序8ID
        机组排序9ID
        机组排序10ID
        机组排序11ID
        机组排序12ID
        机组排序13ID
        机组排序14ID
        机组排序15ID
        机组排序16ID


        保留403
        保留404
        保留405

        岸电同步失败跳闸停机
        跳闸停机
        快速过流2跳闸停机
        岸电同步失败跳闸
        跳闸
        快速过流2跳闸
        岸电同步失败警告
        警告
        快速过流2警告
        岸电同步失败闭锁
        闭锁
        快速过流2闭锁
        岸电同步失败安全跳闸停机
        安全跳闸停机
        快速过流2安全跳闸停机
        岸电同步失败安全跳闸
        安全跳闸
        快速过流2安全跳闸

        岸电状态
        岸电状态延时
        岸电有功百分比
        岸电无功百分比
        岸电目标有功百分比
        岸电目标无功百分比
        岸电总有功功率_L
        岸电总有功功率_H
        岸电总无功功率_L
        岸电总无功功率_H
        岸电总视在功率_L
        岸电总视在功率_H
        岸电平均功率
        岸电额定有功功率
        岸电额定无功功率
        岸电UAB
        岸电UBC
        岸电UCA
        岸电UA
        岸电UB
        岸电UC
        岸电UA相位
        岸电UB相位
        岸电UC相位
        岸电频率
        岸电a相电流
        岸电b相电流
        岸电c相电流
        岸电公共报警
        停泊发电机组个数
        岸电个数

        远程控制状态
        重载1状态
        重载1延时
        重载2状态
        重载2延时
        重载3状态
        重载3延时
        重载4状态
        重载4延时

        保留464
        保留465
        保留466
        保留467

        ''' <summary>
        ''' The SG block starts at 404 with the same ten-member layout as the DG block.
        ''' </summary>
        SG总无功功率1
        SG总无功功率2
        SG总有功功率1
        SG总有功功率2
        SG总视在功率1
        SG总视在功率2
        SG总剩余有功功率1
        SG总剩余有功功率2
        SG总剩余无功功率1
        SG总剩余无功功率2

        ''' <summary>
        ''' The SC block takes 414 to 423.
        ''' </summary>
        SC总无功功率1
        SC总无功功率2
        SC总有功功率1
        SC总有功功率2
        SC总视在功率1
        SC总视在功率2
        SC总剩余有功功率1
        SC总剩余有功功率2
        SC总剩余无功功率1
        SC总剩余无功功率2

        ''' <summary>
        ''' The BG block takes 424 to 433. The 重载5 to 重载20 state and 延时 pairs follow at 434 to 465.
        ''' </summary>
        BG总无功功率1
        BG总无功功率2
        BG总有功功率1
        BG总有功功率2
        BG总视在功率1
        BG总视在功率2
        BG总剩余有功功率1
        BG总剩余有功功率2
        BG总剩余无功功率1
        BG总剩余无功功率2


        重载5状态
        重载5延时
        重载6状态
        重载6延时
        重载7状态
        重载7延时
        重载8状态
        重载8延时
        重载9状态
        重载9延时
        重载10状态
        重载10延时
        重载11状态
        重载11延时
        重载12状态
        重载12延时
        重载13状态
        重载13延时
        重载14状态
        重载14延时
        重载15状态
        重载15延时
        重载16状态
        重载16延时
        重载17状态
        重载17延时
        重载18状态
        重载18延时
        重载19状态
        重载19延时
        重载20状态
        重载20延时

        重载5_12警告
        重载13_20失败警告


        警告报警1
        警告报警2
        警告报警3
        警告报警4

        保留536
        保留537
        发电串联开关GB1状态
        发电串联开关GB1延时


        主发运行带载机组数 = 487
        主发合闸带载的额定功率1
        主发合闸带载的额定功率2
        主发合闸带载的有功百分比
        轴发合闸带载的额定功率1
        轴发合闸带载的额定功率2
        轴发合闸带载的有功百分比
        配置校验码

        ''' <summary>
        ''' Writing 600 leaves 495 to 599 without a name. With 总数 at 901, the range 600 to 900, 301
        ''' values, has only this one name at its start.
        ''' </summary>
        TALDAVEX9000数据表 = 600
        总数 = 901
    End Enum
    ''' <summary>
    ''' Every value is written out. For each n from 0 to 63 except 44 and 45, value n names the
    ''' first member of JianKongn: for example, 母排过压1跳闸停机 = 2 opens JianKong2 and PLC功能1警告 = 24
    ''' opens JianKong24. Values 44 and 45 are 保留 entries. Values 406 to 423 reuse, in the same
    ''' order, the 18 names of the IXVAVIK_JianKong block that begins with 岸电同步失败跳闸停机. Then come
    ''' 530, 531 and 535, and 总数 536 is one past the last.
    ''' </summary>
    Public Enum IXVAVIK_JianKongBitData
        公共报警 = 0
        开机禁止有效 = 1
        母排过压1跳闸停机 = 2
        发电欠压3跳闸停机 = 3
        过功率2跳闸停机 = 4
        输入口8跳闸停机 = 5
        ''' <summary>
        ''' Values 6, 7 and 8 open JianKong6, JianKong7 and JianKong8. Because every value here is
        ''' literal, a new entry cannot slot between them without renumbering by hand.
        ''' </summary>
        DIN16扩1输入口1跳闸停机 = 6
        DIN16扩2输入口1跳闸停机 = 7
        DIN16扩1通信失败跳闸停机 = 8
        PLC功能1跳闸停机 = 9

        母排过压1跳闸 = 10
        发电欠压3跳闸 = 11
        过功率2跳闸 = 12
        输入口8跳闸 = 13
        DIN16扩1输入口1跳闸 = 14
        DIN16扩2输入口1跳闸 = 15
        DIN16扩1通信失败跳闸 = 16

        母排过压1警告 = 17
        发电欠压3警告 = 18
        过功率2警告 = 19
        输入口8警告 = 20
        DIN16扩1输入口1警告 = 21
        DIN16扩2输入口1警告 = 22
        DIN16扩1通信失败警告 = 23
        PLC功能1警告 = 24

        母排过压1闭锁 = 25
        发电欠压3闭锁 = 26
        过功率2闭锁 = 27
        输入口8闭锁 = 28
        DIN16扩1输入口1闭锁 = 29
        DIN16扩2输入口1闭锁 = 30
        DIN16扩1通信失败闭锁 = 31
        PLC功能1指示 = 32

        禁止报警停机指示 = 33
        DIN16扩1输入口1指示 = 34
        DIN16扩2输入口1指示 = 35
        保留0_36 = 36

        DIN16扩1输入口1状态 = 37
        DIN16扩2输入口1状态 = 38

        输出口1状态 = 39
        DOUT16扩1输出口1状态 = 40
        DOUT16扩2输出口1状态 = 41

        LA16扩1输出口1状态 = 42
        LA16扩2输出口1状态 = 43
        保留0_44 = 44
        保留0_45 = 45

        输入口1有效 = 46
        DIN16扩1输入口1有效 = 47
        DIN16扩2输入口1有效 = 48

        母排过压1安全跳闸停机 = 49
        发电欠压3安全跳闸停机 = 50
        过功率2安全跳闸停机 = 51
        输入口8安全跳闸停机 = 52
        DIN16扩1输入口1安全跳闸停机 = 53
        DIN16扩2输入口1安全跳闸停机 = 54
        DIN16扩1通信失败安全跳闸停机 = 55
        PLC功能1安全跳闸停机 = 56

        母排过压1安全跳闸 = 57
        发电欠压3安全跳闸 = 58
        过功率2安全跳闸 = 59
        输入口8安全跳闸 = 60
        DIN16扩1输入口1安全跳闸 = 61
        DIN16扩2输入口1安全跳闸 = 62
        DIN16扩1通信失败安全跳闸 = 63

        岸电同步失败跳闸停机 = 406
        跳闸停机 = 407
        快速过流2跳闸停机 = 408
        岸电同步失败跳闸 = 409
        跳闸 = 410
        快速过流2跳闸 = 411
        岸电同步失败警告 = 412
        警告 = 413
        快速过流2警告 = 414
        岸电同步失败闭锁 = 415
        闭锁 = 416
        快速过流2闭锁 = 417
        岸电同步失败安全跳闸停机 = 418
        安全跳闸停机 = 419
        快速过流2安全跳闸停机 = 420
        岸电同步失败安全跳闸 = 421
        安全跳闸 = 422
        快速过流2安全跳闸 = 423

        重载5_12警告 = 530
        重载13_20警告 = 531

        主用MSC通信异常 = 535

        总数 = 536
    End Enum
    ''' <summary>
    ''' This enum holds the same members in the same order as IXVAVIK_JianKongBitData, but numbered
    ''' densely from 0. Values 0 to 63 agree with that enum, then 岸电同步失败跳闸停机 is 64 here against 406
    ''' there, and 主用MSC通信异常 is 84 against 535. 总数 is 85. A member added to one enum must go in the
    ''' same place in the other, or the two numberings drift apart.
    ''' </summary>
    Public Enum IXVAVIK_JianKongBitData_NotAddr
        公共报警 = 0
        开机禁止有效
        母排过压1跳闸停机
        发电欠压3跳闸停机
        过功率2跳闸停机
        输入口8跳闸停机
        DIN16扩1输入口1跳闸停机
        DIN16扩2输入口1跳闸停机
        DIN16扩1通信失败跳闸停机
        PLC功能1跳闸停机

        母排过压1跳闸
        发电欠压3跳闸
        过功率2跳闸
        输入口8跳闸
        DIN16扩1输入口1跳闸
        DIN16扩2输入口1跳闸
        DIN16扩1通信失败跳闸

        母排过压1警告
        发电欠压3警告
        过功率2警告
        输入口8警告
        DIN16扩1输入口1警告
        DIN16扩2输入口1警告
        DIN16扩1通信失败警告
        PLC功能1警告

        母排过压1闭锁
        发电欠压3闭锁
        过功率2闭锁
        输入口8闭锁
        DIN16扩1输入口1闭锁
        DIN16扩2输入口1闭锁
        DIN16扩1通信失败闭锁
        PLC功能1指示

        禁止报警停机指示
        DIN16扩1输入口1指示
        DIN16扩2输入口1指示
        保留0_36

        DIN16扩1输入口1状态
        DIN16扩2输入口1状态

        输出口1状态
        DOUT16扩1输出口1状态
        DOUT16扩2输出口1状态

        LA16扩1输出口1状态
        LA16扩2输出口1状态
        保留0_44
        保留0_45

        输入口1有效
        DIN16扩1输入口1有效
        DIN16扩2输入口1有效

        母排过压1安全跳闸停机
        发电欠压3安全跳闸停机
        过功率2安全跳闸停机
        输入口8安全跳闸停机
        DIN16扩1输入口1安全跳闸停机
        DIN16扩2输入口1安全跳闸停机
        DIN16扩1通信失败安全跳闸停机
        PLC功能1安全跳闸停机


        母排过压1安全跳闸
        发电欠压3安全跳闸
        过功率2安全跳闸
        输入口8安全跳闸
        DIN16扩1输入口1安全跳闸
        DIN16扩2输入口1安全跳闸
        DIN16扩1通信失败安全跳闸


        岸电同步失败跳闸停机
        跳闸停机
        快速过流2跳闸停机
        岸电同步失败跳闸
        跳闸
        快速过流2跳闸
        岸电同步失败警告
        警告
        快速过流2警告
        岸电同步失败闭锁
        闭锁
        快速过流2闭锁
        岸电同步失败安全跳闸停机
        安全跳闸停机
        快速过流2安全跳闸停机
        岸电同步失败安全跳闸
        安全跳闸
        快速过流2安全跳闸

        重载5_12警告
        重载13_20警告

        主用MSC通信异常

        总数
    End Enum
    ''' <summary>
    ''' Positions 7 to 15 have the same names at the same positions in JianKong70. So both enums
    ''' place 公共跳闸应答位, 公共闭锁应答位, the three system-mode flags, 公共报警应答位, 轻载有效, 固定功率模式 and 安全模式 alike.
    ''' </summary>
    Public Enum JianKong0 ' 0-15
        公共报警
        公共警告报警
        公共跳闸停机报警
        公共跳闸报警
        公共闭锁报警
        公共警告应答位
        公共跳闸停机应答位
        公共跳闸应答位
        公共闭锁应答位

        系统在自动模式
        系统在半自动模式
        系统在手动模式
        公共报警应答位

        轻载有效
        固定功率模式
        安全模式
        总数
    End Enum
    ''' <summary>
    ''' 停泊模式 to PTH模式 sit at 6 to 10, 24 below their IXVAVIK_Fun05 values 30 to 34. 正常模式, however,
    ''' is 13 here against 29 there, so no single offset converts between the two enums.
    ''' </summary>
    Public Enum JianKong1 '16-31
        开机禁止有效 = 0
        越控有效
        公共安全跳闸停机
        公共安全跳闸
        公共安全跳闸停机应答位
        公共安全跳闸应答位

        停泊模式
        进出港模式
        航行模式
        海上作业模式
        PTH模式
        保留11
        保留12

        正常模式
        带载试验模式
        不带载试验模式
        总数
    End Enum
    ''' <summary>
    ''' The explicit = 2 on 母排过压3跳闸停机 agrees with the implicit count today. A member inserted above
    ''' it would leave two names at 2, which VB accepts without error, while everything after would
    ''' still follow on from 2.
    ''' </summary>
    Public Enum JianKong2 '32
        母排过压1跳闸停机 = 0
        母排过压2跳闸停机
        母排过压3跳闸停机 = 2
        母排欠压1跳闸停机
        母排欠压2跳闸停机
        母排欠压3跳闸停机
        母排过频1跳闸停机
        母排过频2跳闸停机
        母排过频3跳闸停机
        母排欠频1跳闸停机
        母排欠频2跳闸停机
        母排欠频3跳闸停机
        发电过压1跳闸停机
        发电过压2跳闸停机
        发电欠压1跳闸停机
        发电欠压2跳闸停机

        总数
    End Enum
    ''' <summary>
    ''' 发电欠压3跳闸停机 opens this enum at 0 because JianKong2 ends with 发电欠压2 at 15. Jiankong11,
    ''' JianKong18, JianKong26, JianKong50 and Jiankong58 break at the same place.
    ''' </summary>
    Public Enum JianKong3
        发电欠压3跳闸停机 = 0
        发电过频1跳闸停机
        发电过频2跳闸停机
        发电过频3跳闸停机
        发电欠频1跳闸停机
        发电欠频2跳闸停机
        发电欠频3跳闸停机
        过流1跳闸停机
        过流2跳闸停机
        过流3跳闸停机
        过流4跳闸停机
        发电频率变化
        快速过流2跳闸停机
        逆功率1跳闸停机
        逆功率2跳闸停机
        过功率1跳闸停机
        总数
    End Enum
    ''' <summary>
    ''' 输入口n跳闸停机 for n from 1 to 7 is at n + 8. Inputs 8 and 9 continue in JianKong5 at 0 and 1.
    ''' </summary>
    Public Enum JianKong4
        过功率2跳闸停机 = 0
        逆相序跳闸停机
        合闸失败跳闸停机
        分闸失败跳闸停机
        同步失败跳闸停机
        零序电流跳闸停机
        电流不平衡跳闸停机
        MSC_ID错误跳闸停机
        失磁跳闸停机
        输入口1跳闸停机
        输入口2跳闸停机
        输入口3跳闸停机
        输入口4跳闸停机
        输入口5跳闸停机
        输入口6跳闸停机
        输入口7跳闸停机
        总数
    End Enum
    ''' <summary>
    ''' 保留4 to 保留15 sit at their own suffix values, so any member added above them shows up as a
    ''' mismatch between suffix and value.
    ''' </summary>
    Public Enum JianKong5
        输入口8跳闸停机 = 0
        输入口9跳闸停机
        母排频率变化
        母排矢量漂移

        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15

        总数
    End Enum
    ''' <summary>
    ''' DIN16扩1输入口k is at k − 1 for k from 1 to 16, filling every position. JianKong7 does the same
    ''' for the second DIN16 module.
    ''' </summary>
    Public Enum JianKong6
        DIN16扩1输入口1跳闸停机 = 0
        DIN16扩1输入口2跳闸停机
        DIN16扩1输入口3跳闸停机
        DIN16扩1输入口4跳闸停机
        DIN16扩1输入口5跳闸停机
        DIN16扩1输入口6跳闸停机
        DIN16扩1输入口7跳闸停机
        DIN16扩1输入口8跳闸停机
        DIN16扩1输入口9跳闸停机
        DIN16扩1输入口10跳闸停机
        DIN16扩1输入口11跳闸停机
        DIN16扩1输入口12跳闸停机
        DIN16扩1输入口13跳闸停机
        DIN16扩1输入口14跳闸停机
        DIN16扩1输入口15跳闸停机
        DIN16扩1输入口16跳闸停机
        总数
    End Enum
    Public Enum JianKong7
        DIN16扩2输入口1跳闸停机 = 0
        DIN16扩2输入口2跳闸停机
        DIN16扩2输入口3跳闸停机
        DIN16扩2输入口4跳闸停机
        DIN16扩2输入口5跳闸停机
        DIN16扩2输入口6跳闸停机
        DIN16扩2输入口7跳闸停机
        DIN16扩2输入口8跳闸停机
        DIN16扩2输入口9跳闸停机
        DIN16扩2输入口10跳闸停机
        DIN16扩2输入口11跳闸停机
        DIN16扩2输入口12跳闸停机
        DIN16扩2输入口13跳闸停机
        DIN16扩2输入口14跳闸停机
        DIN16扩2输入口15跳闸停机
        DIN16扩2输入口16跳闸停机
        总数
    End Enum
    ''' <summary>
    ''' The six module names at 0 to 5 follow the same order as the six three-field groups of
    ''' IXVAVIK_Config_Module at 8, 11, 14, 17, 20 and 23. Jiankong16, JianKong23, JianKong31,
    ''' JianKong55 and Jiankong63 reuse this order at 0 to 5.
    ''' </summary>
    Public Enum JianKong8
        DIN16扩1通信失败跳闸停机 = 0
        DIN16扩2通信失败跳闸停机
        DOUT16扩1通信失败跳闸停机
        DOUT16扩2通信失败跳闸停机
        LA16扩1通信失败跳闸停机
        LA16扩2通信失败跳闸停机
        缺相跳闸停机
        保留7
        保留8
        保留9
        保留10
        发动机故障
        MSC模块少跳闸停机
        外部过流短路跳闸停机
        应急跳闸停机
        保留15
        总数
    End Enum
    ''' <summary>
    ''' PLC功能n跳闸停机 is at n − 1 for n from 1 to 10. 保留10 to 保留15 match their values.
    ''' </summary>
    Public Enum JianKong9
        PLC功能1跳闸停机 = 0
        PLC功能2跳闸停机
        PLC功能3跳闸停机
        PLC功能4跳闸停机
        PLC功能5跳闸停机
        PLC功能6跳闸停机
        PLC功能7跳闸停机
        PLC功能8跳闸停机
        PLC功能9跳闸停机
        PLC功能10跳闸停机

        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        总数
    End Enum
    ''' <summary>
    ''' This enum has JianKong2's sixteen-name layout with 跳闸 in place of 跳闸停机, so an alarm holds
    ''' the same position in both. JianKong17, JianKong25, JianKong49 and JianKong57 repeat the
    ''' layout with their own suffixes.
    ''' </summary>
    Public Enum JianKong10
        母排过压1跳闸 = 0
        母排过压2跳闸
        母排过压3跳闸
        母排欠压1跳闸
        母排欠压2跳闸
        母排欠压3跳闸
        母排过频1跳闸
        母排过频2跳闸
        母排过频3跳闸
        母排欠频1跳闸
        母排欠频2跳闸
        母排欠频3跳闸
        发电过压1跳闸
        发电过压2跳闸
        发电欠压1跳闸
        发电欠压2跳闸
        总数
    End Enum
    ''' <summary>
    ''' The layout matches JianKong3, with 过流1 at 7 and 发电频率变化 at 11. JianKong18, JianKong26 and
    ''' Jiankong58 repeat it.
    ''' </summary>
    Public Enum Jiankong11
        发电欠压3跳闸 = 0
        发电过频1跳闸
        发电过频2跳闸
        发电过频3跳闸
        发电欠频1跳闸
        发电欠频2跳闸
        发电欠频3跳闸
        过流1跳闸
        过流2跳闸
        过流3跳闸
        过流4跳闸
        发电频率变化
        快速过流2跳闸
        逆功率1跳闸
        逆功率2跳闸
        过功率1跳闸
        总数
    End Enum
    ''' <summary>
    ''' The layout matches JianKong4, with 输入口n at n + 8. Jiankong19, Jiankong27, JianKong51 and
    ''' Jiankong59 repeat it.
    ''' </summary>
    Public Enum Jiankong12
        过功率2跳闸 = 0
        逆相序跳闸
        合闸失败跳闸
        分闸失败跳闸
        同步失败跳闸
        零序电流跳闸
        电流不平衡跳闸
        MSC_ID错误跳闸
        失磁跳闸
        输入口1跳闸
        输入口2跳闸
        输入口3跳闸
        输入口4跳闸
        输入口5跳闸
        输入口6跳闸
        输入口7跳闸
        总数
    End Enum
    ''' <summary>
    ''' Positions 0 to 3 match JianKong5, the 非重要负载 trips take 4 to 6, and PLC功能n跳闸 is at n + 6 for
    ''' n from 1 to 9. PLC功能10跳闸 is in Jiankong16 at 7.
    ''' </summary>
    Public Enum Jiankong13
        输入口8跳闸 = 0
        输入口9跳闸
        母排频率变化
        母排矢量漂移

        非重要负载1脱扣
        非重要负载2脱扣
        非重要负载3脱扣
        PLC功能1跳闸
        PLC功能2跳闸
        PLC功能3跳闸
        PLC功能4跳闸
        PLC功能5跳闸
        PLC功能6跳闸
        PLC功能7跳闸
        PLC功能8跳闸
        PLC功能9跳闸

        总数
    End Enum
    Public Enum JianKong14
        DIN16扩1输入口1跳闸 = 0
        DIN16扩1输入口2跳闸
        DIN16扩1输入口3跳闸
        DIN16扩1输入口4跳闸
        DIN16扩1输入口5跳闸
        DIN16扩1输入口6跳闸
        DIN16扩1输入口7跳闸
        DIN16扩1输入口8跳闸
        DIN16扩1输入口9跳闸
        DIN16扩1输入口10跳闸
        DIN16扩1输入口11跳闸
        DIN16扩1输入口12跳闸
        DIN16扩1输入口13跳闸
        DIN16扩1输入口14跳闸
        DIN16扩1输入口15跳闸
        DIN16扩1输入口16跳闸
        总数
    End Enum
    Public Enum JianKong15
        DIN16扩2输入口1跳闸 = 0
        DIN16扩2输入口2跳闸
        DIN16扩2输入口3跳闸
        DIN16扩2输入口4跳闸
        DIN16扩2输入口5跳闸
        DIN16扩2输入口6跳闸
        DIN16扩2输入口7跳闸
        DIN16扩2输入口8跳闸
        DIN16扩2输入口9跳闸
        DIN16扩2输入口10跳闸
        DIN16扩2输入口11跳闸
        DIN16扩2输入口12跳闸
        DIN16扩2输入口13跳闸
        DIN16扩2输入口14跳闸
        DIN16扩2输入口15跳闸
        DIN16扩2输入口16跳闸
        总数
    End Enum
    ''' <summary>
    ''' Positions 0 to 6 and 11 to 15 carry the same names as JianKong8, apart from the suffix.
    ''' Positions 7 to 10 differ: PLC功能10跳闸 and three switch trips take the place of JianKong8's 保留7
    ''' to 保留10.
    ''' </summary>
    Public Enum Jiankong16
        DIN16扩1通信失败跳闸 = 0
        DIN16扩2通信失败跳闸
        DOUT16扩1通信失败跳闸
        DOUT16扩2通信失败跳闸
        LA16扩1通信失败跳闸
        LA16扩2通信失败跳闸
        缺相跳闸
        PLC功能10跳闸
        主开关异常脱扣
        主开关外部分闸
        串联开关外部分闸
        发动机故障
        MSC模块少跳闸
        外部过流短路跳闸
        应急跳闸
        保留15
        总数
    End Enum
    Public Enum JianKong17
        母排过压1警告 = 0
        母排过压2警告
        母排过压3警告
        母排欠压1警告
        母排欠压2警告
        母排欠压3警告
        母排过频1警告
        母排过频2警告
        母排过频3警告
        母排欠频1警告
        母排欠频2警告
        母排欠频3警告
        发电过压1警告
        发电过压2警告
        发电欠压1警告
        发电欠压2警告
        总数
    End Enum
    Public Enum JianKong18
        发电欠压3警告 = 0
        发电过频1警告
        发电过频2警告
        发电过频3警告
        发电欠频1警告
        发电欠频2警告
        发电欠频3警告
        过流1警告
        过流2警告
        过流3警告
        过流4警告
        发电频率变化
        快速过流2警告
        逆功率1警告
        逆功率2警告
        过功率1警告
        总数
    End Enum
    Public Enum Jiankong19
        过功率2警告 = 0
        逆相序警告
        合闸失败警告
        分闸失败警告
        同步失败警告
        零序电流警告
        电流不平衡警告
        MSC_ID错误警告
        失磁警告
        输入口1警告
        输入口2警告
        输入口3警告
        输入口4警告
        输入口5警告
        输入口6警告
        输入口7警告
        总数
    End Enum
    ''' <summary>
    ''' Positions 0 to 6 match Jiankong13. Positions 7 to 15 hold warnings of this enum's own rather
    ''' than PLC functions; the PLC warnings are in JianKong24.
    ''' </summary>
    Public Enum JianKong20
        输入口8警告 = 0
        输入口9警告
        母排频率变化
        母排矢量漂移
        非重要负载1脱扣
        非重要负载2脱扣
        非重要负载3脱扣
        有功分配不平衡
        无功分配不平衡
        母排分断反馈故障
        发动机故障
        轴发并联主发数超限
        轴发容量不足
        主发容量不足
        轴发主发并网超时
        轴发电磁阀故障

        总数
    End Enum
    Public Enum JianKong21
        DIN16扩1输入口1警告 = 0
        DIN16扩1输入口2警告
        DIN16扩1输入口3警告
        DIN16扩1输入口4警告
        DIN16扩1输入口5警告
        DIN16扩1输入口6警告
        DIN16扩1输入口7警告
        DIN16扩1输入口8警告
        DIN16扩1输入口9警告
        DIN16扩1输入口10警告
        DIN16扩1输入口11警告
        DIN16扩1输入口12警告
        DIN16扩1输入口13警告
        DIN16扩1输入口14警告
        DIN16扩1输入口15警告
        DIN16扩1输入口16警告
        总数
    End Enum
    Public Enum JianKong22
        DIN16扩2输入口1警告 = 0
        DIN16扩2输入口2警告
        DIN16扩2输入口3警告
        DIN16扩2输入口4警告
        DIN16扩2输入口5警告
        DIN16扩2输入口6警告
        DIN16扩2输入口7警告
        DIN16扩2输入口8警告
        DIN16扩2输入口9警告
        DIN16扩2输入口10警告
        DIN16扩2输入口11警告
        DIN16扩2输入口12警告
        DIN16扩2输入口13警告
        DIN16扩2输入口14警告
        DIN16扩2输入口15警告
        DIN16扩2输入口16警告
        总数
    End Enum
    ''' <summary>
    ''' The module failures take 0 to 5 in the usual order and 缺相警告 is 6. Positions 7 to 15 are
    ''' warnings of this enum's own, ending with the two communication failures at 14 and 15.
    ''' </summary>
    Public Enum JianKong23
        DIN16扩1通信失败警告 = 0
        DIN16扩2通信失败警告
        DOUT16扩1通信失败警告
        DOUT16扩2通信失败警告
        LA16扩1通信失败警告
        LA16扩2通信失败警告

        缺相警告
        电源过压警告
        电源欠压警告
        频率错误警告
        无运行反馈警告
        停机失败
        MSC模块少警告
        卸载失败警告
        IXVAVIK000通信失败
        TALDAVEX9000通信失败
        总数
    End Enum
    ''' <summary>
    ''' PLC功能n警告 is at n − 1 for n from 1 to 10, and 发动机故障 sits at 13.
    ''' </summary>
    Public Enum JianKong24
        PLC功能1警告 = 0
        PLC功能2警告
        PLC功能3警告
        PLC功能4警告
        PLC功能5警告
        PLC功能6警告
        PLC功能7警告
        PLC功能8警告
        PLC功能9警告
        PLC功能10警告
        开关反馈故障
        保留11
        保留12
        发动机故障
        HMP300通讯失败
        发电容量不足
        总数
    End Enum
    Public Enum JianKong25
        母排过压1闭锁 = 0
        母排过压2闭锁
        母排过压3闭锁
        母排欠压1闭锁
        母排欠压2闭锁
        母排欠压3闭锁
        母排过频1闭锁
        母排过频2闭锁
        母排过频3闭锁
        母排欠频1闭锁
        母排欠频2闭锁
        母排欠频3闭锁
        发电过压1闭锁
        发电过压2闭锁
        发电欠压1闭锁
        发电欠压2闭锁
        总数
    End Enum
    Public Enum JianKong26
        发电欠压3闭锁 = 0
        发电过频1闭锁
        发电过频2闭锁
        发电过频3闭锁
        发电欠频1闭锁
        发电欠频2闭锁
        发电欠频3闭锁
        过流1闭锁
        过流2闭锁
        过流3闭锁
        过流4闭锁
        发电频率变化
        快速过流2闭锁
        逆功率1闭锁
        逆功率2闭锁
        过功率1闭锁
        总数
    End Enum
    ''' <summary>
    ''' 过功率2闭锁 has no = 0, but as the first member it is 0 anyway. The layout matches JianKong4.
    ''' </summary>
    Public Enum Jiankong27
        过功率2闭锁
        逆相序闭锁
        合闸失败闭锁
        分闸失败闭锁
        同步失败闭锁
        零序电流闭锁
        电流不平衡闭锁
        MSC_ID错误闭锁
        失磁闭锁
        输入口1闭锁
        输入口2闭锁
        输入口3闭锁
        输入口4闭锁
        输入口5闭锁
        输入口6闭锁
        输入口7闭锁
        总数
    End Enum
    ''' <summary>
    ''' Inputs 8 and 9 take 0 and 1, and inputs 12 and 13 take 4 and 5. PLC功能n闭锁 is at n + 8 for n
    ''' from 1 to 7; PLC 8 to 10 continue in JianKong31.
    ''' </summary>
    Public Enum JianKong28
        输入口8闭锁 = 0
        输入口9闭锁
        母排频率变化
        母排矢量漂移

        输入口12闭锁
        输入口13闭锁

        起动失败闭锁
        母排输入错误闭锁
        频率或电压故障闭锁
        PLC功能1闭锁
        PLC功能2闭锁
        PLC功能3闭锁
        PLC功能4闭锁
        PLC功能5闭锁
        PLC功能6闭锁
        PLC功能7闭锁
        总数
    End Enum
    Public Enum JianKong29
        DIN16扩1输入口1闭锁 = 0
        DIN16扩1输入口2闭锁
        DIN16扩1输入口3闭锁
        DIN16扩1输入口4闭锁
        DIN16扩1输入口5闭锁
        DIN16扩1输入口6闭锁
        DIN16扩1输入口7闭锁
        DIN16扩1输入口8闭锁
        DIN16扩1输入口9闭锁
        DIN16扩1输入口10闭锁
        DIN16扩1输入口11闭锁
        DIN16扩1输入口12闭锁
        DIN16扩1输入口13闭锁
        DIN16扩1输入口14闭锁
        DIN16扩1输入口15闭锁
        DIN16扩1输入口16闭锁
        总数
    End Enum
    Public Enum JianKong30
        DIN16扩2输入口1闭锁 = 0
        DIN16扩2输入口2闭锁
        DIN16扩2输入口3闭锁
        DIN16扩2输入口4闭锁
        DIN16扩2输入口5闭锁
        DIN16扩2输入口6闭锁
        DIN16扩2输入口7闭锁
        DIN16扩2输入口8闭锁
        DIN16扩2输入口9闭锁
        DIN16扩2输入口10闭锁
        DIN16扩2输入口11闭锁
        DIN16扩2输入口12闭锁
        DIN16扩2输入口13闭锁
        DIN16扩2输入口14闭锁
        DIN16扩2输入口15闭锁
        DIN16扩2输入口16闭锁
        总数
    End Enum
    Public Enum JianKong31
        DIN16扩1通信失败闭锁 = 0
        DIN16扩2通信失败闭锁
        DOUT16扩1通信失败闭锁
        DOUT16扩2通信失败闭锁
        LA16扩1通信失败闭锁
        LA16扩2通信失败闭锁
        缺相闭锁
        发动机故障闭锁
        ''' <summary>
        ''' PLC功能n闭锁 for n from 8 to 10 sits at n itself.
        ''' </summary>
        PLC功能8闭锁
        PLC功能9闭锁
        PLC功能10闭锁
        保留11
        MSC模块少闭锁
        保留13
        保留14
        保留15
        总数
    End Enum
    ''' <summary>
    ''' PLC功能n指示 is at n − 1 for n from 1 to 10, followed by six 保留 members.
    ''' </summary>
    Public Enum JianKong32
        PLC功能1指示 = 0
        PLC功能2指示
        PLC功能3指示
        PLC功能4指示
        PLC功能5指示
        PLC功能6指示
        PLC功能7指示
        PLC功能8指示
        PLC功能9指示
        PLC功能10指示
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        总数
    End Enum
    ''' <summary>
    ''' 禁止报警停机指示 takes 0, so 输入口k指示 is at k for k from 1 to 13.
    ''' </summary>
    Public Enum JianKong33
        禁止报警停机指示 = 0
        输入口1指示
        输入口2指示
        输入口3指示
        输入口4指示
        输入口5指示
        输入口6指示
        输入口7指示
        输入口8指示
        输入口9指示
        输入口10指示
        输入口11指示
        输入口12指示
        输入口13指示
        保留14
        保留15
        总数
    End Enum
    Public Enum JianKong34
        DIN16扩1输入口1指示 = 0
        DIN16扩1输入口2指示
        DIN16扩1输入口3指示
        DIN16扩1输入口4指示
        DIN16扩1输入口5指示
        DIN16扩1输入口6指示
        DIN16扩1输入口7指示
        DIN16扩1输入口8指示
        DIN16扩1输入口9指示
        DIN16扩1输入口10指示
        DIN16扩1输入口11指示
        DIN16扩1输入口12指示
        DIN16扩1输入口13指示
        DIN16扩1输入口14指示
        DIN16扩1输入口15指示
        DIN16扩1输入口16指示
        总数
    End Enum
    Public Enum JianKong35
        DIN16扩2输入口1指示 = 0
        DIN16扩2输入口2指示
        DIN16扩2输入口3指示
        DIN16扩2输入口4指示
        DIN16扩2输入口5指示
        DIN16扩2输入口6指示
        DIN16扩2输入口7指示
        DIN16扩2输入口8指示
        DIN16扩2输入口9指示
        DIN16扩2输入口10指示
        DIN16扩2输入口11指示
        DIN16扩2输入口12指示
        DIN16扩2输入口13指示
        DIN16扩2输入口14指示
        DIN16扩2输入口15指示
        DIN16扩2输入口16指示
        总数
    End Enum
    ''' <summary>
    ''' With 保留0_36 at 0, 输入口k状态 is at k for k from 1 to 13, and 合闸状态 and 分闸状态 take 14 and 15.
    ''' </summary>
    Public Enum JianKong36
        保留0_36 = 0
        输入口1状态
        输入口2状态
        输入口3状态
        输入口4状态
        输入口5状态
        输入口6状态
        输入口7状态
        输入口8状态
        输入口9状态
        输入口10状态
        输入口11状态
        输入口12状态
        输入口13状态
        合闸状态
        分闸状态
        总数
    End Enum
    Public Enum JianKong37
        DIN16扩1输入口1状态 = 0
        DIN16扩1输入口2状态
        DIN16扩1输入口3状态
        DIN16扩1输入口4状态
        DIN16扩1输入口5状态
        DIN16扩1输入口6状态
        DIN16扩1输入口7状态
        DIN16扩1输入口8状态
        DIN16扩1输入口9状态
        DIN16扩1输入口10状态
        DIN16扩1输入口11状态
        DIN16扩1输入口12状态
        DIN16扩1输入口13状态
        DIN16扩1输入口14状态
        DIN16扩1输入口15状态
        DIN16扩1输入口16状态
        总数
    End Enum
    Public Enum JianKong38
        DIN16扩2输入口1状态 = 0
        DIN16扩2输入口2状态
        DIN16扩2输入口3状态
        DIN16扩2输入口4状态
        DIN16扩2输入口5状态
        DIN16扩2输入口6状态
        DIN16扩2输入口7状态
        DIN16扩2输入口8状态
        DIN16扩2输入口9状态
        DIN16扩2输入口10状态
        DIN16扩2输入口11状态
        DIN16扩2输入口12状态
        DIN16扩2输入口13状态
        DIN16扩2输入口14状态
        DIN16扩2输入口15状态
        DIN16扩2输入口16状态
        总数
    End Enum
    ''' <summary>
    ''' 输出口k状态 is at k − 1 for k from 1 to 15, and 对外显示自动模式 fills 15.
    ''' </summary>
    Public Enum JianKong39
        输出口1状态 = 0
        输出口2状态
        输出口3状态
        输出口4状态
        输出口5状态
        输出口6状态
        输出口7状态
        输出口8状态
        输出口9状态
        输出口10状态
        输出口11状态
        输出口12状态
        输出口13状态
        输出口14状态
        输出口15状态
        对外显示自动模式
        总数
    End Enum
    Public Enum JianKong40
        DOUT16扩1输出口1状态 = 0
        DOUT16扩1输出口2状态
        DOUT16扩1输出口3状态
        DOUT16扩1输出口4状态
        DOUT16扩1输出口5状态
        DOUT16扩1输出口6状态
        DOUT16扩1输出口7状态
        DOUT16扩1输出口8状态
        DOUT16扩1输出口9状态
        DOUT16扩1输出口10状态
        DOUT16扩1输出口11状态
        DOUT16扩1输出口12状态
        DOUT16扩1输出口13状态
        DOUT16扩1输出口14状态
        DOUT16扩1输出口15状态
        DOUT16扩1输出口16状态
        总数
    End Enum
    Public Enum JianKong41
        DOUT16扩2输出口1状态 = 0
        DOUT16扩2输出口2状态
        DOUT16扩2输出口3状态
        DOUT16扩2输出口4状态
        DOUT16扩2输出口5状态
        DOUT16扩2输出口6状态
        DOUT16扩2输出口7状态
        DOUT16扩2输出口8状态
        DOUT16扩2输出口9状态
        DOUT16扩2输出口10状态
        DOUT16扩2输出口11状态
        DOUT16扩2输出口12状态
        DOUT16扩2输出口13状态
        DOUT16扩2输出口14状态
        DOUT16扩2输出口15状态
        DOUT16扩2输出口16状态
        总数
    End Enum
    Public Enum JianKong42
        LA16扩1输出口1状态 = 0
        LA16扩1输出口2状态
        LA16扩1输出口3状态
        LA16扩1输出口4状态
        LA16扩1输出口5状态
        LA16扩1输出口6状态
        LA16扩1输出口7状态
        LA16扩1输出口8状态
        LA16扩1输出口9状态
        LA16扩1输出口10状态
        LA16扩1输出口11状态
        LA16扩1输出口12状态
        LA16扩1输出口13状态
        LA16扩1输出口14状态
        LA16扩1输出口15状态
        LA16扩1输出口16状态
        总数
    End Enum
    Public Enum JianKong43
        LA16扩2输出口1状态 = 0
        LA16扩2输出口2状态
        LA16扩2输出口3状态
        LA16扩2输出口4状态
        LA16扩2输出口5状态
        LA16扩2输出口6状态
        LA16扩2输出口7状态
        LA16扩2输出口8状态
        LA16扩2输出口9状态
        LA16扩2输出口10状态
        LA16扩2输出口11状态
        LA16扩2输出口12状态
        LA16扩2输出口13状态
        LA16扩2输出口14状态
        LA16扩2输出口15状态
        LA16扩2输出口16状态
        总数
    End Enum
    ''' <summary>
    ''' The BTB members are not contiguous: BTB0 and BTB1 are at 0 and 1, and BTB2 to BTB4 are at 4
    ''' to 6.
    ''' </summary>
    Public Enum JianKong44
        BTB0合闸状态 = 0
        BTB1合闸状态
        发电状态
        带载指示
        BTB2合闸状态
        BTB3合闸状态
        BTB4合闸状态
        最高优先级
        遥控模式
        停机灯
        面板按键禁止
        保留11
        岸电合闸状态
        岸电正常灯
        岸电带载
        远程控制模式

        总数
    End Enum
    ''' <summary>
    ''' 隔离开关k反馈失败 is at 5 + k for k from 0 to 4. The five mode-change failures take 10 to 14 in the
    ''' same order as the modes in JianKong1.
    ''' </summary>
    Public Enum JianKong45
        电压总谐波失真警告 = 0
        电压单次谐波失真警告
        电流总谐波失真警告
        电流单次谐波失真警告
        母排ID配置错误
        隔离开关0反馈失败
        隔离开关1反馈失败
        隔离开关2反馈失败
        隔离开关3反馈失败
        隔离开关4反馈失败

        停泊模式转换失败
        进出港模式转换失败
        航行模式转换失败
        海上作业模式转换失败
        PTH模式转换失败
        保留15

        总数
    End Enum
    ''' <summary>
    ''' 输入口k有效 is at k − 1 for k from 1 to 13. This differs from JianKong33 and JianKong36, where
    ''' input k sits at k.
    ''' </summary>
    Public Enum JianKong46
        输入口1有效 = 0
        输入口2有效
        输入口3有效
        输入口4有效
        输入口5有效
        输入口6有效
        输入口7有效
        输入口8有效
        输入口9有效
        输入口10有效
        输入口11有效
        输入口12有效
        输入口13有效
        保留13
        保留14
        保留15

        总数
    End Enum
    Public Enum JianKong47
        DIN16扩1输入口1有效 = 0
        DIN16扩1输入口2有效
        DIN16扩1输入口3有效
        DIN16扩1输入口4有效
        DIN16扩1输入口5有效
        DIN16扩1输入口6有效
        DIN16扩1输入口7有效
        DIN16扩1输入口8有效
        DIN16扩1输入口9有效
        DIN16扩1输入口10有效
        DIN16扩1输入口11有效
        DIN16扩1输入口12有效
        DIN16扩1输入口13有效
        DIN16扩1输入口14有效
        DIN16扩1输入口15有效
        DIN16扩1输入口16有效
        总数
    End Enum
    Public Enum JianKong48
        DIN16扩2输入口1有效 = 0
        DIN16扩2输入口2有效
        DIN16扩2输入口3有效
        DIN16扩2输入口4有效
        DIN16扩2输入口5有效
        DIN16扩2输入口6有效
        DIN16扩2输入口7有效
        DIN16扩2输入口8有效
        DIN16扩2输入口9有效
        DIN16扩2输入口10有效
        DIN16扩2输入口11有效
        DIN16扩2输入口12有效
        DIN16扩2输入口13有效
        DIN16扩2输入口14有效
        DIN16扩2输入口15有效
        DIN16扩2输入口16有效

        总数
    End Enum
    Public Enum JianKong49
        母排过压1安全跳闸停机 = 0
        母排过压2安全跳闸停机
        母排过压3安全跳闸停机
        母排欠压1安全跳闸停机
        母排欠压2安全跳闸停机
        母排欠压3安全跳闸停机
        母排过频1安全跳闸停机
        母排过频2安全跳闸停机
        母排过频3安全跳闸停机
        母排欠频1安全跳闸停机
        母排欠频2安全跳闸停机
        母排欠频3安全跳闸停机
        发电过压1安全跳闸停机
        发电过压2安全跳闸停机
        发电欠压1安全跳闸停机
        发电欠压2安全跳闸停机

        总数
    End Enum
    ''' <summary>
    ''' This enum differs from JianKong3 and Jiankong58 only at 7 and 11. It has 发电频率变化 at 7 and
    ''' 快速过流1安全跳闸停机 at 11, where those enums have 过流1 at 7 and 发电频率变化 at 11.
    ''' </summary>
    Public Enum JianKong50
        发电欠压3安全跳闸停机 = 0
        发电过频1安全跳闸停机
        发电过频2安全跳闸停机
        发电过频3安全跳闸停机
        发电欠频1安全跳闸停机
        发电欠频2安全跳闸停机
        发电欠频3安全跳闸停机
        发电频率变化
        过流2安全跳闸停机
        过流3安全跳闸停机
        过流4安全跳闸停机
        快速过流1安全跳闸停机
        快速过流2安全跳闸停机
        逆功率1安全跳闸停机
        逆功率2安全跳闸停机
        过功率1安全跳闸停机

        总数
    End Enum
    Public Enum JianKong51
        过功率2安全跳闸停机 = 0
        逆相序安全跳闸停机
        合闸失败安全跳闸停机
        分闸失败安全跳闸停机
        同步失败安全跳闸停机
        零序电流安全跳闸停机
        电流不平衡安全跳闸停机
        MSC_ID错误安全跳闸停机
        失磁安全跳闸停机
        输入口1安全跳闸停机
        输入口2安全跳闸停机
        输入口3安全跳闸停机
        输入口4安全跳闸停机
        输入口5安全跳闸停机
        输入口6安全跳闸停机
        输入口7安全跳闸停机

        总数
    End Enum
    ''' <summary>
    ''' The layout matches JianKong5, with the same 保留4 to 保留15.
    ''' </summary>
    Public Enum JianKong52
        输入口8安全跳闸停机 = 0
        输入口9安全跳闸停机
        母排频率变化
        母排矢量漂移

        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15

        总数
    End Enum
    Public Enum JianKong53
        DIN16扩1输入口1安全跳闸停机 = 0
        DIN16扩1输入口2安全跳闸停机
        DIN16扩1输入口3安全跳闸停机
        DIN16扩1输入口4安全跳闸停机
        DIN16扩1输入口5安全跳闸停机
        DIN16扩1输入口6安全跳闸停机
        DIN16扩1输入口7安全跳闸停机
        DIN16扩1输入口8安全跳闸停机
        DIN16扩1输入口9安全跳闸停机
        DIN16扩1输入口10安全跳闸停机
        DIN16扩1输入口11安全跳闸停机
        DIN16扩1输入口12安全跳闸停机
        DIN16扩1输入口13安全跳闸停机
        DIN16扩1输入口14安全跳闸停机
        DIN16扩1输入口15安全跳闸停机
        DIN16扩1输入口16安全跳闸停机

        总数
    End Enum
    Public Enum JianKong54
        DIN16扩2输入口1安全跳闸停机 = 0
        DIN16扩2输入口2安全跳闸停机
        DIN16扩2输入口3安全跳闸停机
        DIN16扩2输入口4安全跳闸停机
        DIN16扩2输入口5安全跳闸停机
        DIN16扩2输入口6安全跳闸停机
        DIN16扩2输入口7安全跳闸停机
        DIN16扩2输入口8安全跳闸停机
        DIN16扩2输入口9安全跳闸停机
        DIN16扩2输入口10安全跳闸停机
        DIN16扩2输入口11安全跳闸停机
        DIN16扩2输入口12安全跳闸停机
        DIN16扩2输入口13安全跳闸停机
        DIN16扩2输入口14安全跳闸停机
        DIN16扩2输入口15安全跳闸停机
        DIN16扩2输入口16安全跳闸停机
        总数
    End Enum
    ''' <summary>
    ''' The layout matches JianKong8, with 保留7 to 保留10. Jiankong63 instead puts PLC功能10安全跳闸 at 7.
    ''' </summary>
    Public Enum JianKong55
        DIN16扩1通信失败安全跳闸停机 = 0
        DIN16扩2通信失败安全跳闸停机
        DOUT16扩1通信失败安全跳闸停机
        DOUT16扩2通信失败安全跳闸停机
        LA16扩1通信失败安全跳闸停机
        LA16扩2通信失败安全跳闸停机

        缺相安全跳闸停机
        保留7
        保留8
        保留9
        保留10
        发动机故障
        MSC模块少安全跳闸停机
        外部过流短路安全跳闸停机
        应急安全跳闸停机
        保留15

        总数
    End Enum
    ''' <summary>
    ''' PLC功能n安全跳闸停机 is at n − 1 for n from 1 to 10.
    ''' </summary>
    Public Enum JianKong56
        PLC功能1安全跳闸停机 = 0
        PLC功能2安全跳闸停机
        PLC功能3安全跳闸停机
        PLC功能4安全跳闸停机
        PLC功能5安全跳闸停机
        PLC功能6安全跳闸停机
        PLC功能7安全跳闸停机
        PLC功能8安全跳闸停机
        PLC功能9安全跳闸停机
        PLC功能10安全跳闸停机

        保留10
        保留11
        保留12
        保留13
        保留14
        保留15


        总数
    End Enum
    Public Enum JianKong57
        母排过压1安全跳闸 = 0
        母排过压2安全跳闸
        母排过压3安全跳闸
        母排欠压1安全跳闸
        母排欠压2安全跳闸
        母排欠压3安全跳闸
        母排过频1安全跳闸
        母排过频2安全跳闸
        母排过频3安全跳闸
        母排欠频1安全跳闸
        母排欠频2安全跳闸
        母排欠频3安全跳闸
        发电过压1安全跳闸
        发电过压2安全跳闸
        发电欠压1安全跳闸
        发电欠压2安全跳闸

        总数
    End Enum
    ''' <summary>
    ''' The layout matches Jiankong11, with 过流1 at 7, not JianKong50's.
    ''' </summary>
    Public Enum Jiankong58
        发电欠压3安全跳闸 = 0
        发电过频1安全跳闸
        发电过频2安全跳闸
        发电过频3安全跳闸
        发电欠频1安全跳闸
        发电欠频2安全跳闸
        发电欠频3安全跳闸
        过流1安全跳闸
        过流2安全跳闸
        过流3安全跳闸
        过流4安全跳闸
        发电频率变化
        快速过流2安全跳闸
        逆功率1安全跳闸
        逆功率2安全跳闸
        过功率1安全跳闸

        总数
    End Enum
    Public Enum Jiankong59
        过功率2安全跳闸 = 0
        逆相序安全跳闸
        合闸失败安全跳闸
        分闸失败安全跳闸
        同步失败安全跳闸
        零序电流安全跳闸
        电流不平衡安全跳闸
        MSC_ID错误安全跳闸
        失磁安全跳闸
        输入口1安全跳闸
        输入口2安全跳闸
        输入口3安全跳闸
        输入口4安全跳闸
        输入口5安全跳闸
        输入口6安全跳闸
        输入口7安全跳闸

        总数
    End Enum
    ''' <summary>
    ''' The layout matches Jiankong13, with PLC功能n安全跳闸 at n + 6 for n from 1 to 9.
    ''' </summary>
    Public Enum Jiankong60
        输入口8安全跳闸 = 0
        输入口9安全跳闸
        母排频率变化
        母排矢量漂移
        非重要负载1脱扣
        非重要负载2脱扣
        非重要负载3脱扣

        PLC功能1安全跳闸
        PLC功能2安全跳闸
        PLC功能3安全跳闸
        PLC功能4安全跳闸
        PLC功能5安全跳闸
        PLC功能6安全跳闸
        PLC功能7安全跳闸
        PLC功能8安全跳闸
        PLC功能9安全跳闸

        总数
    End Enum
    Public Enum JianKong61
        DIN16扩1输入口1安全跳闸 = 0
        DIN16扩1输入口2安全跳闸
        DIN16扩1输入口3安全跳闸
        DIN16扩1输入口4安全跳闸
        DIN16扩1输入口5安全跳闸
        DIN16扩1输入口6安全跳闸
        DIN16扩1输入口7安全跳闸
        DIN16扩1输入口8安全跳闸
        DIN16扩1输入口9安全跳闸
        DIN16扩1输入口10安全跳闸
        DIN16扩1输入口11安全跳闸
        DIN16扩1输入口12安全跳闸
        DIN16扩1输入口13安全跳闸
        DIN16扩1输入口14安全跳闸
        DIN16扩1输入口15安全跳闸
        DIN16扩1输入口16安全跳闸
        总数
    End Enum
    Public Enum JianKong62
        DIN16扩2输入口1安全跳闸 = 0
        DIN16扩2输入口2安全跳闸
        DIN16扩2输入口3安全跳闸
        DIN16扩2输入口4安全跳闸
        DIN16扩2输入口5安全跳闸
        DIN16扩2输入口6安全跳闸
        DIN16扩2输入口7安全跳闸
        DIN16扩2输入口8安全跳闸
        DIN16扩2输入口9安全跳闸
        DIN16扩2输入口10安全跳闸
        DIN16扩2输入口11安全跳闸
        DIN16扩2输入口12安全跳闸
        DIN16扩2输入口13安全跳闸
        DIN16扩2输入口14安全跳闸
        DIN16扩2输入口15安全跳闸
        DIN16扩2输入口16安全跳闸
        总数
    End Enum
    ''' <summary>
    ''' Positions 0 to 7 and 11 to 15 follow Jiankong16's layout, and 8 to 10 are 保留.
    ''' </summary>
    Public Enum Jiankong63
        DIN16扩1通信失败安全跳闸 = 0
        DIN16扩2通信失败安全跳闸
        DOUT16扩1通信失败安全跳闸
        DOUT16扩2通信失败安全跳闸
        LA16扩1通信失败安全跳闸
        LA16扩2通信失败安全跳闸

        缺相安全跳闸
        PLC功能10安全跳闸
        保留8
        保留9
        保留10
        发动机故障
        MSC模块少安全跳闸
        外部过流短路安全跳闸
        应急安全跳闸
        保留15

        总数
    End Enum

    ''' <summary>
    ''' The seven shore-power summary members take 0 to 6. Positions 7 to 15 carry the same names at
    ''' the same places as in JianKong0.
    ''' </summary>
    Public Enum JianKong70
        岸电公共报警 = 0
        岸电公共警告
        岸电公共跳闸停机
        岸电公共跳闸
        岸电公共闭锁
        岸电公共安全跳闸停机
        岸电公共安全跳闸
        公共跳闸应答位
        公共闭锁应答位

        系统在自动模式
        系统在半自动模式
        系统在手动模式
        公共报警应答位

        轻载有效
        固定功率模式
        安全模式
        总数
    End Enum
    ''' <summary>
    ''' Twelve shore and berth members take 0 to 11, 岸电异常 takes 12, the two 串联开关GB1 members take 13
    ''' and 14, and 保留15 takes 15. JianKong74, 77, 80, 83 and 86 repeat this layout with other
    ''' suffixes, and their 13 and 14 carry identical names.
    ''' </summary>
    Public Enum JianKong71
        岸电同步失败跳闸停机 = 0
        岸电合闸失败跳闸停机
        岸电分闸失败跳闸停机
        岸电外部分闸跳闸停机
        岸电卸载失败跳闸停机
        岸电容量不足跳闸停机
        岸电并联机组数超限跳闸停机
        岸电并联机组超时跳闸停机
        停泊卸载失败跳闸停机
        停泊容量不足跳闸停机
        停泊并联机组数超限跳闸停机
        停泊并联机组超时跳闸停机

        岸电异常跳闸停机

        串联开关GB1合闸失败
        串联开关GB1分闸失败

        保留15

        总数
    End Enum
    ''' <summary>
    ''' There is no 过压3 member, so 岸电欠压k is at 1 + k and 岸电过流k at 10 + k, with 频率变化 at 15.
    ''' JianKong75, 78, 81, 84 and 87 repeat the layout.
    ''' </summary>
    Public Enum JianKong72
        岸电过压1跳闸停机 = 0
        岸电过压2跳闸停机

        岸电欠压1跳闸停机
        岸电欠压2跳闸停机
        岸电欠压3跳闸停机

        岸电过频1跳闸停机
        岸电过频2跳闸停机
        岸电过频3跳闸停机

        岸电欠频1跳闸停机
        岸电欠频2跳闸停机
        岸电欠频3跳闸停机

        岸电过流1跳闸停机
        岸电过流2跳闸停机
        岸电过流3跳闸停机
        岸电过流4跳闸停机

        岸电频率变化跳闸停机

        总数
    End Enum
    ''' <summary>
    ''' 重载n反馈失败 is at 6 + 2n and 请求失败 at 7 + 2n for n from 1 to 4, so 重载4请求失败 is 15. JianKong76, 79,
    ''' 82, 85 and 88 repeat the layout.
    ''' </summary>
    Public Enum JianKong73
        快速过流2跳闸停机 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        重载1反馈失败
        重载1请求失败
        重载2反馈失败
        重载2请求失败
        重载3反馈失败
        重载3请求失败
        重载4反馈失败
        重载4请求失败

        总数
    End Enum
    Public Enum JianKong74
        岸电同步失败跳闸 = 0
        岸电合闸失败跳闸
        岸电分闸失败跳闸
        岸电外部分闸跳闸
        岸电卸载失败跳闸
        岸电容量不足跳闸
        岸电并联机组数超限跳闸
        岸电并联机组超时跳闸
        停泊卸载失败跳闸
        停泊容量不足跳闸
        停泊并联机组数超限跳闸
        停泊并联机组超时跳闸

        岸电异常跳闸

        串联开关GB1合闸失败
        串联开关GB1分闸失败
        保留15

        总数
    End Enum
    Public Enum JianKong75
        岸电过压1跳闸 = 0
        岸电过压2跳闸

        岸电欠压1跳闸
        岸电欠压2跳闸
        岸电欠压3跳闸

        岸电过频1跳闸
        岸电过频2跳闸
        岸电过频3跳闸

        岸电欠频1跳闸
        岸电欠频2跳闸
        岸电欠频3跳闸

        岸电过流1跳闸
        岸电过流2跳闸
        岸电过流3跳闸
        岸电过流4跳闸

        岸电频率变化跳闸

        总数
    End Enum
    Public Enum JianKong76
        快速过流2跳闸 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        重载1反馈失败
        重载1请求失败
        重载2反馈失败
        重载2请求失败
        重载3反馈失败
        重载3请求失败
        重载4反馈失败
        重载4请求失败

        总数
    End Enum
    Public Enum JianKong77
        岸电同步失败警告 = 0
        岸电合闸失败警告
        岸电分闸失败警告
        岸电外部分闸警告
        岸电卸载失败警告
        岸电容量不足警告
        岸电并联机组数超限警告
        岸电并联机组超时警告
        停泊卸载失败警告
        停泊容量不足警告
        停泊并联机组数超限警告
        停泊并联机组超时警告

        岸电异常警告

        串联开关GB1合闸失败
        串联开关GB1分闸失败

        保留15

        总数
    End Enum
    Public Enum JianKong78
        岸电过压1警告 = 0
        岸电过压2警告

        岸电欠压1警告
        岸电欠压2警告
        岸电欠压3警告

        岸电过频1警告
        岸电过频2警告
        岸电过频3警告

        岸电欠频1警告
        岸电欠频2警告
        岸电欠频3警告

        岸电过流1警告
        岸电过流2警告
        岸电过流3警告
        岸电过流4警告

        岸电频率变化警告

        总数
    End Enum
    Public Enum JianKong79
        快速过流2警告 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        重载1反馈失败
        重载1请求失败
        重载2反馈失败
        重载2请求失败
        重载3反馈失败
        重载3请求失败
        重载4反馈失败
        重载4请求失败

        总数
    End Enum
    Public Enum JianKong80
        岸电同步失败闭锁 = 0
        岸电合闸失败闭锁
        岸电分闸失败闭锁
        岸电外部分闸闭锁
        岸电卸载失败闭锁
        岸电容量不足闭锁
        岸电并联机组数超限闭锁
        岸电并联机组超时闭锁
        停泊卸载失败闭锁
        停泊容量不足闭锁
        停泊并联机组数超限闭锁
        停泊并联机组超时闭锁

        岸电异常闭锁

        串联开关GB1合闸失败
        串联开关GB1分闸失败

        保留15

        总数
    End Enum
    Public Enum JianKong81
        岸电过压1闭锁 = 0
        岸电过压2闭锁

        岸电欠压1闭锁
        岸电欠压2闭锁
        岸电欠压3闭锁

        岸电过频1闭锁
        岸电过频2闭锁
        岸电过频3闭锁

        岸电欠频1闭锁
        岸电欠频2闭锁
        岸电欠频3闭锁

        岸电过流1闭锁
        岸电过流2闭锁
        岸电过流3闭锁
        岸电过流4闭锁

        岸电频率变化闭锁

        总数
    End Enum
    Public Enum JianKong82
        快速过流2闭锁 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        重载1反馈失败
        重载1请求失败
        重载2反馈失败
        重载2请求失败
        重载3反馈失败
        重载3请求失败
        重载4反馈失败
        重载4请求失败

        总数
    End Enum
    Public Enum JianKong83
        岸电同步失败安全跳闸停机 = 0
        岸电合闸失败安全跳闸停机
        岸电分闸失败安全跳闸停机
        岸电外部分闸安全跳闸停机
        岸电卸载失败安全跳闸停机
        岸电容量不足安全跳闸停机
        岸电并联机组数超限安全跳闸停机
        岸电并联机组超时安全跳闸停机
        停泊卸载失败安全跳闸停机
        停泊容量不足安全跳闸停机
        停泊并联机组数超限安全跳闸停机
        停泊并联机组超时安全跳闸停机

        岸电异常安全跳闸停机

        串联开关GB1合闸失败
        串联开关GB1分闸失败

        保留15

        总数
    End Enum
    Public Enum JianKong84
        岸电过压1安全跳闸停机 = 0
        岸电过压2安全跳闸停机

        岸电欠压1安全跳闸停机
        岸电欠压2安全跳闸停机
        岸电欠压3安全跳闸停机

        岸电过频1安全跳闸停机
        岸电过频2安全跳闸停机
        岸电过频3安全跳闸停机

        岸电欠频1安全跳闸停机
        岸电欠频2安全跳闸停机
        岸电欠频3安全跳闸停机

        岸电过流1安全跳闸停机
        岸电过流2安全跳闸停机
        岸电过流3安全跳闸停机
        岸电过流4安全跳闸停机

        岸电频率变化安全跳闸停机

        总数
    End Enum
    Public Enum JianKong85
        快速过流2安全跳闸停机 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        重载1反馈失败
        重载1请求失败
        重载2反馈失败
        重载2请求失败
        重载3反馈失败
        重载3请求失败
        重载4反馈失败
        重载4请求失败

        总数
    End Enum
    Public Enum JianKong86
        岸电同步失败安全跳闸 = 0
        岸电合闸失败安全跳闸
        岸电分闸失败安全跳闸
        岸电外部分闸安全跳闸
        岸电卸载失败安全跳闸
        岸电容量不足安全跳闸
        岸电并联机组数超限安全跳闸
        岸电并联机组超时安全跳闸
        停泊卸载失败安全跳闸
        停泊容量不足安全跳闸
        停泊并联机组数超限安全跳闸
        停泊并联机组超时安全跳闸

        岸电异常安全跳闸

        串联开关GB1合闸失败
        串联开关GB1分闸失败

        保留15

        总数
    End Enum
    Public Enum JianKong87
        岸电过压1安全跳闸 = 0
        岸电过压2安全跳闸

        岸电欠压1安全跳闸
        岸电欠压2安全跳闸
        岸电欠压3安全跳闸

        岸电过频1安全跳闸
        岸电过频2安全跳闸
        岸电过频3安全跳闸

        岸电欠频1安全跳闸
        岸电欠频2安全跳闸
        岸电欠频3安全跳闸

        岸电过流1安全跳闸
        岸电过流2安全跳闸
        岸电过流3安全跳闸
        岸电过流4安全跳闸

        岸电频率变化安全跳闸

        总数
    End Enum
    Public Enum JianKong88
        快速过流2安全跳闸 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        重载1反馈失败
        重载1请求失败
        重载2反馈失败
        重载2请求失败
        重载3反馈失败
        重载3请求失败
        重载4反馈失败
        重载4请求失败

        总数
    End Enum
    ''' <summary>
    ''' 重载n反馈失败 is at 2(n − 5) and 请求失败 one after it, so 重载12请求失败 is 15.
    ''' </summary>
    Public Enum JianKong89
        重载5反馈失败 = 0
        重载5请求失败
        重载6反馈失败
        重载6请求失败
        重载7反馈失败
        重载7请求失败
        重载8反馈失败
        重载8请求失败
        重载9反馈失败
        重载9请求失败
        重载10反馈失败
        重载10请求失败
        重载11反馈失败
        重载11请求失败
        重载12反馈失败
        重载12请求失败

        总数
    End Enum
    ''' <summary>
    ''' 重载n反馈失败 is at 2(n − 13), so 重载20请求失败 is 15.
    ''' </summary>
    Public Enum JianKong90
        重载13反馈失败 = 0
        重载13请求失败
        重载14反馈失败
        重载14请求失败
        重载15反馈失败
        重载15请求失败
        重载16反馈失败
        重载16请求失败
        重载17反馈失败
        重载17请求失败
        重载18反馈失败
        重载18请求失败
        重载19反馈失败
        重载19请求失败
        重载20反馈失败
        重载20请求失败

        总数
    End Enum
    ''' <summary>
    ''' Only 0 and 1 are named, and 保留2 to 保留15 fill the rest.
    ''' </summary>
    Public Enum JianKong91
        主用MSC通信异常 = 0
        冗余MSC通信异常
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7

        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15

        总数
    End Enum

    ''' <summary>
    ''' 总数 901 equals IXVAVIK_JianKong's 总数. The two are separate literals, so changing one leaves
    ''' the other as it is.
    ''' </summary>
    Public Enum Log
        总数 = 901
    End Enum

    ''' <summary>
    ''' Forty-nine entries run from 0 to 48. Bus voltages take 0 to 5 and Gen voltages 6 to 11, both
    ''' in UAB, UBC, UCA, UA, UB, UC order. Currents take 12 to 15, Vbat 16, the power factors 17 to
    ''' 28, INfreq to AVR 29 to 32, and 保留33 33. The four L and H totals take 34 to 41, 累计开机次数 42,
    ''' and the clock fields 43 to 48.
    ''' </summary>
    Public Enum CompanyJZ
        Bus_UAB = 0
        Bus_UBC
        Bus_UCA
        Bus_UA
        Bus_UB
        Bus_UC
        Gen_UAB
        Gen_UBC
        Gen_UCA
        Gen_UA
        Gen_UB
        Gen_UC
        IA
        IB
        IC
        I_N
        Vbat
        Bus功率因数A
        Bus功率因数B
        Bus功率因数C
        Bus功率因数AB
        Bus功率因数BC
        Bus功率因数CA
        Gen功率因数A
        Gen功率因数B
        Gen功率因数C
        Gen功率因数AB
        Gen功率因数BC
        Gen功率因数CA
        INfreq
        INvolt
        GOV
        AVR
        保留33
        累计有功电能L
        累计有功电能H
        累计无功电能L
        累计无功电能H
        累计视在电能L
        累计视在电能H
        累计运行时间L
        累计运行时间H
        累计开机次数
        时钟年
        时钟月
        时钟日
        时钟时
        时钟分
        时钟秒
        总数
    End Enum

    ''' <summary>
    ''' Sixteen states run from 0 to 15 in declaration order, from 不使用 at 0 through 正常运行 at 10 to
    ''' 停机失败 at 15. Unlike most enums here it has no 总数, so a count must come from
    ''' [Enum].GetValues(GetType(AvTime)).Length or a literal 16.
    ''' </summary>
    Public Enum AvTime  '模式
        不使用
        待机
        预热
        燃油输出
        起动
        起动间隔
        安全延时
        开机怠速
        高速暖机
        等待带载
        正常运行
        高速散热
        停机怠速
        得电停机
        等待停稳
        停机失败
    End Enum

    ''' <summary>
    ''' Unlike every constant above, these four are mutable Public ULong fields, so any code in the
    ''' project can reassign them at run time. Other_Addr lies 8192 above Chinese_Addr.
    ''' </summary>
    Public Chinese_Addr As ULong = 134465536UL
    Public Other_Addr As ULong = 134473728UL

    ''' <summary>
    ''' mainotherString_Addr is 18432 below Chinese_Addr and is the lowest of the three large
    ''' values.
    ''' </summary>
    Public mainotherString_Addr As ULong = 134447104UL
    ''' <summary>
    ''' At 20000, ChineseUcode_Addr would fit a UShort but is typed ULong like its neighbours, so
    ''' sums with it are ULong.
    ''' </summary>
    Public ChineseUcode_Addr As ULong = 20000UL

End Module
