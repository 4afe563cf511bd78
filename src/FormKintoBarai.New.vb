Imports System.Windows.Forms.DataGrid
Imports System.Data.SqlClient
Imports System.Globalization.DateTimeFormatInfo
Imports systems = System.Collections

Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Sizes FullFileName to three elements and SyoSet to four (upper bounds 2 and 3) after the
    ''' designer controls exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後に初期化を追加します。
        ReDim FullFileName(2)
        ReDim SyoSet(3)
    End Sub

#End Region

End Class
