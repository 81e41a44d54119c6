''' <summary>
''' The program settings (InitValue) in a plain INI file beside the program, one "key=value" line
''' per InitStr label. Common.SaveConfig writes it.
''' </summary>
Module ini_ini
    Public IniFile As String = IO.Path.Combine(Application.StartupPath, "IXVAVIK.ini")

    ''' <summary>
    ''' Used for a missing file, key or value: model IXVAVIK, Chinese, no port (the port list then
    ''' starts on USB), 9600 baud, no technician or engineer entries.
    ''' </summary>
    Private ReadOnly InitDefault() As String = {TALDAVEX6DGStr, "0", "", "9600", "", "", ""}

    ''' <summary>
    ''' Fills InitValue(0..6) from the settings file.
    ''' </summary>
    Public Sub ReadInitValue()
        Dim keys As New Dictionary(Of String, String)
        If IO.File.Exists(IniFile) Then
            For Each line As String In IO.File.ReadAllLines(IniFile, Text.Encoding.UTF8)
                Dim p As Integer = line.IndexOf("="c)
                If p > 0 Then keys(line.Substring(0, p).Trim()) = line.Substring(p + 1).Trim()
            Next
        End If
        For i As Integer = 0 To InitStr.Length - 1
            Dim v As String = ""
            keys.TryGetValue(InitStr(i), v)
            InitValue(i) = If(String.IsNullOrEmpty(v), InitDefault(i), v)
        Next
    End Sub

    ''' <summary>
    ''' Starts the character lists Frm_Input checks display texts against (the controller font's
    ''' own characters are not known to the program) and an empty glyph queue for GetZiku.
    ''' </summary>
    Public Sub ReadWords()
        StrWord = ""
        OtherStrWord = ""
        LabelStrWord = ""
        LabelStrWordUcode = ""
        ByteNum = ""
        Wi = 0
    End Sub
End Module
