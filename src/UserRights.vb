' A user control that packs two check boxes into a two-bit value: CheckBox1 is worth 1 and
' CheckBox2 is worth 2, so CValue runs from 0 to 3. Writing CValue sets both boxes, and reading it
' rebuilds the value from the boxes.
Imports System.ComponentModel

Public Class UserRights

    ''' <summary>
    ''' Holds the last written value, but the getter ignores it and reads the check boxes.
    ''' </summary>
    Private _cValeu As UShort = 0   '返回值
    <Description("返回值")> _
    Public Property CValue() As UShort
        Get
            ' For example, only CheckBox2 checked gives 2, and both checked gives 3.
            If Me.CheckBox1.Checked = True And Me.CheckBox2.Checked = True Then
                Return 3
            End If
            If Me.CheckBox1.Checked = True And Me.CheckBox2.Checked = False Then
                Return 1
            End If
            If Me.CheckBox1.Checked = False And Me.CheckBox2.Checked = True Then
                Return 2
            End If
            Return 0
        End Get
        Set(ByVal value As UShort)
            _cValeu = value
            If _cValeu = 3 Then
                Me.CheckBox1.Checked = True
                Me.CheckBox2.Checked = True
            ElseIf _cValeu = 2 Then
                Me.CheckBox1.Checked = False
                Me.CheckBox2.Checked = True
            ElseIf _cValeu = 1 Then
                Me.CheckBox1.Checked = True
                Me.CheckBox2.Checked = False
            Else
                Me.CheckBox1.Checked = False
                Me.CheckBox2.Checked = False
            End If
        End Set
    End Property
    Public Sub New()

        InitializeComponent()

        ' Layout is suspended while a 9-point regular font replaces the designer font, then
        ' resumed.
        Me.SuspendLayout()

        Dim systemFont As System.Drawing.Font = New System.Drawing.Font("宋体", "9", System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Font = systemFont

        Me.Refresh()
        Me.ResumeLayout()
    End Sub

    Private Sub UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
