Partial Public Class Frm_XB
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label

    ''' <summary>
    ''' Filled once in Load and read on every tick; each of the three holds 22 labels, and index i
    ''' shows register 171 + offset + i, where the offset is 0 for Ua, 22 for Ub and 44 for Uc.
    ''' </summary>
    Private Ua() As Label
    Private Ub() As Label
    Private Uc() As Label
    ''' <summary>
    ''' These three use the same layout as the arrays above, with offsets 66, 88 and 110 for Ia, Ib
    ''' and Ic; none of the six is ever resized, so the literals in Load fix their length at 22.
    ''' </summary>
    Private Ia() As Label
    Private Ib() As Label
    Private Ic() As Label

    ''' <summary>
    ''' The Tick handler disables Panel1 on a communication error and enables it again once
    ''' RealTimeData(109) reaches &amp;H43, so its Enabled state carries over from one tick to the
    ''' next.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1 drives every refresh: Load enables it after the label arrays exist, FormClosing
    ''' disables it, and an exception inside a tick leaves it running.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so disabling it here cannot race with a
    ''' tick that is already writing labels.
    ''' </summary>
    Private Sub Frm_XB_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer here keeps ticks from writing to labels while the form is being torn
        ' down.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs when the form first loads. It binds the six label arrays, picks captions from
    ''' InitValue(1), and only then starts Timer1, so nothing reads RealTimeData until the first
    ''' tick.
    ''' </summary>
    Private Sub Frm_XB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Position in each array, not the label's number, picks the register read on each tick.
        ' The names jump (Label23 then Label36, Label11 skipped from Ub's run, Label59 after
        ' Label62) because the total-distortion labels (Label24, Label12, Label60, Label132,
        ' Label108, Label84) sit among them and must stay out. New Label(21) holds 22 elements,
        ' indices 0 to 21, matching the tick loop.
        Me.Ua = New Label(21) {Label13, Label14, Label15, Label16, Label17, Label18, Label19, Label20, Label21, Label22, Label23, Label36, Label35, Label34, Label33, Label32, Label31, Label30, Label29, Label28, Label27, Label26}
        ' Example: Ub(11) is Label11, so on each tick it shows register 171 + 22 + 11 = 204, while
        ' Ub(0) is Label48 and reads 193.
        Me.Ub = New Label(21) {Label48, Label47, Label46, Label45, Label44, Label43, Label42, Label41, Label40, Label39, Label38, Label11, Label10, Label9, Label8, Label7, Label6, Label5, Label4, Label3, Label2, Label1}
        ' Uc runs from Label72 down to Label62, then from Label59 down to Label49; Uc(0) reads
        ' register 215 and Uc(21) reads 236.
        Me.Uc = New Label(21) {Label72, Label71, Label70, Label69, Label68, Label67, Label66, Label65, Label64, Label63, Label62, Label59, Label58, Label57, Label56, Label55, Label54, Label53, Label52, Label51, Label50, Label49}
        ' Ia runs downward from Label144, so Ia(0) reads register 237, and Ia(11), which is
        ' Label131, reads 248 after the gap where Label132 is left out.
        Me.Ia = New Label(21) {Label144, Label143, Label142, Label141, Label140, Label139, Label138, Label137, Label136, Label135, Label134, Label131, Label130, Label129, Label128, Label127, Label126, Label125, Label124, Label123, Label122, Label121}
        ' Ib(0) is Label120 and reads 259; Label108 is skipped between Label110 and Label107,
        ' matching the gap in the other arrays.
        Me.Ib = New Label(21) {Label120, Label119, Label118, Label117, Label116, Label115, Label114, Label113, Label112, Label111, Label110, Label107, Label106, Label105, Label104, Label103, Label102, Label101, Label100, Label99, Label98, Label97}
        ' Ic(21) is Label73 and reads register 302, the highest index the tick loop touches, so
        ' RealTimeData must accept index 302.
        Me.Ic = New Label(21) {Label96, Label95, Label94, Label93, Label92, Label91, Label90, Label89, Label88, Label87, Label86, Label83, Label82, Label81, Label80, Label79, Label78, Label77, Label76, Label75, Label74, Label73}
        ' Only 0 and 1 are handled; any other value leaves the captions set in the designer.
        If InitValue(1) = 0 Then
            ' Value 0 selects the Chinese captions; each one matches the English caption that the
            ' next branch assigns to the same box.
            GroupBox4.Text = "电压"
            GroupBox5.Text = "电流"
            ' Box numbers do not follow phase order: GroupBox3, GroupBox1 and GroupBox2 carry
            ' phases A, B and C, both here and in the English branch.
            GroupBox3.Text = "A相电压单次谐波失真"
            GroupBox1.Text = "B相电压单次谐波失真"
            GroupBox2.Text = "C相电压单次谐波失真"
            ' The second set also runs backwards, with GroupBox8, GroupBox7 and GroupBox6 carrying
            ' phases A, B and C.
            GroupBox8.Text = "A相电流单次谐波失真"
            GroupBox7.Text = "B相电流单次谐波失真"
            GroupBox6.Text = "C相电流单次谐波失真"
        ElseIf InitValue(1) = 1 Then
            ' Value 1 selects the English captions; both branches set the same eight controls, so
            ' either language covers every box that has a translated caption.
            GroupBox4.Text = "Volt"
            GroupBox5.Text = "Current"
            GroupBox3.Text = "Volt A SHD"
            GroupBox1.Text = "Volt B SHD"
            GroupBox2.Text = "Volt C SHD"
            GroupBox8.Text = "Current A SHD"
            GroupBox7.Text = "Current B SHD"
            GroupBox6.Text = "Current C SHD"
        End If
        ' The timer starts only after all six arrays are filled, because every tick indexes them
        ' and would otherwise hit Nothing.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' On each tick, either the error flags grey out the panel, or, once RealTimeData(109) is at
    ''' least &amp;H43 (67), six totals and 132 per-harmonic labels are rewritten from RealTimeData.
    ''' The handler only reads that shared data and never writes it, and each pass overwrites every
    ''' label it touches rather than appending.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Loop counter for the 22 harmonic rows; it also serves as the offset into each phase's
        ' register block.
        Dim i As Integer
        ' The Try covers all label writes, so an exception partway through leaves the labels
        ' written before it with new values and the rest with values from an earlier tick.
        Try
            ' VB's Or evaluates both operands, and the error branch runs when the combined value
            ' is true, that is, when either flag is set.
            If (ComData_Err Or Com_Err) Then
                ' Disabling only greys the panel; every label keeps the last text written, so
                ' stale readings stay visible.
                Panel1.Enabled = False
            Else
                ' Below this threshold nothing is touched: the panel keeps whatever Enabled state
                ' it had, so after a communication error clears it stays disabled until the value
                ' reaches &H43, and the labels keep their older text.
                If RealTimeData(109) >= &H43 Then
                    ' This is the one place in the handler that re-enables the panel, so only a
                    ' tick that sees no error flag and also passes the threshold turns it back on.
                    Panel1.Enabled = True
                    ' The six totals come from consecutive registers 165-170 (&HA5-&HAA) in the
                    ' order Ua, Ub, Uc, Ia, Ib, Ic. Raw tenths become percent, e.g. 25 gives
                    ' "2.5%" and 7 gives "0.7%" because "#0.0" still forces one integer digit.
                    Label24.Text = Format(Cint16(RealTimeData(&HA5)) / 10.0, "#0.0") + "%"
                    ' VB's / always yields a floating result, so the scaling keeps the tenths
                    ' digit even when the register holds an integer; raw 123 gives "12.3%".
                    Label12.Text = Format(Cint16(RealTimeData(&HA6)) / 10.0, "#0.0") + "%"
                    Label60.Text = Format(Cint16(RealTimeData(&HA7)) / 10.0, "#0.0") + "%"
                    Label132.Text = Format(Cint16(RealTimeData(&HA8)) / 10.0, "#0.0") + "%"
                    Label108.Text = Format(Cint16(RealTimeData(&HA9)) / 10.0, "#0.0") + "%"
                    ' Register 170 is written in decimal but equals &HAA, one past &HA9, so the
                    ' six totals occupy 165 to 170 with no gap before the harmonic block at 171.
                    Label84.Text = Format(Cint16(RealTimeData(170)) / 10.0, "#0.0") + "%"
                    ' The inclusive bounds give 22 passes, one per array element. If an array held
                    ' fewer labels, indexing would throw, the Catch would show a message box, and
                    ' that would repeat on every tick because the timer keeps running.
                    For i = 0 To 21
                        ' The per-harmonic values skip the Cint16 step the totals use and divide
                        ' the raw register directly; "0.0" formats the same as "#0.0", e.g. 143
                        ' gives "14.3%".
                        Ua(i).Text = Format(RealTimeData(&HAB + i) / 10.0, "0.0") + "%"
                        ' Each phase owns a contiguous block of 22 registers starting at 171
                        ' (&HAB), with a stride of 22 (&H16): Ua 171-192, Ub 193-214, Uc 215-236,
                        ' Ia 237-258, Ib 259-280, Ic 281-302. The offsets mix hex and decimal but
                        ' all are multiples of 22, so changing the 22-label length would make the
                        ' blocks overlap.
                        Ub(i).Text = Format(RealTimeData((&HAB + &H16) + i) / 10.0, "0.0") + "%"
                        ' 171 + 44 is 215, the start of the third block, so Uc(3), for example,
                        ' shows register 218.
                        Uc(i).Text = Format(RealTimeData((171 + 44) + i) / 10.0, "0.0") + "%"
                        ' &H42 is 66, three strides of 22, so Ia(5) reads 171 + 66 + 5 = 242.
                        Ia(i).Text = Format(RealTimeData((171 + &H42) + i) / 10.0, "0.0") + "%"
                        ' &H58 is 88, four strides of 22, so Ib reads registers 259 through 280.
                        Ib(i).Text = Format(RealTimeData((171 + &H58) + i) / 10.0, "0.0") + "%"
                        ' 110 is five strides of 22, so Ic(0) reads register 281.
                        Ic(i).Text = Format(RealTimeData((171 + 110) + i) / 10.0, "0.0") + "%"
                    Next
                End If
            End If
        Catch ex As Exception
            ' The error is reported but the timer stays enabled, so the next tick tries again.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
