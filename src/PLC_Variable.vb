''' <summary>
''' One internal-logic item Z = f(X, Y) of the PLC editor, shown as a cell whose Label2 holds the
''' item's text. Frm_Variable edits the item in CurrentVar and rewrites that label. The field types
''' follow Frm_Variable's limits: constants 32-bit, measure indices and addresses 16-bit.
''' A row of Mod_PLCReadWrite.PLC_Logic_Data holds one item in 16 bytes: 0 VarIndex, 1 VarOperate,
''' 2 X type, 3 Y type, 4-7 X value and 8-11 Y value (each the field of its type, 32-bit, low byte
''' first), 12-15 unused (0).
''' </summary>
Public Class PLC_Variable
    ''' <summary>The item Frm_Variable edits; Nothing when no item is current.</summary>
    Public Shared CurrentVar As PLC_Variable

    Public Property VarIndex As Byte            'Z 在 X1..X40 中的序号，0 为 X1
    Public Property VarName As String = ""
    Public Property VarOperate As Variable_Operator
    Public Property VarXType As Variable_Type
    Public Property VarXVarIndex As Byte
    Public Property VarXConstValue As UInt32
    Public Property VarXMeasureIndex As UInt16
    Public Property VarXParameterAddress As UInt16
    Public Property VarXCommRTIndex As UInt16
    Public Property VarYType As Variable_Type
    Public Property VarYVarIndex As Byte
    Public Property VarYConstValue As UInt32
    Public Property VarYMeasureIndex As UInt16
    Public Property VarYParameterAddress As UInt16
    Public Property VarYCommRTIndex As UInt16

    ''' <summary>Puts the item into row r of PLC_Logic_Data.</summary>
    Public Sub ToRow(ByVal r As Integer)
        Dim b(15) As Byte
        b(0) = VarIndex : b(1) = VarOperate : b(2) = VarXType : b(3) = VarYType
        BitConverter.GetBytes(Value(VarXType, VarXVarIndex, VarXConstValue, VarXMeasureIndex, VarXParameterAddress, VarXCommRTIndex)).CopyTo(b, 4)
        BitConverter.GetBytes(Value(VarYType, VarYVarIndex, VarYConstValue, VarYMeasureIndex, VarYParameterAddress, VarYCommRTIndex)).CopyTo(b, 8)
        For c As Integer = 0 To 15
            PLC_Logic_Data(r, c) = b(c)
        Next
    End Sub

    ''' <summary>Fills the item from row r of PLC_Logic_Data and writes its label as Frm_Variable's OK does.</summary>
    Public Sub FromRow(ByVal r As Integer)
        Dim b(15) As Byte
        For c As Integer = 0 To 15
            b(c) = PLC_Logic_Data(r, c)
        Next
        VarIndex = b(0) : VarName = "X" & (b(0) + 1) : VarOperate = b(1) : VarXType = b(2) : VarYType = b(3)
        Dim x As String = SetValue(VarXType, BitConverter.ToUInt32(b, 4), VarXVarIndex, VarXConstValue, VarXMeasureIndex, VarXParameterAddress, VarXCommRTIndex)
        Dim y As String = SetValue(VarYType, BitConverter.ToUInt32(b, 8), VarYVarIndex, VarYConstValue, VarYMeasureIndex, VarYParameterAddress, VarYCommRTIndex)
        Dim op As String = Str_Variable_Operator_C(VarOperate)
        Select Case VarOperate
            Case Variable_Operator.大于, Variable_Operator.小于, Variable_Operator.等于
                Label2.Text = VarName + " = " + op + "(" + x + "," + y + ")"
            Case Variable_Operator.非
                Label2.Text = VarName + " = " + op + "(" + x + ")"
            Case Variable_Operator.同或
                Label2.Text = VarName + " = " + x + " &" + op + " " + y
            Case Else
                Label2.Text = VarName + " = " + x + " " + op + " " + y
        End Select
    End Sub

    ''' <summary>The operand's field of type t.</summary>
    Private Shared Function Value(ByVal t As Variable_Type, ByVal var As Byte, ByVal c As UInt32, ByVal m As UInt16, ByVal p As UInt16, ByVal r As UInt16) As UInt32
        Select Case t
            Case Variable_Type.变量 : Return var
            Case Variable_Type.常量 : Return c
            Case Variable_Type.测量量 : Return m
            Case Variable_Type.配置量 : Return p
            Case Variable_Type.通信量 : Return r
        End Select
        Return 0
    End Function

    ''' <summary>Sets the operand's field of type t to v and returns its text as Frm_Variable's box shows it.</summary>
    Private Shared Function SetValue(ByVal t As Variable_Type, ByVal v As UInt32, ByRef var As Byte, ByRef c As UInt32, ByRef m As UInt16, ByRef p As UInt16, ByRef r As UInt16) As String
        Select Case t
            Case Variable_Type.变量 : var = v : Return "X" & (v + 1)
            Case Variable_Type.常量 : c = v
            Case Variable_Type.测量量
                m = v
                If InitValue(1) = 0 Then Return Str_Instrument_C(v)
                If InitValue(1) = 3 Then Return Str_Instrument_TW(v)
                Return Str_Instrument_E(v)
            Case Variable_Type.配置量 : p = v : Return "P" & v
            Case Variable_Type.通信量 : r = v : Return Str_CommRT(v)
        End Select
        Return CStr(v)
    End Function
End Class
