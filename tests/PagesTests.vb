''' <summary>
''' The log page and the PLC cells. The log tests run against the controller stand-in on
''' the pty pair that stubs/controller.sh starts (the program's end is /dev/ttyUSB90).
''' </summary>
<Collection("Define globals")>
Public Class PagesTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every one of them. Each test
    ''' gets zeroed arrays, a new Cmd, address 1, and the port and rate in InitValue(2) and
    ''' InitValue(3) in place before AlarmName and OpenCom are called.
    ''' </summary>
    Public Sub New()
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ReDim InData(5132)
        ReDim RealTimeData(900)
        ComCmd = New Cmd
        ModAddr = 1
        InitValue(1) = "0"
        InitValue(2) = "/dev/ttyUSB90"
        InitValue(3) = "9600"
        AlarmName()
        OpenCom()
    End Sub

    Private Shared ReadOnly Property Page As Frm_Display_Event
        Get
            ' A default instance returns the same form until it is disposed. That lets
            ' ReadAlarmlog and the tests work on one grid.
            Return Global.IXVAVIK.My.MyProject.Forms.Frm_Display_Event
        End Get
    End Property

    ''' <summary>Two alarm records, slot 0 older than slot 1; ReadAlarmlog shows the newest first.</summary>
    Private Shared Sub PutAlarmLog()
        Dim words() As Integer = {2, 0, &H100, &H1A0C, &HF09, &H1E00, 0, &H100, &H1A0C, &HF0A, &H1E00, 0}
        For i As Integer = 0 To words.Length - 1
            ' The words go one at a time to consecutive addresses from &HA000. Asserting each True
            ' result stops the test at the first failed write.
            Assert.True(ReadWriteData(ModAddr, 6, &HA000 + i, words(i), 0))
        Next
    End Sub

    ''' <summary>Closes the next message box the code under test shows.</summary>
    Friend Shared Sub CloseModalBoxes()
        ' A Windows Forms timer ticks on the UI thread, so it fires only while the code under test
        ' pumps messages, for example inside a modal loop. It stops itself after closing the first
        ' modal form, so only one box is closed.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d.Modal Then t.Stop() : d.Close() : Exit For
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub ReadAlarmlog_ShowsTheRecordsNewestFirst()
        PutAlarmLog()
        ' Two rows are expected. Row 0 must hold the later record (10:30) and row 1 the earlier
        ' one (09:30).
        Assert.True(ReadAlarmlog())
        Dim g As DataGridView = Page.DataGridView1
        Assert.Equal(2, g.Rows.Count)
        Assert.Equal("2026-12-15", g.Rows(0).Cells(3).Value)
        Assert.Equal("10:30:00", g.Rows(0).Cells(4).Value)
        Assert.Equal("09:30:00", g.Rows(1).Cells(4).Value)
        Assert.NotEqual("", g.Rows(0).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub ReadButton_EmptyLogEmptiesTheGrid()
        PutAlarmLog()
        Assert.True(ReadAlarmlog())
        ' The first log word is zeroed after the grid was filled. The Read button must therefore
        ' remove the existing rows, not just add none.
        Assert.True(ReadWriteData(ModAddr, 6, &HA000, 0, 0))
        Page.Show()
        Page.Button1.PerformClick()
        ' The timer starts only after PerformClick returns. It can therefore close only a box that
        ' is shown later, while IXVAVIK_Main runs.
        CloseModalBoxes()
        IXVAVIK_Main()
        Assert.Equal(0, Page.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub ClearButton_EmptiesTheGridAndTheControllerLog()
        PutAlarmLog()
        Assert.True(ReadAlarmlog())
        OperatePower = 1
        Page.Show()
        Page.Button2.PerformClick()
        CloseModalBoxes()
        IXVAVIK_Main()
        Assert.Equal(0, Page.DataGridView1.Rows.Count)
        ' Reads two words back from &HA000 into InData. Both must be zero, which shows the clear
        ' reached the controller and not just the grid.
        Assert.True(ReadWriteData(ModAddr, 3, &HA000, 2, 0))
        Assert.Equal({0US, 0US}, {InData(0), InData(1)})
    End Sub

    <Fact>
    Public Sub VariableDialogOK_PutsTheCellIntoItsRowAndTheReopenedPageShowsIt()
        ' PLC_Count is zeroed so the new cell becomes the first row. After OK it must be 1.
        Mod_PLCReadWrite.PLC_Count = 0
        Dim page As Frm_PLC = Global.IXVAVIK.My.MyProject.Forms.Frm_PLC
        page.Show()
        ' When Frm_Variable appears, the timer stops first so it fills the dialog only once. It
        ' picks name index 2, constant 250, a configuration operand of 100 and greater-than, then
        ' clicks OK.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   Dim f As Frm_Variable = TryCast(d, Frm_Variable)
                                   If f Is Nothing Then Continue For
                                   t.Stop()
                                   f.CboName.SelectedIndex = 2
                                   f.ComboBox2.SelectedIndex = Variable_Type.常量
                                   f.ComboBox1.Text = "250"
                                   f.ComboBox4.SelectedIndex = Variable_Type.配置量
                                   f.ComboBox5.Text = "100"
                                   f.ComboBox3.SelectedIndex = Variable_Operator.大于
                                   f.Btn_OK.PerformClick()
                                   Exit For
                               Next
                           End Sub
        t.Start()
        Dim cell As PLC_Variable = page.FlowLayoutPanel1.Controls(0)
        ' OnClick is protected, so it is invoked by reflection, just as a click on the label would
        ' open the dialog. The dialog is modal, so Invoke returns only after the timer's OK click
        ' has closed it.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cell.Label2, {EventArgs.Empty})
        Assert.Equal("X3 = >(250,P100)", cell.Label2.Text)
        Assert.Equal(1, Mod_PLCReadWrite.PLC_Count)
        Assert.Equal(New Byte() {2, 12, 1, 3, 250, 0, 0, 0, 100, 0, 0, 0, 0, 0, 0, 0}, TwoToOneArray(PLC_Logic_Data, 1))
        page.Close()
        ' Close disposes a form shown without ShowDialog, so the property builds a new page. That
        ' page must rebuild its cells from the stored rows, and two cells are expected.
        page = Global.IXVAVIK.My.MyProject.Forms.Frm_PLC
        page.Show()
        Assert.Equal(2, page.FlowLayoutPanel1.Controls.Count)
        Assert.Equal("X3 = >(250,P100)", CType(page.FlowLayoutPanel1.Controls(0), PLC_Variable).Label2.Text)
        page.Close()
    End Sub

    <Fact>
    Public Sub VariableDialogOK_KeepsACommunicationOperand()
        Dim item As New PLC_Variable
        ' CurrentVar is the cell that the dialog writes into. It is cleared afterwards so later
        ' tests do not edit this cell.
        PLC_Variable.CurrentVar = item
        Using f As New Frm_Variable
            f.Show()
            f.ComboBox4.SelectedIndex = Variable_Type.通信量
            f.ComboBox5.SelectedIndex = 0
            f.Btn_OK.PerformClick()
        End Using
        PLC_Variable.CurrentVar = Nothing
        Assert.Equal(Variable_Type.通信量, item.VarYType)
        ' ToRow(0) writes the cell into row 0 of PLC_Logic_Data. Column 3 must then hold the code
        ' for a communication operand.
        item.ToRow(0)
        Assert.Equal(CByte(Variable_Type.通信量), PLC_Logic_Data(0, 3))
    End Sub
End Class
