''' <summary>
''' Asks before the configuration is written to the controller. OK sets IfWriteConfig, Cancel or
''' closing the box clears it; FrmMain queues the write only when it is set.
''' </summary>
Public Class FrmWarning
    Private Sub FrmWarning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        IfWriteConfig = False
        If InitValue(1) = 1 Then
            Me.Text = "Warning"
            Label1.Text = "The configuration will be written to the controller." & vbCrLf & "Are you sure?"
            OK.Text = "Ok(&O)"
            Cancel.Text = "Cancel(&C)"
        Else
            Me.Text = "警告"
            Label1.Text = "将把当前配置写入控制器。" & vbCrLf & "确定要写入吗？"
            OK.Text = "确定(&O)"
            Cancel.Text = "取消(&C)"
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        IfWriteConfig = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
