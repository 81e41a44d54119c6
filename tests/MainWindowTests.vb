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
    ''' Answers the next modal dialogs in order: "Cancel" clicks the cancel button; any other answer
    ''' is typed into the dialog's text box or file name box (if it has one) and the accept button
    ''' is clicked.
    ''' </summary>
    Private Shared Sub Answer(ByVal ParamArray answers() As String)
        Dim pending As New Queue(Of String)(answers)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If d Is Nothing Then Exit Sub
                               Dim a As String = pending.Dequeue()
                               If pending.Count = 0 Then t.Stop()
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
        Answer(file)
        f.OpenToolStripButton.PerformClick()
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
        f.简体中文ToolStripMenuItem.PerformClick()
        Assert.Equal({"文件(&F)", "写入配置(&W)", "模块配置"}, {f.FileMenu.Text, f.写入配置WToolStripMenuItem.Text, f.TreeView1.Nodes(0).Text})
        Assert.Equal("0", CStr(InitValue(1)))
    End Sub
End Class
