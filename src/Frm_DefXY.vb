''' <summary>
''' Lets the user assign an XY signal to each of 500 custom protocol addresses, shown as 3500 to
''' 3999, and stores the choices as indexes in Define.IndataConfig from Start_Add onward. Linguister
''' fills the ComboBox items and the parallel Def_XY_Str lookup in the same order, so a stored
''' index, a combo index and a display string all refer to the same entry. A single ComboBox is
''' moved over whichever Content cell is clicked, and picking an item writes the index back into
''' Def_XY_Indexs and the grid. ReadValue runs on load and WriteValue on close, and EnabledChanged
''' runs one or the other according to Define.ReadWriteFlag.
''' </summary>
Public Class Frm_DefXY
    ''' <summary>
    ''' One stored index per grid row; each must stay below 1000 to be valid in Def_XY_Str and
    ''' ComboBox1.Items.
    ''' </summary>
    Dim Def_XY_Indexs(499) As UInt16
    Dim Def_XY_Str(999) As String
    ''' <summary>
    ''' Staging buffer that Linguister fills before copying it whole into Def_XY_Str.
    ''' </summary>
    Dim Arr_XY_Str(999) As String

    ''' <summary>
    ''' Row whose Content cell the ComboBox is editing, or -1 while the box is hidden.
    ''' </summary>
    Dim CurID As Integer = -1
    Dim Start_Add As Integer = IXVAVIK_DATA_END1 ' XY 信号重定义起始地址

    ''' <summary>
    ''' The flag asks for a reload (1) or a save (2), and resetting it to 0 means a later Enabled
    ''' change does nothing until the flag is set again.
    ''' </summary>
    Private Sub Frm_DefXY_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        Define.ReadWriteFlag = 0
    End Sub

    ' The grid hides the box on MouseDown, not Click: Mono raises the grid's Click after CellClick,
    ' which has just shown the box over the cell, so a Click would hide it again at once.
    Private Sub Frm_DefXY_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, Panel1.Click, DataGridView1.MouseDown
        ComboBox1.Visible = False
    End Sub

    Private Sub Frm_DefXY_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        ' The 500 rows match the 500 slots in Def_XY_Indexs that ReadValue and WriteValue walk.
        DataGridView1.RowCount = 500

        ' Making the ComboBox a child of the grid lets the grid-relative rectangle from
        ' GetCellDisplayRectangle position it directly over a cell.
        DataGridView1.Controls.Add(ComboBox1)

        Linguister()

        ' This must follow Linguister, because ReadValue looks up display text in Def_XY_Str,
        ' which Linguister fills.
        ReadValue()
    End Sub

    ' 读配置
    Private Sub ReadValue()
        Dim I As Integer

        Try
            For I = 0 To 500 - 1 Step 1
                ' A stored value of 1000 or more makes the next line throw, and the Catch then
                ' leaves this row and all later rows unread.
                Def_XY_Indexs(I) = Define.IndataConfig(Start_Add + I)
                DataGridView1.Rows(I).Cells(2).Value = Def_XY_Str(Def_XY_Indexs(I))
            Next
        Catch ex As Exception
            MsgBox(Me.Text + " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try

    End Sub

    ' 写配置
    Private Sub WriteValue()
        Dim I As Integer

        Try
            For I = 0 To 500 - 1 Step 1
                ' All 500 slots are written back, whether or not they were edited.
                Define.IndataConfig(Start_Add + I) = Def_XY_Indexs(I)
            Next
        Catch ex As Exception
            MsgBox(Me.Text + " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try

    End Sub

    Private Sub Linguister()
        Dim I As Integer

        ' InitValue(1) = 0 selects the Chinese lists and headers, and any other value selects the
        ' English ones.
        If Define.InitValue(1) = 0 Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.AddRange(Def_XY_HGM9420N_Str_RC)
            ' IndataConfig(290) chooses the list appended after the HGM9420N entries: 0, 6 or 7
            ' gives TALDAVEX9000, 1 or 2 gives IXVAVIK000S, and anything else gives IXVAVIK000A.
            If Define.IndataConfig(290) = 0 Or Define.IndataConfig(290) = 6 Or Define.IndataConfig(290) = 7 Then
                ComboBox1.Items.AddRange(Def_XY_TALDAVEX9000_Str_RC)

                For I = 0 To Def_XY_HGM9420N_Str_RC.Length - 1 Step 1
                    Arr_XY_Str(I) = Def_XY_HGM9420N_Str_RC(I)
                Next
                For I = 0 To Def_XY_TALDAVEX9000_Str_RC.Length - 1 Step 1
                    Arr_XY_Str(I + Def_XY_HGM9420N_Str_RC.Length) = Def_XY_TALDAVEX9000_Str_RC(I)
                Next

                ' This branch adds no reserved entries, so slots past the two lists keep whatever
                ' Arr_XY_Str already held.
                Array.Copy(Arr_XY_Str, Def_XY_Str, Def_XY_Str.Length)
            ElseIf Define.IndataConfig(290) = 1 Or Define.IndataConfig(290) = 2 Then
                ComboBox1.Items.AddRange(Def_XY_IXVAVIK000S_Str_RC)
                ' The numbered reserved items pad the list to 1000 entries. For example, with 40
                ' HGM9420N and 100 IXVAVIK000S entries, the loop adds items 140 to 999.
                For I = Def_XY_IXVAVIK000S_Str_RC.Length + Def_XY_HGM9420N_Str_RC.Length To 999
                    ComboBox1.Items.Add(I & " 保留")
                Next

                For I = 0 To Def_XY_HGM9420N_Str_RC.Length - 1 Step 1
                    Arr_XY_Str(I) = Def_XY_HGM9420N_Str_RC(I)
                Next
                For I = 0 To Def_XY_IXVAVIK000S_Str_RC.Length - 1 Step 1
                    Arr_XY_Str(I + Def_XY_HGM9420N_Str_RC.Length) = Def_XY_IXVAVIK000S_Str_RC(I)
                Next
                ' These reserved strings must match the combo padding above, so that an index
                ' picked in the box shows the same text in the grid.
                For I = Def_XY_IXVAVIK000S_Str_RC.Length + Def_XY_HGM9420N_Str_RC.Length To 999
                    Arr_XY_Str(I) = I & " 保留"
                Next

                Array.Copy(Arr_XY_Str, Def_XY_Str, Def_XY_Str.Length)
            Else
                ComboBox1.Items.AddRange(Def_XY_IXVAVIK000A_Str_RC)
                For I = Def_XY_IXVAVIK000A_Str_RC.Length + Def_XY_HGM9420N_Str_RC.Length To 999
                    ComboBox1.Items.Add(I & " 保留")
                Next

                For I = 0 To Def_XY_HGM9420N_Str_RC.Length - 1 Step 1
                    Arr_XY_Str(I) = Def_XY_HGM9420N_Str_RC(I)
                Next
                For I = 0 To Def_XY_IXVAVIK000A_Str_RC.Length - 1 Step 1
                    Arr_XY_Str(I + Def_XY_HGM9420N_Str_RC.Length) = Def_XY_IXVAVIK000A_Str_RC(I)
                Next
                For I = Def_XY_IXVAVIK000A_Str_RC.Length + Def_XY_HGM9420N_Str_RC.Length To 999
                    Arr_XY_Str(I) = I & " 保留"
                Next

                Array.Copy(Arr_XY_Str, Def_XY_Str, Def_XY_Str.Length)
            End If

            With DataGridView1
                .Columns(0).HeaderText = "地址"
                .Columns(1).HeaderText = "名称"
                .Columns(2).HeaderText = "内容"
            End With

            ' The address column is the row index plus 3500, so row 0 shows 3500 and row 499 shows
            ' 3999.
            For I = 0 To DataGridView1.RowCount - 1 Step 1
                DataGridView1.Rows(I).Cells(0).Value = I + 3500
                DataGridView1.Rows(I).Cells(1).Value = "自定义通信协议地址" & I
            Next
        Else
            ComboBox1.Items.Clear()
            ComboBox1.Items.AddRange(Def_XY_HGM9420N_Str_RE)
            If Define.IndataConfig(290) = 0 Or Define.IndataConfig(290) = 6 Or Define.IndataConfig(290) = 7 Then
                ComboBox1.Items.AddRange(Def_XY_TALDAVEX9000_Str_RE)

                For I = 0 To Def_XY_HGM9420N_Str_RE.Length - 1 Step 1
                    Arr_XY_Str(I) = Def_XY_HGM9420N_Str_RE(I)
                Next
                For I = 0 To Def_XY_TALDAVEX9000_Str_RE.Length - 1 Step 1
                    Arr_XY_Str(I + Def_XY_HGM9420N_Str_RE.Length) = Def_XY_TALDAVEX9000_Str_RE(I)
                Next

                Array.Copy(Arr_XY_Str, Def_XY_Str, Def_XY_Str.Length)
            ElseIf Define.IndataConfig(290) = 1 Or Define.IndataConfig(290) = 2 Then
                ComboBox1.Items.AddRange(Def_XY_IXVAVIK000S_Str_RE)
                For I = Def_XY_IXVAVIK000S_Str_RE.Length + Def_XY_HGM9420N_Str_RE.Length To 999
                    ComboBox1.Items.Add(I & " Reserved")
                Next

                For I = 0 To Def_XY_HGM9420N_Str_RE.Length - 1 Step 1
                    Arr_XY_Str(I) = Def_XY_HGM9420N_Str_RE(I)
                Next
                For I = 0 To Def_XY_IXVAVIK000S_Str_RE.Length - 1 Step 1
                    Arr_XY_Str(I + Def_XY_HGM9420N_Str_RE.Length) = Def_XY_IXVAVIK000S_Str_RE(I)
                Next
                For I = Def_XY_IXVAVIK000S_Str_RE.Length + Def_XY_HGM9420N_Str_RE.Length To 999
                    Arr_XY_Str(I) = I & " Reserved"
                Next

                Array.Copy(Arr_XY_Str, Def_XY_Str, Def_XY_Str.Length)
            Else
                ComboBox1.Items.AddRange(Def_XY_IXVAVIK000A_Str_RE)
                For I = Def_XY_IXVAVIK000A_Str_RE.Length + Def_XY_HGM9420N_Str_RE.Length To 999
                    ComboBox1.Items.Add(I & " Reserved")
                Next

                For I = 0 To Def_XY_HGM9420N_Str_RE.Length - 1 Step 1
                    Arr_XY_Str(I) = Def_XY_HGM9420N_Str_RE(I)
                Next
                For I = 0 To Def_XY_IXVAVIK000A_Str_RE.Length - 1 Step 1
                    Arr_XY_Str(I + Def_XY_HGM9420N_Str_RE.Length) = Def_XY_IXVAVIK000A_Str_RE(I)
                Next
                For I = Def_XY_IXVAVIK000A_Str_RE.Length + Def_XY_HGM9420N_Str_RE.Length To 999
                    Arr_XY_Str(I) = I & " Reserved"
                Next

                Array.Copy(Arr_XY_Str, Def_XY_Str, Def_XY_Str.Length)
            End If

            With DataGridView1
                .Columns(0).HeaderText = "Addr"
                .Columns(1).HeaderText = "Name"
                .Columns(2).HeaderText = "Content"
            End With

            For I = 0 To DataGridView1.RowCount - 1 Step 1
                DataGridView1.Rows(I).Cells(0).Value = I + 3500
                DataGridView1.Rows(I).Cells(1).Value = "Custom Protocol Address " & I
            Next
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex -1 is the header row, and only column 2 (Content) is editable.
        If e.RowIndex > -1 And e.ColumnIndex = 2 Then
            ' This preselects the row's stored index, which must be below the item count or the
            ' assignment throws.
            ComboBox1.SelectedIndex = Def_XY_Indexs(e.RowIndex)
            ComboBox1.Left = DataGridView1.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Left
            ComboBox1.Top = DataGridView1.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Top + 1
            ComboBox1.Width = DataGridView1.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Width

            ' CurID is set only after positioning, so the box now edits this row.
            CurID = e.RowIndex
            ComboBox1.Visible = True
        End If
    End Sub

    Private Sub Frm_DefXY_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form always saves the current selections back into IndataConfig.
        WriteValue()
    End Sub

    Private Sub DataGridView1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DataGridView1.Scroll
        ' The box is fixed where the cell was when it was clicked, so scrolling hides it, and
        ' VisibleChanged then clears CurID.
        ComboBox1.Visible = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' A SelectedIndex of -1 comes from the reset in VisibleChanged and must not be stored.
        If CurID <> -1 And ComboBox1.SelectedIndex <> -1 Then
            Def_XY_Indexs(CurID) = ComboBox1.SelectedIndex
            DataGridView1.Rows(CurID).Cells(2).Value = Def_XY_Str(Def_XY_Indexs(CurID))
        End If
    End Sub

    Private Sub ComboBox1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.VisibleChanged
        If ComboBox1.Visible = False Then
            ' CurID is cleared before SelectedIndex is set to -1, so the change event that follows
            ' fails the guard and leaves the row's value alone.
            CurID = -1
            ComboBox1.SelectedIndex = -1
        End If
    End Sub
End Class
