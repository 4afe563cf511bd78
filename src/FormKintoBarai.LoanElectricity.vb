' Two calculators on one form. The loan part turns a principal, an annual rate, a month count and
' an optional per-bonus amount into a total repayment, a regular monthly amount rounded down to
' hundreds, and one adjusted payment that takes up the rounding remainder. The electricity part
' works out a tiered charge from usage or works back from a charge to usage. It also fills
' comparison boxes by loading up to ten stored tariff strings one after another and recomputing
' each. The form-level field UpDoFg selects the electricity mode; the focus and click handlers
' reset it.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form
#Region "金銭貸借分割払返済額の計算"

    ''' <summary>
    ''' Reads and checks the loan inputs, gets a level payment from Pmt, then splits the floored
    ''' total into bonus payments, a regular amount and one adjusted payment. Bad numeric text lands
    ''' in the outer Catch and is shown as a message.
    ''' </summary>
    Private Sub ButtonKeisan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BKin1.Click
        Dim MonMax As Double
        Dim Kariire, Rate, MonTime, Bonus, Hen, Payment, mon As Double
        Dim PayFlat, PayRate As Double
        ' Selects whether Pmt treats each payment as due at the start or at the end of its month.
        Dim RateMonth As DueDate
        '合計計算　結果クリアー
        TBKin31.Text = ""
        TBKin22.Text = ""
        TBKin23.Text = ""
        TBKin32.Text = ""
        LKin22.Text = ""
        Try
            Try
                ' A blank or non-numeric bonus amount resets its box to "0", and PayFlat keeps its
                ' default of 0.
                PayFlat = CDbl(TBKin21.Text)
            Catch excep As Exception
                TBKin21.Text = "0"
            End Try
            ' Rejects a principal of zero or less, an annual rate outside (0, 100] percent, and
            ' fewer than 2 months, in that order. Only the first failing check is reported.
            If CDbl(TBKin11.Text) <= 0 Then
                MsgBox("借入れ金額が低すぎます", , "注意")
                Exit Sub
            ElseIf CDbl(TBKin12.Text) <= 0 Or _
                1 < CDbl(TBKin12.Text) / 100 Then
                MsgBox("年利率は０＜年利率≦１００です", , "注意")
                Exit Sub
            ElseIf CDbl(TBKin13.Text) < 2 Then
                MsgBox("返済月数が小さすぎます", , "注意")
                Exit Sub
            End If
            Kariire = CDbl(TBKin11.Text)
            Rate = CDbl(TBKin12.Text) / 100
            MonTime = CDbl(TBKin13.Text)
            ' One bonus payment is counted per six months, by integer division, so 36 months gives
            ' 6 and 35 gives 5. With no bonus amount the count is forced to 0.
            Bonus = MonTime \ 6
            If PayFlat = 0 Then Bonus = 0
            ' Stops when the bonus payments alone would cover the whole principal, because the
            ' regular amount would then be zero or negative.
            If Kariire <= PayFlat * Bonus Then
                MsgBox("ボーナス月が多すぎます", , "注意")
                Exit Sub
            End If
            If RBKin1.Checked Then
                RateMonth = DueDate.BegOfPeriod
            Else
                RateMonth = DueDate.EndOfPeriod
            End If
            ' Uses the monthly rate Rate/12 over MonTime periods. The principal is passed as
            ' negative so that Pmt returns a positive payment. Example: 1,000,000 at 12% over 12
            ' months, paid at month end, gives about 88,848.79.
            Payment = Pmt(Rate / 12, MonTime, -Kariire, 0, RateMonth)
            mon = Floor(Payment * 100) / 100    '円未満第2小数点以下切捨て
            ' The total repayment is floored to whole yen: 88,848.79 × 12 gives 1,066,185.
            MonMax = Floor(Payment * MonTime)
            ' Payment becomes the average regular payment once the bonus total is taken out, e.g.
            ' (1,066,185 − 0) / 12 = 88,848.75.
            Payment = (MonMax - PayFlat * Bonus) / MonTime
            PayRate = Floor(Payment)    '標準返済月額　小数点以下切り捨て
            ' Str puts a leading space before a positive number, so Right(…, 2) takes the last two
            ' digits. PayRate − Hen then rounds the regular amount down to hundreds: 88,848 gives
            ' Hen 48 and 88,800.
            Hen = CDbl(Microsoft.VisualBasic.Right(Str(PayRate), 2))
            TBKin31.Text = Format(MonMax, "#,###")
            TBKin21.Text = Format(PayFlat, "#,##0")
            LKin22.Text = "x" & Bonus
            TBKin23.Text = Format(PayRate - Hen, "#,###")
            ' The adjusted payment adds every month's shortfall to one regular payment, so it plus
            ' (MonTime − 1) regular payments plus the bonus total equals MonMax. Example: 88,800 +
            ' 48.75 × 12 = 89,385, and 89,385 + 11 × 88,800 = 1,066,185. The 0.01 guards Floor
            ' against results just below a whole number.
            TBKin22.Text = Format(Floor(CDbl(TBKin23.Text) + (Payment - (PayRate - Hen)) * MonTime + 0.01), "#,###")
            ' Shows the level payment from Pmt, cut to two decimals, for comparison.
            TBKin32.Text = Format(mon, "#,###.#0")

        Catch excep As Exception
            MsgBox(excep.Message)
        End Try
    End Sub

    Private Sub TBKin11_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TBKin11.LostFocus
        Try
            ' Adds thousands separators when the principal box loses focus. Text that will not
            ' convert is left as typed.
            TBKin11.Text = Format(CDbl(TBKin11.Text), "#,###")
        Catch excep As Exception
        End Try
    End Sub
#End Region
#Region "電気使用料金計算"
    ''' <summary>
    ''' Runs the electricity calculator in the mode held in UpDoFg. Modes 2 and 3 derive usage, set
    ''' UpDoFg to 1 and loop to price it. Mode 99 prices once and leaves the loop. Mode 1 goes
    ''' through the stored tariffs with counter i.
    ''' </summary>
    Private Sub BDen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDen1.Click
        Dim DenDM As String    'データ格納文字列
        Dim i, j As Integer
        Dim U(), T() As Single  '電力量　使用料金
        Try
            ' Slot 1 of U holds usage and slot 1 of T holds the running charge. Slot 0 of each is
            ' scratch for the current tier limit or tier amount.
            ReDim U(4)
            ReDim T(4)
            i = 0
            ' The loop only ends through Exit Do, Exit Sub, or i passing 12. Modes 2 and 3 leave i
            ' at 0.
            Do
                LBDen1.Items.Clear() '料金項目表クリア
                For j = 0 To 4  '計算エリアクリアー
                    U(j) = 0
                    T(j) = 0
                Next j
                Select Case UpDoFg
                    Case 1   '使用量からの計算
                        U(1) = CSng(TBDen11.Text)
                        If U(1) <= 0 Then
                            MsgBox("使用量の値が不適当です", , "電気料金")
                            Exit Sub
                        End If
                        If RBDen21.Checked Then
                            LBDen1.Items.Add("基本料金 " & TBDen22.Text)
                        Else
                            LBDen1.Items.Add("最低料金" & TBDen21.Text & "kWhまで " & TBDen22.Text)
                        End If
                        ' Tier 1 starts at TBDen21, which RBDen_CheckedChanged sets to "0" when
                        ' basic-charge mode is chosen.
                        T(1) = CSng(TBDen22.Text)
                        '第１段階　計算
                        U(0) = CSng(TBDen24.Text)
                        ' Each tier is charged in full only when usage passes its upper limit; the
                        ' last tier reached is charged on the remaining usage. Example: base 1,000
                        ' with tiers 120@20, 300@25 and above@30, at 350 kWh, gives 2,400 + 4,500
                        ' + 1,500 for a total of 9,400.
                        If U(0) < U(1) Then
                            U(2) = U(1) - U(0)
                            '第1単価
                            T(0) = (CSng(TBDen24.Text) - CSng(TBDen21.Text)) * CSng(TBDen25.Text)
                            T(1) = T(1) + T(0)
                            LBDen1.Items.Add(TBDen24.Text & "kWhまで(" & TBDen25.Text & ") " & T(0))
                            '第2段階　計算
                            U(0) = CSng(TBDen27.Text)

                            If U(0) < U(1) Then
                                U(3) = U(2) - U(0)
                                '第2単価
                                T(0) = (CSng(TBDen27.Text) - CSng(TBDen24.Text)) * CSng(TBDen28.Text)
                                T(1) = T(1) + T(0)
                                LBDen1.Items.Add(TBDen27.Text & "kWhまで(" & TBDen28.Text & ") " & T(0))
                                '第3単価
                                T(0) = (U(1) - CSng(TBDen27.Text)) * CSng(TBDen30.Text)
                                T(1) = T(1) + T(0)
                                LBDen1.Items.Add(TBDen27.Text & "kWh超(" & TBDen30.Text & ") " & T(0))
                            Else        '2段階の時
                                '第2単価
                                T(0) = (U(1) - CSng(TBDen24.Text)) * CSng(TBDen28.Text)
                                T(1) = T(1) + T(0)
                                LBDen1.Items.Add(TBDen27.Text & "kWhまで(" & TBDen28.Text & ") " & T(0))
                            End If
                        Else       '1段階の時
                            ' 最低料金の範囲内の使用量は第1単価を加えない
                            T(0) = Max(0, U(1) - CSng(TBDen21.Text)) * CSng(TBDen25.Text)
                            T(1) = T(1) + T(0)
                            LBDen1.Items.Add(TBDen24.Text & "kWhまで(" & TBDen25.Text & ") " & T(0))
                        End If
                        LBDen1.Items.Add("")                            '改行
                        LBDen1.Items.Add("基本/最低+使用量" & " " & T(1))
                        LBDen1.Items.Add("燃料費調整額 " & TBDen31.Text)
                        LBDen1.Items.Add("口座振替割引額 " & TBDen32.Text)
                        ' The fuel adjustment and transfer discount are added exactly as entered,
                        ' so any reduction must be typed as a negative number.
                        T(0) = CSng(TBDen31.Text) + CSng(TBDen32.Text)
                        T(1) = T(1) + T(0)
                        ' Takes the 5/105 share of the total as the tax-inclusive consumption tax.
                        ' It is shown only and not added.
                        LBDen1.Items.Add("消費税相当額 " & T(1) / 105 * 5)
                        LBDen1.Items.Add("合計 " & T(1))
                        TBDen12.Text = CStr(T(1))
                        ' On the first pass, i = 0 saves the current tariff as a semicolon string
                        ' in the same field order that DenDatSet reads. Passes 1–11 write each
                        ' result into its own comparison box.
                        Select Case i
                            Case 0
                                DenDM = RBDen21.Checked & ";" & TBDen21.Text & ";" & TBDen22.Text & ";" _
                                    & TBDen24.Text & ";" & TBDen25.Text & ";" & TBDen27.Text & ";" _
                                    & TBDen28.Text & ";" & TBDen30.Text & ";" & TBDen31.Text & ";" _
                                    & TBDen32.Text & ";"
                            Case 1
                                TBDenDat21.Text = TBDen12.Text
                            Case 2
                                TBDenDat22.Text = TBDen12.Text
                            Case 3
                                TBDenDat23.Text = TBDen12.Text
                            Case 4
                                TBDenDat24.Text = TBDen12.Text
                            Case 5
                                TBDenDat25.Text = TBDen12.Text
                            Case 6
                                TBDenDat26.Text = TBDen12.Text
                            Case 7
                                TBDenDat27.Text = TBDen12.Text
                            Case 8
                                TBDenDat28.Text = TBDen12.Text
                            Case 9
                                TBDenDat29.Text = TBDen12.Text
                            Case 10
                                TBDenDat30.Text = TBDen12.Text
                            Case 11
                                TBDenDat2.Text = TBDen12.Text
                        End Select
                        i = i + 1
                        ' Loads the next stored tariff, and at i = 11 restores the saved one. The
                        ' final passes therefore recompute with the user's own tariff, leaving its
                        ' charge in TBDen12.
                        Select Case i
                            Case 1
                                DenDatSet(TBDenDat11.Text)
                            Case 2
                                DenDatSet(TBDenDat12.Text)
                            Case 3
                                DenDatSet(TBDenDat13.Text)
                            Case 4
                                DenDatSet(TBDenDat14.Text)
                            Case 5
                                DenDatSet(TBDenDat15.Text)
                            Case 6
                                DenDatSet(TBDenDat16.Text)
                            Case 7
                                DenDatSet(TBDenDat17.Text)
                            Case 8
                                DenDatSet(TBDenDat18.Text)
                            Case 9
                                DenDatSet(TBDenDat19.Text)
                            Case 10
                                DenDatSet(TBDenDat20.Text)
                            Case 11
                                DenDatSet(DenDM)
                        End Select
                    Case 2  '料金からの計算
                        ' Inverts the tier formula. T(1), T(2) and T(3) are the charges at the
                        ' start of tiers 1, 2 and 3, and the bracket holding the net charge T(0)
                        ' gives the usage. Example: 9,400 has brackets 1,000 / 3,400 / 7,900,
                        ' giving 300 + 1,500/30 = 350 kWh.
                        U(1) = CSng(TBDen21.Text)
                        U(2) = CSng(TBDen24.Text)
                        U(3) = CSng(TBDen27.Text)
                        T(0) = CSng(TBDen12.Text) - CSng(TBDen31.Text) - CSng(TBDen32.Text)
                        T(1) = CSng(TBDen22.Text)
                        T(2) = T(1) + (U(2) - U(1)) * CSng(TBDen25.Text)
                        T(3) = T(2) + (U(3) - U(2)) * CSng(TBDen28.Text)
                        ' A net charge below the base charge falls through to the error, and so
                        ' does one above it when the brackets are out of order.
                        If T(0) = T(1) Then
                            U(0) = CSng(TBDen21.Text)
                        ElseIf T(1) < T(0) And T(0) <= T(2) Then
                            U(0) = CSng(TBDen21.Text) + (T(0) - T(1)) / CSng(TBDen25.Text)
                        ElseIf T(2) < T(0) And T(0) <= T(3) Then
                            U(0) = CSng(TBDen24.Text) + (T(0) - T(2)) / CSng(TBDen28.Text)
                        ElseIf T(3) < T(0) Then
                            U(0) = CSng(TBDen27.Text) + (T(0) - T(3)) / CSng(TBDen30.Text)
                        Else
                            MsgBox("料金の値が不適当です", , "電気料金")
                            Exit Sub
                        End If
                        TBDen11.Text = CStr(U(0))
                        ' Switching to mode 1 makes the next pass price the derived usage and then
                        ' run through the stored tariffs.
                        UpDoFg = 1

                    Case 99  '集計（計）料金の計算
                        If RBDen21.Checked Then
                            LBDen1.Items.Add("基本料金 " & TBDen22.Text)
                        Else
                            LBDen1.Items.Add("最低料金" & TBDen21.Text & "kWhまで " & TBDen22.Text)
                        End If
                        ' Works from the total charge. It peels off the adjustments and the base,
                        ' then each full tier in turn, and turns what is left into usage at the
                        ' tier where it runs out. T(2) keeps the total and T(3) keeps the amount
                        ' before the base is taken off, for the listing.
                        T(1) = CSng(TBDen12.Text)       'T(1)に料金計を保存
                        T(2) = T(1)
                        If T(1) <= 0 Then
                            MsgBox("料金の値が不適当です", , "電気料金")
                            Exit Sub
                        End If

                        T(0) = CSng(TBDen31.Text) + CSng(TBDen32.Text)
                        '燃料費調整額と須眼割引額差引き後、T(1)に保存
                        T(1) = T(1) - T(0)
                        T(3) = T(1)     '基本料金、超過料金の係数項目を差引いた金額をT(3)に保存
                        T(0) = CSng(TBDen22.Text)
                        T(1) = T(1) - T(0)      '基本/最低の料金を差し引く
                        U(1) = CSng(TBDen21.Text)       '第1段階下限
                        U(0) = CSng(TBDen24.Text)       '第1段階上限
                        T(0) = (U(0) - U(1)) * CSng(TBDen25.Text) '第1単価により計算した1段階の料金
                        If T(0) < T(1) Then             '２段階まで行く
                            LBDen1.Items.Add(TBDen24.Text & "kWhまで(" & TBDen25.Text & ") " & T(0))
                            T(1) = T(1) - T(0)      '使用量-1段階の使用量
                            U(1) = CSng(TBDen24.Text)       '第２段階下限
                            U(0) = CSng(TBDen27.Text)       '第２段階上限
                            T(0) = (U(0) - U(1)) * CSng(TBDen28.Text)
                            If T(0) < T(1) Then             '３段階まである
                                LBDen1.Items.Add(TBDen27.Text & "kWhまで(" & TBDen28.Text & ") " & T(0))
                                T(1) = T(1) - T(0)      '使用量-1,2段階の使用量
                                ' Example: from 9,400, taking off the base 1,000, tier 1 at 2,400
                                ' and tier 2 at 4,500 leaves 1,500, and 300 + 1,500/30 = 350 kWh.
                                U(1) = U(0) + T(1) / CSng(TBDen30.Text)
                                LBDen1.Items.Add(TBDen27.Text & "kWh超(" & TBDen30.Text & ") " & T(1))
                            Else    '２段階迄
                                U(1) = U(1) + T(1) / CSng(TBDen28.Text)
                                LBDen1.Items.Add(TBDen27.Text & "kWhまで(" & TBDen28.Text & ") " & T(1))
                            End If
                        Else    '１段階のみ
                            U(1) = U(1) + T(1) / CSng(TBDen25.Text)
                            LBDen1.Items.Add(TBDen24.Text & "kWhまで(" & TBDen25.Text & ") " & T(1))
                        End If
                        T(1) = CSng(TBDen12.Text)
                        LBDen1.Items.Add("")                            '改行
                        LBDen1.Items.Add("基本/最低+使用量" & " " & T(3))
                        LBDen1.Items.Add("燃料費調整額 " & TBDen31.Text)
                        LBDen1.Items.Add("口座振替割引額 " & TBDen32.Text)
                        LBDen1.Items.Add("消費税相当額 " & T(2) / 105 * 5)
                        LBDen1.Items.Add("合計 " & T(2))
                        TBDen11.Text = CStr(U(1))
                        ' This mode recomputes no stored tariffs.
                        Exit Do

                    Case 3  '指数からの計算
                        ' Usage is the current reading minus the previous one, with no check for a
                        ' negative result.
                        TBDen11.Text = CStr(CSng(TBDen13.Text) - CSng(TBDen14.Text))
                        UpDoFg = 1
                    Case Else
                        MsgBox("換算前のカーソル位置は、使用量、料金、指数のいずれかです", , "電気料金")
                        Exit Sub
                End Select
            Loop While i <= 12
        Catch excep As Exception
            MsgBox(excep.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Handles both radio buttons. Basic-charge mode hides the minimum-kWh box and zeroes it so
    ''' that tier 1 starts at 0 kWh. Minimum-charge mode shows the box and clears it for input.
    ''' </summary>
    Private Sub RBDen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBDen21.CheckedChanged, RBDen22.CheckedChanged
        If RBDen21.Checked Then
            TBDen21.Visible = False
            TBDen21.Text = "0"
            TBDen23.Text = "0"
            LDen21.Visible = False
        Else
            TBDen21.Visible = True
            TBDen21.Text = ""
            TBDen23.Text = ""
            LDen21.Visible = True
        End If
    End Sub

    '電気データ（基本;TBDen21;22;24;25;27;28;30;31;32;）を電気料金の設定項目へ
    Private Sub DenDatSet(ByVal s As String)
        ' Field 0 selects the radio button, and fields 1–9 go to TB in the order that the string
        ' built in BDen1_Click uses.
        Dim STZ() As String = Split(s, ";")
        Dim TB() As TextBox = {TBDen21, TBDen22, TBDen24, TBDen25, TBDen27, TBDen28, TBDen30, TBDen31, TBDen32}
        Dim i As Integer
        ' 基本/最低を先に選ぶ（RBDen_CheckedChanged が TBDen21 を戻すため）
        If STZ(0) = "True" Then RBDen21.Checked = True
        If STZ(0) = "False" Then RBDen22.Checked = True
        ' 足りない項目は、そのまま
        For i = 1 To Min(UBound(STZ), 9)
            TB(i - 1).Text = STZ(i)
        Next
    End Sub

    ''' <summary>
    ''' Moves panel PDen1 up when the fuel-adjustment box gets focus. It clears the mode, so the
    ''' next calculation needs a fresh entry choice.
    ''' </summary>
    Private Sub TBDen_Set_In(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBDen31.GotFocus
        PDen1.Location = New System.Drawing.Point(2, 88)
        UpDoFg = 0
    End Sub

    ''' <summary>
    ''' Puts the panel back, copies the values of TBDen21, TBDen24 and TBDen27 into TBDen23, TBDen26
    ''' and TBDen29, and clears the mode.
    ''' </summary>
    Private Sub TBDen_Set_Out(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPDen.Click, PDen1.Click
        PDen1.Location = New System.Drawing.Point(2, 140)
        TBDen23.Text = TBDen21.Text
        TBDen26.Text = TBDen24.Text
        TBDen29.Text = TBDen27.Text
        UpDoFg = 0
    End Sub


#End Region

End Class
