Partial Public Class Frm_Module
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever Enabled changes in either direction and never checks which, so a ReadWriteFlag
    ''' request is served at the first change of the toggle that made it; that toggle then clears it,
    ''' so no later change (under Mono, any modal box) serves it again.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadWriteFlag = 1 Then                                                 '如需要从PLC读数据到窗体
            ReadValue()
        ElseIf ReadWriteFlag = 2 Then                                             '如需要把窗体数据写入PLC
            WriteValue()
        End If
        ' Cleared after every change, so each request is served once; a value other than 1 or 2 is
        ' dropped without any read or write.
        ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Module_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Writes unconditionally, whatever ReadWriteFlag holds, so the form's current values reach
        ' the PLC on every close, including values just loaded and never edited.
        WriteValue()
    End Sub

End Class
