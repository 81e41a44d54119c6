Imports System.IO.Ports

''' <summary>
''' Link to the controller: Modbus RTU master on Define.COM (functions 3, 5 and 6), the
''' configuration read, and the names of alarm and event log codes.
''' </summary>
Module Mod_Modbus
    ''' <summary>
    ''' The configuration image by range, in flat order: ConfigFlat(k) is the first flat index of
    ''' range k (the IXVAVIK_PY* boundaries) and ConfigAddr(k) its first module register, the map
    ''' WriteConfig writes. ConfigFlat has one entry more, the end of the image.
    ''' </summary>
    Private ReadOnly ConfigFlat() As Integer = {0, IXVAVIK_PY1, IXVAVIK_PY2, IXVAVIK_PY3, IXVAVIK_PY4,
        IXVAVIK_PY5, IXVAVIK_PY5_1, IXVAVIK_PY6, IXVAVIK_PY7, IXVAVIK_PY8, IXVAVIK_PY9, IXVAVIK_PY10,
        IXVAVIK_PY11, IXVAVIK_PY12, IXVAVIK_PY13, IXVAVIK_PY14, IXVAVIK_PY14_1, IXVAVIK_PY15_1,
        IXVAVIK_PY15, IXVAVIK_PY16, IXVAVIK_DATA_END1, IXVAVIK_STRING_START, IXVAVIK_STRING_EN_START,
        IXVAVIK_STRING_END}
    Private ReadOnly ConfigAddr() As UInteger = {BusAddr, StateAddr, GenAddr, LoadAddr, ATSAddr,
        ModuleAddr, EngineAddr, InputAddr, OutputAddr, SyncAddr, DIN16Addr1, DIN16Addr2, DOUT16Addr1,
        DOUT16Addr2, LA16Addr1, LA16Addr2, IXVAVIK_Config_Electric, HCAddr, UserLevel1Addr,
        UserLevel2Addr, IXVAVIK_Def_XY, StringAddr, StringAddrEN}
    ''' <summary>
    ''' Most registers one function 3 reply carries (250 data bytes).
    ''' </summary>
    Private Const MaxReadCount As Integer = 125

