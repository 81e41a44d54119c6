' STAND-IN for the generator controller, the device IXVAVIK talks to over Modbus RTU. It is not the
' device and holds none of its logic: a Modbus RTU slave on a serial port with a store of 65536
' holding registers and 65536 coils, all 0 unless preloaded. It answers function 3 (read holding
' registers, at most 125), 6 (write single register) and 5 (force single coil, 0 or &HFF00) from
' that store: what is written is kept and read back. Any other function gets exception 1. It
' answers every slave address but 0.
' Usage: mono Controller.exe PORT [BAUD] [FILE]
'   FILE holds "register=value" lines (decimal, &H.. or 0x..; ' or # starts a comment) that preload
'   the registers, e.g. alarm and event log records at &HA000 / &HB000.
Imports System.IO
Imports System.IO.Ports

Module Controller
    Private ReadOnly Words(65535) As UShort
    Private ReadOnly Coils(65535) As Boolean

    Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: Controller.exe PORT [BAUD] [register=value file]")
            Return 2
        End If
        If args.Length > 2 Then Preload(args(2))
        Dim Port As New SerialPort(args(0), If(args.Length > 1, CInt(args(1)), 9600), Parity.None, 8, StopBits.Two)
        Port.ReadTimeout = 50
        Port.Open()
        Console.WriteLine("controller stand-in on " & args(0))
        Dim Buf As New List(Of Byte)
        Dim Tmp(511) As Byte
        Do
            Try
                Dim n As Integer = Port.Read(Tmp, 0, Tmp.Length)
                For i As Integer = 0 To n - 1
                    Buf.Add(Tmp(i))
                Next
            Catch ex As TimeoutException
                ' Silence on the line ends a frame: what is left is an incomplete frame.
                Buf.Clear()
            End Try
            Do While Buf.Count >= 8
                Dim Length As Integer = 8
                If Buf(1) = 15 Or Buf(1) = 16 Then Length = 9 + Buf(6)
                If Buf.Count < Length Then Exit Do
                Dim Frame() As Byte = Buf.GetRange(0, Length).ToArray()
                Dim Crc As Integer = CRC16(Frame, Length - 2)
                If Frame(Length - 2) <> (Crc And &HFF) Or Frame(Length - 1) <> (Crc >> 8) Then
                    Buf.RemoveAt(0) ' not a frame start: resynchronise
                    Continue Do
                End If
                Buf.RemoveRange(0, Length)
                If Frame(0) <> 0 Then
                    Dim Reply() As Byte = Answer(Frame)
                    Port.Write(Reply, 0, Reply.Length)
                End If
            Loop
        Loop
    End Function

    ''' <summary>Reply to one request frame (CRC already checked), CRC appended.</summary>
    Function Answer(ByVal Frame() As Byte) As Byte()
        Dim R As New List(Of Byte) From {Frame(0), Frame(1)}
        Dim Addr As Integer = Frame(2) * 256 + Frame(3)
        Dim Value As Integer = Frame(4) * 256 + Frame(5)
        Select Case Frame(1)
            Case 3
                If Value < 1 Or Value > 125 Then Return Exception(Frame, 3)
                If Addr + Value > 65536 Then Return Exception(Frame, 2)
                R.Add(2 * Value)
                For i As Integer = 0 To Value - 1
                    R.Add(Words(Addr + i) >> 8)
                    R.Add(Words(Addr + i) And &HFF)
                Next
            Case 5
                If Value <> 0 And Value <> &HFF00 Then Return Exception(Frame, 3)
                Coils(Addr) = (Value = &HFF00)
                Console.WriteLine("coil {0} = {1}", Addr, Coils(Addr))
                R.AddRange({Frame(2), Frame(3), Frame(4), Frame(5)})
            Case 6
                Words(Addr) = Value
                Console.WriteLine("register &H{0:X4} = {1}", Addr, Value)
                R.AddRange({Frame(2), Frame(3), Frame(4), Frame(5)})
            Case Else
                Return Exception(Frame, 1)
        End Select
        Return WithCrc(R)
    End Function

    Function Exception(ByVal Frame() As Byte, ByVal Code As Byte) As Byte()
        Return WithCrc(New List(Of Byte) From {Frame(0), Frame(1) Or &H80, Code})
    End Function

    Function WithCrc(ByVal R As List(Of Byte)) As Byte()
        Dim Crc As Integer = CRC16(R.ToArray(), R.Count)
        R.Add(Crc And &HFF)
        R.Add(Crc >> 8)
        Return R.ToArray()
    End Function

    ''' <summary>CRC-16/Modbus (polynomial &HA001, start &HFFFF); low byte goes first on the line.</summary>
    Function CRC16(ByVal Buf() As Byte, ByVal Len As Integer) As Integer
        Dim Crc As Integer = &HFFFF
        For i As Integer = 0 To Len - 1
            Crc = Crc Xor Buf(i)
            For j As Integer = 0 To 7
                If (Crc And 1) <> 0 Then Crc = (Crc >> 1) Xor &HA001 Else Crc >>= 1
            Next
        Next
        Return Crc
    End Function

    Sub Preload(ByVal FileName As String)
        For Each Line As String In File.ReadAllLines(FileName)
            Line = Line.Split("'"c, "#"c)(0).Trim()
            If Line.Contains("=") Then
                Dim Part() As String = Line.Split("="c)
                Words(Number(Part(0))) = Number(Part(1)) And &HFFFF
            End If
        Next
    End Sub

    Function Number(ByVal Text As String) As Integer
        Text = Text.Trim()
        If Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Or Text.StartsWith("&H", StringComparison.OrdinalIgnoreCase) Then
            Return Convert.ToInt32(Text.Substring(2), 16)
        End If
        Return Integer.Parse(Text)
    End Function
End Module
