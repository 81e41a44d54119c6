''' <summary>
''' The PLC page. CheckBox1 sets ComCmd.ReadPLCDebugData (step 3 then reads the debug data),
''' CheckBox2 sets ComCmd.WritePLC (WriteConfig then writes the PLC data too). Each logic row is a
''' PLC_Variable cell; clicking one makes it PLC_Variable.CurrentVar and opens Frm_Variable on it.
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
        For i As Integer = 0 To Math.Max(Mod_PLCReadWrite.PLC_Count, 1) - 1
            Dim cell As New PLC_Variable
            AddHandler cell.Click, AddressOf Cell_Click
            AddHandler cell.Label2.Click, AddressOf Cell_Click
            FlowLayoutPanel1.Controls.Add(cell)
        Next
    End Sub

    Private Sub Cell_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim c As Control = sender
        PLC_Variable.CurrentVar = If(TypeOf c Is PLC_Variable, c, c.Parent)
        Dim f As New Frm_Variable
        f.ShowDialog()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ComCmd.ReadPLCDebugData = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ComCmd.WritePLC = CheckBox2.Checked
    End Sub
End Class
