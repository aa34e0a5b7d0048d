Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

End Class
