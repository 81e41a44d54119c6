''' <summary>
''' Pages the tree opens whose content is not in this source. Each is a plain form: the tree
''' sets its text, places it in the main window and shows it; nothing else is asked of it.
''' </summary>
Public Class Frm_Bus
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_VF_Set
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Gens
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Loads
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Ain_FQ
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_HC
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_StateDelay
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Out_Relay
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_GB
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Bat
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_LoadDistribution
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_MultiSet
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_MSC
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_SyncControl
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_LoadControl
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_GOVAVR
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Display_MC
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_DIN16_Data
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_DOUT16_Data
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_LA16_Data
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Calibrate_DateTime
    Inherits System.Windows.Forms.Form
End Class

Public Class Frm_Display_HC
    Inherits System.Windows.Forms.Form
End Class
