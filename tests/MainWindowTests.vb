Imports System.Linq
''' <summary>
''' The main window's jobs, driven through its menus and buttons on the program's own FrmMain (the
''' default instance the modules use). Modal dialogs are answered from a timer, as a user would.
''' </summary>
<Collection("Define globals")>
Public Class MainWindowTests
    ''' <summary>
    ''' The program's main window, started (FrmMain_Load) with the default settings on first use.
    ''' It is never closed: closing asks and then ends the process.
    ''' </summary>
    Private Shared Function MainWindow() As FrmMain
        Dim f As FrmMain = Global.IXVAVIK.My.MyProject.Forms.FrmMain
        If Not f.Visible Then
            ini_ini.IniFile = IO.Path.Combine(IO.Path.GetTempPath(), "IXVAVIK-main-window-test.ini")
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function

    ''' <summary>
    ''' Answers the modal dialogs opened while the returned timer lives, in order: "Cancel" clicks the
    ''' cancel button; any other answer is typed into the dialog's text box or file name box (if it
    ''' has one) and the accept button is clicked. Dispose it when the action is done.
    ''' </summary>
    Private Shared Function Answer(ByVal ParamArray answers() As String) As Timer
        Dim pending As New Queue(Of String)(answers)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If d Is Nothing OrElse pending.Count = 0 Then Exit Sub
                               Dim a As String = pending.Dequeue()
                               If a = "Cancel" Then
                                   d.CancelButton.PerformClick()
                                   Exit Sub
                               End If
                               For Each c As Control In d.Controls
                                   If TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown) Then c.Text = a
                               Next
                               d.AcceptButton.PerformClick()
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Lets the window run (TmrMain polls the controller) until done() holds, at most 30 s.
    ''' </summary>
    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(30)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    <Fact>
    Public Sub StartUpBuildsTheTreeAndOpensTheMonitoringPage()
        ' A fresh start: the default instance is disposed, so the next use creates and loads it.
        Global.IXVAVIK.My.MyProject.Forms.FrmMain = Nothing
        Dim f As FrmMain = MainWindow()
        Assert.Equal({"模块配置", "模块监控"}, {f.TreeView1.Nodes(0).Text, f.TreeView1.Nodes(1).Text})
        Assert.Equal("母排设置", f.TreeView1.Nodes(0).Nodes(0).Text)
        Assert.Same(f.TreeView1.Nodes(1), f.TreeView1.SelectedNode)
        Assert.Equal("Frm_Display_MC", f.fr.GetType().Name)
        Assert.Same(f, f.fr.MdiParent)
        Assert.True(f.fr.Visible)
        Assert.True(f.TmrMain.Enabled)
    End Sub

    <Fact>
    Public Sub SaveThenOpenGivesBackTheConfiguration()
        Dim f As FrmMain = MainWindow()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "IXVAVIK-main-window-test.hgm")
        Dim level As Integer = OperatePower
        OperatePower = 4
        IndataConfig(0) = 3 : IndataConfig(267) = 4321 : IndataConfig(2212) = 65535
        Config_string_define_CN(0) = "一号机" : Config_string_define_US(145) = "Gens 1"
        f.ToolStripTextBox4.Text = file
        f.SaveToolStripButton.PerformClick()
        Dim saved() As UShort = IndataConfig.Take(2213).ToArray()
        Dim cn() As String = Config_string_define_CN.Take(146).ToArray()
        Dim us() As String = Config_string_define_US.Take(146).ToArray()

        IndataConfig(0) = 0 : IndataConfig(267) = 0 : IndataConfig(2212) = 0
        Config_string_define_CN(0) = "" : Config_string_define_US(145) = ""
        ' The second answer closes the error message, should the file not load.
        Using Answer(file, "")
            f.OpenToolStripButton.PerformClick()
        End Using
        OperatePower = level
        IO.File.Delete(file)

        Assert.Equal(saved, IndataConfig.Take(2213).ToArray())
        Assert.Equal(cn, Config_string_define_CN.Take(146).ToArray())
        Assert.Equal(us, Config_string_define_US.Take(146).ToArray())
    End Sub

    <Fact>
    Public Sub LanguageSwitchChangesTheMenus()
        Dim f As FrmMain = MainWindow()
        f.英文ToolStripMenuItem.PerformClick()
        Assert.Equal({"&File", "&Write Config", "Edit Config"}, {f.FileMenu.Text, f.写入配置WToolStripMenuItem.Text, f.TreeView1.Nodes(0).Text})
        Assert.True(f.英文EnglishToolStripMenuItem.Checked)
        Assert.Equal("Common Alarm", GetActionName(0))
        f.简体中文ToolStripMenuItem.PerformClick()
        Assert.Equal({"文件(&F)", "写入配置(&W)", "模块配置"}, {f.FileMenu.Text, f.写入配置WToolStripMenuItem.Text, f.TreeView1.Nodes(0).Text})
        Assert.Equal("公共报警", GetActionName(0))
        Assert.Equal("0", CStr(InitValue(1)))
    End Sub

    ''' <summary>
    ''' Runs against the controller stand-in (stubs/controller.sh, the program's end /dev/ttyUSB90).
    ''' User 1, whose table in the controller leaves word 0 unticked, writes a change to it: the
    ''' write runs but leaves the word alone; the engineer's write of the same change goes through.
    ''' </summary>
    <Fact>
    Public Sub WriteIsRefusedWhereTheOperatorsTableForbids()
        Dim f As FrmMain = MainWindow()
        ComCmd.RModeConfig = True
        f.ToolStripButton7.PerformClick()
        f.ToolStripSplitButton1.SelectedItem = "/dev/ttyUSB90"
        Pump(Function() Not ComCmd.RModeConfig)
        Dim old As UShort = ModConfig(0)
        ModConfig.CopyTo(IndataConfig, 0)
        IndataConfig(0) = old + 1US
        ModConfig(1435 + 1) = ModConfig(1435 + 1) And &HFFFEUS
        Dim level As Integer = OperatePower
        Try
            For Each power As Integer In {1, 4}
                OperatePower = power
                ' FrmWarning is confirmed, then the closing message is acknowledged.
                Using Answer("", "", "")
                    f.ToolStripButton8.PerformClick()
                    Pump(Function() Not ComCmd.WConfig)
                End Using
                Assert.Equal(If(power = 1, old, old + 1US), ModConfig(0))
            Next
        Finally
            OperatePower = level
            ReadWriteData(ModAddr, 6, BusAddr, old, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Needs a printer (.ci/run adds a CUPS PDF queue). Page Setup is confirmed; the preview that
    ''' follows is closed. A blank text word (&amp;H2020) falls in one of the print's lookups.
    ''' </summary>
    <Fact>
    Public Sub PrintWritesTheListingAndOpensThePreview()
        Dim f As FrmMain = MainWindow()
        f.TALDAVEX6DGMenuItem.PerformClick()
        IndataConfig(0) = 4000 : IndataConfig(325) = &H2020
        Dim preview As Form = Nothing
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                                   If TypeOf d Is PrintPreviewDialog Then
                                       preview = d
                                       d.Close()
                                   ElseIf d IsNot Nothing Then
                                       d.AcceptButton.PerformClick()
                                   End If
                               End Sub
            t.Start()
            f.打印PToolStripMenuItem.PerformClick()
        End Using
        Assert.NotNull(preview)
        Dim lines() As String = IO.File.ReadAllLines(Application.StartupPath & "\PrintConfigTemp.hgm")
        Assert.Equal({"控制器型号=IXVAVIK", "额定电压(V)=4000"}, lines.Take(2).ToArray())
    End Sub

    ''' <summary>
    ''' 新建 on the start page (which has no EnabledChanged handler) leaves its read request unserved.
    ''' Under Mono the Save As dialog toggles the open page's Enabled as well: the edit made on
    ''' 模块设置 must still reach the file, not be reloaded from the defaults.
    ''' </summary>
    <Fact>
    Public Sub AnEditOnAPageSurvivesTheDialogsIntoSaveAs()
        Dim f As FrmMain = MainWindow()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "IXVAVIK-main-window-edit.hgm")
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0)
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        Assert.Equal("Frm_Display_MC", f.fr.GetType().Name)
        Using Answer("")
            f.TALDAVEX6DGMenuItem1.PerformClick()
        End Using
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes(6)
        CType(f.fr.Controls.Find("ComboBox3", True)(0), ComboBox).SelectedIndex = 1
        CType(f.fr.Controls.Find("CheckBox14", True)(0), CheckBox).Checked = True
        Using Answer(file, "")
            f.另存为ToolStripMenuItem.PerformClick()
        End Using
        Dim lines() As String = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.Contains(GetName(264 + 2) & " = 1", lines)
        Assert.Contains(GetName(1197) & " = 1", lines)
    End Sub

    ''' <summary>
    ''' The tool strip's 地址 box, typed into as a user would, a key at a time: each digit must land
    ''' after the one before it (under Mono, rewriting the box's text selects all of it), and an
    ''' address out of range falls back to 1.
    ''' </summary>
    <Fact>
    Public Sub TypingAnAddressSetsIt()
        Dim box As ToolStripComboBox = MainWindow().ToolStripTextBox3
        For Each c In {(Typed:="25", Shown:="25"), (Typed:="300", Shown:="1")}
            box.SelectAll()
            For Each key As Char In c.Typed
                box.ComboBox.SelectedText = key
            Next
            Assert.Equal(c.Shown, box.Text)
            Assert.Equal(CByte(box.Text), ModAddr)
        Next
    End Sub
End Class
