Imports System.Globalization.DateTimeFormatInfo
Imports systems = System.Collections


Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

End Class
