Imports System.Reflection
Imports System.Text

' 均等払いローン・電気料・Co2・ガス・水道・光熱費記録・ペンメモ・メニュー
Public Class PagesTests
    Inherits FormTestBase

    <Fact>
    Public Sub ALoanWithBonusMonthsIsSplitAndABadRateIsRefusedWithBlankResults()
        ' A 1,000,000 loan at a yearly rate of 3 over 36 monthly payments, with 50,000 in each
        ' bonus month.
        Window.TBKin11.Text = "1,000,000"
        Window.TBKin12.Text = "3"
        Window.TBKin13.Text = "36"
        Window.TBKin21.Text = "50000"
        ' No box appears for valid input. Worked: 1,046,923 − 300,000 = 746,923, and ÷ 36 ≈
        ' 20,748, cut to 20,700; 36 × 20,700 = 745,200 leaves 1,723, so the first month pays
        ' 22,423.
        Assert.Empty(Answer(Sub() Window.BKin1.PerformClick()))
        ' 月末払い Pmt = 29081.2096…、返済総額 1046923 − ボーナス 6 × 50000 を 36 回、百円未満は初めの月へ
        Assert.Equal({"1,046,923", "50,000", "x6", "20,700", "22,423", "29,081.20"},
                     {Window.TBKin31.Text, Window.TBKin21.Text, Window.LKin22.Text, Window.TBKin23.Text,
                      Window.TBKin22.Text, Window.TBKin32.Text})

        ' 101 breaks 0 < rate ≤ 100, so the box is answered and the result fields, the bonus count
        ' included, are blanked.
        Window.TBKin12.Text = "101"
        Assert.Equal({"年利率は０＜年利率≦１００です"}, Answer(Sub() Window.BKin1.PerformClick()))
        Assert.Equal({"", "", "", "", ""}, {Window.TBKin31.Text, Window.TBKin22.Text, Window.TBKin23.Text,
                                            Window.TBKin32.Text, Window.LKin22.Text})
    End Sub

    <Fact>
    Public Sub PowerAndHoursGiveTheCostPerDayAndPerThirtyDays()
        Window.MIDenCo2.PerformClick()
        Window.TBDenCo2_1.Text = "100"
        Window.TBDenCo2_2.Text = "5"
        Window.TBDenCo2_4.Text = "25"
        ' The second rate gives 0.5 kWh × 0.5 = 0.25 a day and 7.5 over 30 days.
        Window.TBDenCo2_7.Text = "0.5"
        Window.ButtonDen1.PerformClick()
        Assert.Equal({"12.5", "375", "0.25", "7.5"},
                     {Window.TBDenCo2_3.Text, Window.TBDenCo2_5.Text, Window.TBDenCo2_6.Text, Window.TBDenCo2_8.Text})
        Assert.Equal("x1日=500Wh  x30日=15kWh", Window.LabelDen14.Text)
    End Sub

    <Fact>
    Public Sub GasChargeComesFromUsageChargeOrReadingsAndAUsageOutsideEveryTierIsRefused()
        Window.MIGas.PerformClick()
        ' Three tiers as upper limit, basic charge and unit price: to 20 at 1000/150, to 50 at
        ' 1200/140, to 100 at 1500/130, after the lowest start 0.
        Dim tariff() As String = {"0", "20", "1000", "150", "50", "1200", "140", "100", "1500", "130"}
        Dim boxes() As TextBox = {Window.TBGas21, Window.TBGas22, Window.TBGas23, Window.TBGas24, Window.TBGas26,
                                  Window.TBGas27, Window.TBGas28, Window.TBGas30, Window.TBGas31, Window.TBGas32}
        For i As Integer = 0 To 9
            boxes(i).Text = tariff(i)
        Next
        ' 30 falls in the second tier and the unit price covers the whole usage: 1200 + 140 × 30 =
        ' 5400.
        Enter(Window.TBGas11, "30")
        Window.BGas1.PerformClick()
        Assert.Equal("5400", Window.TBGas12.Text)
        Assert.Equal({"20超～50まで", "基本 1200 / 単位（1ｍ3） 140", "", "基本料 1200", "単位 140 ×使用量 30＝4200", "合計 5400"},
                     Lines(Window.LBGas1))

        ' With the charge focused the usage is worked back: (4560 − 1200) ÷ 140 = 24.
        Enter(Window.TBGas12, "4560")
        Window.BGas1.PerformClick()
        Assert.Equal("24", Window.TBGas11.Text)
        Assert.Equal("4560", Window.TBGas12.Text)

        ' The readings give 10, in the first tier: 1000 + 150 × 10 = 2500.
        Enter(Window.TBGas13, "1030")
        Enter(Window.TBGas14, "1020")
        Window.BGas1.PerformClick()
        Assert.Equal("10", Window.TBGas11.Text)
        Assert.Equal("2500", Window.TBGas12.Text)

        ' 150 passes the last limit of 100, so it is refused and the charge from the previous run
        ' stays.
        Enter(Window.TBGas11, "150")
        Assert.Equal({"使用量の値が不適当です"}, Answer(Sub() Window.BGas1.PerformClick()))
        Assert.Equal("2500", Window.TBGas12.Text)
    End Sub

    <Fact>
    Public Sub WaterAndSewageOverSeveralTiersWithExtrasAndAUsagePastTheLastTierIsRefused()
        Window.MISui.PerformClick()
        ' 上水道・下水道 それぞれ 基本、次の五段階の上限と単価
        Dim boxes() As TextBox = {Window.TBSui21, Window.TBSui22, Window.TBSui24, Window.TBSui25, Window.TBSui2_12, Window.TBSui2_13,
                                  Window.TBSui2_15, Window.TBSui2_16, Window.TBSui2_18, Window.TBSui2_19, Window.TBSui2_21, Window.TBSui2_22,
                                  Window.TBSui31, Window.TBSui32, Window.TBSui34, Window.TBSui35, Window.TBSui2_32, Window.TBSui2_33,
                                  Window.TBSui2_35, Window.TBSui2_36, Window.TBSui2_38, Window.TBSui2_39, Window.TBSui2_41, Window.TBSui2_42}
        ' Pairs of upper limit and price, water then sewage: basic up to 10, then five steps of 10
        ' each with its own unit price.
        Dim tariff() As String = {"10", "1000", "20", "100", "30", "150", "40", "200", "50", "250", "60", "300",
                                  "10", "800", "20", "80", "30", "120", "40", "160", "50", "200", "60", "240"}
        For i As Integer = 0 To 23
            boxes(i).Text = tariff(i)
        Next
        Window.RBSui2_51.Checked = True
        Window.TBSui2_51.Text = "100"
        Window.TBSui2_52.Text = "200"
        Window.TBSui2_53.Text = "0"
        ' The readings give 25: water 1000 + 10 × 100 + 5 × 150 = 2750, and 2750 × 1.05 = 2887.5
        ' cut to 2887; sewage 800 + 800 + 600 = 2200 becomes 2310.
        Enter(Window.TBSui13, "1025")
        Enter(Window.TBSui14, "1000")
        Window.BSui1.PerformClick()
        Assert.Equal("25", Window.TBSui11.Text)
        ' The total 5512 is 2887 + 2310 + 315.
        Assert.Equal("5512", Window.TBSui12.Text)
        Assert.Equal({"上水道基本料 10まで 1000", "11～20まで（100）1000", "21～30まで（150）750", "上水道合計 2750",
                      "上水道合計（税込/小数点切捨て）2887", "",
                      "下水道基本料 10まで 800", "11～20まで（80）800", "21～30まで（120）600", "下水道合計 2200",
                      "下水道合計（税込/小数点切捨て）2310", "",
                      "上水道合計（税込/小数点切捨て）2887", "下水道合計（税込/小数点切捨て）2310",
                      "メーター使用量（税込）105", "その他の料金①（税込）315", "合計 5512"}, Lines(Window.LBSui1))

        ' 61 lies past the last limit of 60.
        Enter(Window.TBSui11, "61")
        Assert.Equal({"使用量の値が不適当です"}, Answer(Sub() Window.BSui1.PerformClick()))
        Assert.Equal("5512", Window.TBSui12.Text)
    End Sub

    <Fact>
    Public Sub ARecordCellIsNamedAndWrittenButAMonthColumnIsRefused()
        Window.MIKouKir.PerformClick()
        ' DataGridCell takes row then column; row 2 shows as month 3, and column 8's name has "."
        ' as its fifth character, so the label reads gas.
        Window.DGKouKir.CurrentCell = New DataGridCell(2, 8)
        Assert.Equal("ガス 2008年 3月", Window.LKouKir2.Text)
        Window.TBKouKir1.Text = "4567"
        Window.BKouKir1.PerformClick()
        Assert.Equal("4567", Window.DGKouKir(2, 8))

        ' Column 12 is a month column, so the text box is disabled and the button refuses; the
        ' cell keeps its month number 3.
        Window.DGKouKir.CurrentCell = New DataGridCell(2, 12)
        Assert.False(Window.TBKouKir1.Enabled)
        Assert.Equal({"このセルへは書き込めません"}, Answer(Sub() Window.BKouKir1.PerformClick()))
        Assert.Equal("3", Window.DGKouKir(2, 12))
    End Sub

    <Fact>
    Public Sub TheLoanIsAppendedAsOneQuotedLinePerSave()
        Window.TBKin11.Text = "1,000"
        Window.TBKin13.Text = "12"
        Window.LKin22.Text = "x2"
        ' Each save appends one line; the base constructor deleted the loan file, so exactly two
        ' identical lines remain.
        Answer(Sub() Window.MIKinTuiHoz.PerformClick())
        Answer(Sub() Window.MIKinTuiHoz.PerformClick())
        ' Every field is double-quoted, empty fields stay as two quotes, and the file is read as
        ' UTF-16.
        Dim line As String = """1,000"","""",""12"","""",""x2"","""","""","""","""""
        Assert.Equal({line, line}, File.ReadAllLines(DataFile("KinKou3Kin.csv"), Encoding.Unicode))
    End Sub

    <Fact>
    Public Sub TheRecordGridIsSavedAndReadBackAndAQuotedTabSeparatedFileReadsTheSame()
        Window.DGKouKir(0, 1) = "123"
        Window.DGKouKir(11, 17) = "9"
        ' Saving asks first; the base class restores the original file after the test.
        Assert.Equal({"KinKou3Kou.csvを保存します"}, Answer(Sub() Window.MIKouHoz.PerformClick()))
        Window.DGKouKir(0, 1) = ""
        Window.DGKouKir(11, 17) = ""
        Answer(Sub() Window.MIKouYom.PerformClick())
        Assert.Equal("123", Window.DGKouKir(0, 1))
        Assert.Equal("9", Window.DGKouKir(11, 17))

        ' A heading line, then twelve tab-separated month rows of 18 quoted or empty fields, with
        ' month × 10 in column 1 and 7 in column 17.
        Dim rows As New List(Of String) From {"電気"}
        For month As Integer = 1 To 12
            rows.Add(String.Join(vbTab, {"""" & month & """", """" & month * 10 & """", "", "", "", "", """" & month & """",
                                         "", "", "", "", "", """" & month & """", "", "", "", "", """7"""}))
        Next
        File.WriteAllLines(DataFile("KinKou3Kou.csv"), rows)
        Answer(Sub() Window.MIKouYom.PerformClick())
        ' Quotes are stripped on reading, so month 12 reads 120 in column 1.
        Assert.Equal("120", Window.DGKouKir(11, 1))
        Assert.Equal("10", Window.DGKouKir(0, 1))
        Assert.Equal({"12", "7"}, {CStr(Window.DGKouKir(11, 12)), CStr(Window.DGKouKir(11, 17))})
    End Sub

    <Fact>
    Public Sub ADragDrawsInTheChosenColourAndClearWhitensIt()
        Window.MIPen.PerformClick()
        ' Panels have no PerformClick, so the protected OnClick is invoked through reflection to
        ' pick red.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Window.pRed, {EventArgs.Empty})
        For Each name As String In {"OnMouseDown", "OnMouseMove", "OnMouseUp"}
            ' Down at (10, 20), then move and up at (40, 20), draws a horizontal line through (25,
            ' 20).
            Dim x As Integer = If(name = "OnMouseDown", 10, 40)
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
                Window.pDrawWindow, {New MouseEventArgs(MouseButtons.Left, 1, x, 20, 0)})
        Next
        ' The form's private bitmap is read to check pixels, since the panel only copies it on
        ' paint.
        Dim bitmap As System.Drawing.Bitmap = CType(GetType(FormKintoBarai).GetField("bitmap", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Window), System.Drawing.Bitmap)
        Assert.Equal(Window.pRed.BackColor.ToArgb(), bitmap.GetPixel(25, 20).ToArgb())
        Window.bClear.PerformClick()
        Assert.Equal(System.Drawing.Color.White.ToArgb(), bitmap.GetPixel(25, 20).ToArgb())
    End Sub

    <Fact>
    Public Sub MoveMenuShowsEachPageAndListWidensAListOnlyWhereThereIsOne()
        Window.MIGas.PerformClick()
        Assert.Equal(4, Window.TabControlKinKou.SelectedIndex)
        Window.MITyo.PerformClick()
        Assert.Equal(11, Window.TabControlKinKou.SelectedIndex)
        Window.MIDen.PerformClick()
        Assert.Equal(1, Window.TabControlKinKou.SelectedIndex)

        ' MIList toggles: the first press enlarges the list and hides the input panel, the second
        ' restores both.
        Window.MIList.PerformClick()
        Assert.InRange(Window.LBDen1.Height, 130, 146)
        Assert.False(Window.PDen1.Visible)
        Window.MIList.PerformClick()
        Assert.InRange(Window.LBDen1.Height, 40, 50)
        Assert.True(Window.PDen1.Visible)

        Window.MIKinto.PerformClick()
        ' The loan page has no list, so the toggle is refused with a message.
        Assert.Equal({"このページでリスト表示はありません"}, Answer(Sub() Window.MIList.PerformClick()))
    End Sub

    <Fact>
    Public Sub VersionShowsItsMessageAndEndClosesTheForm()
        ' StartsWith is used because the message goes on past this prefix.
        Assert.StartsWith("均等払い・光熱費 v3.6.1 cf1", Answer(Sub() Window.MIVer.PerformClick()).Item(0))
        ' The end confirmation is answered Yes, so the form closes and is disposed.
        Assert.Equal({"均等払い・光熱費を終了します"}, Answer(Sub() Window.MIEnd.PerformClick()))
        Assert.True(Window.IsDisposed)
    End Sub
End Class
