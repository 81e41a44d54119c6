''' <summary>
''' Routines shared by the pages: message texts, the per-user permission bits, number conversions,
''' the packed configuration strings and the language switch. As a Module in the root namespace its
''' members are used both as Common.X and unqualified, and the name wins over System.Data.Common.
''' </summary>
Module Common
    ''' <summary>
    ''' 截取 cuts the surplus decimals off instead of rounding them.
    ''' </summary>
    Public Enum Add_Cut
        截取
    End Enum

    ''' <summary>
    ''' Message text in the current language: InitValue(1) = 0 (or not yet set) gives the Chinese
    ''' text, any other value the English one.
    ''' </summary>
    Public Function Info(ByVal index As ParaSet.info_Text) As String
        If Val(InitValue(1)) = 0 Then Return ParaSet.info_Text_C(index)
        Return ParaSet.info_Text_E(index)
    End Function

#Region "权限位"
    ''' <summary>
    ''' One permission bit of the edited table: bit n of a section lies in word baseIndex + section +
    ''' n \ 16, at bit n Mod 16 (bit 0 = LSB). baseIndex is 1435 (level 1) or 1574 (level 2).
    ''' </summary>
    Public Function readLevel(ByVal baseIndex As UShort, ByVal section As UShort, ByVal bit As UShort) As Boolean
        Return LevelBit(IndataConfig, baseIndex, section, bit)
    End Function

    ''' <summary>
    ''' The same bit read from ModConfig, the table last read from the module, as 1 or 0.
    ''' </summary>
    Public Function readLevelModconfig(ByVal baseIndex As UShort, ByVal section As UShort, ByVal bit As UShort) As Integer
        Return If(LevelBit(ModConfig, baseIndex, section, bit), 1, 0)
    End Function

    ''' <summary>
    ''' Sets or clears count consecutive permission bits from bit on, in IndataConfig.
    ''' </summary>
    Public Sub writeLevel(ByVal baseIndex As UShort, ByVal section As UShort, ByVal bit As UShort, ByVal value As Boolean, Optional ByVal count As UShort = 1)
        For k As Integer = 0 To count - 1
            Dim n As Integer = CInt(bit) + k
            Dim i As Integer = CInt(baseIndex) + section + n \ 16
            Dim mask As UShort = CUShort(1 << (n Mod 16))
            If value Then
                IndataConfig(i) = IndataConfig(i) Or mask
            Else
                IndataConfig(i) = IndataConfig(i) And Not mask
            End If
        Next
    End Sub

    Private Function LevelBit(ByVal data() As UShort, ByVal baseIndex As UShort, ByVal section As UShort, ByVal bit As UShort) As Boolean
        Return BitDataN(data(CInt(baseIndex) + section + bit \ 16), bit Mod 16)
    End Function

    ''' <summary>
    ''' True when bit (0 = LSB) of word is set.
    ''' </summary>
    Public Function BitDataN(ByVal word As UShort, ByVal bit As Integer) As Boolean
        Return ((CInt(word) >> bit) And 1) = 1
    End Function
#End Region

#Region "数值转换"
    ''' <summary>
    ''' value with at most digits decimals; 截取 cuts the rest off (33.38 gives "33.3", 50 gives "50").
    ''' The small rounding first keeps 28.999999999999996 (29 computed in binary) at "29".
    ''' </summary>
    Public Function GetDoubleNum(ByVal value As Double, ByVal digits As Integer, ByVal mode As Add_Cut) As String
        Dim scale As Double = 10 ^ digits
        If Double.IsNaN(value) Or Double.IsInfinity(value) Then Return CStr(value)
        Return CStr(Math.Truncate(Math.Round(value * scale, 6)) / scale)
    End Function

    ''' <summary>
    ''' A 16-bit register as a signed value: above 32767 counts down from 65536.
    ''' </summary>
    Public Function Cint16(ByVal value As UShort) As Short
        If value > 32767 Then Return CShort(CInt(value) - 65536)
        Return CShort(value)
    End Function

    ''' <summary>
    ''' The inverse of Cint16: a negative value is stored as value + 65536.
    ''' </summary>
    Public Function Cuint16(ByVal value As Integer) As UShort
        If value < 0 Then Return CUShort(value + 65536)
        Return CUShort(value)
    End Function

    ''' <summary>
    ''' Widens a register so that high word * 65536 cannot overflow.
    ''' </summary>
    Public Function Cuint32(ByVal value As UShort) As UInteger
        Return CUInt(value)
    End Function

    ''' <summary>
    ''' A 32-bit value (high word * 65536 + low word) as signed.
    ''' </summary>
    Public Function Cint32(ByVal value As Long) As Integer
        If value > 2147483647L Then Return CInt(value - 4294967296L)
        Return CInt(value)
    End Function
#End Region

#Region "配置字符串"
    ''' <summary>
    ''' The controller's character set: 2 bytes per Chinese character, 1 per ASCII character.
    ''' </summary>
    Private Function CtrlEncoding() As Text.Encoding
        Return Text.Encoding.GetEncoding(936)
    End Function

    ''' <summary>
    ''' s cut to at most maxBytes bytes of the controller's encoding, never in the middle of a
    ''' character; Nothing gives "".
    ''' </summary>
    Public Function Str_sd(ByVal s As String, Optional ByVal flag As Boolean = False, Optional ByVal maxBytes As Integer = 20) As String
        If s Is Nothing Then Return ""
        Dim enc As Text.Encoding = CtrlEncoding()
        Dim n As Integer = 0
        For i As Integer = 0 To s.Length - 1
            n += enc.GetByteCount(s.Substring(i, 1))
            If n > maxBytes Then Return s.Substring(0, i)
        Next
        Return s
    End Function

    ''' <summary>
    ''' The 10-word string at startIndex: source 1 reads ModConfig (as read from the module), any
    ''' other value IndataConfig. First byte in the low byte; pad spaces and NULs are trimmed.
    ''' </summary>
    Public Function Get_Str_Name(ByVal startIndex As UShort, Optional ByVal source As Byte = 0) As String
        Dim data() As UShort = If(source = 1, ModConfig, IndataConfig)
        Dim b(19) As Byte
        For k As Integer = 0 To 9
            b(2 * k) = CByte(data(startIndex + k) And &HFF)
            b(2 * k + 1) = CByte(data(startIndex + k) >> 8)
        Next
        Return CtrlEncoding().GetString(b).Trim(" "c, ChrW(0))
    End Function

    ''' <summary>
    ''' Packs text into the 10 words at startIndex (IndataConfig; target 1 = ModConfig), first byte
    ''' in the low byte, padded with spaces (&amp;H20).
    ''' </summary>
    Public Sub Set_Str_Name(ByVal startIndex As UShort, ByVal text As String, Optional ByVal target As Byte = 2)
        Dim data() As UShort = If(target = 1, ModConfig, IndataConfig)
        Dim b() As Byte = CtrlEncoding().GetBytes(Str_sd(text, , 20))
        For k As Integer = 0 To 9
            Dim lo As Integer = If(2 * k < b.Length, b(2 * k), &H20)
            Dim hi As Integer = If(2 * k + 1 < b.Length, b(2 * k + 1), &H20)
            data(startIndex + k) = CUShort(hi * 256 + lo)
        Next
    End Sub

    ''' <summary>
    ''' Name of an input as the module has it: cfgIndex is the input's function word in ModConfig.
    ''' Function 1 is a user-defined input, shown with its own text Config_string_define_dis(strIndex);
    ''' other functions show their name (the _50 table from RealTimeData(109) = 50 on).
    ''' </summary>
    Public Function Get_Input_String(ByVal cfgIndex As UShort, ByVal strIndex As UShort, ByVal isInput As Boolean) As String
        Dim code As Integer = ModConfig(cfgIndex)
        If code = 1 Then Return Config_string_define_dis(strIndex)
        If RealTimeData(109) >= 50 Then Return TableText(ByLanguage(Input_50_C, Input_50_E), code)
        Return TableText(ByLanguage(Input_C, Input_E), code)
    End Function

    ''' <summary>
    ''' Function name of an output: cfgIndex is the output's function word (block word +1) in
    ''' ModConfig.
    ''' </summary>
    Public Function Get_Output_String(ByVal cfgIndex As UShort, ByVal strIndex As UShort, ByVal isInput As Boolean) As String
        Dim code As Integer = ModConfig(cfgIndex)
        If RealTimeData(109) >= 50 Then Return TableText(ByLanguage(Output_50_C, Output_50_E), code)
        Return TableText(ByLanguage(Output_C, Output_E), code)
    End Function

    Private Function ByLanguage(ByVal itemsC() As String, ByVal itemsE() As String) As String()
        Return If(Val(InitValue(1)) = 0, itemsC, itemsE)
    End Function

    ''' <summary>
    ''' A code the table does not list shows as "".
    ''' </summary>
    Private Function TableText(ByVal items() As String, ByVal code As Integer) As String
        If code < items.Length Then Return items(code)
        Return ""
    End Function
