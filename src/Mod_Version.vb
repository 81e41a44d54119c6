''' <summary>
''' Declares one public integer constant, 18, visible throughout the project.
''' </summary>
Module Mod_Version
    Public Const Ver_PLC_V18 As Integer = 18
End Module
