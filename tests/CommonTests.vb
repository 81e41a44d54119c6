''' <summary>
''' Permission bits and the packed configuration strings (Module Common).
''' </summary>
Public Class CommonTests
    <Fact>
    Public Sub WriteLevelSetsOnlyItsBitsAndReadLevelReadsThemBack()
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ' The last argument acts as a bit count. Here three bits are set starting at bit 8 of word
        ' 1435+31, which the asserts below read back as bits 8, 9 and 10 set and bits 7 and 11
        ' clear.
        Common.writeLevel(1435, 31, 8, True, 3)
        Common.writeLevel(1574, 88, 15, True, 2)
        Assert.True(Common.readLevel(1435, 31, 8) And Common.readLevel(1435, 31, 9) And Common.readLevel(1435, 31, 10))
        Assert.False(Common.readLevel(1435, 31, 7) Or Common.readLevel(1435, 31, 11) Or Common.readLevel(1574, 31, 8))
        ' bit 15 and bit 16 lie in neighbouring words
        Assert.Equal(&H8000US, IndataConfig(1574 + 88))
        Assert.Equal(1US, IndataConfig(1574 + 89))
        ' Clearing one bit at bit 9 turns &H700 (bits 8 to 10) into &H500, so bits 8 and 10 stay
        ' set.
        Common.writeLevel(1435, 31, 9, False, 1)
        Assert.Equal(&H500US, IndataConfig(1435 + 31))
        ' the write check uses the module's own table, not the edited one
        Assert.Equal(0, readLevelModconfig(1435, 31, 8))
    End Sub

    <Fact>
    Public Sub ChineseAndAsciiTextSurvivesSetAndGetStrName()
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        Set_Str_Name(2213 + 10 * 5, "发电机A1", 2)
        Assert.Equal("发电机A1", Get_Str_Name(2213 + 10 * 5, 2))
        ' The text ends before the tenth word of the ten-word record, and that word holds two
        ' space bytes.
        Assert.Equal(&H2020US, IndataConfig(2213 + 10 * 5 + 9))
        Assert.Equal("", Get_Str_Name(2213 + 10 * 5, 1))
    End Sub

    <Fact>
    Public Sub StrSdCutsAt20BytesWithoutSplittingACharacter()
        ' Each Chinese character counts as two bytes here. abc plus eight characters is 19 bytes
        ' and a ninth would make 21, so the ninth is dropped rather than split.
        Assert.Equal("abc一二三四五六七八", Str_sd("abc一二三四五六七八九", , 20))
        ' Ten characters fill exactly 20 bytes, so the trailing A is the part cut off.
        Assert.Equal("一二三四五六七八九十", Str_sd("一二三四五六七八九十A", True, 20))
        Assert.Equal("", Str_sd(Nothing, , 20))
    End Sub
End Class
