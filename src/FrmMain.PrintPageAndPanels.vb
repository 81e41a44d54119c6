' Prints a two-column configuration list from a temporary file and collapses or restores the left
' tools panel. The print handler runs once per page and keeps PageNum and streamToPrint between
' pages: the file is opened when PageNum is 0, and PageNum is reset and the file closed after the
' last page. InitValue(0) picks the title and the page-total estimate, and InitValue(1) = 0 picks
' the Chinese header over the English one. The panel handlers share toolsFolded and Panel1_Width,
' so a hover-expanded panel can be collapsed again by a later click.
Imports System.IO
Imports System.Threading.Thread
Imports System.Drawing.Printing
Imports System.Text
Imports sharpglgraphic

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private LFlag As Boolean = False ' LFlag=FALSE:标准界面   LFlag=True:工程师界面 
    Private NetErr As Boolean = False ' NetErr=True:网络出错   NetErr=False:网络正常
    Private toolsFolded As Boolean = False

    ''' <summary>
    ''' Holds Panel1's expanded width, so collapsing to 22 pixels can be undone.
    ''' </summary>
    Private Panel1_Width As Integer = 194  '保持折叠之前的位置方便恢复
    Public fr As New Form

    Public Sub New()
        InitializeComponent()
    End Sub

    '页眉页脚相关代码
    Private Sub pd_PrintPage(ByVal sender As Object, _
  ByVal ev As Printing.PrintPageEventArgs)

        Dim linesPerPage As UInt32 = 0
        Dim totalPages As UInt32
        Dim count As Int32 = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = ev.MarginBounds.Top
        Dim line As String = Nothing
        Dim yPos As Single = 0
        ' A PageNum of 0 marks the first page of a print job, so the file is opened only then.
        If (PageNum = 0) Then
            streamToPrint = _
                New StreamReader(Application.StartupPath + "\PrintConfigTemp.hgm", System.Text.Encoding.Default)
        End If
        ' Doubled because each page has two columns. For example, a 900-unit margin height and an
        ' 18-unit font height give 2 × 50 = 100 lines.
        linesPerPage = (2 * CInt(ev.MarginBounds.Height / _
               printFont.GetHeight(ev.Graphics)))
        If (InitValue(0) = "IXVAVIK") Then
            ' -Int(-x) rounds up, so with 100 lines per page this gives 10 pages, and the other
            ' branch gives 1. These totals are fixed estimates and are not counted from the file.
            totalPages = -Int(-1000 / linesPerPage)
        Else
            totalPages = -Int(-40 / linesPerPage)
        End If

        PageNum = PageNum + 1
        If (InitValue(1) = 0) Then
            If (InitValue(0) = "IXVAVIK") Then
                ev.Graphics.DrawString("TALDAVEX6模块配置清单", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat)
            Else
                ev.Graphics.DrawString("RPU560模块配置清单", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat)
            End If
            ev.Graphics.DrawString("第" & PageNum & "页  共" & totalPages & "页", New Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat)
        Else
            If (InitValue(0) = "IXVAVIK") Then
                ev.Graphics.DrawString("IXVAVIK Configuration", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat)
            Else
                ev.Graphics.DrawString("RPU560 Configuration", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat)
            End If
            ev.Graphics.DrawString("Page " & PageNum & " of " & totalPages, New Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat)
        End If
        While count < linesPerPage
            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            If count < (linesPerPage / 2) Then
                yPos = topMargin + (count * _
                        printFont.GetHeight(ev.Graphics))
                ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                   leftMargin, yPos, New StringFormat)
            Else
                yPos = topMargin + (count - linesPerPage / 2) * _
                        printFont.GetHeight(ev.Graphics)
                ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                       CSng(leftMargin + (ev.MarginBounds.Width / 2)), yPos, New StringFormat)
            End If
            count += 1

        End While

        ' If more lines exist, print another page. 
        If Not streamToPrint.EndOfStream Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
            PageNum = 0
            streamToPrint.Close()
        End If
    End Sub

    Private Sub Splitter2_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter2.SplitterMoved

        ' Keeps the saved width in line with manual resizing, so a restore uses the width the user
        ' dragged to.
        Panel1_Width = Panel1.Width

    End Sub


    '折叠工具栏代码
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If toolsFolded = False Then
            Panel3.Visible = False
            Splitter2.Visible = False
            ' The width is saved before shrinking. Without this, restoring would bring back a
            ' stale width.
            Panel1_Width = Panel1.Width
            Panel1.Width = 22
            Panel2.Visible = True
            Button2.Text = ">"

        Else
            Button2.Text = "<"
            Panel2.Visible = False
            Panel1.Width = Panel1_Width
            Panel3.Visible = True
            Splitter2.Visible = True
        End If
        toolsFolded = Not toolsFolded
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Panel3.Visible = True Then
            Panel3.Visible = False
            Splitter2.Visible = False
            Panel1_Width = Panel1.Width
            Panel1.Width = 22
            Panel2.Visible = True

        Else
            Panel2.Visible = True
            Panel1.Width = Panel1_Width
            Panel3.Visible = True
            Splitter2.Visible = True
        End If

    End Sub
    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        ' Hovering while collapsed widens the panel without clearing toolsFolded, so a click
        ' elsewhere can collapse it again.
        If toolsFolded = True Then
            Panel1.Width = Panel1_Width
            Panel2.Visible = True
            Panel3.Visible = True
            Splitter2.Visible = True
        End If

    End Sub

    Public Sub RefoldToolsPanel() Handles Label1.Click, MenuStrip.Click, StatusStrip.Click, ToolStrip.Click

        ' Only acts when the folded state was set with the Button2 toggle and a hover has since
        ' expanded the panel. This leaves toolsFolded unchanged.
        If toolsFolded = True And Panel3.Visible = True Then
            Panel3.Visible = False
            Splitter2.Visible = False
            Panel1_Width = Panel1.Width
            Panel1.Width = 22
            Panel2.Visible = True
        End If

    End Sub

End Class
