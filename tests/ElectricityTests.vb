' 電気料金・電気データ
Public Class ElectricityTests
    Inherits FormTestBase

    ' 基本 300、100kWhまで 20、200kWhまで 25、超 30、燃料調整 -50、口座振替 -20
    Private Sub EnterTariff()
        ' MIDen opens the electricity page and RBDen21 picks the basic-charge mode, in which
        ' TBDen21 is hidden and kept at zero.
        Window.MIDen.PerformClick()
        Window.RBDen21.PerformClick()
        Window.TBDen22.Text = "300"
        Window.TBDen24.Text = "100"
        Window.TBDen25.Text = "20"
        Window.TBDen27.Text = "200"
        Window.TBDen28.Text = "25"
        Window.TBDen30.Text = "30"
        Window.TBDen31.Text = "-50"
        Window.TBDen32.Text = "-20"
    End Sub

    <Fact>
    Public Sub UsageOverThreeTiersGivesTheChargeTheBreakdownAndEveryStoredCompanysCharge()
        ' Stored tariffs use the page's field order: mode flag, minimum kWh, basic, two tier
        ' limits each with its rate, rate above, fuel adjustment, discount.
        Window.TBDenDat11.Text = "True;0;500;100;10;200;20;30;0;0;"
        Window.TBDenDat12.Text = "False;50;400;100;10;200;20;30;0;0;"
        EnterTariff()
        ' 250 kWh gives 300 + 100 × 20 + 100 × 25 + 50 × 30 = 6300, then −50 and −20 make 6230.
        Enter(Window.TBDen11, "250")
        Window.BDen1.PerformClick()

        Assert.Equal("6230", Window.TBDen12.Text)
        Dim breakdown As List(Of String) = Lines(Window.LBDen1)
        Assert.Equal({"基本料金 300", "100kWhまで(20) 2000", "200kWhまで(25) 2500", "200kWh超(30) 1500", "",
                      "基本/最低+使用量 6300", "燃料費調整額 -50", "口座振替割引額 -20"}, breakdown.GetRange(0, 8))
        ' 296.66… equals 6230 × 5 ÷ 105.
        Assert.StartsWith("消費税相当額 296.66", breakdown(8))
        Assert.Equal("合計 6230", breakdown(9))
        ' 北海道電力 500+1000+2000+1500、東北電力（最低 50kWh）400+500+2000+1500
        Assert.Equal("5000", Window.TBDenDat21.Text)
        Assert.Equal("4400", Window.TBDenDat22.Text)
        ' 料金表の無い会社は、前の会社の設定のまま
        Assert.Equal("4400", Window.TBDenDat30.Text)
        Assert.Equal("6230", Window.TBDenDat2.Text)
        ' 画面の料金表に戻る
        Assert.True(Window.RBDen21.Checked)
        ' Pricing every stored company must leave the page showing its own tariff again, with
        ' TBDen21 at 0 for the basic mode.
        Assert.Equal({"0", "300", "-20"}, {Window.TBDen21.Text, Window.TBDen22.Text, Window.TBDen32.Text})
    End Sub

    <Fact>
    Public Sub AChargeOrMeterReadingsWorkBackToTheUsage()
        EnterTariff()
        ' Enter focuses the box, and the focused box sets the direction, so 6230 works back to
        ' 250, the usage that prices to it.
        Enter(Window.TBDen12, "6230")
        Window.BDen1.PerformClick()
        Assert.Equal("250", Window.TBDen11.Text)
        Assert.Equal("6230", Window.TBDen12.Text)

        ' Focus ends on a reading box, so the usage becomes the difference 1120 − 1000 = 120.
        Enter(Window.TBDen13, "1120")
        Enter(Window.TBDen14, "1000")
        Window.BDen1.PerformClick()
        Assert.Equal("120", Window.TBDen11.Text)
        ' 300 + 2000 + 20 × 25 − 70
        Assert.Equal("2730", Window.TBDen12.Text)
    End Sub

    <Fact>
    Public Sub AZeroUsageOrNoChosenDirectionIsRefused()
        EnterTariff()
        Enter(Window.TBDen11, "0")
        Assert.Equal({"使用量の値が不適当です"}, Answer(Sub() Window.BDen1.PerformClick()))
        ' The refusal writes nothing to the charge.
        Assert.Equal("", Window.TBDen12.Text)

        ' The fuel-adjustment box is not a usage, charge or reading box, so the conversion is
        ' refused.
        Window.TBDen31.Focus()
        Assert.Equal({"換算前のカーソル位置は、使用量、料金、指数のいずれかです"}, Answer(Sub() Window.BDen1.PerformClick()))
    End Sub

    <Fact>
    Public Sub MinimumChargeCountsTierOneFromItsOwnStartAndBasicResetsIt()
        EnterTariff()
        Window.RBDen22.PerformClick()
        Assert.True(Window.TBDen21.Visible)
        Assert.Equal("", Window.TBDen21.Text)
        Window.TBDen21.Text = "50"
        Enter(Window.TBDen11, "250")
        Window.BDen1.PerformClick()
        Assert.Equal("最低料金50kWhまで 300", Lines(Window.LBDen1)(0))
        ' Tier one now runs from 50 kWh: 300 + 50 × 20 + 2500 + 1500 − 70 = 5230.
        Assert.Equal("5230", Window.TBDen12.Text)
        ' 最低料金の 50kWh に満たない使用量は最低料金 300 − 70
        Enter(Window.TBDen11, "30")
        Window.BDen1.PerformClick()
        Assert.Equal("230", Window.TBDen12.Text)

        Window.RBDen21.PerformClick()
        Assert.False(Window.TBDen21.Visible)
        ' Going back to basic hides the minimum box and zeroes both TBDen21 and TBDen23.
        Assert.Equal({"0", "0"}, {Window.TBDen21.Text, Window.TBDen23.Text})
    End Sub

    <Fact>
    Public Sub UpdatingElectricityDataStoresThePageTariffIntoTheChosenCompany()
        Window.MIDenDat.PerformClick()
        ' RBDenDat14 picks the company whose data is held in TBDenDat14; the tariff is then typed
        ' on the electricity page and the data page reopened.
        Window.RBDenDat14.PerformClick()
        EnterTariff()
        Window.MIDenDat.PerformClick()
        Assert.Equal({"電気料金の設定項目を電気データへ更新します"}, Answer(Sub() Window.BDenDat1.PerformClick()))
        ' The stored string is the page tariff in the same field order, with True for the basic
        ' mode.
        Assert.Equal("True;0;300;100;20;200;25;30;-50;-20;", Window.TBDenDat14.Text)
        Assert.Equal("中部電力 の電気データ", Window.LDen2.Text)
    End Sub
End Class
