' Loads a saved .hgm configuration file into the shared configuration tables and keeps the
' navigation tree's groups in step with the selected node. OpenFile reads the file twice. The
' first pass collects a version number from leading "Ver" fields and the type tag that follows.
' The second pass, chosen by that tag, writes each later field into IndataConfig, the Chinese and
' English string tables and the PLC arrays, and for the IXVAVIK type the version decides where
' each field lands and which defaults are patched in afterwards. Define.Display_Output_Custom is
' held True while a load runs, and TreeView1_AfterSelect expands the group named by the clicked
' node, records its Tag and passes its text on to TreeViewEvents.
Imports System.Windows.Forms.TreeNode
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only if the dialog returns OK; any error after that, from a short field, a bad array
    ''' index or a number that doesn't fit its target, lands in the single Catch, and values already
    ''' written to the arrays stay as they are because nothing is rolled back.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Dim FileName As String
        Dim StrNowLine As String
        Dim FileNumber As Integer
        ' i is the target slot in the flat IXVAVIK layout and j counts skipped header lines. Both are
        ' UInt16, so a count past 65535 throws and ends in the Catch.
        Dim i, j As UInt16
        Dim tempValue As Integer
        ' Number of leading fields to skip in the second pass beyond the first: 1 when a version
        ' was found, else 0, so two fields (version and tag) or one field (tag only) are passed
        ' over.
        Dim ReadLogLen As UInt16
        Dim oOpenFileDialog As New OpenFileDialog()
        Dim InitializeString As String = ""
        ' Four-digit version code built from a "Ver" field; it stays 0 when the file has none,
        ' which sends the IXVAVIK read down the oldest layout and applies every default patch
        ' below.
        Dim tempVersion As Double

        i = 0 : j = 0 : StrNowLine = ""

        ReadLogLen = 0
        oOpenFileDialog.Filter = "config.hgm|*.hgm"
        If oOpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Held True until the load finishes or fails; both exits reset it.
            Define.Display_Output_Custom = True
            FileName = oOpenFileDialog.FileName
            ToolStripTextBox4.Text = FileName
            ToolStripTextBox4.Visible = True
            ' InitValue(1) = 1 picks the English caption; any other value gives the Chinese one.
            ToolStripLabel4.Text = IIf(Define.InitValue(1) = 1, "Config File:", "配置文件：")
            ToolStripLabel4.Visible = True

            Try
                FileNumber = FreeFile()
                FileOpen(FileNumber, FileName, OpenMode.Input) '打开文件

                While Not EOF(FileNumber)
                    ' Input reads one comma- or line-delimited field at a time, so a value
                    ' containing a comma counts as more than one field, here and in the second
                    ' pass.
                    Input(FileNumber, StrNowLine)

                    ' Keeps what follows "= " by starting two characters past the equals sign.
                    ' With no "=" the index is -1, so only the first character is dropped; a field
                    ' that ends in "=" puts the start beyond the string and throws.
                    StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 2)
                    If Mid(StrNowLine, 1, 3) = "Ver" Then
                        tempVersion = Val(Mid(StrNowLine, 4, 1) + Mid(StrNowLine, 6, 1) + Mid(StrNowLine, 8, 1) + Mid(StrNowLine, 10, 1))
                    Else
                        InitializeString = StrNowLine.Trim()
                        Exit While
                    End If
                End While
                If tempVersion > 0 Then
                    ReadLogLen = ReadLogLen + 1
                End If

                FileClose(FileNumber) '关闭文件
                ' The tag selects one of two readers; any other tag is rejected as the wrong file
                ' type and no array is touched.
                If (InitializeString = "IXVAVIK") Then
                    Define.InitValue(0) = InitializeString
                    TALDAVEX6DGMenuItem.Checked = True
                    TALDAVEX6BTBMenuItem.Checked = False
                    FileNumber = FreeFile()
                    ' Reopens from the start so the second pass sees the same fields again,
                    ' including the version and tag fields that j skips.
                    FileOpen(FileNumber, FileName, OpenMode.Input) '打开文件
                    While Not EOF(FileNumber)
                        Input(FileNumber, StrNowLine)
                        ' Unlike the first pass this skips only the "=", so values keep a leading
                        ' space until LTrim below; the PLC marker must read exactly "[PLC]" after
                        ' the "=".
                        StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                        ' The PLC block is read by count from here, and Exit While at its end
                        ' makes it the last part of the file that is read; anything after it is
                        ' ignored.
                        If StrNowLine = "[PLC]" Then
                            '新版本的PLC开始
                            '读取0段定时器
                            For tempValue = 0 To PLC_Timer_Data.Length - 1
                                Input(FileNumber, StrNowLine)
                                ' A field without "=" still uses up its slot: the slot keeps its
                                ' previous value and the loop moves on, so each block's length
                                ' stays fixed by its array size. The later PLC loops follow the
                                ' same rule.
                                If StrNowLine.IndexOf("=") = -1 Then
                                    Continue For
                                End If
                                StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                                PLC_Timer_Data(tempValue) = Val(StrNowLine)

                            Next
                            '读取0段计数器
                            For tempValue = 0 To PLC_Counter_Data.Length - 1
                                Input(FileNumber, StrNowLine)
                                If StrNowLine.IndexOf("=") = -1 Then
                                    Continue For
                                End If
                                StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                                PLC_Counter_Data(tempValue) = Val(StrNowLine)

                            Next
                            '读取功能计数
                            For tempValue = 0 To PLC_Function_Data.Length - 1
                                Input(FileNumber, StrNowLine)
                                If StrNowLine.IndexOf("=") = -1 Then
                                    Continue For
                                End If
                                StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                                ' Every 30th slot starting at 10 (10, 40, … 580) holds a display
                                ' string that goes to one of twenty Config_string fields instead
                                ' of PLC_Function_Data, whose entry at that index is left
                                ' unchanged; the other slots are read as numbers.
                                Select Case tempValue
                                    Case 10
                                        Config_string.函数1显示字符串 = StrNowLine
                                    Case 40
                                        Config_string.函数2显示字符串 = StrNowLine
                                    Case 70
                                        Config_string.函数3显示字符串 = StrNowLine
                                    Case 100
                                        config_string.函数4显示字符串 = StrNowLine
                                    Case 130
                                        config_string.函数5显示字符串 = StrNowLine
                                    Case 160
                                        config_string.函数6显示字符串 = StrNowLine
                                    Case 190
                                        config_string.函数7显示字符串 = StrNowLine
                                    Case 220
                                        config_string.函数8显示字符串 = StrNowLine
                                    Case 250
                                        config_string.函数9显示字符串 = StrNowLine
                                    Case 280
                                        config_string.函数10显示字符串 = StrNowLine
                                    Case 310
                                        config_string.函数11显示字符串 = StrNowLine
                                    Case 340
                                        config_string.函数12显示字符串 = StrNowLine
                                    Case 370
                                        config_string.函数13显示字符串 = StrNowLine
                                    Case 400
                                        config_string.函数14显示字符串 = StrNowLine
                                    Case 430
                                        config_string.函数15显示字符串 = StrNowLine
                                    Case 460
                                        config_string.函数16显示字符串 = StrNowLine
                                    Case 490
                                        config_string.函数17显示字符串 = StrNowLine
                                    Case 520
                                        config_string.函数18显示字符串 = StrNowLine
                                    Case 550
                                        config_string.函数19显示字符串 = StrNowLine
                                    Case 580
                                        config_string.函数20显示字符串 = StrNowLine
                                    Case Else
                                        PLC_Function_Data(tempValue) = Val(StrNowLine)
                                End Select

                            Next
                            '读取PLC_Count
                            Input(FileNumber, StrNowLine)
                            StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                            ' This field has no "=" check, so without one the whole field goes
                            ' through Val; a count of 0 or less skips the logic block.
                            PLC_Count = Val(StrNowLine)
                            If PLC_Count > 0 Then
                                ' PLC_Count rows of 16 bytes are read flat into a temporary buffer
                                ' first; Val results outside 0–255 fail the Byte conversion and
                                ' end in the Catch.
                                Dim TempIndataplc(PLC_Count * 16 - 1) As Byte
                                '开始读取
                                For tempValue = 0 To PLC_Count * 16 - 1
                                    Input(FileNumber, StrNowLine)
                                    If StrNowLine.IndexOf("=") = -1 Then
                                        Continue For
                                    End If
                                    StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                                    TempIndataplc(tempValue) = Val(StrNowLine)
                                Next
                                ' Reshapes the buffer row by row: flat index tempValue * 16 +
                                ' column, so row 2, column 3 comes from element 35.
                                For tempValue = 0 To PLC_Count - 1
                                    For tempValue1 As UInt16 = 0 To 15
                                        PLC_Logic_Data(tempValue, tempValue1) = TempIndataplc((tempValue * 16) + tempValue1)
                                    Next
                                Next
                            End If
                            Exit While
                        End If
                        ' Where the field for the current i lands depends on the version band:
                        ' 1303 and up, 1300–1302, 1202–1299, and below 1202, which also covers
                        ' files with no version.
                        If tempVersion >= 1303 Then
                            ' With ReadLogLen = 1, j takes the values 0 and 1 on the first two
                            ' fields, and storing starts with the third.
                            If j > ReadLogLen Then
                                ' Slots 0–2212 go straight to IndataConfig. For files older than
                                ' the listed versions, i is pushed forward after certain slots so
                                ' the next field lands past a gap those files don't contain; the
                                ' gap slots keep their earlier values.
                                If i < 2213 Then '单片机固件
                                    IndataConfig(i) = LTrim(StrNowLine)

                                    ' Example: with version 1317, the field stored at 80 sets i to
                                    ' 121, the increment below makes it 122, so slots 81–121 are
                                    ' skipped.
                                    If ((tempVersion < 1318) And ((i = 80))) Then
                                        i = 121
                                    End If
                                    If ((tempVersion < 1319) And ((i = 1258))) Then
                                        i = 1434
                                    End If
                                    ' Same rule for versions below 1319: after 1534 the next field
                                    ' goes to 1574, and after 1673 to 1713.
                                    If ((tempVersion < 1319)) Then
                                        If (i = 1534) Then
                                            i = 1534 + 39
                                        End If
                                        If (i = 1673) Then
                                            i = 1673 + 39
                                        End If
                                    End If
                                    ' After 1962 the next field goes to 2213, the first Chinese
                                    ' string slot, passing over the rest of the IndataConfig
                                    ' range.
                                    If (tempVersion < 1318) And ((i = 1962)) Then
                                        i = 1962 + 250
                                    End If
                                Else
                                    ' Slots 2213–2358 are the 146 Chinese strings (index i -
                                    ' 2213); older versions jump from 2338 or 2342 straight to
                                    ' 2359, the first English slot.
                                    If i < 2213 + 146 Then '设置的语言
                                        Config_string_define_CN(i - 2213) = LTrim(StrNowLine)
                                        If ((tempVersion < 1318) And ((i = 2338))) Then
                                            i = 2338 + 20
                                        End If
                                        If ((tempVersion < 1319) And ((i = 2342))) Then
                                            i = 2358
                                        End If
                                    Else
                                        ' Slots 2359–2504 are the 146 English strings (index i -
                                        ' 2359); older versions end this table early at 2484 or
                                        ' 2488. Fields beyond 2504 are counted but not stored.
                                        If i < 2213 + 146 * 2 Then
                                            Config_string_define_US(i - 2213 - 146) = LTrim(StrNowLine)
                                            If ((tempVersion < 1318) And ((i = 2484))) Then
                                                i = 2484 + 20
                                            End If
                                            If ((tempVersion < 1319) And ((i = 2488))) Then
                                                i = 2504
                                            End If
                                        End If
                                    End If
                                End If
                                ' Runs after any jump above, which is why each jump targets one
                                ' slot before the place of the next field.
                                i = i + 1
                            Else
                                j = j + 1
                            End If
                        Else
                            If tempVersion >= 1300 Then
                                If j > ReadLogLen Then
                                    ' Slots 0–1712 are direct. The field arriving at 1713 is
                                    ' dropped: i is set to 2212, and the increment makes the next
                                    ' field go to Chinese slot 0.
                                    If i < 1713 Then
                                        IndataConfig(i) = LTrim(StrNowLine)
                                    Else
                                        If i < 2213 Then
                                            i = 2212
                                        Else
                                            If i < 2213 + 146 Then
                                                Config_string_define_CN(i - 2213) = LTrim(StrNowLine)
                                            Else
                                                If i < 2213 + 146 * 2 Then
                                                    Config_string_define_US(i - 2213 - 146) = LTrim(StrNowLine)
                                                End If
                                            End If
                                        End If
                                    End If
                                    i = i + 1
                                Else
                                    j = j + 1
                                End If
                            Else
                                If tempVersion >= 1202 Then
                                    If j > ReadLogLen Then
                                        ' Fields 0–1171 are spread over IndataConfig with offsets:
                                        ' 1084–1171 go to 1320–1407, 996–1083 to 1218–1305,
                                        ' 420–995 to 450–1025, 0–284 and 300–419 stay in place,
                                        ' and 285–299 are read but discarded.
                                        If i < 1172 Then
                                            If i >= 1084 Then
                                                IndataConfig(i + 236) = LTrim(StrNowLine)
                                            Else
                                                If i >= 996 Then
                                                    IndataConfig(i + 222) = LTrim(StrNowLine)
                                                Else
                                                    If i >= 420 Then
                                                        IndataConfig(i + 30) = LTrim(StrNowLine)
                                                    Else
                                                        If i >= 285 And i < 300 Then

                                                        Else
                                                            IndataConfig(i) = LTrim(StrNowLine)
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        Else
                                            ' Fields 1172–1317 fill Chinese strings 0–145; fields
                                            ' 1318–1443 fill English strings from index 20 up (i -
                                            ' 1298), so English entries 0–19 keep their previous
                                            ' values.
                                            If i < 1318 Then
                                                Config_string_define_CN(i - 1172) = LTrim(StrNowLine)
                                            Else
                                                If i < 1444 Then
                                                    Config_string_define_US(i - 1298) = LTrim(StrNowLine)
                                                End If
                                            End If
                                        End If
                                        i = i + 1
                                    Else
                                        j = j + 1
                                    End If
                                Else
                                    ' Oldest layout: 0–1434 direct, the field at 1435 dropped as
                                    ' it moves i to 2213, then the Chinese and English tables as
                                    ' in the 1300 band.
                                    If j > ReadLogLen Then
                                        If i < 1435 Then
                                            IndataConfig(i) = LTrim(StrNowLine)
                                        Else
                                            If i < 2213 Then
                                                i = 2212
                                            Else
                                                If i < 2213 + 146 Then
                                                    Config_string_define_CN(i - 2213) = LTrim(StrNowLine)
                                                Else
                                                    If i < 2213 + 146 * 2 Then
                                                        Config_string_define_US(i - 2213 - 146) = LTrim(StrNowLine)
                                                    End If
                                                End If
                                            End If
                                        End If
                                        i = i + 1
                                    Else
                                        j = j + 1
                                    End If
                                End If
                            End If
                        End If
                    End While
                    '加入补偿信息处理======================================================V1319以前的版本 8+4+1+5+3+1
                    If ((tempVersion <= 1318)) Then '1315.1.2版本起加入补偿
                        ' For files up to 1318, values read into 244–249, 1133 and 1134 are copied
                        ' into slots 78, 79, 89, 90, 100, 101, 111 and 112, and 76, 77 and 80 get
                        ' fixed values. The copies run before the blocks below write from 1135 up,
                        ' so the sources still hold what was read from the file.
                        IndataConfig(78) = IndataConfig(244)
                        IndataConfig(78 + 1) = IndataConfig(244 + 1)
                        IndataConfig(78 + 11) = IndataConfig(244 + 2)
                        IndataConfig(78 + 12) = IndataConfig(244 + 3)
                        IndataConfig(78 + 22) = IndataConfig(244 + 4)
                        IndataConfig(78 + 23) = IndataConfig(244 + 5)
                        IndataConfig(78 + 33) = IndataConfig(1133)
                        IndataConfig(78 + 34) = IndataConfig(1134)
                        IndataConfig(78 - 2) = 0
                        IndataConfig(78 - 1) = 0
                        IndataConfig(78 + 2) = 5

                    End If
                    ' Each block applies to all versions up to its limit, so a 1315 file receives
                    ' all four; the default blocks write separate ranges (1180–1186, 1169–1179,
                    ' 1135 onward), and their order does not change the result.
                    If ((tempVersion <= 1319)) Then '1315.1.3加入新功能
                        IndataConfig(1173 + 7) = 1
                        IndataConfig(1173 + 8) = 50
                        IndataConfig(1173 + 9) = 50
                        IndataConfig(1173 + 10) = 0
                        IndataConfig(1173 + 11) = 0
                        IndataConfig(1173 + 12) = 30
                        IndataConfig(1173 + 13) = 10
                    End If
                    If ((tempVersion <= 1316)) Then '13.16加入新功能
                        IndataConfig(1169) = 100
                        IndataConfig(1169 + 1) = 100
                        IndataConfig(1169 + 2) = 100
                        IndataConfig(1169 + 3) = 276
                        IndataConfig(1169 + 4) = 210
                        IndataConfig(1169 + 5) = 20
                        IndataConfig(1169 + 6) = 20
                        IndataConfig(1169 + 7) = 1
                        IndataConfig(1169 + 8) = 600
                        IndataConfig(1169 + 9) = 16
                        IndataConfig(1169 + 10) = 0

                    End If
                    If ((tempVersion <= 1315)) Then '13.15加入立体声功能
                        IndataConfig(1135) = 1
                        IndataConfig(1135 + 1) = 0
                        IndataConfig(1135 + 2) = 0
                        IndataConfig(1135 + 3) = 0
                        IndataConfig(1135 + 4) = 0
                        IndataConfig(1135 + 5) = 0
                        IndataConfig(1135 + 6) = 0
                        IndataConfig(1135 + 7) = 0
                        IndataConfig(1135 + 8) = 0
                        IndataConfig(1135 + 9) = 0
                        IndataConfig(1135 + 10) = 0
                        IndataConfig(1135 + 11) = 0
                        IndataConfig(1135 + 12) = 50
                        IndataConfig(1135 + 13) = 20
                        IndataConfig(1135 + 14) = 1
                        IndataConfig(1135 + 15) = 0
                        IndataConfig(1135 + 16) = 30
                        IndataConfig(1135 + 17) = 20
                        IndataConfig(1135 + 18) = 1
                        IndataConfig(1135 + 19) = 0
                        IndataConfig(1135 + 20) = 50
                        IndataConfig(1135 + 21) = 20
                        IndataConfig(1135 + 22) = 1
                        IndataConfig(1135 + 23) = 0
                        IndataConfig(1135 + 24) = 30
                        IndataConfig(1135 + 25) = 20
                        IndataConfig(1135 + 26) = 1
                        IndataConfig(1135 + 27) = 1
                        IndataConfig(1135 + 28) = 1
                        IndataConfig(1135 + 29) = 5
                        IndataConfig(1135 + 30) = 100
                        IndataConfig(1135 + 32) = 85
                    End If
                    FileClose(FileNumber)
                    '读取本地数据

                    For i = 0 To 145
                        ' Rebuilds the 146 active strings from one table: InitValue(1) = 0 picks
                        ' Chinese, any other value English.
                        If InitValue(1) = 0 Then
                            Config_string_define(i) = Config_string_define_CN(i)
                        Else
                            Config_string_define(i) = Config_string_define_US(i)
                        End If
                    Next
                    ' OpenFileNowFlag stays True only while the menu click below is performed and
                    ' is cleared once it returns.
                    OpenFileNowFlag = True
                    ' fr.Enabled is changed twice while ReadWriteFlag is 1, and the flag is back
                    ' to 0 right after the pair.
                    ReadWriteFlag = 1
                    fr.Enabled = False : fr.Enabled = True
                    ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
                    ' Performs the IXVAVIK menu item's Click as if the user chose it, after its
                    ' check mark was set above.
                    TALDAVEX6DGMenuItem.PerformClick()
                    OpenFileNowFlag = False
                ElseIf (InitializeString = "IXVAVIK-BTB") Then
                    Define.InitValue(0) = InitializeString
                    TALDAVEX6DGMenuItem.Checked = False
                    TALDAVEX6BTBMenuItem.Checked = True
                    FileNumber = FreeFile()
                    FileOpen(FileNumber, FileName, OpenMode.Input) '打开文件
                    ' IXVAVIK-BTB files have one fixed layout with no version mapping and no PLC
                    ' block. i and j are still 0 here.
                    While Not EOF(FileNumber)
                        Input(FileNumber, StrNowLine)
                        StrNowLine = StrNowLine.Substring(StrNowLine.IndexOf("=") + 1)
                        ' Fields after the skipped ones fill IndataConfig from 1003 (i + 1003): i
                        ' = 0 goes to 1003 and i = 1209 to 2212; later fields are counted but not
                        ' stored. This type rebuilds no string tables and performs no menu click.
                        If (j > ReadLogLen) Then
                            If (i < 4 * 300 + 10) Then '单片机固件
                                IndataConfig(i + 4 * 250 + 3) = LTrim(StrNowLine)
                            End If
                            i = i + 1
                        Else
                            j = j + 1
                        End If
                    End While
                    FileClose(FileNumber)

                    ReadWriteFlag = 1
                    fr.Enabled = False : fr.Enabled = True
                    ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
                Else
                    ' The tag matched neither reader, so the arrays are left as they were.
                    MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.提示))
                    FileClose(FileNumber)
                End If
                Define.Display_Output_Custom = False

            Catch
                ' The flag is reset here as well because the reset after the branches is skipped
                ' when an exception is thrown.
                Define.Display_Output_Custom = False
                MsgBox(Common.Info(ParaSet.info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.提示))
                FileClose(FileNumber)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Closing the main form runs its normal closing events.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Only the three top-level captions, in Chinese or English, change which group is expanded;
    ''' any other node leaves the tree as it is, but every selection still closes fr, stores the
    ''' node's Tag and calls TreeViewEvents.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        fr.Close()


        Select Case e.Node.Text
            Case "模块配置", "Edit Config"
                ' Nodes(0), Nodes(1) and Nodes(2) are taken by position, so the groups must stay
                ' in this order in the tree.
                TreeView1.Nodes(0).Expand()
                TreeView1.Nodes(1).Collapse()
                ' For IXVAVIK-BTB and -EDG (the reduced trees) the third group is collapsed or
                ' expanded only when PNodeIndex = 2 and ChildIndex = 1.
                If (PNodeIndex = 2 And ChildIndex = 1) Or (Define.InitValue(0) = "IXVAVIK") Then
                    TreeView1.Nodes(2).Collapse()
                End If
            Case "模块监控", "Module Monitoring"
                TreeView1.Nodes(0).Collapse()
                TreeView1.Nodes(1).Expand()
                If (PNodeIndex = 2 And ChildIndex = 1) Or (Define.InitValue(0) = "IXVAVIK") Then
                    TreeView1.Nodes(2).Collapse()
                End If
            Case "模块校准", "Module Adjust"
                TreeView1.Nodes(0).Collapse()
                TreeView1.Nodes(1).Collapse()
                If (PNodeIndex = 2 And ChildIndex = 1) Or (Define.InitValue(0) = "IXVAVIK") Then
                    TreeView1.Nodes(2).Expand()
                End If
        End Select
        ' Stored before TreeViewEvents runs, so anything it reads from Define.Tag_treeview already
        ' belongs to the new node.
        Define.Tag_treeview = e.Node.Tag
        Call TreeViewEvents(e.Node.Text)
    End Sub

End Class
