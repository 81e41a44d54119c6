' Declares part of a Windows Forms display form: its controls, plus handlers for loading, closing
' and two buttons. Loading calls Initial_Value.HGM_Action_Init and Initial_Value.AlarmName and
' then enables the timer TmrDisplay, and closing disables it again. Button12 and Button13 share
' one click handler. It reads a bit of BitData(39), stores the opposite state in
' RemoteContorlFlag, puts a command code in ComCmd.RemoteControl and sets WorkNum to 3. The two
' buttons also share a mouse-enter handler that shows a hand cursor and a tooltip whose language
' depends on InitValue(1).
Partial Public Class Frm_Display_MC1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses, as the Button12
    ''' and Button13 handlers below do.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Val23 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val19 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val15 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The PowerPacks line and oval shapes that follow are drawn inside this ShapeContainer, which
    ''' is how that library places shapes on a form.
    ''' </summary>
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line_Closed As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents Line_Opened As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button

    Private Sub Frm_Display_MC1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A disabled Windows Forms timer raises no Tick events, so turning TmrDisplay off here
        ' stops its ticks once the form has closed.
        TmrDisplay.Enabled = False
    End Sub

    Private Sub Frm_Display_MC1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both initialisation calls finish before TmrDisplay is enabled, which is the last step of
        ' loading.
        Initial_Value.HGM_Action_Init()
        Initial_Value.AlarmName()

        TmrDisplay.Enabled = True
    End Sub

    ''' <summary>
    ''' Remote outputs 12 and 13, numbered as on Frm_Display_Data: the code is &H14 plus the button
    ''' number, and each click asks for the opposite of the output bit BitData(39) now shows.
    ''' </summary>
    Private Sub ButtonNum_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click, Button13.Click
        Dim Button As Button
        Button = CType(sender, Button)
        ' The branch is picked by control name, so a button whose name matches neither case skips
        ' both branches but still sets WorkNum below.
        Select Case Button.Name
            Case "Button12"
                ' Button12 tests bit index 11 and Button13 tests index 12, one below the button
                ' number; a true bit gives a flag of 0 and a false bit gives 1.
                If BitDataN(BitData(39), 11) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                ' &H20 is 32, which is &H14 (20) plus 12; the Button13 branch sends &H21, which is
                ' 20 plus 13.
                ComCmd.RemoteControl = &H20
            Case "Button13"
                If BitDataN(BitData(39), 12) Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                ComCmd.RemoteControl = &H21
        End Select
        ' Both branches end here, so every click sets WorkNum to 3 after RemoteContorlFlag and
        ' ComCmd.RemoteControl already hold their new values.
        WorkNum = &H3
    End Sub

    Private Sub ButtonNum_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter, Button13.MouseEnter
        Dim Button As System.Windows.Forms.Button
        Button = CType(sender, System.Windows.Forms.Button)
        Button.Cursor = Cursors.Hand
        ' InitValue(1) selects the tooltip language: 0 gives the Chinese text and any other value
        ' gives English.
        If InitValue(1) = 0 Then
            ' Mid is 1-based, so starting at character 7 skips the six letters of "Button"; for
            ' Button12 the tooltip ends in "12".
            ToolTip1.SetToolTip(Button, "遥控输出口 " & Mid(Button.Name, 7))
        Else
            ToolTip1.SetToolTip(Button, "Remote Output " & Mid(Button.Name, 7))
        End If
    End Sub

End Class
