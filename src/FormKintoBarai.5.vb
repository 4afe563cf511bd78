Imports System.Windows.Forms.DataGrid
Imports System.Data.SqlClient
Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
