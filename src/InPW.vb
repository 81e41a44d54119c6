''' <summary>
''' Password dialog that turns the typed text into an access level in OperatePower and closes with
''' OK on a match, or with Cancel after a message. OK_Click picks one of two checks based on
''' RealTimeData. The first packs the characters into numbers and compares them with word triples in
''' ModConfig. The second compares the text with the decimal form of single ModConfig values.
''' InPW_Load sets the captions through Linguister and clears the box.
''' </summary>
Public Class InPW
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim WriteStr As String = ""
        Dim MnCode As String = "ZZGEN"
        If PasswordTextBox.Text.Length > 0 Then
            WriteStr = Trim(PasswordTextBox.Text)
        End If
        ' &H3E8 is 1000; either condition selects the packed-character check, otherwise the
        ' decimal comparison below is used.
        If (RealTimeData(109) >= &H3E8 Or RealTimeData(41) = 100) Then
            Dim Temp_Len As Integer = PasswordTextBox.TextLength
            ' The packed check handles at most five characters, so longer input is refused with
            ' level 0.
            If Temp_Len > 5 Then
                OperatePower = 0
                MsgBox(Common.Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
            Dim strMpasswdTemp As String = PasswordTextBox.Text
            Dim i As Integer
            ' Pads to exactly six characters because the loop runs 6 - Temp_Len times: "123"
            ' becomes "000123" and empty input becomes "000000".
            For i = 0 To 5 - Temp_Len
                strMpasswdTemp = "0" & strMpasswdTemp
            Next
            Dim MPW_3, MPW_2, MPW_1 As Integer
            ' Character 1 is always a pad zero and is skipped. For "000123": MPW_3 = 48, MPW_2 =
            ' 48*256+49 = 12337, MPW_1 = 50*256+51 = 12851.
            MPW_3 = Microsoft.VisualBasic.AscW(Microsoft.VisualBasic.Mid(strMpasswdTemp, 2, 1))
            MPW_2 = Microsoft.VisualBasic.AscW(Microsoft.VisualBasic.Mid(strMpasswdTemp, 3, 1)) * 256 + Microsoft.VisualBasic.AscW(Microsoft.VisualBasic.Mid(strMpasswdTemp, 4, 1))
            MPW_1 = Microsoft.VisualBasic.AscW(Microsoft.VisualBasic.Mid(strMpasswdTemp, 5, 1)) * 256 + Microsoft.VisualBasic.AscW(Microsoft.VisualBasic.Mid(strMpasswdTemp, 6, 1))

            If MnCode = Trim(PasswordTextBox.Text) Then
                OperatePower = 5
            ElseIf ((ModConfig(1190) Mod 256 = MPW_3) And ModConfig(1189) = MPW_2) And ModConfig(1188) = MPW_1 Then
                OperatePower = 4
            ElseIf (((ModConfig(1193) Mod 256 = MPW_3) And ModConfig(1192) = MPW_2) And ModConfig(1191) = MPW_1) Then
                OperatePower = 1
            ElseIf (((ModConfig(1196) Mod 256 = MPW_3) And ModConfig(1195) = MPW_2) And ModConfig(1194) = MPW_1) Then
                OperatePower = 2
            Else
                OperatePower = 0
                MsgBox(Common.Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
        Else
            'XtCom用户密码
            If MnCode = Trim(PasswordTextBox.Text) Then
                OperatePower = 5
            ElseIf Trim(Str(ModConfig(267))) = WriteStr And Not ComData_Err Then
                OperatePower = 4
            ElseIf Trim(Str(ModConfig(1435))) = WriteStr And Not ComData_Err Then
                OperatePower = 1
            ElseIf Trim(Str(ModConfig(1574))) = WriteStr And Not ComData_Err Then
                OperatePower = 2
            Else
                ' Every failure resets OperatePower to 0, so an earlier level does not survive a
                ' wrong entry.
                OperatePower = 0
                MsgBox(Common.Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub InPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
        PasswordTextBox.Text = ""
    End Sub
    Private Sub Linguister()
        If InitValue(1) = 1 Then
            PasswordLabel.Text = "Input Password"
            OK.Text = "Ok(&O)"
            Cancel.Text = "Cancel(&C)"
            Me.Text = "Input Password"
        Else
            PasswordLabel.Text = "输入密码"
            OK.Text = "确定(&O)"
            Cancel.Text = "取消(&C)"
            Me.Text = "输入密码"
        End If
    End Sub
End Class
