' Writes the controller configuration held in the form's arrays to a text file of "key = value"
' lines, and provides the Save and Save As handlers that call it. SaveFile chooses which array
' supplies each value from the controller type, RealTimeData(109) and OperatePower, then appends
' text tables, PLC sections and a trailing Build line. Save reuses the path kept in
' ToolStripTextBox4 and falls back to Save As when there is no usable path or the write fails.
' Save As stores the chosen path in that text box before writing, so later Saves go straight to
' the same file.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False instead of throwing on any failure, including OverflowException from CUInt on
    ''' a negative value or from CShort on a PLC count above 32767. OpenMode.Output truncates the
    ''' file, so a failure part way through leaves a partly written file.
    ''' </summary>
    Private Function SaveFile(ByVal FileName As String) As Boolean
        Dim FileNum As Integer
        Dim X As Integer = 0
        Try
            Call Fun_Name_init()
            FileNum = FreeFile()
            FileOpen(FileNum, FileName, OpenMode.Output)
            ' ReadWriteFlag is 2 only while fr.Enabled is toggled, and goes back to 0 before any
            ' line is written.
            ReadWriteFlag = 2
            fr.Enabled = False
            fr.Enabled = True
            ReadWriteFlag = 0 ' Under Mono a modal box toggles fr.Enabled too; none may serve this request later.
            Print(FileNum, "File version = Ver" & Application.ProductVersion & vbCrLf)
            ' Runs before the function display strings and the two text tables below are read.
            TALDAVEX6MainF.PLC_To_Config_string_define()
            ' InitValue(1) selects the language of the key. The Save As label treats 1 as English,
            ' and here any value other than 0 gives the English key.
            If (InitValue(1) = 0) Then
                Print(FileNum, "控制器型号 = " & CStr(InitValue(0)) & vbCrLf)
            Else
                Print(FileNum, "Controller Type = " & CStr(InitValue(0)) & vbCrLf)
            End If

            ' Only IXVAVIK writes the full parameter range, both text tables and the PLC sections;
            ' other types write just parameters 1003 to 2212.
            If (CStr(InitValue(0)) = "IXVAVIK") Then
                ' When RealTimeData(109) is at least 42, indices 267, 1435 and 1574 may come from
                ' InitConfig instead of IndataConfig. OperatePower 4 or 5 takes all three from
                ' IndataConfig. Power 1 takes 267 and 1574 from InitConfig. Power 2 takes 267 and
                ' 1435 from InitConfig. Any other power takes all three from InitConfig. Every
                ' other index always comes from IndataConfig.
                For X = 0 To 2213 - 1
                    If (RealTimeData(109) >= 42) Then
                        If ((OperatePower = 4) Or (OperatePower = 5)) Then
                            Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf)
                        ElseIf OperatePower = 1 Then
                            If X = 267 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else If X = 1435 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf) Else If X = 1574 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf)
                        ElseIf OperatePower = 2 Then
                            If X = 267 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else If X = 1435 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else If X = 1574 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf) Else Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf)
                        Else
                            If X = 267 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else If X = 1435 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else If X = 1574 Then Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf) Else Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf)
                        End If

                    Else
                        ' Below 42, only index 267 with OperatePower 0 is read from InitConfig.
                        If (OperatePower = 0) And (X = 267) Then
                            Print(FileNum, GetName(X) & " = " & CStr(CUInt(InitConfig(X))) & vbCrLf)
                        Else
                            Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf)
                        End If

                    End If

                Next

                ' Keys 2213 to 2358 hold 146 entries from the CN table, indexed 0 to 145.
                For X = 2213 To 2359 - 1
                    Print(FileNum, GetName(X) & " = " & Config_string_define_CN(X - 2213) & vbCrLf)
                Next
                ' The offset X - 2213 - 146 equals X - 2359, so X = 2359 reads US(0) and X = 2504
                ' reads US(145).
                For X = 2359 To 2505 - 1
                    Print(FileNum, GetName(X) & " = " & Config_string_define_US(X - 2213 - 146) & vbCrLf)
                Next
                ' Marker line that separates the numbered parameters from the PLC sections.
                Print(FileNum, "PLC=[PLC]" & vbCrLf)

                ' Keys are 1-based, so element 0 is written as Timer1. Counters and Functions
                ' follow the same rule.
                For X = 0 To PLC_Timer_Data.Length - 1
                    Print(FileNum, "Timer" & X + 1 & "=" & PLC_Timer_Data(X) & vbCrLf)
                Next
                For X = 0 To PLC_Counter_Data.Length - 1
                    Print(FileNum, "Counter" & X + 1 & "=" & PLC_Counter_Data(X) & vbCrLf)
                Next
                Dim ng As Integer

                ' Indices 10, 40, ..., 580, one every 30 (twenty in all), write the numbered
                ' Config_string display strings instead of the array element. For example, X = 40
                ' writes "Function41" with the second string. Any of these indices beyond the
                ' array's length is never reached.
                For X = 0 To PLC_Function_Data.Length - 1
                    ng = X
                    Select Case ng
                        Case 10
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数1显示字符串 & vbCrLf)
                        Case 40
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数2显示字符串 & vbCrLf)
                        Case 70
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数3显示字符串 & vbCrLf)
                        Case 100
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数4显示字符串 & vbCrLf)
                        Case 130
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数5显示字符串 & vbCrLf)
                        Case 160
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数6显示字符串 & vbCrLf)
                        Case 190
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数7显示字符串 & vbCrLf)
                        Case 220
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数8显示字符串 & vbCrLf)
                        Case 250
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数9显示字符串 & vbCrLf)
                        Case 280
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数10显示字符串 & vbCrLf)
                        Case 310
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数11显示字符串 & vbCrLf)
                        Case 340
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数12显示字符串 & vbCrLf)
                        Case 370
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数13显示字符串 & vbCrLf)
                        Case 400
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数14显示字符串 & vbCrLf)
                        Case 430
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数15显示字符串 & vbCrLf)
                        Case 460
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数16显示字符串 & vbCrLf)
                        Case 490
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数17显示字符串 & vbCrLf)
                        Case 520
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数18显示字符串 & vbCrLf)
                        Case 550
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数19显示字符串 & vbCrLf)
                        Case 580
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Define.Config_string.函数20显示字符串 & vbCrLf)
                        Case Else
                            Print(FileNum, "Function" & X + 1 & "=" & PLC_Function_Data(X) & vbCrLf)

                    End Select
                Next
                ' The count line is written even when it is zero, but PLCData lines are written
                ' only when it is positive.
                Print(FileNum, "PLC数量=" & PLC_Count & vbCrLf)
                If PLC_Count > 0 Then
                    ' The 2-D logic data is flattened for the first PLC_Count entries, and each
                    ' byte becomes a PLCData line numbered from 1.
                    Dim byT() As Byte = TwoToOneArray(PLC_Logic_Data, CShort(PLC_Count))
                    For X = 0 To byT.Length - 1
                        Print(FileNum, "PLCData" & X + 1 & "=" & byT(X) & vbCrLf)
                    Next
                End If
            Else
                ' Only this range is written for any other controller type, with no text tables or
                ' PLC sections.
                For X = 1003 To 2213 - 1
                    Print(FileNum, GetName(X) & " = " & CStr(CUInt(IndataConfig(X))) & vbCrLf)
                Next
            End If
            ' Written last in both branches.
            Print(FileNum, "Build=" & CStr(CUInt(RealTimeData(41))) & vbCrLf)
            FileClose(FileNum)
            Return (True)
        Catch e As Exception
            ' Closes the handle opened above so a failed save does not keep the file open.
            FileClose(FileNum)
            Return (False)
        End Try
    End Function
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        ' A path of six characters or fewer, including an empty box, is treated as no path and
        ' opens Save As. A failed direct save also falls back to Save As.
        If (Len(ToolStripTextBox4.Text) > 6) Then
            If (SaveFile(ToolStripTextBox4.Text) = False) Then
                Call 另存为ToolStripMenuItem_Click(sender, e)
            End If
        Else
            Call 另存为ToolStripMenuItem_Click(sender, e)
        End If
    End Sub

    Private Sub 另存为ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存为ToolStripMenuItem.Click
        Dim FileTrans As New SaveFileDialog()
        With FileTrans
            .FileName = ""
            ' Only *.hgm files are offered.
            .Filter = "config.hgm|*.hgm"
            If (.ShowDialog = Windows.Forms.DialogResult.OK) Then
                Dim csn As String = fr.Text
                ' The label language follows InitValue(1), with 1 giving English.
                ToolStripLabel4.Text = IIf(InitValue(1) = 1, "Config File:", "配置文件：")
                ToolStripLabel4.Visible = True
                ' The path is stored before writing, so it stays in the box even if this save
                ' fails, and the next Save retries it directly.
                ToolStripTextBox4.Text = .FileName
                ToolStripTextBox4.Visible = True
                ' The outcome is reported here rather than by SaveFile, which only returns True or
                ' False.
                If (SaveFile(ToolStripTextBox4.Text)) Then
                    MsgBox(Common.Info(ParaSet.info_Text.文件保存成功), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.保存))
                Else
                    MsgBox(Common.Info(ParaSet.info_Text.错误))
                End If
            End If
        End With
    End Sub

End Class