#Region "打开端口"
    ''' <summary>
    ''' (Re)opens COM on InitValue(2) at InitValue(3) baud, 8 data bits, no parity, two stop bits
    ''' (one when IndataConfig(644) = 1). Com_Err tells the result. "USB" names a link the program
    ''' has no transport for, so it opens nothing and reports the port as failed.
    ''' </summary>
    Public Function OpenCom() As Boolean
        Try
            If COM.IsOpen Then COM.Close()
            USB_Com = (InitValue(2) = "USB")
            If USB_Com Then
                Com_Err = True
            Else
                COM.PortName = InitValue(2)
                COM.BaudRate = CInt(InitValue(3))
                COM.DataBits = 8
                COM.Parity = Parity.None
                COM.StopBits = IIf(IndataConfig(644) = 1, StopBits.One, StopBits.Two)
                COM.ReadTimeout = 500
                COM.WriteTimeout = 500
                COM.Open()
                Com_Err = False
            End If
        Catch ex As Exception
            Com_Err = True
        End Try
        Return Not Com_Err
    End Function
#End Region

#Region "CRC校验"
    ''' <summary>
    ''' CRC-16/Modbus (polynomial &HA001, start &HFFFF) of the first Len bytes, low byte in CRCL
    ''' and high byte in CRCH, the order they go on the line.
    ''' </summary>
    Private Sub CRC16(ByVal Buf() As Byte, ByVal Len As Integer)
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To Len - 1
            crc = crc Xor Buf(i)
            For j As Integer = 0 To 7
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next
        Next
        CRCL = crc And &HFF
        CRCH = crc >> 8
    End Sub
#End Region

#Region "读写数据"
    ''' <summary>
    ''' One Modbus RTU exchange with slave SlaveAddr: function 3 reads DataOrCount holding
    ''' registers from RegAddr into InData (split into replies of at most 125 registers), 5 forces
    ''' coil RegAddr to DataOrCount (0 or &HFF00), 6 writes DataOrCount to register RegAddr.
    ''' A read lands at InData(0), except that while ComCmd.RModeConfig is set a read inside the
    ''' configuration map lands at its flat index. Reserved is not used. Returns False, and sets
    ''' ComData_Err, on a closed port, timeout, exception reply, wrong echo or bad CRC.
    ''' </summary>
    Public Function ReadWriteData(ByVal SlaveAddr As Byte, ByVal FunCode As Byte, ByVal RegAddr As UShort, ByVal DataOrCount As UShort, ByVal Reserved As Integer) As Boolean
        Dim Dest As Integer = 0
        Dim Done As Integer = 0
        Dim n As Integer
        Dim Ok As Boolean = True
        If ComCmd.RModeConfig And FunCode = 3 Then
            For k As Integer = 0 To ConfigAddr.Length - 1
                If RegAddr >= ConfigAddr(k) And RegAddr < ConfigAddr(k) + ConfigFlat(k + 1) - ConfigFlat(k) Then
                    Dest = ConfigFlat(k) + RegAddr - ConfigAddr(k)
                End If
            Next
        End If
        Com_Hold = True
        If FunCode = 3 Then
            Do While Ok And Done < DataOrCount
                n = Math.Min(MaxReadCount, DataOrCount - Done)
                Ok = Transact(SlaveAddr, FunCode, RegAddr + Done, n, Dest + Done)
                Done += n
            Loop
        Else
            Ok = Transact(SlaveAddr, FunCode, RegAddr, DataOrCount, 0)
        End If
        Com_Hold = False
        ComData_Err = Not Ok
        Return Ok
    End Function

    ''' <summary>
    ''' Sends one request frame and checks its reply; a function 3 reply goes to InData from Dest.
    ''' The window is kept alive (Application.DoEvents) while the reply comes in.
    ''' </summary>
    Private Function Transact(ByVal SlaveAddr As Byte, ByVal FunCode As Byte, ByVal RegAddr As Integer, ByVal Value As Integer, ByVal Dest As Integer) As Boolean
        Dim Tx(7) As Byte
        Dim Rx(5 + 2 * MaxReadCount - 1) As Byte
        Dim Got As Integer = 0
        Dim Need As Integer = IIf(FunCode = 3, 5 + 2 * Value, 8)
        Dim Timeout As Integer
        Dim Start As Integer
        Tx(0) = SlaveAddr
        Tx(1) = FunCode
        Tx(2) = (RegAddr >> 8) And &HFF
        Tx(3) = RegAddr And &HFF
        Tx(4) = (Value >> 8) And &HFF
        Tx(5) = Value And &HFF
        CRC16(Tx, 6)
        Tx(6) = CRCL
        Tx(7) = CRCH
        Try
            If USB_Com Or Not COM.IsOpen Then Return False
            ' Reply time: 11 bits a byte for both frames, plus 500 ms for the controller.
            Timeout = 500 + (8 + Need) * 11000 \ COM.BaudRate
            COM.DiscardInBuffer()
            COM.Write(Tx, 0, 8)
            Tmr_Rxd_Flag = False
            Start = Environment.TickCount
            Do While Got < Need
                If COM.BytesToRead > 0 Then
                    Got += COM.Read(Rx, Got, Math.Min(COM.BytesToRead, Need - Got))
                    ' An exception reply is function code + &H80, exception code and CRC.
                    If Got >= 2 AndAlso Rx(1) = (FunCode Or &H80) Then Need = 5
                ElseIf Environment.TickCount - Start > Timeout Then
                    Tmr_Rxd_Flag = True
                    Return False
                Else
                    Application.DoEvents()
                    Threading.Thread.Sleep(1)
                End If
            Loop
        Catch ex As Exception
            Return False
        End Try
        CRC16(Rx, Need - 2)
        If Rx(Need - 2) <> CRCL Or Rx(Need - 1) <> CRCH Then Return False
        If Rx(0) <> SlaveAddr Or Rx(1) <> FunCode Then Return False
        If FunCode = 3 Then
            If Rx(2) <> 2 * Value Then Return False
            For k As Integer = 0 To Value - 1
                InData(Dest + k) = Rx(3 + 2 * k) * 256 + Rx(4 + 2 * k)
            Next
        Else
            For k As Integer = 2 To 5
                If Rx(k) <> Tx(k) Then Return False
            Next
        End If
        Return True
    End Function
#End Region

#Region "读取模块配置"
    ''' <summary>
    ''' Reads the whole configuration image, flat indexes 0 to 5132, into InData range by range,
    ''' moving FrmMain.ToolStripProgressBar1. Ranges the controller's firmware lacks (the gates
    ''' WriteConfig applies on RealTimeData(41) and RealTimeData(109)) are not read and keep what
    ''' InData held. Returns False at the first failed exchange.
    ''' </summary>
    Public Function ReadModConfig() As Boolean
        Dim Count As Integer
        Dim RMode As Boolean = ComCmd.RModeConfig
        ReadModConfig = True
        ComCmd.RModeConfig = True
        For k As Integer = 0 To ConfigAddr.Length - 1
            Count = ConfigFlat(k + 1) - ConfigFlat(k)
            Select Case ConfigAddr(k)
                Case StateAddr
                    If RealTimeData(41) < 71 Then Count = &H15
                Case HCAddr
                    If RealTimeData(41) < 72 Then Count = 0
                Case UserLevel1Addr, UserLevel2Addr
                    If RealTimeData(109) < 42 Then Count = 0
                Case IXVAVIK_Def_XY
                    If RealTimeData(109) < 50 Then
                        Count = 0
                    ElseIf RealTimeData(41) < 71 Then
                        Count = &HFA
                    End If
                Case StringAddr, StringAddrEN
                    If RealTimeData(41) < 71 Then
                        Count = &H4ED
                    ElseIf RealTimeData(41) < 72 Then
                        Count = &H515
                    End If
            End Select
            If Count > 0 AndAlso Not ReadWriteData(ModAddr, &H3, ConfigAddr(k), Count, 0) Then
                ReadModConfig = False
                Exit For
            End If
            FrmMain.ToolStripProgressBar1.Value = ConfigFlat(k + 1) * 100 \ IXVAVIK_STRING_END
        Next
        ComCmd.RModeConfig = RMode
    End Function
#End Region

#Region "记录名称"
    ''' <summary>
    ''' Name of an alarm log item: the record's category (1 跳闸停机, 2 跳闸, 3 闭锁, 4 警告,
    ''' 5 安全跳闸停机, 6 安全跳闸) selects its block of status words, and the code counts bits
    ''' from the block's first word, so the name is GetActionName(word * 16 + code) as AlarmName
    ''' built it. Category 0 is the common status words 0 and 1. "" for an unknown category or
    ''' code.
    ''' </summary>
    Public Function AlarmLogName(ByVal Category As Byte, ByVal Code As Byte) As String
        Dim FirstWord() As Integer = {0, 2, 10, 25, 17, 49, 57}
        Dim Words() As Integer = {2, 8, 7, 7, 8, 8, 7}
        AlarmLogName = ""
        If Category > 6 OrElse GetActionName Is Nothing Then Exit Function
        If Code < Words(Category) * 16 Then AlarmLogName = GetActionName(FirstWord(Category) * 16 + Code)
        If AlarmLogName Is Nothing Then AlarmLogName = ""
    End Function

    ''' <summary>
    ''' Name of an event log item; ReadEventlog passes category 0, the common status words.
    ''' </summary>
    Public Function EventLogName(ByVal Category As Byte, ByVal Code As Byte) As String
        Return AlarmLogName(Category, Code)
    End Function
#End Region
End Module
