''' <summary>
''' TrackBar that ignores the mouse wheel, like MyCombobox, so scrolling a page cannot change a
''' setting by accident. (Mono passes a plain MouseEventArgs, which cannot be marked handled.)
''' </summary>
Public Class MyTrackBar
    Inherits System.Windows.Forms.TrackBar

    Private Sub TrackBar_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If TypeOf e Is HandledMouseEventArgs Then CType(e, HandledMouseEventArgs).Handled = True
    End Sub
End Class

''' <summary>
''' NumericUpDown that ignores the mouse wheel, like MyCombobox.
''' </summary>
Public Class MyNumericUpDown
    Inherits System.Windows.Forms.NumericUpDown

    Private Sub NumericUpDown_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If TypeOf e Is HandledMouseEventArgs Then CType(e, HandledMouseEventArgs).Handled = True
    End Sub
End Class
