' Shared state for the whole program, kept in one module with no methods, so every public field is
' reachable from any form and outlives each of them. One serial port, a set of address offsets,
' communication flags, UShort data buffers, font and LCD byte tables and the per-string
' configuration arrays sit side by side. Any code that changes one of these values changes it for
' all other readers at once.
#Region ""

Imports System.IO.Ports

Module Define
    ''' <summary>
    ''' One SerialPort is created when the module is first touched and reused afterwards, so
    ''' opening, closing or reconfiguring it affects every caller.
    ''' </summary>
    Public COM As New SerialPort
#Region "与PI页面对应的46个变量"
    ''' <summary>
    ''' Offsets rise in value, not in name order: PY5_1 (290) falls between PY5 and PY6, and PY15_1
    ''' (1259) comes before PY15 (1435).
    ''' </summary>
    Public Const IXVAVIK_PY1 = 61
    Public Const IXVAVIK_PY2 = 122
    Public Const IXVAVIK_PY3 = 188
    Public Const IXVAVIK_PY4 = 259
    Public Const IXVAVIK_PY5 = 264
    Public Const IXVAVIK_PY5_1 = 290
    Public Const IXVAVIK_PY6 = 311
    Public Const IXVAVIK_PY7 = 491
    Public Const IXVAVIK_PY8 = 551
    Public Const IXVAVIK_PY9 = 651
    Public Const IXVAVIK_PY10 = 731
    Public Const IXVAVIK_PY11 = 811
    Public Const IXVAVIK_PY12 = 875
    Public Const IXVAVIK_PY13 = 939
    Public Const IXVAVIK_PY14 = 1003
    Public Const IXVAVIK_PY14_1 = 1067
    Public Const IXVAVIK_PY15_1 = 1259
    Public Const IXVAVIK_PY15 = 1435
    Public Const IXVAVIK_PY16 = 1574

    Public Const IXVAVIK_DATA_END1 = 1713
    ''' <summary>
    ''' DATA_END equals STRING_START (2213), so the data area ends exactly where the string area
    ''' begins.
    ''' </summary>
    Public Const IXVAVIK_DATA_END = 2213
    Public Const IXVAVIK_STRING_START = 2213
    ''' <summary>
    ''' Both string spans have the same size: 3673 - 2213 = 1460 and 5133 - 3673 = 1460.
    ''' </summary>
    Public Const IXVAVIK_STRING_EN_START = 3673
    Public Const IXVAVIK_STRING_END = 5133
#End Region
    ''' <summary>
    ''' All four JZ offsets hold the same value, 49.
    ''' </summary>
    Public Const JZ_PY1 = 49
    Public Const JZ_PY2 = 49
    Public Const JZ_PY3 = 49
    Public Const JZ_PY4 = 49
    Public Const RealData_PY1 = 901
    Public Const TALDAVEX6DGStr As String = "IXVAVIK"
    Public Const TALDAVEX6BTBStr As String = "IXVAVIK-BTB"
    Public Const TALDAVEX6EDGStr As String = "IXVAVIK-EDG"
    ''' <summary>
    ''' Each model name string above has a matching code here, and the codes step by 100 from 6000.
    ''' </summary>
    Public Const TALDAVEX6DGNum As UInt16 = 6000
    Public Const TALDAVEX6BTBNum As UInt16 = 6100
    Public Const TALDAVEX6EDGNum As UInt16 = 6200
    ''' <summary>
    ''' Values are explicit, and the last member is 3 even though it is declared fourth after 2.
    ''' </summary>
    Public Enum Language
        简体中文 = 0
        英文 = 1
        其它 = 2
        繁体中文 = 3
    End Enum
    Public OperatePower As Byte = 0
    Public IFWriteContrPassword As Boolean
    Public IFWriteContrPassword1 As Boolean
    Public IFWriteContrPassword2 As Boolean
    Public RemoteContorlFlag As Byte = 1
    Public CancelFlag As Byte = 1
    Public SpeedFlag As Boolean = True
    Public CloseForm As String
    Public ByteNum As String = ""
    Public USB_Com As Boolean
    Public YzCode As Byte
    Public KeyName As String
    Public CRCL As Byte
    Public CRCH As Byte
    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until they are assigned or ReDim'd, and indexing
    ''' them before that throws.
    ''' </summary>
    Public InitConfig() As UShort
    Public StrWordUcode As String
    Public StrWord As String

    Public Wi As Short = 0
    Public Si As Short = 0
    Public Oi As Short = 0
    Public Qi As Short = 0
    Public Curve_Type As Byte
    Public Curve_Caption As String
    Public Curve_CommBox As ComboBox
    Public ReadWriteFlag As Byte
    Public Const Mode_Version As UInt16 = 10
    Public InData() As UShort
    Public IndataConfig() As UShort
    Public ModConfig() As UShort
    Public RealTimeData() As UShort
    Public ModAddr As Byte
    Public Tmr_Rxd_Flag As Boolean
    Public Com_Hold As Boolean
    Public Com_Err As Boolean
    Public ComData_Err As Boolean
    Public OtherStrWord As String
    Public OtherStrAsc As String
    Public LabelStrWord As String
    Public MenuString As String
    Public OtherStrWordUcode As String
    Public OtherStrAscUcode As String
    Public LabelStrWordUcode As String
    Public WStrWordUcodeFlag As Boolean
    Public WriteZiKuFlag As Boolean = True
    Public BitData() As UShort
    Public BitData1() As UShort
    Public Tag_treeview As Integer
    Public ZK_Num_HZ As Integer
    Public ZK_Num_OHZ As Integer
    Public ZK_Num_OASC As Integer
    Public ZK_Num_Label As Integer
    ''' <summary>
    ''' 146 matches the 146 slots (0 to 145) of each Config_string array below.
    ''' </summary>
    Public String_Num As Integer = 146
    Public WorkNum As Byte
    Public DelayDisplayTime As Byte

    Public Output_Frm_Num As Byte
    Public Input_Frm_Num As Byte
    Public Realay_define_Num As Byte
    Public Sensor_Frm_Num As Byte
    Public Bat_Frm_Num As Byte
    Public Sensor_Addr As UInt32
    Public Sensor_Addr1 As UInt32
    Public HC_Frm_Num As Byte
    ''' <summary>
    ''' VB bounds are inclusive, so this is 1024 rows of 24 bytes; Ezk is 246×12, Tzk 512×24 and Qzk
    ''' 512×12.
    ''' </summary>
    Public Hzk(1023, 23) As Byte
    Public Ezk(245, 11) As Byte
    Public Tzk(511, 23) As Byte
    Public Qzk(511, 11) As Byte
    ''' <summary>
    ''' 88 bytes, indices 0 to 87.
    ''' </summary>
    Public LCD_Buffer(87) As Byte
    Public Display_Str As Boolean = False
    Public Display_Output_Custom As Boolean = False
    ''' <summary>
    ''' The brushes are created once and shared, so disposing one of them breaks every later paint
    ''' that uses it.
    ''' </summary>
    Public LcdBackColor As New SolidBrush(Color.GreenYellow)
    Public LcdFontColor As New SolidBrush(Color.Black)

    Public IfWriteConfig As Boolean
    Public Config_string_define(145) As String
    Public Config_string_define_dis(145) As String
    Public Config_string_define_CN(145) As String
    Public Config_string_define_CN_dis(145) As String
    Public Config_string_define_US(145) As String
    Public Config_string_define_US_dis(145) As String
    Public Config_string_addr(145) As UShort
    Public EventLog(,) As String
    Public LanguageNameStr As String
    Public LanguagePath As String
    ''' <summary>
    ''' The members count up from 0, so the last member equals 7, the number of members before it.
    ''' </summary>
    Public Enum Action As Byte
        跳闸停机 = 0
        跳闸
        警告
        闭锁
        指示
        安全跳闸停机
        安全跳闸
        总数
    End Enum
    Public ControllerType As UShort
    Public ActionType() As String
    Public SensorIndex As Byte
    Public InputIndex As Byte
    Public ReturnFlag As Boolean
    Public OpenFileNowFlag As Boolean = False

    ''' <summary>
    ''' Cmd is a value type, so copying ComCmd into a local yields a separate copy; a flag must be
    ''' set on ComCmd itself to be seen elsewhere.
    ''' </summary>
    Structure Cmd
        Public RConfig As Boolean
        Public WConfig As Boolean
        Public RemoteControl As Byte
        Public RData As Boolean
        Public RModeConfig As Boolean
        Public ClrEventLog As Boolean
        Public ReadEventLog As Boolean
        Public ReadAlarmOrEventLog As Boolean
        Public ReadJZData As Boolean
        Public WriteJZData As UInt32
        Public WritePLC As Boolean
        Public ReadPLC As Boolean
        Public ReadPLCDebugData As Boolean
    End Structure
    Public ComCmd As Cmd
    Public GetName() As String
    Public GetActionName() As String
    Public GetValue() As String
    ''' <summary>
    ''' Seven labels; InitValue(6) provides one slot per label index, 0 to 6.
    ''' </summary>
    Public InitStr() As String = {"模块"	, "语言", "端口"	, "波特率", "技术员1"	, "技术员2", "工程师"}
    Public InitValue(6) As String
    ''' <summary>
    ''' Two-by-two table, indices 0 and 1 in each dimension.
    ''' </summary>
    Public OperatePW(1, 1) As String
    Public JZSJData() As UShort
    Public JZDataBuf() As UShort
    Public JZAddrBuf() As UShort
    Public WriteChinese As Boolean
    Public WriteOther As Boolean
    Public IfWritePLC As Boolean = False
End Module
#End Region
