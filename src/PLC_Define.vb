''' <summary>
''' The display strings of the 20 PLC functions. In a .hgm file function n's string stands at
''' PLC_Function_Data position 10 + 30 * (n - 1); it is mirrored to Config_string_define(105 + n).
''' </summary>
Module PLC_Define
    Public Structure PLC_Config_String
        Public 函数1显示字符串 As String
        Public 函数2显示字符串 As String
        Public 函数3显示字符串 As String
        Public 函数4显示字符串 As String
        Public 函数5显示字符串 As String
        Public 函数6显示字符串 As String
        Public 函数7显示字符串 As String
        Public 函数8显示字符串 As String
        Public 函数9显示字符串 As String
        Public 函数10显示字符串 As String
        Public 函数11显示字符串 As String
        Public 函数12显示字符串 As String
        Public 函数13显示字符串 As String
        Public 函数14显示字符串 As String
        Public 函数15显示字符串 As String
        Public 函数16显示字符串 As String
        Public 函数17显示字符串 As String
        Public 函数18显示字符串 As String
        Public 函数19显示字符串 As String
        Public 函数20显示字符串 As String
    End Structure

    ''' <summary>
    ''' Fields stay Nothing until a PLC file is loaded; Str_sd and Set_Str_Name take Nothing as "".
    ''' </summary>
    Public Config_string As PLC_Config_String

    ''' <summary>
    ''' Called after the settings are read and after each language switch: rebuilds the alarm
    ''' texts (GetActionName) in the language InitValue(1) holds. At start the names are not yet
    ''' converted, so AlarmName runs again once they are.
    ''' </summary>
    Public Sub InitPLCAlarmStr()
        AlarmName()
    End Sub
End Module
