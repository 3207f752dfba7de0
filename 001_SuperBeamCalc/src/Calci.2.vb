Partial Public Class Calci
    Inherits System.Windows.Forms.Form

End Class
