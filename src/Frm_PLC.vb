''' <summary>
''' The PLC page. CheckBox1 sets ComCmd.ReadPLCDebugData (step 3 then reads the debug data),
''' CheckBox2 sets ComCmd.WritePLC (WriteConfig then writes the PLC data too) and shows it again at
''' each tick of FrmMain.TmrMain, so it unticks once a write has cleared it. Each row of
''' PLC_Logic_Data in use is a PLC_Variable cell, then one blank cell for a new item; clicking one
''' makes it PLC_Variable.CurrentVar and opens Frm_Variable on it.
''' </summary>
Public Class Frm_PLC

    Private Sub Frm_PLC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If InitValue(1) = 0 Then
            CheckBox1.Text = "读取调试数据"
            CheckBox2.Text = "写入配置时写入PLC"
        Else
            CheckBox1.Text = "Read Debug Data"
            CheckBox2.Text = "Write PLC With Configuration"
        End If
        CheckBox1.Checked = ComCmd.ReadPLCDebugData
        CheckBox2.Checked = ComCmd.WritePLC
        For i As Integer = 0 To Mod_PLCReadWrite.PLC_Count
            Dim cell As PLC_Variable = AddCell()
            If i < Mod_PLCReadWrite.PLC_Count Then cell.FromRow(i)
        Next
        AddHandler FrmMain.TmrMain.Tick, AddressOf TmrMain_Tick
    End Sub

    Private Sub Frm_PLC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler FrmMain.TmrMain.Tick, AddressOf TmrMain_Tick
    End Sub

    Private Sub TmrMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        CheckBox2.Checked = ComCmd.WritePLC
    End Sub

    Private Function AddCell() As PLC_Variable
        Dim cell As New PLC_Variable
        AddHandler cell.Click, AddressOf Cell_Click
        AddHandler cell.Label2.Click, AddressOf Cell_Click
        FlowLayoutPanel1.Controls.Add(cell)
        Return cell
    End Function

    Private Sub Cell_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim c As Control = sender
        PLC_Variable.CurrentVar = If(TypeOf c Is PLC_Variable, c, c.Parent)
        Dim f As New Frm_Variable
        AddHandler f.Btn_OK.Click, AddressOf Variable_OK
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs after Frm_Variable's OK has filled the cell: the item goes into the cell's row, and OK on
    ''' the blank last cell makes it row PLC_Count and adds a new blank cell.
    ''' </summary>
    Private Sub Variable_OK(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim r As Integer = FlowLayoutPanel1.Controls.IndexOf(PLC_Variable.CurrentVar)
        PLC_Variable.CurrentVar.ToRow(r)
        If r = Mod_PLCReadWrite.PLC_Count Then
            Mod_PLCReadWrite.PLC_Count += 1
            AddCell()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ComCmd.ReadPLCDebugData = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ComCmd.WritePLC = CheckBox2.Checked
    End Sub
End Class
