' Reads a chosen .hgm configuration file in two passes and, when its model value matches, copies
' the [PLC] section into the shared Mod_PLCReadWrite arrays and PLC_Define.Config_string, then
' shows the PLC page as a maximized MDI child. The first pass only finds the model. The second
' pass reads fields in a fixed order: timers, counters, function slots, the logic row count, then
' count×16 logic bytes. The page's Click is wired to FrmPLC_Click, which folds the tools panel and
' activates the page.
Option Strict Off

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "PLC"
    ''' <summary>
    ''' Opens a .hgm file, accepts it only for the IXVAVIK model, loads its [PLC] section into the
    ''' module arrays and shows the PLC window. Any exception is reported as a file-open error.
    ''' </summary>
    Private Sub PlcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlcToolStripMenuItem.Click
        Dim Version As Double                       '读入文件的版本号
        Dim fReadNum As Integer                     '读文件时的文件号
        Dim StrIn As String = ""                    '从文件中读入的 文本
        Dim StrTemp As String = ""                  '临时用于转换的 文本
        Dim FileIndex As UInt16 = 0                 '读入文件的记数
        '1.0:显示 打开文件 对话框
        '-------------------------------------------------
        Dim OpenFileDlg As New OpenFileDialog
        OpenFileDlg.Filter = "config.hgm|*.hgm"
        OpenFileDlg.InitialDirectory = (System.IO.Directory.GetCurrentDirectory)         '默认文件夹
        If OpenFileDlg.ShowDialog(Me) = DialogResult.OK Then          '打开文件对话框
            ' Raised only once the user confirms a file, and cleared on both the success and the
            ' error path, so it stays True just while the load runs.
            Display_Output_Custom = True
            '2.0:读入文件，并设置控制器型号、菜单项，并对PLC节的数据、结构 赋初值
            '-------------------------------------------------
            Dim OpenFileName As String = OpenFileDlg.FileName          '文件名
            Try
                fReadNum = FreeFile()
                FileOpen(fReadNum, OpenFileName, OpenMode.Input)
                Do While Not EOF(fReadNum)
                    Input(fReadNum, StrIn)
                    ' Input reads one comma- or line-delimited field at a time; skipping two
                    ' characters past "=" drops the "=" and the character after it, e.g. "Model=
                    ' X" yields "X".
                    StrIn = StrIn.Substring(StrIn.IndexOf("=") + 2)
                    If (Mid(StrIn, 1, 3) = "Ver") Then
                        Version = Val(Mid(StrIn, 4, 1) & Mid(StrIn, 6, 1) & Mid(StrIn, 8, 1) & Mid(StrIn, 10, 1))
                    Else
                        StrTemp = StrIn.Trim
                        ' The first value not starting with "Ver" is taken as the model, and the
                        ' scan stops there.
                        Exit Do
                    End If
                Loop
                If Version > 0 Then
                    FileIndex = FileIndex + 1
                End If
                FileClose(fReadNum)
                '3.0: 对PLC节的数据赋初值
                '-------------------------------------------------
                If StrTemp = "IXVAVIK" Then                        '用于HMC6菜单
                    InitValue(0) = StrTemp
                    TALDAVEX6DGMenuItem.Checked = True
                    TALDAVEX6BTBMenuItem.Checked = False
                    fReadNum = FreeFile()
                    FileOpen(fReadNum, OpenFileName, OpenMode.Input)
                    Do While Not EOF(fReadNum)
                        Input(fReadNum, StrIn)
                        ' With +1 a line that has no "=" gives IndexOf −1, so Substring(0) keeps
                        ' the whole line; that is how a bare "[PLC]" line is matched.
                        StrIn = StrIn.Substring(StrIn.IndexOf("=") + 1)
                        If StrIn = "[PLC]" Then

                            ' Each element consumes exactly one field. A field without "=" is
                            ' skipped but still uses up its index, so that slot keeps its previous
                            ' value.
                            For i As Int32 = 0 To Mod_PLCReadWrite.PLC_Timer_Data.Length - 1
                                Input(fReadNum, StrIn)
                                If StrIn.IndexOf("=") = -1 Then Continue For
                                StrIn = StrIn.Substring(StrIn.IndexOf("=") + 1)
                                Mod_PLCReadWrite.PLC_Timer_Data(i) = Val(StrIn)
                            Next
                            For i As Int32 = 0 To Mod_PLCReadWrite.PLC_Counter_Data.Length - 1
                                Input(fReadNum, StrIn)
                                If StrIn.IndexOf("=") = -1 Then Continue For
                                StrIn = StrIn.Substring(StrIn.IndexOf("=") + 1)
                                Mod_PLCReadWrite.PLC_Counter_Data(i) = Val(StrIn)
                            Next

                            For i As Int32 = 0 To Mod_PLCReadWrite.PLC_Function_Data.Length - 1
                                Input(fReadNum, StrIn)
                                If StrIn.IndexOf("=") = -1 Then Continue For
                                StrIn = StrIn.Substring(StrIn.IndexOf("=") + 1)
                                ' Every 30th slot from 10 holds a display string rather than a
                                ' number, with function n at index 10+30(n−1), e.g. index 70 is
                                ' function 3. Those numeric slots are left untouched. Only the
                                ' slots within the array's length are reached.
                                Select Case i
                                    Case 10
                                        PLC_Define.Config_string.函数1显示字符串 = StrIn
                                    Case 40
                                        PLC_Define.Config_string.函数2显示字符串 = StrIn
                                    Case 70
                                        PLC_Define.Config_string.函数3显示字符串 = StrIn
                                    Case 100
                                        PLC_Define.Config_string.函数4显示字符串 = StrIn
                                    Case 130
                                        PLC_Define.Config_string.函数5显示字符串 = StrIn
                                    Case 160
                                        PLC_Define.Config_string.函数6显示字符串 = StrIn
                                    Case 190
                                        PLC_Define.Config_string.函数7显示字符串 = StrIn
                                    Case 220
                                        PLC_Define.Config_string.函数8显示字符串 = StrIn
                                    Case 250
                                        PLC_Define.Config_string.函数9显示字符串 = StrIn
                                    Case 280
                                        PLC_Define.Config_string.函数10显示字符串 = StrIn
                                    Case 310
                                        PLC_Define.Config_string.函数11显示字符串 = StrIn
                                    Case 340
                                        PLC_Define.Config_string.函数12显示字符串 = StrIn
                                    Case 370
                                        PLC_Define.Config_string.函数13显示字符串 = StrIn
                                    Case 400
                                        PLC_Define.Config_string.函数14显示字符串 = StrIn
                                    Case 430
                                        PLC_Define.Config_string.函数15显示字符串 = StrIn
                                    Case 460
                                        PLC_Define.Config_string.函数16显示字符串 = StrIn
                                    Case 490
                                        PLC_Define.Config_string.函数17显示字符串 = StrIn
                                    Case 520
                                        PLC_Define.Config_string.函数18显示字符串 = StrIn
                                    Case 550
                                        PLC_Define.Config_string.函数19显示字符串 = StrIn
                                    Case 580
                                        PLC_Define.Config_string.函数20显示字符串 = StrIn
                                    Case Else
                                        Mod_PLCReadWrite.PLC_Function_Data(i) = Val(StrIn)
                                End Select
                            Next

                            ' Unlike the loops above, this field is not checked for "="; without
                            ' one the whole field goes to Val.
                            Input(fReadNum, StrIn)
                            StrIn = StrIn.Substring(StrIn.IndexOf("=") + 1)
                            Mod_PLCReadWrite.PLC_Count = Val(StrIn)
                            If Mod_PLCReadWrite.PLC_Count > 0 Then
                                ' Sized for PLC_Count rows of 16 bytes. For a count of 2, 32
                                ' fields are read.
                                Dim GetLogicData(Mod_PLCReadWrite.PLC_Count * 16 - 1) As Byte
                                For i As Int32 = 0 To Mod_PLCReadWrite.PLC_Count * 16 - 1
                                    Input(fReadNum, StrIn)
                                    If StrIn.IndexOf("=") = -1 Then Continue For
                                    StrIn = StrIn.Substring(StrIn.IndexOf("=") + 1)
                                    ' With Option Strict Off, Val's Double is narrowed to Byte
                                    ' implicitly. A value outside 0–255 throws OverflowException,
                                    ' which the Catch below reports as a file-open error.
                                    GetLogicData(i) = Val(StrIn)
                                Next
                                For NumL As Int32 = 0 To Mod_PLCReadWrite.PLC_Count - 1
                                    For NumS As UInt16 = 0 To 16 - 1
                                        ' Rows are filled in 16-byte order, so flat index 17 lands
                                        ' in row 1, column 1.
                                        Mod_PLCReadWrite.PLC_Logic_Data(NumL, NumS) = GetLogicData(NumL * 16 + NumS)
                                    Next
                                Next
                            End If
                            ' Only the first [PLC] section is read. If none exists, the arrays
                            ' keep their earlier contents and the page is still shown.
                            Exit Do
                        End If
                    Loop
                    FileClose(fReadNum)
                    OpenFileNowFlag = True
                    ' ReadWriteFlag is 1 only across the Enabled off/on toggle, so whatever reacts
                    ' to that toggle sees it, and it is back to 0 before anything else can.
                    ReadWriteFlag = 1
                    fr.Enabled = False
                    fr.Enabled = True
                    ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
                    TALDAVEX6DGMenuItem.PerformClick()
                    ' Set again after PerformClick so the flag is True once the menu's own click
                    ' handling has run.
                    OpenFileNowFlag = True
                    ' Assumes the tree has at least three root nodes. Otherwise the indexer
                    ' throws, and the Catch reports it as a file-open error.
                    TreeView1.Nodes.Item(0).Expand()
                    TreeView1.Nodes.Item(1).Collapse()
                    TreeView1.Nodes.Item(2).Collapse()
                    fr = Frm_PLC
                    AddHandler fr.Click, AddressOf FrmPLC_Click
                    Label1.Text = "PLC"
                    fr.Text = "PLC"
                    fr.AutoScroll = True
                    fr.AutoSize = False
                    fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    fr.MdiParent = Me
                    fr.ControlBox = False
                    fr.WindowState = FormWindowState.Maximized
                    fr.Show()
                Else
                    ' A file whose model does not match is refused with a file-type message, and
                    ' no PLC data is changed.
                    MsgBox((Common.Info(ParaSet.info_Text.文件类型错误)), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
                    FileClose(fReadNum)
                End If
                Display_Output_Custom = False
            Catch
                Display_Output_Custom = False
                MsgBox((Common.Info(ParaSet.info_Text.打开文件时出错)), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
                FileClose(fReadNum)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Click on the PLC page: folds a tree panel opened by hover, as a click on any other page
    ''' does (RefoldToolsPanel), and brings the PLC page to the front.
    ''' </summary>
    Private Sub FrmPLC_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RefoldToolsPanel()
        ' sender is the PLC page, because this handler is attached only to that form's Click.
        CType(sender, Form).Activate()
    End Sub
#End Region

End Class
