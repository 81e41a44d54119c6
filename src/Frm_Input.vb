' Partial Windows Forms class for an input form: the constructor builds the designer layout,
' Dispose frees the components container before the base form, and the fields hold three labels,
' nine combo boxes, a 50-slot index array and a start value.
Imports Show_Log
Imports Libmodbus
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upper bound 49 gives indices 0 through 49; every slot starts at zero.
    ''' </summary>
    Dim selectindex(49) As UInteger

    Private Add_Start As UInteger = 371

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, and only when the
            ' container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form is disposed even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ComboBox53 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox52 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox47 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox51 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox50 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox49 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox48 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox46 As IXVAVIK.MyCombobox
    Friend WithEvents ComboBox54 As IXVAVIK.MyCombobox
End Class
