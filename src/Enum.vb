''' <summary>
''' Byte-backed with explicit values, so any member added here must stay within 0 to 255.
''' </summary>
Public Enum Enum_NodeType As Byte
    Leaf = 0
    AND_S = 1
    OR_P = 2
End Enum
Public Enum Enum_NodeColor As Byte
    Blank = 0
    Red = 1
    Blue = 2
End Enum
'Enum结构体:NODE

Public Enum Enum_OutBigType As Byte
    Flag = 0            '选择DO
    Counter = 1         '选择计数器
    Timer = 2           '选择定时器
    Functions = 3       '选择HMC功能
    ResetAlarm = 4      '选择复位报警
    Parameter = 5
End Enum
''' <summary>
''' Numbered straight through across groups: flag actions 0 to 3, counter actions 4 to 6, timer 7,
''' function 8, parameter 9.
''' </summary>
Public Enum Enum_OutType As Byte
    SetFlag = 0         '设置标志
    ResetFlag = 1       '复位标志
    ToggleFlag = 2      '翻转标志
    DriveFlag = 3       '控制标志

    IncrementCounter = 4    '增加计数器
    DecrementCounter = 5    '减小计数器
    ResetCounter = 6        '复位计数器

    TimerDelay = 7          '设置延时时间

    TriggerFunction = 8      '触发函数

    Parameter = 9           '输出物理量
End Enum
''' <summary>
''' Values run 0 to 12 without gaps, with the calendar sources 5 to 10 between Variable and
''' ButtonPress.
''' </summary>
Public Enum Enum_NodeConditionType As Byte
    Flag = 0            'Flag
    Counter = 1         'Counter
    Timer = 2           'Timer
    Instrument = 3      '测量量

    Variable = 4        '变量
    Time = 5            '时间
    DayOfWeek = 6       '日期
    DayOfMonth = 7
    WeekInMonth = 8     '一个月中的第几周
    Month = 9           '月
    Year = 10           '年份

    ButtonPress = 11    '按键事件

    Parameter = 12      '物理量

End Enum
Public Enum Enum_NodeDisplayType As Byte
    Display_Normal = 0
    Display_Last = 1
    Display_Line = 2
    Display_LineLast = 3
End Enum
Public Enum Enum_NodePolarity As Byte
    NormallyOpen = 0
    NormallyClosed = 1
End Enum
