''' <summary>
''' Edits one PLC_Variable, taken from PLC_Variable.CurrentVar, as a result name Z, two operands x
''' and y, and an operator. On load the form fills its lists and then restores the stored operand
''' types and values. Changing an operand's type list rebuilds that operand's value box. The
''' value-box handlers keep the last entry for each type in LastSelect, so switching a type away and
''' back brings the earlier entry back. IsLoad stays False until loading ends, so values set by the
''' form itself are not recorded. OK writes all controls back into CurrentVar, builds its formula
''' caption and closes, while Cancel only closes.
''' </summary>
Public Class Frm_Variable

#Region "字段和子程序"
    ''' <summary>
    ''' Variable being edited, read from PLC_Variable.CurrentVar on load and written only by
    ''' Btn_OK_Click.
    ''' </summary>
    Dim CurrentVar As PLC_Variable
    ''' <summary>
    ''' False while Frm_Variable_Load fills the controls; the ComboBox1 and ComboBox5 handlers exit
    ''' early until it turns True, so values the form sets for itself are not stored in LastSelect.
    ''' </summary>
    Dim IsLoad As Boolean = False
#End Region

#Region "窗体管理"
    Private Sub Frm_Variable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------定义窗体语言------------
        Linguister()
        '-----------------------窗体初始化-----------------------
        '填充combo控件
        With Me
            ' Item order must match Variable_Operator, because Btn_OK_Click casts the selected
            ' index straight to that enumeration.
            AddComboItem(.ComboBox3, Str_Variable_Operator_C, Str_Variable_Operator_C)
            ' Operand type lists; their index is compared with Variable_Type values in every
            ' handler, so item order must follow that enumeration.
            AddComboItem(.ComboBox2, Str_VarType_C, Str_VarType_E)
            AddComboItem(.ComboBox4, Str_VarType_C, Str_VarType_E)
            Dim i As Byte
            ' Result names X1 to X40, so VarIndex 0 shows X1 and VarIndex 39 shows X40.
            For i = 1 To 40
                .CboName.Items.Add("X" + CStr(i))
            Next i
        End With

        '根据当前单元的内容显示
        '在内部程序标签窗体中，单元被添加时，当前单元的内容被覆盖

        CurrentVar = PLC_Variable.CurrentVar

        ' With no current variable, the lists are filled but no stored selection is restored.
        If PLC_Variable.CurrentVar Is Nothing Then

        Else
            With CurrentVar
                CboName.SelectedIndex = .VarIndex
                ' Changing the type index raises ComboBox2_SelectedIndexChanged, which rebuilds
                ' ComboBox1 for that type, so the stored value is applied afterwards. Each value
                ' is copied into LastSelect by hand because IsLoad is still False.
                ComboBox2.SelectedIndex = .VarXType
                Select Case .VarXType
                    Case Variable_Type.变量
                        ComboBox1.SelectedIndex = .VarXVarIndex
                        LastSelect.VarXIndex = ComboBox1.SelectedIndex
                    Case Variable_Type.常量
                        ' Constant and configuration operands are shown as text in the editable
                        ' box, not as list indexes.
                        ComboBox1.Text = .VarXConstValue
                        LastSelect.VarXConstValue = Val(ComboBox1.Text)
                    Case Variable_Type.测量量
                        ComboBox1.SelectedIndex = .VarXMeasureIndex
                        LastSelect.VarXMeasureIndex = ComboBox1.SelectedIndex
                    Case Variable_Type.配置量
                        ComboBox1.Text = CStr(.VarXParameterAddress)
                        LastSelect.VarXParameterAddress = Val(ComboBox1.Text)
                    Case Variable_Type.通信量
                        ComboBox1.SelectedIndex = .VarXCommRTIndex
                        LastSelect.VarXCommRTIndex = ComboBox1.SelectedIndex
                End Select
                ' Same restore sequence for the y operand, through ComboBox4_SelectedIndexChanged
                ' and ComboBox5.
                ComboBox4.SelectedIndex = .VarYType
                Select Case .VarYType
                    Case Variable_Type.变量
                        ComboBox5.SelectedIndex = .VarYVarIndex
                        LastSelect.VarYIndex = ComboBox5.SelectedIndex
                    Case Variable_Type.常量
                        ComboBox5.Text = .VarYConstValue
                        LastSelect.VarYConstValue = Val(ComboBox5.Text)
                    Case Variable_Type.测量量
                        ComboBox5.SelectedIndex = .VarYMeasureIndex
                        LastSelect.VarYMeasureIndex = ComboBox5.SelectedIndex
                    Case Variable_Type.配置量
                        ComboBox5.Text = CStr(.VarYParameterAddress)
                        LastSelect.VarYParameterAddress = Val(ComboBox5.Text)
                    Case Variable_Type.通信量
                        ComboBox5.SelectedIndex = .VarYCommRTIndex
                        LastSelect.VarYCommRTIndex = ComboBox5.SelectedIndex
                End Select
                ComboBox3.SelectedIndex = .VarOperate
            End With
        End If
        ' From here on, edits in the value boxes are remembered per type in LastSelect.
        IsLoad = True
    End Sub
#End Region

#Region "分量选择改变"

    ''' <summary>
    ''' Rebuilds the x value box whenever its type changes. List types switch to DropDownList, get
    ''' fresh items and reselect the remembered index. Typed types switch to Simple style and show
    ''' the remembered number. Items are cleared first so entries from the previous type do not
    ''' remain.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Select Case ComboBox2.SelectedIndex
            Case Variable_Type.变量
                ComboBox1.Items.Clear()
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                Dim i As Byte
                For i = 1 To 40
                    ComboBox1.Items.Add("X" + CStr(i))
                Next i
                ComboBox1.SelectedIndex = LastSelect.VarXIndex
            Case Variable_Type.常量
                ComboBox1.Items.Clear()
                ComboBox1.DropDownStyle = ComboBoxStyle.Simple
                ComboBox1.Text = LastSelect.VarXConstValue
            Case Variable_Type.测量量
                ComboBox1.Items.Clear()
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                ' InitValue(1) picks the instrument name list the same way Linguister picks the
                ' caption language: 0 and 3 select the two Chinese lists, and any other value
                ' selects the English one.
                If InitValue(1) = 0 Then
                    ComboBox1.Items.AddRange(Str_Instrument_C)
                ElseIf InitValue(1) = 3 Then
                    ComboBox1.Items.AddRange(Str_Instrument_TW)
                Else
                    ComboBox1.Items.AddRange(Str_Instrument_E)
                End If
                ComboBox1.SelectedIndex = LastSelect.VarXMeasureIndex
            Case Variable_Type.配置量
                ComboBox1.Items.Clear()
                ComboBox1.DropDownStyle = ComboBoxStyle.Simple
                ComboBox1.Text = LastSelect.VarXParameterAddress
            Case Variable_Type.通信量
                ComboBox1.Items.Clear()
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                ComboBox1.Items.AddRange(Str_CommRT)
                ComboBox1.SelectedIndex = LastSelect.VarXCommRTIndex
        End Select

    End Sub

    ''' <summary>
    ''' Mirror of ComboBox2_SelectedIndexChanged for the y operand, using ComboBox5 and the VarY
    ''' fields of LastSelect.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Select Case ComboBox4.SelectedIndex
            Case Variable_Type.变量
                ComboBox5.Items.Clear()
                ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
                Dim i As Byte
                For i = 1 To 40
                    ComboBox5.Items.Add("X" + CStr(i))
                Next i
                ComboBox5.SelectedIndex = LastSelect.VarYIndex
            Case Variable_Type.常量
                ComboBox5.Items.Clear()
                ComboBox5.DropDownStyle = ComboBoxStyle.Simple
                ComboBox5.Text = LastSelect.VarYConstValue
            Case Variable_Type.测量量
                ComboBox5.Items.Clear()
                ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
                If InitValue(1) = 0 Then
                    ComboBox5.Items.AddRange(Str_Instrument_C)
                ElseIf InitValue(1) = 3 Then
                    ComboBox5.Items.AddRange(Str_Instrument_TW)
                Else
                    ComboBox5.Items.AddRange(Str_Instrument_E)
                End If

                ComboBox5.SelectedIndex = LastSelect.VarYMeasureIndex
            Case Variable_Type.配置量
                ComboBox5.Items.Clear()
                ComboBox5.DropDownStyle = ComboBoxStyle.Simple
                ComboBox5.Text = LastSelect.VarYParameterAddress
            Case Variable_Type.通信量
                ComboBox5.Items.Clear()
                ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
                ComboBox5.Items.AddRange(Str_CommRT)
                ComboBox5.SelectedIndex = LastSelect.VarYCommRTIndex
        End Select

    End Sub

#End Region

#Region "命令按钮"

    ''' <summary>
    ''' Copies the dialog into CurrentVar, then builds a readable formula in its Label2 caption from
    ''' the displayed texts.
    ''' </summary>
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        ' Prefixes stay empty except for configuration operands, which are shown as P followed by
        ' the address.
        Dim X_Prex As String = ""
        Dim Y_Prex As String = ""
        With CurrentVar
            .VarIndex = CboName.SelectedIndex
            .VarName = CboName.Text
            ' Direct cast of the list index, so ComboBox3 order and Variable_Operator values must
            ' agree.
            .VarOperate = CType(ComboBox3.SelectedIndex, Variable_Operator)
            ' Only the field for the selected type is written; the fields for the other types keep
            ' what they held before.
            Select Case ComboBox2.SelectedIndex
                Case Variable_Type.变量
                    .VarXType = Variable_Type.变量
                    .VarXVarIndex = ComboBox1.SelectedIndex
                Case Variable_Type.常量
                    .VarXType = Variable_Type.常量
                    .VarXConstValue = Val(ComboBox1.Text)
                Case Variable_Type.测量量
                    .VarXType = Variable_Type.测量量
                    .VarXMeasureIndex = ComboBox1.SelectedIndex
                Case Variable_Type.配置量
                    X_Prex = "P"
                    .VarXType = Variable_Type.配置量
                    .VarXParameterAddress = Val(ComboBox1.Text)
                Case Variable_Type.通信量
                    .VarXType = Variable_Type.通信量
                    .VarXCommRTIndex = ComboBox1.SelectedIndex
            End Select
            Select Case ComboBox4.SelectedIndex
                Case Variable_Type.变量
                    .VarYType = Variable_Type.变量
                    .VarYVarIndex = ComboBox5.SelectedIndex
                Case Variable_Type.常量
                    .VarYType = Variable_Type.常量
                    .VarYConstValue = Val(ComboBox5.Text)
                Case Variable_Type.测量量
                    .VarYType = Variable_Type.测量量
                    .VarYMeasureIndex = ComboBox5.SelectedIndex
                Case Variable_Type.配置量
                    Y_Prex = "P"
                    .VarYType = Variable_Type.配置量
                    .VarYParameterAddress = Val(ComboBox5.Text)
                Case Variable_Type.通信量
                    .VarYType = Variable_Type.通信量
                    .VarYCommRTIndex = ComboBox5.SelectedIndex
            End Select
            ' 大于, 小于 and 等于 are shown in function form name(x,y), 非 takes only x, 同或 puts an
            ' ampersand before the operator text, and the rest are infix. For example, with name
            ' X3, x the configuration address 100 and y the constant 5, the Case Else form reads
            ' "X3 = P100 op 5", where op is ComboBox3's text.
            Select Case CurrentVar.VarOperate
                Case Variable_Operator.大于, Variable_Operator.小于, Variable_Operator.等于
                    .Label2.Text = CurrentVar.VarName + " = " + ComboBox3.Text + "(" + X_Prex + ComboBox1.Text + "," + Y_Prex + ComboBox5.Text + ")"
                Case Variable_Operator.非
                    .Label2.Text = CurrentVar.VarName + " = " + ComboBox3.Text + "(" + X_Prex + ComboBox1.Text + ")"
                Case Variable_Operator.同或
                    .Label2.Text = CurrentVar.VarName + " = " + X_Prex + ComboBox1.Text + " &" + ComboBox3.Text + " " + Y_Prex + ComboBox5.Text
                Case Else
                    .Label2.Text = CurrentVar.VarName + " = " + X_Prex + ComboBox1.Text + " " + ComboBox3.Text + " " + Y_Prex + ComboBox5.Text
            End Select
        End With
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles both TextChanged and SelectedIndexChanged, so typed numbers and list picks are both
    ''' remembered in LastSelect for the current x type.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        If IsLoad = False Then Exit Sub

        Select Case ComboBox2.SelectedIndex
            Case Variable_Type.变量
                LastSelect.VarXIndex = ComboBox1.SelectedIndex
            Case Variable_Type.常量
                ' An empty box becomes 0. Assigning Text raises TextChanged again, which re-enters
                ' this handler with the new text before the outer call stores it.
                If ComboBox1.Text = "" Then ComboBox1.Text = 0
                ' Clamp to the UInt32 field's range: typing 5000000000 turns the text into
                ' 4294967295 before it is stored.
                If Val(ComboBox1.Text) > UInt32.MaxValue Then
                    ComboBox1.Text = UInt32.MaxValue
                End If
                LastSelect.VarXConstValue = Val(ComboBox1.Text)
            Case Variable_Type.测量量
                LastSelect.VarXMeasureIndex = ComboBox1.SelectedIndex
            Case Variable_Type.配置量
                If ComboBox1.Text = "" Then ComboBox1.Text = 0
                ' Addresses are stored as UInt16, so 70000 is cut back to 65535.
                If Val(ComboBox1.Text) > UInt16.MaxValue Then
                    ComboBox1.Text = UInt16.MaxValue
                End If
                LastSelect.VarXParameterAddress = Val(ComboBox1.Text)
        End Select
    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        ' Only digits and backspace (Chr(8)) pass through; any other key is marked handled and
        ' does not reach the box.
        If charSet.IndexOf(e.KeyChar) = -1 And Not e.KeyChar = Chr(8) Then '该符请应该被阻止输入
            e.Handled = True '将事件标记为已处理，以便不再对它进行处理
        End If
    End Sub
    ''' <summary>
    ''' Same digit filter for the y value box.
    ''' </summary>
    Private Sub ComboBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox5.KeyPress
        If charSet.IndexOf(e.KeyChar) = -1 And Not e.KeyChar = Chr(8) Then '该符请应该被阻止输入
            e.Handled = True '将事件标记为已处理，以便不再对它进行处理
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the ComboBox1 handler for y, with the same empty-to-0 rule and range clamps.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged, ComboBox5.TextChanged
        If IsLoad = False Then Exit Sub
        Select Case ComboBox4.SelectedIndex
            Case Variable_Type.变量
                LastSelect.VarYIndex = ComboBox5.SelectedIndex
            Case Variable_Type.常量
                If ComboBox5.Text = "" Then ComboBox5.Text = 0
                If Val(ComboBox5.Text) > UInt32.MaxValue Then ComboBox5.Text = UInt32.MaxValue
                LastSelect.VarYConstValue = Val(ComboBox5.Text)
            Case Variable_Type.测量量
                LastSelect.VarYMeasureIndex = ComboBox5.SelectedIndex
            Case Variable_Type.配置量
                If ComboBox5.Text = "" Then ComboBox5.Text = 0
                If Val(ComboBox5.Text) > UInt16.MaxValue Then
                    ComboBox5.Text = UInt16.MaxValue
                End If
                LastSelect.VarYParameterAddress = Val(ComboBox5.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Closes without writing anything to CurrentVar.
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub
#End Region

#Region "定义窗体语言"

    ''' <summary>
    ''' Sets captions from InitValue(1): 0 gives simplified Chinese text, 3 gives traditional
    ''' Chinese, and any other value gives English.
    ''' </summary>
    Private Sub Linguister()
        If InitValue(1) = 0 Then
            Me.Text = "变量"
            Me.Label1.Text = "变量名称(Z)"
            Me.Label3.Text = "变量名称(x)"
            Me.Label4.Text = "运算符"
            Me.Label5.Text = "变量名称(y)"
            Me.Btn_OK.Text = "确定"
            Me.Btn_Cancel.Text = "取消"
        ElseIf InitValue(1) = 3 Then
            Me.Text = "變量"
            Me.Label1.Text = "變量名稱(Z)"
            Me.Label3.Text = "變量名稱(x)"
            Me.Label4.Text = "運算符"
            Me.Label5.Text = "變量名稱(y)"
            Me.Btn_OK.Text = "確定"
            Me.Btn_Cancel.Text = "取消"
        Else
            Me.Text = "Variable"
            Me.Label1.Text = "Variable name(Z)"
            Me.Label3.Text = "Variable name(x)"
            Me.Label4.Text = "Operator"
            Me.Label5.Text = "Variable name(y)"
            Me.Btn_OK.Text = "OK"
            Me.Btn_Cancel.Text = "Canel"
        End If
    End Sub
    ''' <summary>
    ''' Allowed characters for the two KeyPress filters.
    ''' </summary>
    Const charSet As String = "0123456789" '限制输入的字符
    ''' <summary>
    ''' Last entry for each operand type, kept separately for x and y. Its field widths set the
    ''' clamps used in the value-box handlers: UInt32 for constants and UInt16 for addresses.
    ''' </summary>
    Private Structure _LastSelect
        Dim VarXConstValue As UInt32
        Dim VarXIndex As Byte '记录变量名称中"X1"位于下拉列表中的索引值
        Dim VarXMeasureIndex As UInt16
        Dim VarXParameterAddress As UInt16
        Dim VarXCommRTIndex As UInt16
        Dim VarYConstValue As UInt32
        Dim VarYIndex As Byte
        Dim VarYMeasureIndex As UInt16
        Dim VarYParameterAddress As UInt16
        Dim VarYCommRTIndex As UInt16
    End Structure
    ''' <summary>
    ''' Starts with every field at zero, so before anything is recorded a list type reselects its
    ''' first item and a typed type shows 0.
    ''' </summary>
    Dim LastSelect As _LastSelect
#End Region

End Class
