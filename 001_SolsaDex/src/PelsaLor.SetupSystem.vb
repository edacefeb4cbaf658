Partial Public Class SetupSystem

    Inherits System.Windows.Forms.Form

End Class
