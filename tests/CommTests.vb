' Talking to the controller. These run against the controller stand-in on the pty pair
' that stubs/controller.sh starts: the program's end is /dev/ttyUSB90 (MONO_CONFIG from the script).
<Collection("Define globals")>
Public Class CommTests
    Implements IDisposable
    Private Const Port As String = "/dev/ttyUSB90"
    Private ReadOnly Polling As Boolean
    Private ReadOnly Written As New List(Of Integer)

    Public Sub New()
        ' The main window's poll (TmrMain), if another test left it running, would talk to the
        ' controller in between; it is held while these run.
        Polling = Global.IXVAVIK.My.MyProject.Forms.FrmMain.TmrMain.Enabled
        Global.IXVAVIK.My.MyProject.Forms.FrmMain.TmrMain.Enabled = False
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ReDim InitConfig(5132)
        ReDim InData(5132)
        ReDim RealTimeData(900)
        ComCmd = New Cmd
        ModAddr = 1
        InitValue(1) = "0"
        InitValue(2) = Port
        InitValue(3) = "9600"
        OpenCom()
    End Sub

    ''' <summary>Writes a controller register (function 6); Dispose sets it back to 0.</summary>
    Private Sub Store(ByVal Reg As Integer, ByVal Value As UShort)
        Written.Add(Reg)
        Assert.True(ReadWriteData(ModAddr, 6, Reg, Value, 0))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Reg As Integer In Written
            ReadWriteData(ModAddr, 6, Reg, 0, 0)
        Next
        Global.IXVAVIK.My.MyProject.Forms.FrmMain.TmrMain.Enabled = Polling
    End Sub

    <Fact>
    Public Sub ReadWriteData_WritesRegistersAndReadsThemBackInChunks()
        Store(&H9000, 1234)
        Store(&H9000 + 130, 4321)
        ' 200 registers is more than one reply carries (the stand-in refuses more than 125).
        Assert.True(ReadWriteData(ModAddr, 3, &H9000, 200, 0))
        Assert.Equal(1234US, InData(0))
        Assert.Equal(4321US, InData(130))
        Assert.False(ComData_Err)
    End Sub

    <Fact>
    Public Sub ReadWriteData_ForcesCoilAndRejectsExceptionReply()
        Assert.True(ReadWriteData(ModAddr, 5, IXVAVIK_Fun05.遥控输出口1输出, &HFF00, 0))
        Assert.True(ReadWriteData(ModAddr, 5, IXVAVIK_Fun05.遥控输出口1输出, 0, 0))
        ' A coil value other than 0 / &HFF00 gets an exception reply.
        Assert.False(ReadWriteData(ModAddr, 5, IXVAVIK_Fun05.遥控输出口1输出, &H1234, 0))
        Assert.True(ComData_Err)
    End Sub

    <Fact>
    Public Sub ReadConfig_FillsModConfigAndStringsAtFlatIndexes()
        RealTimeData(109) = 62
        RealTimeData(41) = 72
        Store(SyncAddr + 5, 321)
        Store(IXVAVIK_Config_Electric + 3, 99)
        ' CN string 0 = "GEN1", two characters a word, low byte first, space padded.
        Store(StringAddr, &H4547)
        Store(StringAddr + 1, &H314E)
        For w As Integer = 2 To 9
            Store(StringAddr + w, &H2020)
        Next
        ' Checked first because a failed read would stop at ReadConfig's message box.
        Assert.True(ReadModConfig())
        Assert.True(ReadConfig())
        Assert.Equal(321US, ModConfig(IXVAVIK_PY8 + 5))
        Assert.Equal(99US, ModConfig(IXVAVIK_PY14_1 + 3))
        Assert.Equal("GEN1", Config_string_define_CN_dis(0).Trim())
    End Sub

    <Fact>
    Public Sub WriteConfig_SendsOnlyChangedWordsTheLevelAllows()
        InitValue(0) = "IXVAVIK"
        RealTimeData(109) = 62
        RealTimeData(41) = 72
        OperatePower = 2
        CancelFlag = 1
        ' &H1000 differs from the (equal) copies of index 0, so it shows whether an unchanged word
        ' is sent.
        Store(BusAddr, 7)
        Store(UserLevel1Addr + 1, 0)
        Store(UserLevel2Addr, 0)
        IndataConfig(IXVAVIK_PY15 + 1) = 11   ' user 1's table: level 2 may not write it
        IndataConfig(IXVAVIK_PY16) = 22       ' user 2's password: level 2 may
        Try
            Assert.True(WriteConfig())
        Finally
            OperatePower = 0
        End Try
        Assert.True(ReadWriteData(ModAddr, 3, BusAddr, 1, 0))
        Assert.Equal(7US, InData(0))
        Assert.True(ReadWriteData(ModAddr, 3, UserLevel1Addr + 1, 1, 0))
        Assert.Equal(0US, InData(0))
        Assert.True(ReadWriteData(ModAddr, 3, UserLevel2Addr, 1, 0))
        Assert.Equal(22US, InData(0))
    End Sub

    <Fact>
    Public Sub NoPort_ReturnsFalseWithoutThrowing()
        COM.Close()
        Assert.False(ReadWriteData(ModAddr, 3, 0, 1, 0))
        Assert.True(ComData_Err)
        InitValue(2) = "/dev/ttyIXVAVIK_NONE"
        Assert.False(OpenCom())
        Assert.True(Com_Err)
    End Sub

    <Fact>
    Public Sub AlarmLogName_NamesCodeWithinItsCategoryBlock()
        AlarmName()
        Assert.Equal("失磁跳闸停机", AlarmLogName(1, 40))
        Assert.Equal("母排过压1跳闸", AlarmLogName(2, 0))
        Assert.Equal("", AlarmLogName(2, 7 * 16))
    End Sub
End Class
