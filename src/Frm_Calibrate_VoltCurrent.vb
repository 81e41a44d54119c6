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

    ''' <summary>
    ''' Each handler's first check tests ComCmd.WriteJZData, and each queued write makes it nonzero,
    ''' so a click while a write is pending does nothing until that value is cleared.
    ''' </summary>
    Private Sub Btn_SetAll_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SetAll_5.Click
        ' Returns while a write is pending so the shared buffers it uses are not replaced.
        If ComCmd.WriteJZData Then
            Return
        End If
        ' ReDim without Preserve discards what the buffers held, so both are rebuilt from scratch
        ' as three entries for registers &H901C to &H901E.
        ReDim JZDataBuf(2)
        ReDim JZAddrBuf(2)
        Try
            ' The new factor is reference times scale times old factor over reading, e.g. 220 * 10
            ' * 1000 / 2200 = 1000.
            JZDataBuf(0) = ((Me.NumericUpDown29.Value * 10 * RXishu.Sensor(28)) / RValue.Sensor(28))
            ' Channels 29 and 30 scale by 100 rather than 10, e.g. reference 5.00, old factor
            ' 1000, reading 500 gives 5 * 100 * 1000 / 500 = 1000; a zero reading throws and lands
            ' in the Catch.
            JZDataBuf(1) = ((Me.NumericUpDown30.Value * 100 * RXishu.Sensor(29)) / RValue.Sensor(29))
            JZDataBuf(2) = ((Me.NumericUpDown31.Value * 100 * RXishu.Sensor(30)) / RValue.Sensor(30))
            ComCmd.WriteJZData = &H901C
            JZAddrBuf(0) = &H901C
            JZAddrBuf(1) = &H901D
            JZAddrBuf(2) = &H901E
            Dim i As Byte
            ' All three factors are checked before anything is queued, so one out-of-range factor
            ' cancels the whole group.
            For i = 0 To 2
                ' Factors outside 800 to 1400 are refused, and the pending flag is cleared so the
                ' next attempt is not blocked.
                If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                    ComCmd.WriteJZData = False
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Return
                End If
            Next i
            ' Setting WorkNum comes last, after both buffers and the pending value are in place.
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Btn_Default_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Default_6.Click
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
            ComCmd.WriteJZData = &H901F
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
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


    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(0)
        ReDim JZAddrBuf(0)
        Try
            ' Same inverse formula as Button37 but for channel 32 and register &H9020, e.g.
            ' reading 60 and reference 600 give 60 * 10000 / 600 = 1000.
            JZDataBuf(0) = (RValue.Sensor(32) * 10 * 1000) / NumericUpDown34.Value
            ComCmd.WriteJZData = &H9020
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Btn_SetAll_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SetAll_6.Click
        If ComCmd.WriteJZData Then
            Return
        End If
        ReDim JZDataBuf(1)
        ReDim JZAddrBuf(1)
        ' Computes both factors of Button37 and Button36 in one pass and queues them together at
        ' &H901F and &H9020.
        JZDataBuf(0) = (RValue.Sensor(31) * 10 * 1000) / NumericUpDown35.Value
        JZDataBuf(1) = (RValue.Sensor(32) * 10 * 1000) / NumericUpDown34.Value
        JZAddrBuf(0) = &H901F
        JZAddrBuf(1) = &H9020
        ComCmd.WriteJZData = &H901F
        WorkNum = WorkNumDefine.写4000参数_
    End Sub

    ''' <summary>
    ''' Channel n (0-32): number box NUD(n), reading label ReadLabel(n); its calibration factor is written to register &H9000 + n.
    ''' </summary>
    Private Function NUD() As MyNumericUpDown()
        ' Index n must match ReadLabel and the reading index; NumericUpDown35 sits at 31 and
        ' NumericUpDown34 at 32, the same pairing Button37 and Button36 use.
        Return New MyNumericUpDown() {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8, NumericUpDown9, NumericUpDown10, NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16, NumericUpDown17, NumericUpDown18, NumericUpDown19, NumericUpDown20, NumericUpDown21, NumericUpDown22, NumericUpDown23, NumericUpDown24, NumericUpDown25, NumericUpDown26, NumericUpDown27, NumericUpDown28, NumericUpDown29, NumericUpDown30, NumericUpDown31, NumericUpDown35, NumericUpDown34}
    End Function

    Private Function ReadLabel() As Label()
        ' Label n shows the reading of channel n, so this order must stay aligned with NUD.
        Return New Label() {Label2, Label4, Label6, Label8, Label10, Label12, Label14, Label16, Label18, Label20, Label22, Label24, Label25, Label27, Label29, Label31, Label33, Label35, Label37, Label39, Label41, Label43, Label45, Label47, Label49, Label51, Label53, Label55, Label57, Label60, Label62, Label69, Label71}
    End Function

    Private Sub Frm_Calibrate_VoltCurrent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both arrays get 33 entries (0 to 32) before the timer starts, because every tick and
        ' every factor calculation indexes them up to 32.
        ReDim RValue.Sensor(32)
        ReDim RXishu.Sensor(32)
        ' JZSJData 为未经校准的读数，对应的系数为额定值 1000（Btn_Default 写入的值）。
        For i As Integer = 0 To 32
            RXishu.Sensor(i) = 1000
        Next
        ' The timer starts only after the arrays exist, since its first tick writes into RValue.
        TmrDisplay.Enabled = True
    End Sub

    Private Sub Frm_Calibrate_VoltCurrent_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer keeps ticks from updating labels on a closed form.
        TmrDisplay.Enabled = False
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        Dim nud0() As MyNumericUpDown = NUD()
        Dim lab() As Label = ReadLabel()
        ' 第3步在本页打开时把 &H9000 起的读数读入 JZSJData。
        For i As Integer = 0 To 32
            ' Copying JZSJData on every tick means the factor handlers always divide by the most
            ' recently displayed reading.
            RValue.Sensor(i) = JZSJData(i)
            ' The raw reading is shifted by the box's decimal places, e.g. 2200 with one decimal
            ' place shows as "220.0".
            lab(i).Text = (RValue.Sensor(i) / 10 ^ nud0(i).DecimalPlaces).ToString("F" & nud0(i).DecimalPlaces)
        Next
    End Sub

    Private Sub ButtonNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click
        If ComCmd.WriteJZData Then
            Return
        End If
        ' Button1 为通道 0，Button31 为通道 30。
        Dim n As Integer = CInt(Mid(CType(sender, Button).Name, 7)) - 1
        ReDim JZDataBuf(0)
        ReDim JZAddrBuf(0)
        Try
            JZDataBuf(0) = Factor(n)
            ' An out-of-range factor returns before the pending value is set, so nothing is queued
            ' and later clicks are not blocked.
            If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1400 Then
                MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
            ' The pending value carries the channel's own register, &H9000 plus the channel
            ' number.
            ComCmd.WriteJZData = &H9000 + n
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' New factor = reference value × 10^decimal places × old factor / reading, as Btn_SetAll_5 does.
    ''' </summary>
    Private Function Factor(ByVal n As Integer) As UShort
        ' NUD builds a new array on each call; only the box at index n is used.
        Dim box As MyNumericUpDown = NUD()(n)
        ' Example with two decimal places: reference 12.00, old factor 1000, reading 1250 gives 12
        ' * 100 * 1000 / 1250 = 960; a result beyond the UShort range, including the infinite
        ' quotient of a zero reading, throws on conversion and reaches the caller's Catch.
        Return (box.Value * 10 ^ box.DecimalPlaces * RXishu.Sensor(n)) / RValue.Sensor(n)
    End Function

    Private Sub Btn_SetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SetAll_0.Click, Btn_SetAll_1.Click, Btn_SetAll_2.Click, Btn_SetAll_3.Click, Btn_SetAll_4.Click
        ' "Btn_SetAll_" is eleven characters, so the digit after it is the group number, 0 to 4
        ' here.
        QueueGroup(CInt(Mid(CType(sender, Button).Name, 12)), False)
    End Sub

    Private Sub Btn_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Default_0.Click, Btn_Default_1.Click, Btn_Default_2.Click, Btn_Default_3.Click, Btn_Default_4.Click, Btn_Default_5.Click
        ' "Btn_Default_" is twelve characters; its digit selects groups 0 to 5, e.g. Btn_Default_3
        ' resets channels 18 to 23 at registers &H9012 to &H9017.
        QueueGroup(CInt(Mid(CType(sender, Button).Name, 13)), True)
    End Sub

    ''' <summary>
    ''' Groups 0-4 hold 6, 6, 6, 6 and 4 channels, group 5 channels 28-30. Each channel writes its own address (JZAddrBuf).
    ''' </summary>
    Private Sub QueueGroup(ByVal group As Integer, ByVal toDefault As Boolean)
        ' first and last are inclusive channel bounds per group, e.g. group 4 covers 24 to 27.
        Dim first() As Integer = {0, 6, 12, 18, 24, 28}
        Dim last() As Integer = {5, 11, 17, 23, 27, 30}
        If ComCmd.WriteJZData Then
            Return
        End If
        ' ReDim takes the upper bound, so last minus first yields last minus first plus one
        ' entries, four for group 4.
        ReDim JZDataBuf(last(group) - first(group))
        ReDim JZAddrBuf(last(group) - first(group))
        Try
            For i As Integer = 0 To JZDataBuf.Length - 1
                JZAddrBuf(i) = &H9000 + first(group) + i
                If toDefault Then
                    JZDataBuf(i) = 1000
                Else
                    ' Each factor is range-checked as soon as it is computed; the first failure
                    ' returns before the pending value is set, so the group is not queued.
                    JZDataBuf(i) = Factor(first(group) + i)
                    If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                        MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                        Return
                    End If
                End If
            Next
            ' The pending value is the group's first register, set only after every entry has
            ' passed.
            ComCmd.WriteJZData = JZAddrBuf(0)
            WorkNum = WorkNumDefine.写4000参数_
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

End Class
