Partial Public Class Code_Breaker_Form
    Inherits System.Windows.Forms.Form

End Class
