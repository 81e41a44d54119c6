' Wires the form's remote-control buttons to two jobs: showing a hover tooltip that names a remote
' output, and recording a remote-control command when a button is clicked. Buttons 1 to 15 only
' get tooltips, and the tooltip language follows InitValue(1). Each click handler maps the clicked
' button's name to two values, a 0 or 1 RemoteContorlFlag and a numeric ComCmd.RemoteControl code,
' and then sets WorkNum to 3. Buttons come in adjacent pairs that share one code and differ only
' in the flag. The handlers only write this shared form-level state and send nothing themselves.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing
Imports VB = Microsoft.VisualBasic
Partial Public Class Frm_Display_Data
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "
    ''' <summary>
    ''' One tooltip instance serves all fifteen numbered output buttons: the enter handler sets its
    ''' text for the hovered button and the leave handler hides it.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Buttons 1 to 15 are hooked here only for hover tooltips. Buttons 16 to 33 are click-hooked
    ''' in pairs, where the even-numbered button sets flag 0 and the next odd-numbered button sets
    ''' flag 1 for the same command code.
    ''' </summary>
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Builds the tooltip text by matching the sender's Name against Button1 to Button15, so each
    ''' label carries the same number as its button.
    ''' </summary>
    Private Sub ButtonNum_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter, Button2.MouseEnter, Button3.MouseEnter, Button4.MouseEnter, Button5.MouseEnter, Button6.MouseEnter, Button7.MouseEnter, Button8.MouseEnter, Button9.MouseEnter, Button10.MouseEnter, Button11.MouseEnter, Button12.MouseEnter, Button13.MouseEnter, Button14.MouseEnter, Button15.MouseEnter
        Dim Button As System.Windows.Forms.Button
        Button = CType(sender, System.Windows.Forms.Button)
        Dim strInfo As String
        strInfo = ""
        ' The hand cursor is set before the Enabled check, so disabled buttons still show it.
        Button.Cursor = Cursors.Hand
        ' For a disabled button SetToolTip is skipped, so the button keeps whatever tooltip text
        ' was set earlier, if any.
        If Button.Enabled = True Then
            ' InitValue(1) = 0 selects the Chinese labels, and any other value selects the English
            ' ones.
            If InitValue(1) = 0 Then
                ' strInfo stays empty for a name not listed here, but this handler is only hooked
                ' to Button1 to Button15, so every sender matches a case.
                Select Case Button.Name
                    Case "Button1"
                        strInfo = "遥控输出口 1"
                    Case "Button2"
                        strInfo = "遥控输出口 2"
                    Case "Button3"
                        strInfo = "遥控输出口 3"
                    Case "Button4"
                        strInfo = "遥控输出口 4"
                    Case "Button5"
                        strInfo = "遥控输出口 5"
                    Case "Button6"
                        strInfo = "遥控输出口 6"
                    Case "Button7"
                        strInfo = "遥控输出口 7"
                    Case "Button8"
                        strInfo = "遥控输出口 8"
                    Case "Button9"
                        strInfo = "遥控输出口 9"
                    Case "Button10"
                        strInfo = "遥控输出口 10"
                    Case "Button11"
                        strInfo = "遥控输出口 11"
                    Case "Button12"
                        strInfo = "遥控输出口 12"
                    Case "Button13"
                        strInfo = "遥控输出口 13"
                    Case "Button14"
                        strInfo = "遥控输出口 14"
                    Case "Button15"
                        strInfo = "遥控输出口 15"
                End Select
            Else
                Select Case Button.Name
                    Case "Button1"
                        strInfo = "Remote Output 1"
                    Case "Button2"
                        strInfo = "Remote Output 2"
                    Case "Button3"
                        strInfo = "Remote Output 3"
                    Case "Button4"
                        strInfo = "Remote Output 4"
                    Case "Button5"
                        strInfo = "Remote Output 5"
                    Case "Button6"
                        strInfo = "Remote Output 6"
                    Case "Button7"
                        strInfo = "Remote Output 7"
                    Case "Button8"
                        strInfo = "Remote Output 8"
                    Case "Button9"
                        strInfo = "Remote Output 9"
                    Case "Button10"
                        strInfo = "Remote Output 10"
                    Case "Button11"
                        strInfo = "Remote Output 11"
                    Case "Button12"
                        strInfo = "Remote Output 12"
                    Case "Button13"
                        strInfo = "Remote Output 13"
                    Case "Button14"
                        strInfo = "Remote Output 14"
                    Case "Button15"
                        strInfo = "Remote Output 15"
                End Select
         End If
            ToolTip1.SetToolTip(Button, strInfo)
        End If
    End Sub
    ''' <summary>
    ''' Hides the tooltip popup when the pointer leaves. The cursor is set to Hand again here rather
    ''' than restored, so these buttons always keep the hand cursor.
    ''' </summary>
    Private Sub ButtonNum_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave, Button2.MouseLeave, Button3.MouseLeave, Button4.MouseLeave, Button5.MouseLeave, Button6.MouseLeave, Button7.MouseLeave, Button8.MouseLeave, Button9.MouseLeave, Button10.MouseLeave, Button11.MouseLeave, Button12.MouseLeave, Button13.MouseLeave, Button14.MouseLeave, Button15.MouseLeave
        Dim Button As System.Windows.Forms.Button
        Button = CType(sender, System.Windows.Forms.Button)
        Button.Cursor = Cursors.Hand
        ' Hide removes only the visible popup. The next MouseEnter assigns the text again through
        ' SetToolTip.
        ToolTip1.Hide(Button)
    End Sub
    ''' <summary>
    ''' Handles clicks on Button16 to Button33 and turns the button number into a command code from
    ''' 21 to 29 plus a flag. Partners share a code, so Button20 and Button21 both give code 23,
    ''' with flags 0 and 1.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click
        Dim Button As System.Windows.Forms.Button
        Button = CType(sender, System.Windows.Forms.Button)
        Button.Cursor = Cursors.Hand
        ' There is no Case Else, but all 18 hooked names appear below, so every click assigns both
        ' the flag and the code.
        Select Case Button.Name
            ' For odd-numbered buttons the code is 21 + (n − 17) / 2 and the flag is 1. For
            ' example, Button21 gives 21 + 2 = 23.
            Case "Button17"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 21
            Case "Button19"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 22
            Case "Button21"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 23
            Case "Button23"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 24
            Case "Button25"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 25
            Case "Button27"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 26
            Case "Button29"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 27
            Case "Button31"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 28
            Case "Button33"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 29
            ' For even-numbered buttons the code is 21 + (n − 16) / 2 and the flag is 0. For
            ' example, Button32 gives 21 + 8 = 29.
            Case "Button16"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 21
            Case "Button18"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 22
            Case "Button20"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 23
            Case "Button22"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 24
            Case "Button24"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 25
            Case "Button26"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 26
            Case "Button28"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 27
            Case "Button30"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 28
            Case "Button32"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 29
        End Select
        ' WorkNum is assigned last, after the flag and code are in place, and it is 3 for every
        ' button in this handler.
        WorkNum = 3
    End Sub
    ''' <summary>
    ''' Sets flag 1 for twelve buttons with codes from 92 to 103. Buttons 35 to 53 (odd) follow the
    ''' rule 92 + (n − 35) / 2, so Button45 gives 97. Button67 and Button69 do not follow that step
    ''' and carry on at 102 and 103.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click, Button67.Click, Button53.Click, Button51.Click, Button49.Click, Button47.Click, Button45.Click, Button43.Click, Button41.Click, Button39.Click, Button37.Click, Button35.Click
        Dim Button As System.Windows.Forms.Button
        Button = CType(sender, System.Windows.Forms.Button)
        Button.Cursor = Cursors.Hand
        ' Every name hooked to this handler has a case below, so the flag and code are always both
        ' overwritten.
        Select Case Button.Name
            Case "Button35"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 92
            Case "Button37"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 93
            Case "Button39"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 94
            Case "Button41"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 95
            Case "Button43"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 96
            Case "Button45"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 97
            Case "Button47"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 98
            Case "Button49"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 99
            Case "Button51"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 100
            Case "Button53"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 101
            Case "Button67"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 102
            Case "Button69"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 103
        End Select
        ' This handler also ends by setting WorkNum to 3, the same as the 21 to 29 group, so only
        ' the code tells the two groups apart.
        WorkNum = 3
    End Sub
    ''' <summary>
    ''' Flag-0 partner of the Button35 handler, covering the same codes from 92 to 103. Buttons 34
    ''' to 54 (even) follow the rule 92 + (n − 34) / 2, so Button50 gives 100, and Button68 gives
    ''' 103. Each button shares its code with the button numbered one higher, as in 50 and 51 or 68
    ''' and 69.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click, Button54.Click, Button52.Click, Button50.Click, Button48.Click, Button46.Click, Button44.Click, Button42.Click, Button40.Click, Button38.Click, Button36.Click, Button34.Click

        Dim Button As System.Windows.Forms.Button
        Button = CType(sender, System.Windows.Forms.Button)
        Button.Cursor = Cursors.Hand
        ' The cases here list the same codes in the same order as the flag-1 handler, so each pair
        ' is one step apart in name and identical in code.
        Select Case Button.Name
            Case "Button34"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 92
            Case "Button36"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 93
            Case "Button38"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 94
            Case "Button40"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 95
            Case "Button42"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 96
            Case "Button44"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 97
            Case "Button46"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 98
            Case "Button48"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 99
            Case "Button50"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 100
            Case "Button52"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 101
            Case "Button54"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 102
            Case "Button68"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 103
        End Select
        ' WorkNum is set to 3 after the selection, the same as in the other click handlers.
        WorkNum = 3

    End Sub
End Class
