' Enumerates four save categories, implicitly numbered 0 to 3.
Imports System.IO.Directory
Imports System.IO.File
Imports System.Windows.Forms
Public Enum SaveType
    标签
    逻辑
    变量
    结束
End Enum
