Partial Public Class Frm_Display_电量
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing the form stops the timer, so no tick writes to the labels after close.
    ''' </summary>
    Private Sub Frm_Display_电量_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TmrDisplay.Enabled = False
    End Sub

    ''' <summary>
    ''' Loading starts the timer, and each tick refreshes every label from RealTimeData.
    ''' </summary>
    Private Sub Frm_Display_电量_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TmrDisplay.Enabled = True
    End Sub

    ''' <summary>
    ''' 32-bit power word pair (low word first) in tenths, as Frm_Display_MC1 shows it.
    ''' </summary>
    Private Function PowerText(ByVal lo As Integer) As String
        ' The word at lo + 1 is the high half: it is scaled by 65536, added to the word at lo, and
        ' shown in tenths with one decimal.
        Return Format((Cint32(Cuint32(RealTimeData(lo + 1)) * 65536 + RealTimeData(lo)) / 10), "####0.0")
    End Function

    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' On a comm error the tick returns at once, so every label keeps its last value.
        If ComData_Err Or Com_Err Then Exit Sub

        '--发电 电压 电流 频率
        Lbl_LL1.Text = RealTimeData(20)
        Lbl_LL2.Text = RealTimeData(21)
        Lbl_LL3.Text = RealTimeData(22)
        Lbl_LN1.Text = RealTimeData(23)
        Lbl_LN2.Text = RealTimeData(24)
        Lbl_LN3.Text = RealTimeData(25)
        ' Currents are in tenths and frequencies in hundredths. For example, a frequency word of
        ' 5002 shows "50.02".
        Lbl_I1.Text = Format(RealTimeData(42) / 10, "####0.0")
        Lbl_I2.Text = Format(RealTimeData(43) / 10, "####0.0")
        Lbl_I3.Text = Format(RealTimeData(44) / 10, "####0.0")
        Lbl_F1.Text = Format(RealTimeData(29) / 100, "##0.00")
        '--有功 无功 视在功率 (每相两字, 总量在后)
        Lbl_P1.Text = PowerText(50)
        Lbl_P2.Text = PowerText(52)
        Lbl_P3.Text = PowerText(54)
        Lbl_PT.Text = PowerText(56)
        Lbl_Q1.Text = PowerText(58)
        Lbl_Q2.Text = PowerText(60)
        Lbl_Q3.Text = PowerText(62)
        Lbl_QT.Text = PowerText(64)
        Lbl_S1.Text = PowerText(66)
        Lbl_S2.Text = PowerText(68)
        Lbl_S3.Text = PowerText(70)
        Lbl_ST.Text = PowerText(72)
        '--功率因数
        Lbl_PF1.Text = Format(Cint16(RealTimeData(74)) / 100, "0.00")
        ' Power factor words are in hundredths, so 85 shows "0.85".
        Lbl_PF2.Text = Format(Cint16(RealTimeData(75)) / 100, "0.00")
        Lbl_PF3.Text = Format(Cint16(RealTimeData(76)) / 100, "0.00")
        Lbl_PFT.Text = Format(Cint16(RealTimeData(77)) / 100, "0.00")

        '--母排 电压 频率 功率
        Lbl_LL4.Text = RealTimeData(0)
        Lbl_LL5.Text = RealTimeData(1)
        Lbl_LL6.Text = RealTimeData(2)
        Lbl_LN4.Text = RealTimeData(3)
        Lbl_LN5.Text = RealTimeData(4)
        Lbl_LN6.Text = RealTimeData(5)
        Lbl_F2.Text = Format(RealTimeData(9) / 100, "##0.00")
        ' On the bus the pair at 106 is P and the pair at 104 is Q, so P sits at the higher
        ' address.
        Lbl_PT2.Text = PowerText(106)
        Lbl_QT2.Text = PowerText(104)
        ' The bus has no apparent power or power factor register: both follow from P and Q.
        Dim p As Double = Val(Lbl_PT2.Text)
        ' S is sqrt(P² + Q²), rebuilt from the label text. Example: P 30.0 and Q 40.0 give S 50.0
        ' and PF 0.60.
        Dim s As Double = Math.Sqrt(p * p + Val(Lbl_QT2.Text) ^ 2)
        Lbl_ST2.Text = Format(s, "####0.0")
        ' When S is 0, PF is shown as 0.00 instead of dividing by zero.
        Lbl_PFT2.Text = Format(IIf(s = 0, 0, p / s), "0.00")
    End Sub

End Class