#End Region

#Region "界面"
    ''' <summary>
    ''' Fills cb with the items of the current language.
    ''' </summary>
    Public Sub AddComboItem(ByVal cb As ComboBox, ByVal itemsC() As String, ByVal itemsE() As String)
        cb.Items.Clear()
        cb.Items.AddRange(ByLanguage(itemsC, itemsE))
    End Sub

    ''' <summary>
    ''' Dot-matrix glyph of one character for the controller's font download, drawn from a font:
    ''' 12 x 12 dots, two bytes per row (leftmost dot in the high bit, 4 spare bits), 24 bytes as in
    ''' Hzk. The glyph goes into Hzk(Wi) and is returned as hex text, two digits per byte.
    ''' </summary>
    Public Function GetZiku(ByVal ch As String) As String
        Dim b(23) As Byte
        ' Drawn on a larger sheet and the ink centred in the 12 x 12 cell, because where a font
        ' (or the fallback font that supplies the character) puts its glyph in the line differs.
        Using bmp As New Bitmap(36, 36), g As Graphics = Graphics.FromImage(bmp), f As New Font("SimSun", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            g.Clear(Color.White)
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
            g.DrawString(ch, f, Brushes.Black, 12, 12, StringFormat.GenericTypographic)
            Dim x0 As Integer = 36, x1 As Integer = -1, y0 As Integer = 36, y1 As Integer = -1
            For y As Integer = 0 To 35
                For x As Integer = 0 To 35
                    If bmp.GetPixel(x, y).GetBrightness() < 0.5 Then
                        x0 = Math.Min(x0, x) : x1 = Math.Max(x1, x) : y0 = Math.Min(y0, y) : y1 = Math.Max(y1, y)
                    End If
                Next
            Next
            Dim ox As Integer = (x0 + x1 + 1 - 12) \ 2
            Dim oy As Integer = (y0 + y1 + 1 - 12) \ 2
            For row As Integer = 0 To 11
                Dim w As Integer = 0
                For col As Integer = 0 To 11
                    Dim x As Integer = col + ox, y As Integer = row + oy
                    If x1 >= 0 AndAlso x >= 0 AndAlso x < 36 AndAlso y >= 0 AndAlso y < 36 AndAlso bmp.GetPixel(x, y).GetBrightness() < 0.5 Then w = w Or (&H8000 >> col)
                Next
                b(2 * row) = CByte(w >> 8)
                b(2 * row + 1) = CByte(w And &HFF)
            Next
        End Using
        Dim s As String = ""
        For k As Integer = 0 To 23
            If Wi >= 0 And Wi <= Hzk.GetUpperBound(0) Then Hzk(Wi, k) = b(k)
            s &= b(k).ToString("X2")
        Next
        Return s
    End Function

    ''' <summary>
    ''' Switches the UI culture and applies the form's localized resources.
    ''' </summary>
    Public Sub changeLanguage(ByVal cultureName As String, ByVal frm As Form)
        LanguageHelper.SetLanguage(cultureName, frm)
    End Sub

    ''' <summary>
    ''' Writes InitValue(0..6) under the keys of InitStr to the settings file that ReadInitValue
    ''' reads. A failed write is passed over so that closing still works.
    ''' </summary>
    Public Sub SaveConfig()
        Try
            Dim lines As New List(Of String) From {"[IXVAVIK]"}
            For i As Integer = 0 To InitStr.Length - 1
                lines.Add(InitStr(i) & "=" & InitValue(i))
            Next
            IO.File.WriteAllLines(ini_ini.IniFile, lines, Text.Encoding.UTF8)
        Catch ex As Exception
        End Try
    End Sub
#End Region
End Module
