Imports System.Drawing.Printing
''' <summary>
''' The LED label print window: lists the terminal names and chosen functions of the 16 LEDs on the
''' Frm_Output_Exp page that opens it (unsaved changes included) and prints them through a print
''' preview, to be stuck beside the lamps of the LA16 module.
''' </summary>
Public Class Print_label

    Dim LabelLines() As String

    Private Sub Print_label_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim f As Frm_Output_Exp = Frm_Output_Exp
        Dim T() As Label = {f.T1, f.T2, f.T3, f.T4, f.T5, f.T6, f.T7, f.T8, f.T9, f.T10, f.T11, f.T12, f.T13, f.T14, f.T15, f.T16}
        Dim Tin_CB() As ComboBox = {f.ComboBox2, f.ComboBox4, f.ComboBox6, f.ComboBox8, f.ComboBox10, f.ComboBox12, f.ComboBox14, f.ComboBox16, f.ComboBox18, f.ComboBox20, f.ComboBox22, f.ComboBox24, f.ComboBox26, f.ComboBox28, f.ComboBox30, f.ComboBox32}
        ReDim LabelLines(15)
        For i As Integer = 0 To 15
            LabelLines(i) = T(i).Text & "  " & Tin_CB(i).Text
        Next
        TextBox1.Lines = LabelLines
        If Define.InitValue(1) <> 0 Then
            Me.Text = "Print Label"
            Button1.Text = "Print"
            Button2.Text = "Close"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Try
            Dim ppvw As New PrintPreviewDialog
            ppvw.Document = PrintDocument1
            ppvw.ShowDialog()
        Catch ex As Exception
            MsgBox(Common.Info(ParaSet.info_Text.打印发生错误))
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printFont As New Font("Arial", 10)
        Dim yPos As Single = ev.MarginBounds.Top
        For Each line As String In LabelLines
            ev.Graphics.DrawString(line, printFont, Brushes.Black, ev.MarginBounds.Left, yPos)
            ' 每个标签之间空一行，便于剪开。
            yPos += 2 * printFont.GetHeight(ev.Graphics)
        Next
        ev.HasMorePages = False
    End Sub
End Class
