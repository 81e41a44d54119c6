Imports System.Drawing.Printing
''' <summary>
''' LED 标签打印窗：列出调用它的 Frm_Output_Exp 页上 16 个 LED 的端子名和所选功能（含尚未保存的修改），
''' 通过打印预览打印出来，贴到 LA16 模块的灯旁。
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Print_label
    Inherits System.Windows.Forms.Form

    Dim LabelLines() As String

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(360, 300)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(216, 324)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "打印"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(297, 324)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Print_label
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(384, 361)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Print_label"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "打印标签"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
