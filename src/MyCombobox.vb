''' <summary>
''' Combo box that marks wheel events handled, so the default wheel handling, which scrolls through
''' items, is skipped.
''' </summary>
Public Class MyCombobox
    Inherits System.Windows.Forms.ComboBox

    Private Sub Combobox_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If TypeOf e Is HandledMouseEventArgs Then CType(e, HandledMouseEventArgs).Handled = True
    End Sub
End Class
