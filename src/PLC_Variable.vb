''' <summary>
''' One internal-logic item Z = f(X, Y) of the PLC editor, shown as a cell whose Label2 holds the
''' item's text. Frm_Variable edits the item in CurrentVar and rewrites that label. The field types
''' follow Frm_Variable's limits: constants 32-bit, measure indices and addresses 16-bit.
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
    Public Property VarYType As Variable_Type
    Public Property VarYVarIndex As Byte
    Public Property VarYConstValue As UInt32
    Public Property VarYMeasureIndex As UInt16
    Public Property VarYParameterAddress As UInt16
End Class
