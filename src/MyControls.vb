Public Class MyTrackBar
    Inherits System.Windows.Forms.TrackBar
End Class

Public Class MyNumericUpDown
    Inherits System.Windows.Forms.NumericUpDown
End Class

Public Class MyControl
    Inherits System.Windows.Forms.UserControl
    Public Enum CVType
        正常显示
        显示时间
    End Enum
    Public Event myTrackBar1_ValueChange(ByVal sender As Object, ByVal e As EventArgs)
End Class

Public Class EditConfig_
    Inherits System.Windows.Forms.UserControl
    Public Enum CVType
        正常显示
    End Enum
    Public Event CValueChange(ByVal sender As Object, ByVal e As EventArgs)
End Class

Public Class PLC_Variable
    Inherits System.Windows.Forms.UserControl
End Class
