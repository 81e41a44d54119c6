' Checks a web page for the newest manual version, starts a blank controller configuration, and
' prints the current configuration. GetPage stands alone and reports failure through NetErr. The
' new-configuration handler refills IndataConfig from initConfig and stores the chosen model in
' InitValue(0). PrintConfig reads that model to decide whether the register list is written and
' which document title is used. It first writes name=value lines into PrintConfigTemp.hgm in the
' startup folder, then shows page setup and a print preview for a PrintDocument whose PrintPage
' event goes to pd_PrintPage.
Imports IXVAVIK.Initial_Value
Imports IXVAVIK.ini_ini
Imports IXVAVIK.PublicDelare
Imports IXVAVIK.CAN
Imports IXVAVIK.Mod_PLCReadWrite
Imports IXVAVIK.Define
Imports IXVAVIK.TALDAVEX6MainF
Imports IXVAVIK.ParaSet
Imports System.IO.Ports
Imports System.Net
Imports System.IO
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions



Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads the page at WebUrl and returns the version text of the first IXVAVIK manual link
    ''' found; sets NetErr.
    ''' </summary>
    Public Function GetPage(ByVal WebUrl As String) As String
        Dim myWebClient As System.Net.HttpWebRequest
        Dim myWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myuri As Uri = New Uri(WebUrl)
        Dim myReader As System.IO.StreamReader = Nothing
        ' The lazy group stops at the first .rar followed by a double quote, so a line holding
        ' several links yields only the first one. The dots are unescaped and match any character.
        Dim pattern As String = "soft/shuomingshu/IXVAVIK(.*?).rar" & Chr(34)
        Dim pattern1 As String = "soft/shuomingshu/IXVAVIK"
        Dim MyRegex As Regex = New Regex((pattern), RegexOptions.Multiline)
        Dim actName As String = ""
        Try
            ' Create returns a WebRequest that is assigned to an HttpWebRequest. KeepAlive False
            ' closes the connection after this single request. The Uri is built before the Try, so
            ' a malformed address throws to the caller instead of setting NetErr.
            myWebClient = HttpWebRequest.Create(myuri)
            myWebClient.Method = "GET"
            myWebClient.KeepAlive = False
            myWebResponse = myWebClient.GetResponse
            myReader = New System.IO.StreamReader(myWebResponse.GetResponseStream, System.Text.Encoding.GetEncoding("GB2312"))
            '逐行读取信息
            While Not myReader.EndOfStream
                actName = myReader.ReadLine  '读取HTML信息
                ' Each line without a match resets actName, so a page with no link returns an
                ' empty string.
                If MyRegex.IsMatch(actName) Then
                    actName = MyRegex.Match(actName).Value
                    ' Because the regex dots match any character, a match can lack the literal
                    ' .rar suffix. Such a match is kept whole and scanning goes on, so it is
                    ' returned only if no later line resets it.
                    If actName.Contains(".rar" & Chr(34)) Then
                        ' Strips the fixed prefix and suffix to leave only the version part, e.g.
                        ' soft/shuomingshu/TALDAVEX6V2.1.rar" becomes V2.1.
                        actName = actName.Replace(pattern1, "")
                        actName = actName.Replace(".rar" & Chr(34), "")
                        Exit While
                    End If
                Else
                    actName = ""
                End If
            End While
            myWebResponse.Close()
            ' NetErr False means only that the page was read, not that a version was found;
            ' callers still have to check for an empty result.
            NetErr = False
            Return actName
        Catch ex As Exception
            ' On a network or read failure the text gathered so far is returned, which may be a
            ' raw HTML line rather than a version.
            NetErr = True
            Return actName
        Finally
            ' Runs on both paths, so a reader or response opened before a failure is still closed.
            If myReader IsNot Nothing Then myReader.Close()
            If myWebResponse IsNot Nothing Then myWebResponse.Close()
        End Try

    End Function



    '新建一个配置文件
    Private Sub NewConfigMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TALDAVEX6DGMenuItem1.Click, TALDAVEX6DGMenuItem2.Click, TALDAVEX6BTBMenuItem1.Click, TALDAVEX6BTBMenuItem2.Click
        Dim Controller_text As String = ""
        ' Declining the prompt leaves the current configuration untouched; everything below
        ' replaces it.
        If MsgBox(Info(ParaSet.info_Text.新建), vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) <> vbOK Then
            Exit Sub
        End If
        Dim Value As ToolStripMenuItem
        ' All four handled items are ToolStripMenuItems, and the item's Name picks the model
        ' below.
        Value = CType(sender, ToolStripMenuItem)
        Call Initial_Value.InitConfig_Init()
        ' After InitConfig_Init, initConfig is copied into IndataConfig starting at index 0, and
        ' Config_To_String(2) then runs on the new data.
        Call initConfig.CopyTo(IndataConfig, 0)
        Call Config_To_String(2)
        ' ReadWriteFlag is 1 only while fr is disabled and re-enabled, so code reacting to that
        ' toggle can tell it came from a new configuration. PrintConfig does the same with 2.
        ReadWriteFlag = 1
        fr.Enabled = False
        fr.Enabled = True
        ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
        ' The two DG items produce the same IXVAVIK setup and the two BTB items the same
        ' IXVAVIK-BTB setup. The BTB model gets its own tree text from TreeLanguage_TALDAVEX6BTB.
        Select Case Value.Name
            Case "TALDAVEX6DGMenuItem1"
                Controller_text = "IXVAVIK"
                ' InitValue(0) is the model the print routine checks; only exactly "IXVAVIK" prints
                ' the register list.
                InitValue(0) = Controller_text
                Text = Controller_text '标题栏
                TreeLanguage()
            Case "TALDAVEX6DGMenuItem2"
                Controller_text = "IXVAVIK"
                InitValue(0) = Controller_text
                Text = Controller_text '标题栏
                TreeLanguage()
            Case "TALDAVEX6BTBMenuItem1"
                Controller_text = "IXVAVIK-BTB"
                InitValue(0) = Controller_text
                Text = Controller_text '标题栏
                TreeLanguage_TALDAVEX6BTB()
            Case "TALDAVEX6BTBMenuItem2"
                Controller_text = "IXVAVIK-BTB"
                InitValue(0) = Controller_text
                Text = Controller_text '标题栏
                TreeLanguage_TALDAVEX6BTB()
        End Select


        ' Clears and hides the fourth toolbar box and label, expands the tree's first root node
        ' and selects it, then restarts PLC_Count at 0.
        ToolStripTextBox4.Visible = False
        ToolStripLabel4.Visible = False
        ToolStripTextBox4.Text = ""
        TreeView1.Nodes.Item(0).Expand()  '展开第一个父节点
        TreeView1.SelectedNode = TreeView1.Nodes.Item(0)
        PLC_Count = 0
    End Sub

    Private Sub 打印PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印PToolStripMenuItem.Click
        ' Fun_Name_init runs before each print, ahead of the GetName call PrintConfig makes for
        ' every line.
        Initial_Value.Fun_Name_init()
        Call PrintConfig()
    End Sub
    '打印
    Private Sub PrintConfig()
        Dim num As Integer
        Dim TEMP As String = ""
        Dim i, j As Integer
        ' TempString is indexed by the output line j rather than by the register number. Lines
        ' print in j order, and slots left Nothing print nothing. The 2501 slots cover j up to
        ' 2258 from this loop.
        Dim TempString(2500) As String
        i = 0
        j = 0
        '打印时生成文件，文件名：printConfigTemp.hgm
        Try
            num = FreeFile()
            ' OpenMode.Output creates or overwrites the file each time, so it only ever holds the
            ' latest print.
            FileOpen(num, System.Windows.Forms.Application.StartupPath & "\" & "PrintConfigTemp.hgm", OpenMode.Output)
            ReadWriteFlag = 2
            fr.Enabled = False
            fr.Enabled = True '刷新前端窗体顺序
            ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.

            ' InitValue(1) of 0 selects the Chinese header and the _C lookup tables throughout;
            ' any other value selects the English header and the _E tables.
            If InitValue(1) = 0 Then
                Print(num, "控制器型号=" & InitValue(0) & vbCrLf)
            Else
                Print(num, "Controller Type=" & InitValue(0) & vbCrLf)
            End If
            If InitValue(0) = "IXVAVIK" Then
                ' Registers 0 to 2358 are visited, with jumps inside the input blocks. j equals i
                ' below 316, then is i minus 10 up to i minus 100, so the registers jumped over
                ' leave no gaps in the output.
                For i = 0 To 2358 Step 1
                    ' 32768 and larger values go through Cint16; smaller ones take the unsigned path.
                    If IndataConfig(i) >= 32768 Then
                        TEMP = GetName(i) & "=" & CStr(Cint16(IndataConfig(i)))
                    Else
                        TEMP = GetName(i) & "=" & CStr(CUInt(IndataConfig(i)))
                    End If
                    Select Case i
                        ' Select Case takes the first range that matches, so Is < 2213 further
                        ' down only catches 461 to 2212.
                        Case Is < 316
                            j = i
                        Case 316 To 325
                            j = i
                            ' Assigning i inside the For makes the loop skip the rest of this
                            ' range; only i = 316 is written here and the next pass starts at 326.
                            ' The blocks below repeat this every 15 registers, with j shifted 10
                            ' further down each time. So each input prints only its five settings; the
                            ' text words after them are skipped or overwritten by the next input.
                            i = 325
                        ' Example: i = 326 gives j = 316, replacing the line the i = 316 pass
                        ' stored, and i = 331 gives j = 321.
                        Case 326 To 331
                            j = i - 10
                        Case 332 To 340
                            j = i - 10
                            i = 340
                        Case 341 To 346
                            j = i - 20
                        Case 347 To 355
                            j = i - 20
                            i = 355
                        Case 356 To 361
                            j = i - 30
                        Case 362 To 370
                            j = i - 30
                            i = 370
                        Case 371 To 376
                            j = i - 40
                        Case 377 To 385
                            j = i - 40
                            i = 385
                        Case 386 To 391
                            j = i - 50
                        Case 392 To 400
                            j = i - 50
                            i = 400
                        Case 401 To 406
                            j = i - 60
                        Case 407 To 415
                            j = i - 60
                            i = 415
                        Case 416 To 421
                            j = i - 70
                        Case 422 To 430
                            j = i - 70
                            i = 430
                        Case 431 To 436
                            j = i - 80
                        Case 437 To 445
                            j = i - 80
                            i = 445
                        Case 446 To 451
                            j = i - 90
                        Case 452 To 460
                            j = i - 90
                            i = 460
                        Case Is < 2213
                            j = i - 100
                        ' From 2213 on the value text comes from Config_string_define at offset i
                        ' - 2213. For example, i = 2213 reads entry 0 and i = 2358 reads entry
                        ' 145, printed at j = 2113 to 2258.
                        Case 2213 To 2358
                            j = i - 100
                            TEMP = GetName(i) & "=" & Config_string_define(i - 2213)
                        Case 2359 To 2504
                            j = i - 100
                            TEMP = GetName(i) & "=" & Config_string_define(i - 2213)
                        Case Else
                            Continue For
                    End Select
                    Try
                    ' The type-specific tables are keyed on i - 1, while the name and value still
                    ' come from register i. For example, i = 225 matches Case 224 and prints
                    ' IndataConfig(225) through the language table. Where the block above has just
                    ' moved i to a range end, the test uses that new i. So i = 325 (moved from
                    ' 316) matches Case 324, and TEMP is rebuilt from register 325.
                    Select Case i - 1
                        Case 1, 4, 8, 12, 16, 20, 24, 28, 32, 36, 40, 44, 48, 52, 56, 128, 131, 135, 139, 143, 147, 151, 155, 159, 163, 167, 171, 175, 179, 183, 191, 195, 199, 203, 207, 211, 215, 219, 223, 227, 231, 235, 239, 249, 252, 255, 271, 272, 273, 274, 275, 276, 632, 633
                            ' Values other than 0 and 1 match neither branch and keep the plain
                            ' number set before this Select.
                            If InitValue(1) = 0 Then
                                If IndataConfig(i) = 0 Then
                                    TEMP = GetName(i) & "=" & "不使能"
                                ElseIf IndataConfig(i) = 1 Then
                                    TEMP = GetName(i) & "=" & "使能"
                                End If
                            Else
                                If IndataConfig(i) = 0 Then
                                    TEMP = GetName(i) & "=" & "UnEnable"
                                ElseIf IndataConfig(i) = 1 Then
                                    TEMP = GetName(i) & "=" & "Enable"
                                End If


                            End If
                        Case 224
                            If InitValue(1) = 0 Then
                                ' Lookup tables are indexed by the raw register value.
                                TEMP = GetName(i) & "=" & Language_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & Language_E(IndataConfig(i))
                            End If
                        Case 485
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & GOV_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & GOV_E(IndataConfig(i))
                            End If
                        Case 493
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & AVR_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & AVR_E(IndataConfig(i))
                            End If
                        Case 479
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & GOV_ADJ_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & GOV_ADJ_E(IndataConfig(i))
                            End If
                        Case 480
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & AVR_ADJ_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & AVR_ADJ_E(IndataConfig(i))
                            End If

                        Case 7, 11, 15, 19, 23, 27, 31, 35, 39, 43, 47, 51, 55, 59 '报警类型
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & AlarmType_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & AlarmType_E(IndataConfig(i))
                            End If

                        Case 184, 134, 136, 138, 140, 142, 144, 146, 148, 150, 152, 154, 156, 158, 160, 162, 164, 166, 168, 170, 172, 174, 176, 178, 180, 218, 221, 230, 232, 247, 262, 277, 292, 307, 322, 337, 352, 367, 381, 385, 389, 393, 397, 401, 405, 409, 413, 417, 421, 425, 429, 433, 437
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & AlarmType_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & AlarmType_E(IndataConfig(i))
                            End If

                        Case 234, 264, 279, 294, 309, 324, 339, 354, 369, 527, 532, 537, 542, 547, 552, 557, 562, 567, 572, 577, 582, 587, 592, 597, 602, 607, 612, 617, 622, 627, 637, 642, 647, 652, 657, 662, 667, 672, 677, 682
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & AlarmType_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & AlarmType_E(IndataConfig(i))
                            End If

                        ' RealTimeData(109) is a live value, not part of IndataConfig, so the same
                        ' configuration can print with different input names depending on it.
                        Case 246, 261, 291, 306, 321, 336, 351, 366, 524, 529, 534, 539, 544, 549, 554, 559, 564, 569, 574, 579, 584, 589, 594, 599, 604, 609, 614, 619, 624, 629, 634, 639, 644, 649, 654, 659, 664, 669, 674, 679
                            If InitValue(1) = 0 Then
                                If RealTimeData(109) >= 50 Then  '调整开关量输入、输出的名称 配置文件必须重启系统
                                    TEMP = GetName(i) & "=" & Input_50_C(IndataConfig(i))
                                Else
                                    TEMP = GetName(i) & "=" & Input_C(IndataConfig(i))
                                End If
                            Else
                                If RealTimeData(109) >= 50 Then
                                    TEMP = GetName(i) & "=" & Input_50_E(IndataConfig(i))
                                Else
                                    TEMP = GetName(i) & "=" & Input_E(IndataConfig(i))
                                End If
                            End If
                        Case 525, 530, 535, 540, 545, 550, 555, 560, 565, 570, 575, 580, 585, 590, 595, 600, 605, 610, 615, 620, 625, 630, 635, 640, 645, 650, 655, 660, 665, 670, 675, 680
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & InputAv_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & InputAv_E(IndataConfig(i))
                            End If
                        Case 233, 248, 263, 278, 293, 308, 323, 338, 353, 368, 526, 531, 536, 541, 546, 551, 556, 561, 566, 571, 576, 581, 586, 591, 596, 601, 606, 611, 616, 621, 626, 631, 636, 641, 646, 651, 656, 661, 666, 671, 676, 681
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & InputRange_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & InputRange_E(IndataConfig(i))
                            End If
                        Case 382, 386, 390, 394, 398, 402, 406, 410, 414, 418, 422, 426, 430, 434, 438, 685, 689, 693, 697, 701, 705, 709, 713, 717, 721, 725, 729, 733, 737, 741, 745, 749, 753, 757, 761, 765, 769, 773, 777, 781, 785, 789, 793, 797, 801, 805, 809, 813, 817, 821, 825, 829, 833, 837, 841, 845, 849, 853, 857, 861, 865, 869, 873, 877, 881, 885, 889, 893, 897, 901, 905, 909, 913, 917, 921, 925, 929, 933, 937 '调整开关量输入、输出的名称 配置文件必须重启系统
                            If InitValue(1) = 0 Then
                                If RealTimeData(109) >= 50 Then
                                    TEMP = GetName(i) & "=" & Output_50_C(IndataConfig(i))
                                Else
                                    TEMP = GetName(i) & "=" & Output_C(IndataConfig(i))
                                End If
                            Else
                                If RealTimeData(109) >= 50 Then
                                    TEMP = GetName(i) & "=" & Output_50_E(IndataConfig(i))
                                Else
                                    TEMP = GetName(i) & "=" & Output_E(IndataConfig(i))
                                End If
                            End If


                        Case 684, 688, 692, 696, 700, 704, 708, 712, 716, 720, 724, 728, 732, 736, 740, 744, 748, 752, 756, 760, 764, 768, 772, 776, 780, 784, 788, 792, 796, 800, 804, 808, 812, 816, 820, 824, 828, 832, 836, 840, 844, 848, 852, 856, 860, 864, 868, 872, 876, 880, 884, 888, 892, 896, 900, 904, 908, 912, 916, 920, 924, 928, 932, 936
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & OutputAv_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & OutputAv_E(IndataConfig(i))
                            End If

                        Case 814, 818, 822, 826, 830, 834, 838, 842, 846, 850, 854, 858, 862, 866, 870, 874, 878, 882, 886, 890, 894, 898, 902, 906, 910, 914, 918, 922, 926, 930, 934, 938
                            If InitValue(1) = 0 Then
                                TEMP = GetName(i) & "=" & LED_C(IndataConfig(i))
                            Else
                                TEMP = GetName(i) & "=" & LED_E(IndataConfig(i))
                            End If

                        ' Scaled by ten with one decimal: a stored 235 prints as 23.5.
                        Case 0, 6, 10, 14, 18, 22, 26, 30, 34, 38, 42, 46, 50, 54, 57, 58, 73, 81, 85, 89, 93, 97, 101, 105, 109, 113, 117, 121, 125, 193, 196, 200, 201, 210, 214, 217, 220, 226, 229
                            TEMP = GetName(i) & "=" & Format(IndataConfig(i) / 10, "0.0")
                        ' Scaled by a hundred with two decimals: a stored 1234 prints as 12.34.
                        Case 53, 2291, 2298, 2305, 2312, 2319
                            TEMP = GetName(i) & "=" & Format(IndataConfig(i) / 100, "0.00")
                    End Select
                    Catch ex As IndexOutOfRangeException
                        ' These lists follow an older register layout, so a text word or another
                        ' field's value can fall outside the table: it keeps the number set above.
                    End Try
                    ' A write to TempString(j) replaces whatever an earlier register stored at the
                    ' same j.
                    TempString(j) = TEMP
                Next
            End If
            ' Only slot 2500 would print without a trailing CRLF, and j never reaches it, so every
            ' line from the loop ends with a line break. For any other model the array stays empty
            ' and the file holds only the header line.
            For i = 0 To TempString.GetUpperBound(0)
                If TempString(i) Is Nothing Then

                Else
                    If i = TempString.GetUpperBound(0) Then
                        Print(num, TempString(i))
                    Else
                        Print(num, TempString(i) & vbCrLf)
                    End If
                End If
            Next

            FileClose(num)
        Catch ex As Exception
            ' An error while writing closes the file, shows the message and skips the printing
            ' step, so no preview is opened.
            FileClose(num)
            MsgBox(Info(ParaSet.info_Text.打印发生错误))
            Exit Sub
        End Try

        Try
            ' printFont and PageNum are form fields shared with the page handler, and PageNum
            ' restarts at 0 for each print job.
            printFont = New Font("Arial", 10) '设定打印字体
            Dim pd As New PrintDocument
            AddHandler pd.PrintPage, AddressOf Me.pd_PrintPage
            PageNum = 0

            ' Any model other than exactly "IXVAVIK" gets the RPU560 titles.
            If InitValue(0) = "IXVAVIK" Then
                If InitValue(1) = 0 Then
                    pd.DocumentName = "TALDAVEX6模块配置清单"     '打印预览时的标题
                Else
                    pd.DocumentName = "IXVAVIK Configuration"     '打印预览时的标题
                End If

            Else
                If InitValue(1) = 0 Then
                    pd.DocumentName = "RPU560模块配置清单"     '打印预览时的标题
                Else
                    pd.DocumentName = "RPU560 Configuration"     '打印预览时的标题
                End If

            End If


            ' Margins are in hundredths of an inch, so 150 sets a 1.5 inch top margin that the
            ' dialog shows as its starting value.
            Dim psd As New PageSetupDialog
            '设置要设置页面的文档。
            psd.Document = pd
            '设置页边距，该属性值可从页面设置对话框中返回。 
            psd.PageSettings.Margins.Top = 150
            '显示页面设置对话框。
            If psd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim ppvw As New PrintPreviewDialog
                ppvw.Document = pd
                ppvw.ShowDialog()
            Else
                Exit Sub
            End If
            ' streamToPrint is not opened in this method; it is closed here once the preview
            ' dialog has returned.
            streamToPrint.Close()
        Catch ex As Exception
            ' In the error path the stream is closed only when PageNum is no longer the 0 set
            ' above.
            If PageNum <> 0 Then
                streamToPrint.Close()
            End If

            MsgBox(Info(ParaSet.info_Text.打印发生错误))
        End Try

    End Sub
End Class
