''' <summary>
''' With no explicit values, order sets them from LD = 0 through END_ = 9.
''' </summary>
Public Enum LogicType
    LD
    LDNOT
    AND_
    ANDNOT
    OR_
    ORNOT
    ANDLD
    ORLD
    OUT
    END_
End Enum
Public Enum Variable_Type As Byte
    变量 = 0
    常量 = 1
    测量量 = 2
    配置量 = 3
    通信量 = 4
End Enum
''' <summary>
''' Explicit values keep each operator's number fixed even if members are reordered.
''' </summary>
Public Enum Comparison_Operator As Byte
    小于 = 0
    小于等于 = 1
    等于 = 2
    大于 = 3
    大于等于 = 4
    大于小于 = 5
End Enum
Public Enum Variable_Operator As Byte
    加号 = 0
    减号 = 1
    乘号 = 2
    除号 = 3
    取余 = 4
    绝对值 = 5
    最大 = 6
    最小 = 7
    平均值 = 8
    或 = 9
    与 = 10
    非 = 11
    大于 = 12
    小于 = 13
    等于 = 14
    同或 = 15
End Enum
''' <summary>
''' Steps of IXVAVIK_Main. WorkNum is incremented on entry, so setting 写4000参数_ (8) makes the
''' next call run step 9, the calibration write.
''' </summary>
Public Enum WorkNumDefine As Byte
    写4000参数_ = 8
End Enum
