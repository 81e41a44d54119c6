''' <summary>
''' Each test opens one configuration page over freshly sized shared arrays and checks that its
''' controls show the words put into the table. It then changes controls and, once the page has
''' closed, checks what reached IndataConfig, the string tables or the calibration command queued in
''' ComCmd. The pages read and write module-level state: the data arrays, OperatePower, WorkNum and
''' the main window's permission menu item. So each test starts with ResetData and puts back any
''' shared command, work number or menu check it changed. Sharing the Define globals collection with
''' CommTests keeps the two classes from running at the same time.
''' </summary>
<Collection("Define globals")>
Public Class ConfigPagesTests

    ''' <summary>
    ''' Re-creating the arrays zeroes every word, so a page sees only what the test puts in.
    ''' InitValue(1) of 0 selects the Chinese texts, and OperatePower 0 clears any level an earlier
    ''' test set.
    ''' </summary>
    Private Shared Sub ResetData()
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ReDim BitData(535)
        ReDim RealTimeData(900)
        ReDim JZSJData(48)
        ReDim Config_string_define_CN(145)
        ReDim Config_string_define_US(145)
        InitValue(1) = "0"
        OperatePower = 0
    End Sub

    ''' <summary>
    ''' Searches nested containers too. A name that no longer exists makes the (0) index throw, so a
    ''' renamed control fails here instead of passing silently.
    ''' </summary>
    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub ModulePage_ShowsAndStoresItsSettings()
        ResetData()
        IndataConfig(264 + 2) = 1   ' language
        IndataConfig(264 + 12) = 37 ' DIN16-2 delay
        IndataConfig(1128) = 1      ' safety level alarm
        Using f As New Frm_Module
            f.Show()
            ' Values placed in the table before Show are what the page displays: language 1 as
            ' list index 1, the delay 37 on MyControl1, and word 1128 as a checked box.
            Assert.Equal(1, CType(Find(f, "ComboBox3"), ComboBox).SelectedIndex)
            Assert.Equal(37L, CType(Find(f, "MyControl1"), MyControl).CTrackValue)
            Assert.True(CType(Find(f, "CheckBox9"), CheckBox).Checked)

            CType(Find(f, "CheckBox10"), CheckBox).Checked = True
            CType(Find(f, "MyControl4"), MyControl).CTrackValue = 55
            CType(Find(f, "TextBox5"), TextBox).Text = "S1"
            ' The page's changes are checked only after it closes, since closing is when it writes
            ' its controls back to the table.
            f.Close()
        End Using
        Assert.Equal(1US, IndataConfig(1129))
        Assert.Equal(55US, IndataConfig(264 + 9))
        ' TextBox5 packs two characters per word with the first in the low byte: S (&H53) low and
        ' 1 (&H31) high give &H3153.
        Assert.Equal(CUShort(AscW("1") * 256 + AscW("S")), IndataConfig(1200))
    End Sub

    ''' <summary>
    ''' User 1's permissions and password live in the record at 1435, user 2's at 1574; a page edit
    ''' must not reach the other user's record.
    ''' </summary>
    <Fact>
    Public Sub ModulePage_KeepsEachUsersPermissionsAndPasswordInTheirOwnRecord()
        ResetData()
        IndataConfig(264 + 3) = 1234 ' the module password, shown below firmware 42
        IndataConfig(1435) = 1111    ' user 1's password
        OperatePower = 1
        ' OnClick is protected, so it is reached by reflection to click the password label without
        ' a mouse. The label is clicked once before and once after the new password is typed.
        Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' FrmMain is the program's shared default instance, so its permission item is checked for
        ' this page and unchecked again after the page closes.
        Dim permissions = Global.IXVAVIK.My.MyProject.Forms.FrmMain.操作权限ToolStripMenuItem
        permissions.Checked = True
        Using f As New Frm_Module
            f.Show()
            CType(Find(f, "User2_CB13"), CheckBox).Checked = True
            CType(Find(f, "User1_CB15"), CheckBox).Checked = True
            click.Invoke(Find(f, "password_lab1"), {EventArgs.Empty})
            Find(f, "TextBox1").Text = "4321"
            click.Invoke(Find(f, "password_lab1"), {EventArgs.Empty})
            f.Close()
        End Using
        permissions.Checked = False
        ' Each user's box lands only in that user's record: User2_CB13 sets bit 35 of word 88 of
        ' user 2's record, and User1_CB15 sets bit 34 of user 1's.
        Assert.Equal({False, True}, {readLevel(1435, 88, 35), readLevel(1574, 88, 35)})
        Assert.Equal({True, False}, {readLevel(1435, 88, 34), readLevel(1574, 88, 34)})
        ' The typed 4321 goes to the module password word, and user 1's stored 1111 is left
        ' unchanged.
        Assert.Equal({4321US, 1111US}, {IndataConfig(264 + 3), IndataConfig(1435)})
    End Sub

    ''' <summary>In power-factor mode the page's Set button sends the power factor its slider shows.</summary>
    <Fact>
    Public Sub LoadLevelsPage_SendsThePowerFactorOnItsSlider()
        ResetData()
        Using f As New Frm_LoadLevels
            f.Show()
            ' RadioButton4 selects power-factor mode before the slider is set to 800 and Set is
            ' clicked.
            CType(Find(f, "RadioButton4"), RadioButton).PerformClick()
            CType(Find(f, "TrackBar3"), TrackBar).Value = 800
            CType(Find(f, "Button4"), Button).PerformClick()
        End Using
        ' The queued buffer holds 1 followed by the slider's 800, with command 8245 placed in
        ' WriteJZData.
        Assert.Equal({1US, 800US}, JZDataBuf)
        Assert.Equal(8245, CInt(ComCmd.WriteJZData))
        ' ComCmd and WorkNum are shared, so the queued command is cleared for the next test.
        ComCmd.WriteJZData = 0
        WorkNum = 0
    End Sub

    <Fact>
    Public Sub ModulePage_KeepsAPowerOnModeAboveZero()
        ResetData()
        IndataConfig(264) = 2       ' power-on mode
        Using f As New Frm_Module
            f.Show()
            Assert.Equal(2, CType(Find(f, "ComboBox1"), ComboBox).SelectedIndex)
            f.Close()
        End Using
        ' A stored power-on mode of 2 comes through opening and closing the page unchanged.
        Assert.Equal(2US, IndataConfig(264))
    End Sub

    <Fact>
    Public Sub InputPage_ReadsAndWritesTheModuleItWasOpenedFor()
        ResetData()
        Input_Frm_Num = 29                    ' DIN16-1 inputs 9-16: 691 + 5 per input
        IndataConfig(691 + 5 * 2 + 1) = 1     ' input 11 active type
        IndataConfig(691 + 4) = 35            ' input 9 delay 3.5 s
        Config_string_define_CN(10 + 8) = "Pump"
        Using f As New Frm_Input
            f.Show()
            ' ComboBox8 shows input 11's active type and TrackBar1 shows input 9's delay, with
            ' Label19 giving the 35 tenths as 3.5s.
            Assert.Equal(1, CType(Find(f, "ComboBox8"), ComboBox).SelectedIndex)
            Assert.Equal(35, CType(Find(f, "TrackBar1"), TrackBar).Value)
            Assert.Equal("3.5s", Find(f, "Label19").Text)
            ' Input 9's name comes from Config_string_define_CN(18) and input 11's is stored at
            ' index 20, two apart just as the inputs are.
            Assert.Equal("Pump", Find(f, "ComboBox1").Text)
            Assert.False(Find(f, "GroupBox9").Visible)

            CType(Find(f, "TrackBar2"), TrackBar).Value = 50
            Find(f, "ComboBox6").Text = "Fan"
            f.Close()
        End Using
        Assert.Equal(50US, IndataConfig(691 + 5 * 2 + 4))
        Assert.Equal("Fan", Config_string_define_CN(10 + 10))
        ' GroupBox9 is hidden for this module, and its word is still 0 after the page closes.
        Assert.Equal(0US, IndataConfig(311 + 5))  ' the hidden ninth port writes nothing
    End Sub

    <Fact>
    Public Sub SyncCheckPage_ShowsAndStoresTheBusGroups()
        ResetData()
        RealTimeData(109) = 67
        IndataConfig(1137) = &H5      ' bus 2: gens 0 and 2
        IndataConfig(551 + 45) = 2    ' fail to sync action
        Using f As New Frm_SyncCheck
            f.Show()
            ' &H5 has bits 0 and 2 set, so the boxes for generators 0 and 2 of bus 2 are checked
            ' and the one for generator 1 is not.
            Assert.True(CType(Find(f, "CheckBox21"), CheckBox).Checked)
            Assert.False(CType(Find(f, "CheckBox22"), CheckBox).Checked)
            Assert.True(CType(Find(f, "CheckBox23"), CheckBox).Checked)
            Assert.Equal(2, CType(Find(f, "ComboBox1"), ComboBox).SelectedIndex)

            CType(Find(f, "CheckBox98"), CheckBox).Checked = True  ' bus 5, gen 1
            f.Close()
        End Using
        ' Checking generator 1 of bus 5 sets bit 1 (&H2) in word 1143, while bus 2's word 1137
        ' keeps its &H5.
        Assert.Equal(&H2US, IndataConfig(1143))
        Assert.Equal(&H5US, IndataConfig(1137))
    End Sub

    <Fact>
    Public Sub CalibratePage_ChannelButtonQueuesItsRegister()
        ResetData()
        ComCmd.WriteJZData = 0
        WorkNum = 2
        JZSJData(5) = 200
        Using f As New Frm_Calibrate_VoltCurrent
            f.Show()
            ' Label12 is filled by the page's own refresh, so the test ticks until the stored 200
            ' appears.
            MonitorPagesTests.TickUntil(Function() Find(f, "Label12").Text = "200")
            Assert.Equal("200", Find(f, "Label12").Text)
            CType(Find(f, "NumericUpDown6"), NumericUpDown).Value = 220
            CType(Find(f, "Button6"), Button).PerformClick()
            ' Set queues the channel's register &H9005 with the entered 220 sent as 1100, and
            ' WorkNum becomes 8.
            Assert.Equal(CUInt(&H9005), ComCmd.WriteJZData)
            Assert.Equal(1100US, JZDataBuf(0))
            Assert.Equal(CByte(8), WorkNum)
        End Using
        ComCmd.WriteJZData = 0
        WorkNum = 0
    End Sub

    ''' <summary>The battery group's Set All refuses the whole group when any of its three factors is out of range.</summary>
    <Fact>
    Public Sub CalibratePage_BatteryGroupRefusesAnOutOfRangeFactor()
        ResetData()
        ComCmd.WriteJZData = 0
        JZSJData(28) = 250 : JZSJData(29) = 100 : JZSJData(30) = 100
        Using f As New Frm_Calibrate_VoltCurrent
            f.Show()
            ' Label57 shows 250 as 25.0 once the page has refreshed.
            MonitorPagesTests.TickUntil(Function() Find(f, "Label57").Text = "25.0")
            CType(Find(f, "NumericUpDown29"), NumericUpDown).Value = 25  ' factor 1000
            CType(Find(f, "NumericUpDown30"), NumericUpDown).Value = 10  ' factor 10000
            CType(Find(f, "NumericUpDown31"), NumericUpDown).Value = 1   ' factor 1000
            PagesTests.CloseModalBoxes()
            CType(Find(f, "Btn_SetAll_5"), Button).PerformClick()
        End Using
        ' One factor out of range stops the whole group: WriteJZData stays 0 even though all three
        ' values were set.
        Assert.Equal(0UI, ComCmd.WriteJZData)
        ComCmd.WriteJZData = 0
        WorkNum = 0
    End Sub

    ''' <summary>A stored list index the page cannot show leaves the table as it was when the page closes.</summary>
    <Fact>
    Public Sub AutoSyncPage_LeavesTheTableAloneWhenAStoredIndexCannotBeShown()
        ResetData()
        RealTimeData(109) = 50
        IndataConfig(551 + 6) = 7   ' GOV output: the list has 3 items
        Dim permissions = Global.IXVAVIK.My.MyProject.Forms.FrmMain.操作权限ToolStripMenuItem
        permissions.Checked = True
        Using f As New Frm_AutoSync1
            f.Show()
            f.Close()
        End Using
        permissions.Checked = False
        ' Closing the page changes neither user 1's permission bit 13 nor the stored 7.
        Assert.False(readLevel(1435, 88, 13))
        Assert.Equal(7US, IndataConfig(551 + 6))
    End Sub

    ''' <summary>
    ''' The program shows a page as a maximized MDI child of the main window and closes it when
    ''' another page is chosen; under Mono the closed page is disposed before FormClosed.
    ''' </summary>
    <Fact>
    Public Sub InputPage_KeepsATypedNameWhenThePageIsClosedInTheMainWindow()
        ResetData()
        Input_Frm_Num = 1
        ' A plain MDI container plays the main window, and the page is its maximized child, as the
        ' program shows it.
        Using main As New Form With {.IsMdiContainer = True}
            main.Show()
            Dim f As New Frm_Input With {.MdiParent = main, .WindowState = FormWindowState.Maximized}
            f.Show()
            Find(f, "ComboBox1").Text = "燃油泄漏"
            ' The page closes while its parent is still open, and the typed name must still reach
            ' the table.
            f.Close()
        End Using
        ' With Input_Frm_Num 1, the first input's name sits at index 4 of the Chinese string
        ' table.
        Assert.Equal("燃油泄漏", Config_string_define_CN(4))
    End Sub

End Class
