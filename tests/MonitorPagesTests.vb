''' <summary>
''' Drives the monitoring forms by filling the shared global arrays and letting the forms' own
''' timers redraw them. ResetData re-dimensions those arrays and clears the error flags, so each
''' test starts from the same state. TickUntil pumps the message loop so the timers can fire, and it
''' polls a condition until it holds or 5 s pass. CentrePixel reads one pixel of a lamp image to
''' tell a lit lamp from an unlit one. Each test sets RealTimeData, BitData or ModConfig before or
''' after Show, then asserts on label text, lamp colour, button visibility or the remote-control
''' globals.
''' </summary>
Public Class MonitorPagesTests

    Private Shared Sub ResetData()
        ' ReDim without Preserve zeroes every element, so no value set by an earlier test survives
        ' into the next one.
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ReDim BitData(84)
        ReDim RealTimeData(900)
        InitValue(1) = "0"
        Com_Err = False
        ComData_Err = False
    End Sub

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        ' The True argument also searches nested containers. If no control has the name, index 0
        ' throws and the test fails there.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Lets the page's own display timer run until cond holds (or 5 s pass).</summary>
    Friend Shared Function TickUntil(ByVal cond As Func(Of Boolean)) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(5)
        Do
            Application.DoEvents()
            If cond() Then Return True
            Threading.Thread.Sleep(20)
        Loop While Date.Now < limit
        ' The condition is checked once more after the deadline, so a condition that became true
        ' during the last sleep still counts.
        Return cond()
    End Function

    Private Shared Function CentrePixel(ByVal p As Control) As Color
        ' The control must be a PictureBox holding a Bitmap at least 9 × 9 pixels, because pixel
        ' (8,8) is read as the lamp's centre.
        Return CType(CType(p, PictureBox).Image, Bitmap).GetPixel(8, 8)
    End Function

    <Fact>
    Public Sub ElectricalPage_ShowsRealTimeDataAfterATick()
        ResetData()
        RealTimeData(20) = 398
        RealTimeData(29) = 5000
        RealTimeData(56) = 1234 ' low word of the total active power, in tenths
        Using f As New Frm_Display_电量
            f.Show()
            ' Once Lbl_LL1 shows its value, the next two labels are read without waiting. The raw
            ' 5000 is expected as 50.00 and 1234 as 123.4.
            Assert.True(TickUntil(Function() Find(f, "Lbl_LL1").Text = "398"))
            Assert.Equal("50.00", Find(f, "Lbl_F1").Text)
            Assert.Equal("123.4", Find(f, "Lbl_PT").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DataPage_ShowsRealTimeDataAfterATick()
        ResetData()
        RealTimeData(109) = 67
        Using f As New Frm_Display_Data
            f.Show()
            Dim lamp As Control = Find(f, "PictureBox15")
            ' PictureBox16 supplies the unlit colour, read before the input bit is set. Lamp 15
            ' must then change away from that colour on a later tick.
            Dim unlit As Color = CentrePixel(Find(f, "PictureBox16"))
            RealTimeData(303) = 1 ' bit 0: extension input 1
            Assert.True(TickUntil(Function() CentrePixel(lamp) <> unlit))
        End Using
    End Sub

    <Fact>
    Public Sub DataPage_HidesTheExtraOutputButtonsWhenTheVersionDropsBelow50()
        ResetData()
        ' 67 is above the threshold of 50 named in the test. Lowering the same word to 40 must
        ' hide the pair on a following tick.
        RealTimeData(109) = 67
        ModConfig(492) = &H50 ' output 1 has an on/off pair
        Using f As New Frm_Display_Data
            f.Show()
            Dim pair As Control = Find(f, "Button16")
            Assert.True(TickUntil(Function() pair.Visible))
            RealTimeData(109) = 40
            Assert.True(TickUntil(Function() Not pair.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub DataPage_RemoteButtonQueuesTheCoilItsNumberNames()
        ResetData()
        RealTimeData(109) = 67
        Using f As New Frm_Display_Data
            f.Show()
            ' Starting from WorkNum 2, one click must queue coil &H17, set the flag to 1 and
            ' advance WorkNum to 3.
            WorkNum = 2
            CType(Find(f, "Button3"), Button).PerformClick()
            Assert.Equal(CByte(&H17), ComCmd.RemoteControl)
            Assert.Equal(CByte(1), RemoteContorlFlag)
            Assert.Equal(CByte(3), WorkNum)

            ' A lit output is switched off by the same button.
            BitData(39) = 1 << 2
            CType(Find(f, "Button3"), Button).PerformClick()
            Assert.Equal(CByte(0), RemoteContorlFlag)

            ' From 50 up Button6 shows bit 7, and its click switches that output.
            BitData(39) = 1 << 7
            CType(Find(f, "Button6"), Button).PerformClick()
            Assert.Equal({CByte(&H1C), CByte(0)}, {ComCmd.RemoteControl, RemoteContorlFlag})
        End Using
        ' Restores the remote-control globals that the clicks changed, because the other tests
        ' read the same module state.
        ComCmd.RemoteControl = 0
        RemoteContorlFlag = 1
    End Sub

    <Fact>
    Public Sub HarmonicsPage_RefreshesOnItsTimer()
        ResetData()
        RealTimeData(109) = &H43
        ' The value 25 at &HA5 is expected as "2.5%" on Label24. &H43 is the same 67 used by the
        ' other tests.
        RealTimeData(&HA5) = 25
        Using f As New Frm_XB
            f.Show()
            Assert.True(TickUntil(Function() Find(f, "Label24").Text = "2.5%"))
        End Using
    End Sub

End Class
