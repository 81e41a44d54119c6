Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
    End Class
    Public Class LineShape
        Inherits Shape
    End Class
    Public Class OvalShape
        Inherits Shape
    End Class
    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
