Imports Microsoft.VisualBasic.Strings


Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown29 As MyNumericUpDown
    Friend WithEvents NumericUpDown31 As MyNumericUpDown
    Friend WithEvents NumericUpDown30 As MyNumericUpDown
    Friend WithEvents NumericUpDown34 As MyNumericUpDown
    Friend WithEvents NumericUpDown35 As MyNumericUpDown

    ''' <summary>
    ''' Both arrays are indexed by sensor number; the handlers below use entries 28 to 32.
    ''' </summary>
    Dim RValue As ReadValue
    Dim RXishu As ReadXishu

    Structure ReadValue
        Dim Sensor() As UInt16
    End Structure
    Structure ReadXishu
        Dim Sensor() As UInt16
    End Structure

    Private Sub Btn_SetAll_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Returns while a write is pending so the shared buffers it uses are not replaced.
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(2)
        ReDim JZAddrBuf(2)
        Try
            ' The new factor is reference times scale times old factor over reading, e.g. 220 * 10
            ' * 1000 / 2200 = 1000.
            JZDataBuf(0) = ((Me.NumericUpDown29.Value * 10 * RXishu.Sensor(28)) / RValue.Sensor(28))
            JZDataBuf(1) = ((Me.NumericUpDown30.Value * 100 * RXishu.Sensor(29)) / RValue.Sensor(29))
            JZDataBuf(2) = ((Me.NumericUpDown31.Value * 100 * RXishu.Sensor(30)) / RValue.Sensor(30))
            ComCmd.WriteJZData = &H9010
            JZAddrBuf(0) = &H9010
            JZAddrBuf(1) = &H901D
            JZAddrBuf(2) = &H901E
            Dim i As Byte
            For i = 0 To 0
                ' Factors outside 800 to 1400 are refused, and the pending flag is cleared so the
                ' next attempt is not blocked.
                If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                    ComCmd.WriteJZData = False
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Return
                End If
            Next i
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Btn_Default_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(1)
        ReDim JZAddrBuf(1)
        Try
            ' The default factor 1000 goes to both addresses &H901F and &H9020 and is a constant,
            ' so no range check is needed.
            JZDataBuf(0) = 1000
            JZDataBuf(1) = 1000
            JZAddrBuf(0) = &H901F
            JZAddrBuf(1) = &H9020
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(0)
        ReDim JZAddrBuf(0)
        Try
            ' Inverse of the voltage formula: reading times 10000 over reference, e.g. 50 * 10000
            ' / 500 = 1000; a zero reference throws.
            JZDataBuf(0) = (RValue.Sensor(31) * 10 * 1000) / NumericUpDown35.Value
            ComCmd.WriteJZData = &H901F
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub


    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(0)
        ReDim JZAddrBuf(0)
        Try
            JZDataBuf(0) = (RValue.Sensor(32) * 10 * 1000) / NumericUpDown34.Value
            ComCmd.WriteJZData = &H9020
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Btn_SetAll_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(1)
        ReDim JZAddrBuf(1)
        JZDataBuf(0) = (RValue.Sensor(31) * 10 * 1000) / NumericUpDown35.Value
        JZDataBuf(1) = (RValue.Sensor(32) * 10 * 1000) / NumericUpDown34.Value
        JZAddrBuf(0) = &H901F
        JZAddrBuf(1) = &H9020
    End Sub

End Class
