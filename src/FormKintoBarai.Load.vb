' Sets up the form when it loads. It prepares an off-screen bitmap for drawing on the pDrawWindow
' panel, centres the window, and binds a 12-month grid with three groups of yearly columns to
' DGKouKir. It then builds three file paths beside the executable and calls KinKouYomikomi and
' KinKouKouYomikomi. Those calls come only after FullFileName is filled, and before the start tab
' is selected from SyoSet and DisplyFg is raised.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Xml

Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

    Private Sub FormKinto_Load( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs _
        ) Handles MyBase.Load

        ' The bitmap is sized to the panel's outer size, so later drawing through graphics works
        ' in a buffer with the panel's dimensions.
        bitmap = New Bitmap( _
        pDrawWindow.Size.Width, pDrawWindow.Size.Height)


        graphics = System.Drawing.Graphics.FromImage(bitmap)

        ' Starts the buffer white. The rectangle uses the form's size, and any part falling
        ' outside the bitmap is clipped.
        graphics.FillRectangle(New SolidBrush(Color.White), 0, 0, Me.Size.Width, Me.Size.Height)

        ' pBlack becomes the initially selected colour panel.
        currentColorPanel = pBlack

        Dim rc As Rectangle
        rc = System.Windows.Forms.Screen.PrimaryScreen.Bounds

        ' Centres the form on the primary screen. "/" yields a Double that is converted back to
        ' Integer; for example, a 1024-wide screen and a 600-wide form give X = 212.
        Me.Location = New Point((rc.Width - Me.Width) / 2, _
            (rc.Height - Me.Height) / 2)

        Dim table As DataTable


        ' The table name is reused as the table style's MappingName below, because a DataGrid
        ' applies a table style only when that name matches the bound table.
        table = New DataTable("光熱費")

        ' Each group is a month column followed by five year columns. DataTable column names must
        ' be unique, so the three sets of year names are told apart by a trailing space, period or
        ' comma, and the header texts keep the same suffixes.
        table.Columns.Add("電気", GetType(String))
        table.Columns.Add("2007 ", GetType(String))
        table.Columns.Add("2008 ", GetType(String))
        table.Columns.Add("2009 ", GetType(String))
        table.Columns.Add("2010 ", GetType(String))
        table.Columns.Add("2011 ", GetType(String))
        table.Columns.Add("ガス", GetType(String))
        table.Columns.Add("2007.", GetType(String))
        table.Columns.Add("2008.", GetType(String))
        table.Columns.Add("2009.", GetType(String))
        table.Columns.Add("2010.", GetType(String))
        table.Columns.Add("2011.", GetType(String))
        table.Columns.Add("水道", GetType(String))
        table.Columns.Add("2007,", GetType(String))
        table.Columns.Add("2008,", GetType(String))
        table.Columns.Add("2009,", GetType(String))
        table.Columns.Add("2010,", GetType(String))
        table.Columns.Add("2011,", GetType(String))


        Dim month As Integer
        ' Adds one row per month from 1 to 12. The three month columns get the same number, and
        ' every year cell starts as an empty string rather than DBNull.
        For month = 1 To 12
            Dim row As DataRow
            row = table.NewRow()
            row("電気") = CStr(month)
            row("2007 ") = ""
            row("2008 ") = ""
            row("2009 ") = ""
            row("2010 ") = ""
            row("2011 ") = ""
            row("ガス") = CStr(month)
            row("2007.") = ""
            row("2008.") = ""
            row("2009.") = ""
            row("2010.") = ""
            row("2011.") = ""
            row("水道") = CStr(month)
            row("2007,") = ""
            row("2008,") = ""
            row("2009,") = ""
            row("2010,") = ""
            row("2011,") = ""

            table.Rows.Add(row)

        Next month

        ' TableStyles(0) refers to the style added here only while the grid starts with no table
        ' styles.
        DGKouKir.TableStyles.Add(New DataGridTableStyle)
        DGKouKir.TableStyles(0).MappingName = table.TableName

        ' Once a table style has column styles, the grid shows only those columns, in the order
        ' they are added. Adding tc0 to tc17 in sequence therefore fixes the on-screen order.
        Dim tc0 As New DataGridTextBoxColumn
        Dim tc1 As New DataGridTextBoxColumn
        Dim tc2 As New DataGridTextBoxColumn
        Dim tc3 As New DataGridTextBoxColumn
        Dim tc4 As New DataGridTextBoxColumn
        Dim tc5 As New DataGridTextBoxColumn
        Dim tc6 As New DataGridTextBoxColumn
        Dim tc7 As New DataGridTextBoxColumn
        Dim tc8 As New DataGridTextBoxColumn
        Dim tc9 As New DataGridTextBoxColumn
        Dim tc10 As New DataGridTextBoxColumn
        Dim tc11 As New DataGridTextBoxColumn
        Dim tc12 As New DataGridTextBoxColumn
        Dim tc13 As New DataGridTextBoxColumn
        Dim tc14 As New DataGridTextBoxColumn
        Dim tc15 As New DataGridTextBoxColumn
        Dim tc16 As New DataGridTextBoxColumn
        Dim tc17 As New DataGridTextBoxColumn


        tc0.MappingName = "電気"
        tc1.MappingName = "2007 "
        tc2.MappingName = "2008 "
        tc3.MappingName = "2009 "
        tc4.MappingName = "2010 "
        tc5.MappingName = "2011 "
        tc6.MappingName = "ガス"
        tc7.MappingName = "2007."
        tc8.MappingName = "2008."
        tc9.MappingName = "2009."
        tc10.MappingName = "2010."
        tc11.MappingName = "2011."
        tc12.MappingName = "水道"
        tc13.MappingName = "2007,"
        tc14.MappingName = "2008,"
        tc15.MappingName = "2009,"
        tc16.MappingName = "2010,"
        tc17.MappingName = "2011,"

        tc0.HeaderText = "電気"
        tc1.HeaderText = "2007 "
        tc2.HeaderText = "2008 "
        tc3.HeaderText = "2009 "
        tc4.HeaderText = "2010 "
        tc5.HeaderText = "2011 "
        tc6.HeaderText = "ガス"
        tc7.HeaderText = "2007."
        tc8.HeaderText = "2008."
        tc9.HeaderText = "2009."
        tc10.HeaderText = "2010."
        tc11.HeaderText = "2011."
        tc12.HeaderText = "水道"
        tc13.HeaderText = "2007,"
        tc14.HeaderText = "2008,"
        tc15.HeaderText = "2009,"
        tc16.HeaderText = "2010,"
        tc17.HeaderText = "2011,"

        ' Month columns are 28 wide and year columns are cWidth (36) wide, so the 18 columns span
        ' 3×28 + 15×36 = 624 pixels.
        Dim cWidth As Integer = 36
        tc0.Width = 28
        tc1.Width = cWidth
        tc2.Width = cWidth
        tc3.Width = cWidth
        tc4.Width = cWidth
        tc5.Width = cWidth
        tc6.Width = 28
        tc7.Width = cWidth
        tc8.Width = cWidth
        tc9.Width = cWidth
        tc10.Width = cWidth
        tc11.Width = cWidth
        tc12.Width = 28
        tc13.Width = cWidth
        tc14.Width = cWidth
        tc15.Width = cWidth
        tc16.Width = cWidth
        tc17.Width = cWidth

        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc0)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc1)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc2)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc3)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc4)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc5)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc6)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc7)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc8)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc9)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc10)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc11)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc12)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc13)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc14)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc15)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc16)
        DGKouKir.TableStyles(0).GridColumnStyles.Add(tc17)

        ' Binding after the style is configured lets the grid pick up the style whose MappingName
        ' matches the table name.
        DGKouKir.DataSource = table


        Dim sPath As String

        ' Uses the folder of the running assembly's first module, so the data files are found next
        ' to the program rather than in the current working directory.
        sPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetModules()(0).FullyQualifiedName)

        ' Index 0 holds the XML file and indices 1 and 2 hold the two CSV files. These are set
        ' before the two read calls below.
        FullFileName(0) = Path.Combine(sPath, "KinKou3.xml")
        FullFileName(1) = Path.Combine(sPath, "KinKou3Kin.csv")
        FullFileName(2) = Path.Combine(sPath, "KinKou3Kou.csv")


        Call KinKouYomikomi()
        Call KinKouKouYomikomi()

        ' 設定の起動ページを開く
        TabControlKinKou.SelectedIndex = SyoSet(0)
        ' DisplyFg is set only after the grid, file paths, reads and tab selection are all done.
        DisplyFg = True

    End Sub

End Class
