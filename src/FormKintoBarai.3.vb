Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

End Class
