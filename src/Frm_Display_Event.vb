''' <summary>
''' Alarm log (DataGridView1) and event log (DataGridView2). The buttons queue the read or the clear
''' for steps 7 and 8 of IXVAVIK_Main, which fill EventLog and call ReadAlarmLog_Dis /
''' ReadEventLog_Dis, or clear the grid.
''' </summary>
Public Class Frm_Display_Event

    Private Sub Frm_Display_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
    End Sub

    Private Sub Linguister()
        Dim c1() As String, c2() As String
        If InitValue(1) = 0 Then
            c1 = New String() {"类型", "名称", "数值", "日期", "时间"}
            c2 = New String() {"名称", "日期", "时间"}
            TabPage1.Text = "告警记录" : TabPage2.Text = "事件记录"
            Button1.Text = "读取告警记录" : Button2.Text = "清除告警记录"
            Button3.Text = "读取事件记录" : Button4.Text = "清除事件记录"
        Else
            c1 = New String() {"Type", "Name", "Value", "Date", "Time"}
            c2 = New String() {"Name", "Date", "Time"}
            TabPage1.Text = "Alarm Log" : TabPage2.Text = "Event Log"
            Button1.Text = "Read Alarm Log" : Button2.Text = "Clear Alarm Log"
            Button3.Text = "Read Event Log" : Button4.Text = "Clear Event Log"
        End If
        For i As Integer = 0 To c1.Length - 1
            DataGridView1.Columns(i).HeaderText = c1(i)
        Next
        For i As Integer = 0 To c2.Length - 1
            DataGridView2.Columns(i).HeaderText = c2(i)
        Next
    End Sub

    ''' <summary>Shows the rows of EventLog that ReadAlarmlog filled.</summary>
    Public Sub ReadAlarmLog_Dis()
        DataGridView1.Rows.Clear()
        For k As Integer = 0 To EventLog.GetUpperBound(0)
            DataGridView1.Rows.Add(EventLog(k, 0), EventLog(k, 1), EventLog(k, 2), EventLog(k, 3), EventLog(k, 4))
        Next
    End Sub

    ''' <summary>Shows the rows of EventLog that ReadEventlog filled: name, date and time.</summary>
    Public Sub ReadEventLog_Dis()
        DataGridView2.Rows.Clear()
        For k As Integer = 0 To EventLog.GetUpperBound(0)
            DataGridView2.Rows.Add(EventLog(k, 0), EventLog(k, 3), EventLog(k, 4))
        Next
    End Sub

    ' Step 7 reads a log and step 8 clears one; WorkNum is incremented on entry, so 6 and 7 start them.
    ' The grid is emptied first: for a count of 0 the read returns without refilling it.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button3.Click
        ComCmd.ReadAlarmOrEventLog = (sender Is Button1)
        If sender Is Button1 Then DataGridView1.Rows.Clear() Else DataGridView2.Rows.Clear()
        ComCmd.ReadEventLog = True
        WorkNum = 6
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button4.Click
        ComCmd.ReadAlarmOrEventLog = (sender Is Button2)
        ComCmd.ClrEventLog = True
        WorkNum = 7
    End Sub
End Class
