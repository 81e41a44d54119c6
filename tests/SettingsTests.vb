Imports System.Linq
''' <summary>
''' The settings file (ReadInitValue / Common.SaveConfig) and the defaults of a new configuration.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SavedPortAndBaudAreReadBack()
        ini_ini.IniFile = IO.Path.Combine(IO.Path.GetTempPath(), "IXVAVIK-settings-test.ini")
        InitValue(0) = "IXVAVIK-BTB" : InitValue(1) = 1 : InitValue(2) = "COM3" : InitValue(3) = 19200
        Common.SaveConfig()
        ' Clearing the four values means the assertion below can only pass if ReadInitValue
        ' reloads them from the file.
        InitValue(2) = "" : InitValue(3) = "" : InitValue(0) = "" : InitValue(1) = ""
        ReadInitValue()
        ' Only the first four entries are compared, and the numeric settings are expected back as
        ' text.
        Assert.Equal({"IXVAVIK-BTB", "1", "COM3", "19200"}, InitValue.Take(4).ToArray())
        ' The file is deleted only when the assertion above passes.
        IO.File.Delete(ini_ini.IniFile)
    End Sub

    <Fact>
    Public Sub MissingSettingsFileGivesDefaults()
        ini_ini.IniFile = IO.Path.Combine(IO.Path.GetTempPath(), "IXVAVIK-no-such-file.ini")
        ReadInitValue()
        ' The whole array is compared, so it must hold exactly seven entries.
        Assert.Equal({"IXVAVIK", "0", "", "9600", "", "", ""}, InitValue)
    End Sub

    <Fact>
    Public Sub NewConfigurationHasBlankStrings()
        Initial_Value.InitConfig_Init()
        ' An upper bound of 5132 gives 5133 elements, indexes 0 to 5132.
        ReDim IndataConfig(5132)
        InitConfig.CopyTo(IndataConfig, 0)
        Assert.Equal("", Get_Str_Name(2213, 2))
        ' The offset is 3673 + 10 * 145 = 5123.
        Assert.Equal("", Get_Str_Name(3673 + 10 * 145, 2))
        Assert.Equal(50US, IndataConfig(1103))
    End Sub
End Class
