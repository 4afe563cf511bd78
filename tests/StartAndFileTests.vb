' 起動と 均等払い光熱費の保存・読込（KinKou3.xml）
Public Class StartAndFileTests
    Inherits FormTestBase

    ' KinKouHozon が書く順の、値の入るボックス
    Private Const SavedBoxes As String =
        "TBKin11 TBKin12 TBKin13 TBKin21 TBKin22 TBKin23 TBKin31 TBKin32 TBDen11 TBDen12 TBDen13 TBDen14 TBDenDat1 " &
        "TBGas11 TBGas12 TBGas13 TBGas14 TBGas21 TBGas22 TBGas23 TBGas24 TBGas26 TBGas27 TBGas28 TBGas30 TBGas31 TBGas32 " &
        "TBSui11 TBSui12 TBSui13 TBSui14 TBSui21 TBSui22 TBSui24 TBSui25 TBSui31 TBSui32 TBSui34 TBSui35 " &
        "TBSui2_12 TBSui2_13 TBSui2_15 TBSui2_16 TBSui2_18 TBSui2_19 TBSui2_21 TBSui2_22 TBSui2_32 TBSui2_33 TBSui2_35 " &
        "TBSui2_36 TBSui2_38 TBSui2_39 TBSui2_41 TBSui2_42 TBSui2_51 TBSui2_52 TBSui2_53 " &
        "TBDenDat11 TBDenDat12 TBDenDat13 TBDenDat14 TBDenDat15 TBDenDat16 TBDenDat17 TBDenDat18 TBDenDat19 TBDenDat20 " &
        "TBDenDat2 TBDenDat21 TBDenDat22 TBDenDat23 TBDenDat24 TBDenDat25 TBDenDat26 TBDenDat27 TBDenDat28 TBDenDat29 TBDenDat30 " &
        "TBDenCo2_1 TBDenCo2_2 TBDenCo2_3 TBDenCo2_4 TBDenCo2_5 TBDenCo2_6 TBDenCo2_7 TBDenCo2_8"

    Private Const Tariff As String = "False;50;400;100;10;200;20;30;-10;-5;"

    ''' <summary>
    ''' Looks up each name in SavedBoxes as a non-public instance property of the form and returns
    ''' the controls in that same order, so index i matches the i-th name; a misspelt name makes
    ''' GetProperty return Nothing and GetValue then throws.
    ''' </summary>
    Private Function Boxes(ByVal f As FormKintoBarai) As List(Of Control)
        Dim list As New List(Of Control)
        For Each name As String In SavedBoxes.Split(" "c)
            list.Add(CType(GetType(FormKintoBarai).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Control))
        Next
        Return list
    End Function

    <Fact>
    Public Sub StartOpensTheCentredFormWithItsMenusAndTheRecordGridFromTheFileBesideTheProgram()
        ' The centre position is checked with CInt, which rounds half to even; for example, a
        ' screen width of 1920 and a window width of 264 give (1920 - 264) / 2 = 828.
        Assert.Equal(New System.Drawing.Size(248, 270), Window.ClientSize)
        Dim screen As System.Drawing.Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Assert.Equal(CInt((screen.Width - Window.Width) / 2), Window.Left)
        Assert.Equal(CInt((screen.Height - Window.Height) / 2), Window.Top)
        Dim menus As New List(Of String)
        For Each item As MenuItem In Window.MainMenu.MenuItems
            menus.Add(item.Text)
        Next
        Assert.Equal({"ファイル", "移動", "リスト", "設定", "ヘルプ"}, menus)
        ' The record file must exist next to the program before the grid is checked, because the
        ' month columns are filled only when that file is read.
        Assert.True(File.Exists(DataFile("KinKou3Kou.csv")))
        ' ファイルを読まないと、電気の月の列は空になる
        For month As Integer = 1 To 12
            ' Columns 0, 6 and 12 each hold a month column, so every row r must read r + 1 in all
            ' three.
            Assert.Equal(CStr(month), Window.DGKouKir(month - 1, 0))
            Assert.Equal(CStr(month), Window.DGKouKir(month - 1, 6))
            Assert.Equal(CStr(month), Window.DGKouKir(month - 1, 12))
        Next
        ' A fresh start shows the first tab and the label for the "no company" choice.
        Assert.Equal(0, Window.TabControlKinKou.SelectedIndex)
        Assert.Equal("使用しない の電気データ", Window.LDen2.Text)
    End Sub

    <Fact>
    Public Sub SavingThenReadingGivesBackEveryBoxRadioAndTheStartPage()
        ' Each box gets a distinct text "v" plus its index, so a value restored into the wrong box
        ' fails the comparison.
        Dim boxes As List(Of Control) = Me.Boxes(Window)
        For i As Integer = 0 To boxes.Count - 1
            boxes(i).Text = "v" & i
        Next
        ' TBDenDat13 is also in SavedBoxes, so its "v" value is replaced here and it is compared
        ' against Tariff instead of "v" & i.
        Window.TBDenDat13.Text = Tariff
        Window.RBKin1.Checked = True
        Window.RBSui2_51.Checked = True
        Window.MISet.PerformClick()
        ' Focusing RadioButtonSyoki4 is what selects it as the start page; the reopened form is
        ' later expected to open on tab 5.
        Window.RadioButtonSyoki4.Focus()
        Window.MIDenDat.PerformClick()
        Window.RBDenDat13.PerformClick()
        ' Answer runs the click and returns the message-box texts shown, so exactly one
        ' confirmation must appear.
        Assert.Equal({"KinKou3.xmlを保存します"}, Answer(Sub() Window.MIKinKouHoz.PerformClick()))

        For Each box As Control In boxes
            box.Text = ""
        Next
        ' Every saved radio choice is flipped before reading, and RBDen21 is set, so the read must
        ' restore all of them and apply the tariff choice again.
        Window.RBKin2.Checked = True
        Window.RBSui2_52.Checked = True
        Window.RBDenDat1.PerformClick()
        Window.RBDen21.Checked = True
        Assert.Equal({"KinKou3.xmlを読込みます"}, Answer(Sub() Window.MIKinKouYom.PerformClick()))

        ' A second form must load the same file on start, so both the reloaded form and the new
        ' one go through the same checks.
        Dim reopened As FormKintoBarai = OpenWindow()
        For Each f As FormKintoBarai In {Window, reopened}
            boxes = Me.Boxes(f)
            For i As Integer = 0 To boxes.Count - 1
                If boxes(i) IsNot f.TBDenDat13 Then Assert.Equal("v" & i, boxes(i).Text)
            Next
            Assert.Equal(Tariff, f.TBDenDat13.Text)
            Assert.True(f.RBKin1.Checked And Not f.RBKin2.Checked)
            Assert.True(f.RBSui2_51.Checked And Not f.RBSui2_52.Checked)
            Assert.True(f.RBDenDat13.Checked And Not f.RBDenDat1.Checked)
            ' 選んだ電力会社の 最低 の料金表が電気料金へ
            Assert.True(f.RBDen22.Checked)
            ' The nine numbers of Tariff land, in order, in these boxes, skipping TBDen23, 26 and
            ' 29; the leading False goes with RBDen22 ending up checked.
            Assert.Equal({"50", "400", "100", "10", "200", "20", "30", "-10", "-5"},
                         {f.TBDen21.Text, f.TBDen22.Text, f.TBDen24.Text, f.TBDen25.Text, f.TBDen27.Text,
                          f.TBDen28.Text, f.TBDen30.Text, f.TBDen31.Text, f.TBDen32.Text})
            Assert.Equal("東京電力 の電気データ", f.LDen2.Text)
            Assert.True(f.RadioButtonSyoki4.Checked)
        Next
        ' Only the reopened form is checked for tab 5, because reading into an open form is not
        ' asserted to change its tab.
        Assert.Equal(5, reopened.TabControlKinKou.SelectedIndex)
        reopened.Dispose()
    End Sub

    <Fact>
    Public Sub ReadingWithoutTheFileLeavesTheFormAsItWas()
        ' Non-default values are set so that a read with no file can be seen to change nothing.
        Window.TBKin11.Text = "1,000"
        Window.TBGas11.Text = "30"
        Window.TBDen11.Text = "250"
        Window.TBDenDat11.Text = Tariff
        Window.RBKin1.Checked = True
        Assert.Equal({"KinKou3.xmlを読込みます"}, Answer(Sub() Window.MIKinKouYom.PerformClick()))
        Assert.Equal("1,000", Window.TBKin11.Text)
        Assert.Equal("30", Window.TBGas11.Text)
        Assert.Equal("250", Window.TBDen11.Text)
        Assert.Equal(Tariff, Window.TBDenDat11.Text)
        Assert.True(Window.RBKin1.Checked)
        ' RBDenDat1 is still the checked company, and no tariff is copied from TBDenDat11.
        Assert.True(Window.RBDenDat1.Checked)
        Assert.Equal(0, Window.TabControlKinKou.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ChoosingACompanyCopiesItsStoredTariffIntoTheElectricityPage()
        ' Storing Tariff only in the row-15 box shows that choosing company 15 reads its own
        ' stored row.
        Window.TBDenDat15.Text = Tariff
        Window.MIDenDat.PerformClick()
        Window.RBDenDat15.PerformClick()
        Assert.True(Window.RBDen22.Checked)
        Assert.Equal({"50", "400", "100", "10", "200", "20", "30", "-10", "-5"},
                     {Window.TBDen21.Text, Window.TBDen22.Text, Window.TBDen24.Text, Window.TBDen25.Text, Window.TBDen27.Text,
                      Window.TBDen28.Text, Window.TBDen30.Text, Window.TBDen31.Text, Window.TBDen32.Text})
        Assert.Equal("北陸電力 の電気データ", Window.LDen2.Text)
    End Sub
End Class
