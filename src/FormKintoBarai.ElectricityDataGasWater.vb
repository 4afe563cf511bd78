' Form event handlers for three utility-charge tabs. Electricity settings are saved to and loaded
' from numbered preset slots chosen by radio buttons, with DenDatFg recording the slot. Gas
' charges are computed from three usage tiers, and water plus sewer charges from up to six
' cumulative tiers. The gas and water Convert buttons dispatch on the shared field UpDoFg: 1
' computes a charge from the usage box, gas alone also accepts 2 to derive usage back from a
' charge, and 3 first derives usage from two meter readings. Focus and click handlers on rate
' fields reset UpDoFg to 0 and move panels, and values move between text boxes through implicit
' string-number conversion inside Try blocks that show any failure as a message.
Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form


    '電気
    Private Sub RBDenDat_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles RBDenDat1.CheckedChanged, RBDenDat11.CheckedChanged, RBDenDat12.CheckedChanged, RBDenDat13.CheckedChanged, RBDenDat14.CheckedChanged, RBDenDat15.CheckedChanged, RBDenDat16.CheckedChanged, RBDenDat17.CheckedChanged, RBDenDat20.CheckedChanged, RBDenDat19.CheckedChanged, RBDenDat18.CheckedChanged

        ' A DenDatFg of 0 turns the handler into a no-op; otherwise DenDatFg is overwritten with
        ' the number of the checked slot (1 or 11 to 20).
        If DenDatFg = 0 Then Return

        Dim s As String = ""

        ' CheckedChanged fires for both the button being cleared and the one being set. Select
        ' Case True takes the first checked button in the listed order, so both firings load the
        ' same slot. If none is checked, DenDatSet is not called, DenDatFg is kept and the label
        ' gets only the suffix.
        Select Case True

            Case RBDenDat1.Checked
                DenDatSet(TBDenDat1.Text)
                ' Slot 1 passes its stored text like the others but is labelled with a fixed
                ' string rather than its button caption.
                s = "使用しない"
                DenDatFg = 1
            Case RBDenDat11.Checked
                DenDatSet(TBDenDat11.Text)
                s = RBDenDat11.Text
                DenDatFg = 11
            Case RBDenDat12.Checked
                DenDatSet(TBDenDat12.Text)
                s = RBDenDat12.Text
                DenDatFg = 12
            Case RBDenDat13.Checked
                DenDatSet(TBDenDat13.Text)
                s = RBDenDat13.Text
                DenDatFg = 13
            Case RBDenDat14.Checked
                DenDatSet(TBDenDat14.Text)
                s = RBDenDat14.Text
                DenDatFg = 14
            Case RBDenDat15.Checked
                DenDatSet(TBDenDat15.Text)
                s = RBDenDat15.Text
                DenDatFg = 15
            Case RBDenDat16.Checked
                DenDatSet(TBDenDat16.Text)
                s = RBDenDat16.Text
                DenDatFg = 16
            Case RBDenDat17.Checked
                DenDatSet(TBDenDat17.Text)
                s = RBDenDat17.Text
                DenDatFg = 17
            Case RBDenDat18.Checked
                DenDatSet(TBDenDat18.Text)
                s = RBDenDat18.Text
                DenDatFg = 18
            Case RBDenDat19.Checked
                DenDatSet(TBDenDat19.Text)
                s = RBDenDat19.Text
                DenDatFg = 19
            Case RBDenDat20.Checked
                DenDatSet(TBDenDat20.Text)
                s = RBDenDat20.Text
                DenDatFg = 20
        End Select
        LDen2.Text = s & " の電気データ"

    End Sub

    ''' <summary>
    ''' After a Yes confirmation, packs the current electricity rate inputs into one string and
    ''' stores it in the text box of the checked slot. This method itself does not call DenDatSet;
    ''' the stored text is handed over when RBDenDat_CheckedChanged runs.
    ''' </summary>
    Private Sub BDenDat1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDenDat1.Click

        Dim MB As MsgBoxResult = MsgBox("電気料金の設定項目を電気データへ更新します", MsgBoxStyle.YesNo, "電気データ")
        If MB <> MsgBoxResult.Yes Then Exit Sub


        Dim s As String
        ' The string has ten fields, each followed by ';' including the last: the RBDen21 Boolean
        ' as text, then nine text boxes in a fixed order. This is the text RBDenDat_CheckedChanged
        ' passes to DenDatSet, so reordering here changes what each slot holds.
        s = RBDen21.Checked & ";" & TBDen21.Text & ";" & TBDen22.Text & ";" & _
        TBDen24.Text & ";" & TBDen25.Text & ";" & _
        TBDen27.Text & ";" & TBDen28.Text & ";" & _
        TBDen30.Text & ";" & TBDen31.Text & ";" & TBDen32.Text & ";"

        ' Same first-checked rule as RBDenDat_CheckedChanged; with no slot checked nothing is
        ' written.
        Select Case True

            Case RBDenDat1.Checked
                TBDenDat1.Text = s
            Case RBDenDat11.Checked
                TBDenDat11.Text = s
            Case RBDenDat12.Checked
                TBDenDat12.Text = s
            Case RBDenDat13.Checked
                TBDenDat13.Text = s
            Case RBDenDat14.Checked
                TBDenDat14.Text = s
            Case RBDenDat15.Checked
                TBDenDat15.Text = s
            Case RBDenDat16.Checked
                TBDenDat16.Text = s
            Case RBDenDat17.Checked
                TBDenDat17.Text = s
            Case RBDenDat18.Checked
                TBDenDat18.Text = s
            Case RBDenDat19.Checked
                TBDenDat19.Text = s
            Case RBDenDat20.Checked
                TBDenDat20.Text = s
        End Select

    End Sub

    'ガス
    Private Sub BGas1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BGas1.Click

        LBGas1.Items.Clear()

        Try

            ' Index 0 holds the working value. kangenGas 1 to 4 are tier boundaries from TBGas21,
            ' 22, 26 and 30, and kingakuGas is scratch whose slots change meaning between the
            ' cases below.
            Dim kangenGas(4), kingakuGas(4) As Single

            Dim k As Integer
            For k = 0 To 4 : kangenGas(k) = 0 : kingakuGas(k) = 0 : Next


            ' Text is converted implicitly to Single; a non-numeric box throws, and the Catch
            ' shows the message before any calculation.
            kangenGas(1) = TBGas21.Text
            kangenGas(2) = TBGas22.Text
            kangenGas(3) = TBGas26.Text
            kangenGas(4) = TBGas30.Text

            ' Runs at most two passes. Case 1 exits; cases 2 and 3 rewrite TBGas11, set UpDoFg to
            ' 1 and come round once more, so UpDoFg stays 1 after the click.
            Do
                Select Case UpDoFg
                    Case 1 '変換する
                        kangenGas(0) = TBGas11.Text
                        ' Tiers are b1 to b2 inclusive, then above b2 up to b3, then above b3 up
                        ' to b4, and each picks its own base fee and unit price boxes. Example:
                        ' boundaries 0, 20, 50, 100 and usage 30 take TBGas27/28. A base of 1000
                        ' and unit price of 150 give 150 × 30 = 4500 and a total of 5500.
                        If kangenGas(1) <= kangenGas(0) And kangenGas(0) <= kangenGas(2) Then
                            kingakuGas(0) = TBGas23.Text
                            kingakuGas(2) = TBGas24.Text

                            LBGas1.Items.Add(kangenGas(1) & "超～" & kangenGas(2) & "まで")
                        ElseIf kangenGas(2) < kangenGas(0) And kangenGas(0) <= kangenGas(3) Then
                            kingakuGas(0) = TBGas27.Text
                            kingakuGas(2) = TBGas28.Text

                            LBGas1.Items.Add(kangenGas(2) & "超～" & kangenGas(3) & "まで")

                        ElseIf kangenGas(3) < kangenGas(0) And kangenGas(0) <= kangenGas(4) Then
                            kingakuGas(0) = TBGas31.Text
                            kingakuGas(2) = TBGas32.Text
                            LBGas1.Items.Add(kangenGas(3) & "超～" & kangenGas(4) & "まで")
                        Else
                            MsgBox("使用量の値が不適当です", MsgBoxStyle.OKOnly, "ガス料金")
                            Exit Sub
                        End If
                        LBGas1.Items.Add("基本 " & kingakuGas(0) & " / 単位（1ｍ3） " & kingakuGas(2))
                        LBGas1.Items.Add("")
                        LBGas1.Items.Add("基本料 " & kingakuGas(0))
                        ' The whole usage is multiplied by the tier's unit price, not only the
                        ' part above the boundary.
                        kingakuGas(1) = kingakuGas(2) * kangenGas(0)

                        LBGas1.Items.Add("単位 " & kingakuGas(2) & " ×使用量 " & kangenGas(0) & "＝" & kingakuGas(1))

                        kingakuGas(1) = kingakuGas(0) + kingakuGas(1)
                        LBGas1.Items.Add("合計 " & kingakuGas(1))
                        TBGas12.Text = kingakuGas(1)
                        Exit Do
                    Case 2 '戻す

                        ' Here kangenGas(0) temporarily holds the first tier's base fee.
                        ' kingakuGas(1) to (3) become each tier's charge at its upper boundary
                        ' (base + boundary × unit). '+' between a text box and a number adds
                        ' numerically because the other operand is numeric.
                        kingakuGas(0) = TBGas12.Text
                        kangenGas(0) = TBGas23.Text
                        kingakuGas(1) = kangenGas(0) + kangenGas(2) * TBGas24.Text

                        kingakuGas(2) = TBGas27.Text + kangenGas(3) * TBGas28.Text
                        kingakuGas(3) = TBGas31.Text + kangenGas(4) * TBGas32.Text
                        ' Branches are tested in order, and the second and third compare only
                        ' against their own upper charge. Usage is the fee above the tier's base
                        ' divided by its unit price, plus kangenGas(1). Example: b1 0, b2 20, base
                        ' 500 and unit 100 give an upper charge of 2500. A fee of 1500 gives 1000
                        ' / 100 + 0 = 10, which the next pass turns back into 1500.
                        If kangenGas(0) <= kingakuGas(0) And kingakuGas(0) <= kingakuGas(1) Then
                            kingakuGas(4) = kingakuGas(0) - kangenGas(0)
                            kangenGas(0) = kangenGas(1) + kingakuGas(4) / TBGas24.Text
                        ElseIf kingakuGas(0) <= kingakuGas(2) Then
                            kingakuGas(4) = kingakuGas(0) - TBGas27.Text
                            kangenGas(0) = kangenGas(1) + kingakuGas(4) / TBGas28.Text
                        ElseIf kingakuGas(0) <= kingakuGas(3) Then
                            kingakuGas(4) = kingakuGas(0) - TBGas31.Text
                            kangenGas(0) = kangenGas(1) + kingakuGas(4) / TBGas32.Text
                        Else
                            MsgBox("料金の値が不適当です", MsgBoxStyle.OKOnly, "ガス料金")

                            Exit Sub
                        End If
                        ' Writing the derived usage and switching to 1 lets the next pass fill
                        ' LBGas1 and TBGas12 from it.
                        TBGas11.Text = kangenGas(0)
                        UpDoFg = 1
                    Case 3 '同時に変換する
                        ' Usage is TBGas13 minus TBGas14, with both texts converted to numbers.
                        TBGas11.Text = TBGas13.Text - TBGas14.Text
                        UpDoFg = 1
                    Case Else
                        ' Reached with UpDoFg 0, which the focus and click handlers below set, or
                        ' any value other than 1 to 3.
                        MsgBox("換算前のカーソル位置は、使用量、料金、指数のいずれかです", MsgBoxStyle.OKOnly, "ガス料金")
                        Exit Do
                End Select
            Loop


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Focusing a gas rate or boundary box moves PGas1 up to (2, 94) and clears UpDoFg. After that,
    ''' the Convert button shows the cursor message until UpDoFg is set to 1, 2 or 3 again.
    ''' </summary>
    Private Sub TBGas_Set_In(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBGas30.GotFocus, TBGas31.GotFocus, TBGas32.GotFocus, TBGas23.GotFocus, TBGas24.GotFocus, TBGas27.GotFocus, TBGas28.GotFocus, TBGas26.GotFocus, TBGas22.GotFocus, TBGas21.GotFocus
        PGas1.Location = New Point(2, 94)
        UpDoFg = 0
    End Sub

    ''' <summary>
    ''' Moves PGas1 back to (2, 158) and copies the first and second tier upper boundaries into
    ''' TBGas25 and TBGas29, the next tiers' displayed lower bounds. This matches the exclusive
    ''' lower limits used in the forward calculation.
    ''' </summary>
    Private Sub TBGas_Set_Out(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPGas.Click, PGas1.Click
        PGas1.Location = New Point(2, 158)
        TBGas25.Text = TBGas22.Text
        TBGas29.Text = TBGas26.Text
        UpDoFg = 0
    End Sub

    '水道
    Private Sub BSui1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSui1.Click

        LBSui1.Items.Clear()

        ' True on the first pass (上); it is set False afterwards so the same loop computes the
        ' sewer charge (下) with the same usage.
        Dim bKen As Boolean = True

        Try

            Dim i As Integer


            ' kangenSui 1 to 6 are tier boundaries, bunti 1 to 5 the per-unit rates between them,
            ' and kingakuSui(1) the base fee. bunti(0) is reused to carry the upper water total
            ' into the second pass.
            Dim kangenSui(6), kingakuSui(6), bunti(6) As Single

            Dim bt As String = "上"

            For i = 0 To 6
                kangenSui(i) = 0
                kingakuSui(i) = 0
                bunti(i) = 0
            Next

            Do

                Select Case UpDoFg
                    Case 1 '変換する
                        ' Read again on each pass, so both passes use the same TBSui11 usage.
                        kangenSui(0) = TBSui11.Text

                        If bKen Then
                            kangenSui(1) = TBSui21.Text

                            kangenSui(2) = TBSui24.Text
                            kangenSui(3) = TBSui2_12.Text
                            kangenSui(4) = TBSui2_15.Text
                            kangenSui(5) = TBSui2_18.Text
                            kangenSui(6) = TBSui2_21.Text
                            bunti(1) = TBSui25.Text
                            bunti(2) = TBSui2_13.Text
                            bunti(3) = TBSui2_16.Text
                            bunti(4) = TBSui2_19.Text
                            bunti(5) = TBSui2_22.Text
                            kingakuSui(1) = TBSui22.Text

                        Else
                            kangenSui(1) = TBSui31.Text

                            kangenSui(2) = TBSui34.Text
                            kangenSui(3) = TBSui2_32.Text
                            kangenSui(4) = TBSui2_35.Text
                            kangenSui(5) = TBSui2_38.Text
                            kangenSui(6) = TBSui2_41.Text
                            bunti(1) = TBSui35.Text
                            bunti(2) = TBSui2_33.Text
                            bunti(3) = TBSui2_36.Text
                            bunti(4) = TBSui2_39.Text
                            bunti(5) = TBSui2_42.Text
                            kingakuSui(1) = TBSui32.Text
                        End If

                        ' Precomputes each tier's full charge, (next boundary − previous boundary)
                        ' × rate, for use when the usage lands in a higher tier.
                        kingakuSui(2) = kangenSui(2) - kangenSui(1)
                        kingakuSui(2) = kingakuSui(2) * bunti(1)

                        kingakuSui(3) = kangenSui(3) - kangenSui(2)
                        kingakuSui(3) = kingakuSui(3) * bunti(2)

                        kingakuSui(4) = kangenSui(4) - kangenSui(3)
                        kingakuSui(4) = kingakuSui(4) * bunti(3)

                        kingakuSui(5) = kangenSui(5) - kangenSui(4)
                        kingakuSui(5) = kingakuSui(5) * bunti(4)

                        kingakuSui(6) = kangenSui(6) - kangenSui(5)
                        kingakuSui(6) = kingakuSui(6) * bunti(5)


                        ' Case ranges start at the previous boundary plus one. 0 to b1 charges the
                        ' base fee only; a higher tier adds every lower tier's full charge plus
                        ' (usage − its lower boundary) × its rate. Example: b1 10, b2 20, rate
                        ' 150, base 1000 and usage 15 give 5 × 150 = 750 and a total of 1750.
                        ' Negative usage, or usage above b6, reaches Case Else.
                        Select Case kangenSui(0)
                            Case 0 To kangenSui(1)
                                kingakuSui(0) = kingakuSui(1)
                                i = 1
                            Case kangenSui(1) + 1 To kangenSui(2)
                                kingakuSui(2) = (kangenSui(0) - kangenSui(1)) * bunti(1)
                                kingakuSui(0) = kingakuSui(1) + kingakuSui(2)
                                i = 2
                            Case kangenSui(2) + 1 To kangenSui(3)
                                kingakuSui(3) = (kangenSui(0) - kangenSui(2)) * bunti(2)
                                kingakuSui(0) = kingakuSui(1) + kingakuSui(2) + kingakuSui(3)
                                i = 3
                            Case kangenSui(3) + 1 To kangenSui(4)
                                kingakuSui(4) = (kangenSui(0) - kangenSui(3)) * bunti(3)
                                kingakuSui(0) = kingakuSui(1) + kingakuSui(2) + kingakuSui(3) + kingakuSui(4)
                                i = 4
                            Case kangenSui(4) + 1 To kangenSui(5)
                                kingakuSui(5) = (kangenSui(0) - kangenSui(4)) * bunti(4)
                                kingakuSui(0) = kingakuSui(1) + kingakuSui(2) + kingakuSui(3) + kingakuSui(4) + kingakuSui(5)
                                i = 5
                            Case kangenSui(5) + 1 To kangenSui(6)
                                kingakuSui(6) = (kangenSui(0) - kangenSui(5)) * bunti(5)
                                kingakuSui(0) = kingakuSui(1) + kingakuSui(2) + kingakuSui(3) + kingakuSui(4) + kingakuSui(5) + kingakuSui(6)
                                i = 6
                            Case Else
                                MsgBox("使用量の値が不適当です", MsgBoxStyle.OKOnly, "水道料金")
                                Exit Sub
                        End Select
                        ' i is the tier reached, and only rows up to it are listed. Earlier rows
                        ' show full-tier charges, while row i shows the partial amount.
                        LBSui1.Items.Add(bt & "水道基本料 " & kangenSui(1) & "まで " & kingakuSui(1))
                        If 1 < i Then LBSui1.Items.Add(kangenSui(1) + 1 & "～" & kangenSui(2) & "まで（" & bunti(1) & "）" & kingakuSui(2))
                        If 2 < i Then LBSui1.Items.Add(kangenSui(2) + 1 & "～" & kangenSui(3) & "まで（" & bunti(2) & "）" & kingakuSui(3))
                        If 3 < i Then LBSui1.Items.Add(kangenSui(3) + 1 & "～" & kangenSui(4) & "まで（" & bunti(3) & "）" & kingakuSui(4))
                        If 4 < i Then LBSui1.Items.Add(kangenSui(4) + 1 & "～" & kangenSui(5) & "まで（" & bunti(4) & "）" & kingakuSui(5))
                        If 5 < i Then LBSui1.Items.Add(kangenSui(5) + 1 & "～" & kangenSui(6) & "まで（" & bunti(5) & "）" & kingakuSui(6))


                        LBSui1.Items.Add(bt & "水道合計 " & kingakuSui(0))
                        ' The subtotal is multiplied by 1.05 and cut to an integer by Fix,
                        ' matching the 税込/小数点切捨て label; 1750 becomes 1837.
                        kingakuSui(0) = Fix(kingakuSui(0) * 1.05)
                        LBSui1.Items.Add(bt & "水道合計（税込/小数点切捨て）" & kingakuSui(0))


                        ' After the first pass, the rounded upper total is parked in bunti(0) and
                        ' the label prefix switches. The Do loop then runs again with UpDoFg still
                        ' 1.
                        If bKen = True Then

                            bunti(0) = kingakuSui(0)
                            bt = "下"
                            LBSui1.Items.Add("")
                            bKen = False
                        Else
                            ' kingakuSui(1) is free at this point, having already been used as the
                            ' sewer base fee.
                            kingakuSui(1) = bunti(0)

                            LBSui1.Items.Add("")
                            LBSui1.Items.Add("上水道合計（税込/小数点切捨て）" & kingakuSui(1))
                            LBSui1.Items.Add("下水道合計（税込/小数点切捨て）" & kingakuSui(0))
                            ' Extra charges accumulate in kingakuSui(2), each multiplied by 1.05
                            ' without Fix. The list shows the running sum after each addition, not
                            ' the single charge.
                            kingakuSui(2) = 0
                            If RBSui2_51.Checked Then
                                kingakuSui(2) = TBSui2_51.Text * 1.05
                                LBSui1.Items.Add("メーター使用量（税込）" & kingakuSui(2))
                            End If

                            ' Text compared with 0 is converted to a number, so a non-numeric box
                            ' throws and the Catch reports it.
                            If TBSui2_52.Text > 0 Then
                                kingakuSui(3) = TBSui2_52.Text * 1.05
                                kingakuSui(2) = kingakuSui(2) + kingakuSui(3)
                                LBSui1.Items.Add("その他の料金①（税込）" & kingakuSui(2))
                            End If

                            If TBSui2_53.Text > 0 Then
                                kingakuSui(3) = TBSui2_53.Text * 1.05
                                kingakuSui(2) = kingakuSui(2) + kingakuSui(3)
                                LBSui1.Items.Add("その他の料金②（税込）" & kingakuSui(2))
                            End If

                            ' The final total is upper water + sewer + extras, written to TBSui12
                            ' and echoed from that box.
                            kingakuSui(0) = kingakuSui(1) + kingakuSui(0) + kingakuSui(2)

                            TBSui12.Text = kingakuSui(0)
                            LBSui1.Items.Add("合計 " & TBSui12.Text)

                            Exit Do
                        End If

                    Case 3 '同時に変換する
                        ' The meter reading difference becomes the usage, then case 1 runs both
                        ' passes. There is no case 2 here, so a value of 2 reaches the message
                        ' below.
                        TBSui11.Text = TBSui13.Text - TBSui14.Text
                        UpDoFg = 1

                    Case Else
                        MsgBox("換算前のカーソル位置は、使用量、指数のいずれかです", MsgBoxStyle.OKOnly, "水道料金")
                        Exit Do
                End Select
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Focus on an upper-water rate or boundary box only clears UpDoFg; no panel moves.
    ''' </summary>
    Private Sub TBSui_TBDenKir_UeSet_In(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSui21.GotFocus, TBSui22.GotFocus, TBSui25.GotFocus, TBSui24.GotFocus, TBSui2_18.GotFocus, TBSui2_19.GotFocus, TBSui2_15.GotFocus, TBSui2_16.GotFocus, TBSui2_13.GotFocus, TBSui2_12.GotFocus, TBSui2_41.GotFocus, TBSui2_42.GotFocus, TBSui2_38.GotFocus, TBSui2_35.GotFocus, TBSui2_36.GotFocus, TBSui2_33.GotFocus, TBSui2_32.GotFocus, TBSui2_21.GotFocus, TBSui2_22.GotFocus
        UpDoFg = 0
    End Sub

    ''' <summary>
    ''' Sewer rate boxes move PSui2 up to (2, 140) and clear UpDoFg.
    ''' </summary>
    Private Sub TBSui_Set_In(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSui31.GotFocus, TBSui32.GotFocus, TBSui35.GotFocus, TBSui34.GotFocus, TBSui33.GotFocus
        PSui2.Location = New Point(2, 140)
        UpDoFg = 0
    End Sub

    ''' <summary>
    ''' Clicking the tab or a panel moves PSui2 back to (2, 186). It also fills the next-tier
    ''' lower-bound boxes with the previous boundary plus one, the same start BSui1_Click uses for
    ''' its Case ranges.
    ''' </summary>
    Private Sub TBSui_Set_Out(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPSui.Click, PSui1.Click, PSui2.Click
        PSui2.Location = New Point(2, 186)
        UpDoFg = 0

        Try

            ' These are numeric additions on text. The first box that does not convert throws and
            ' skips the assignments after it.
            TBSui23.Text = TBSui21.Text + 1
            TBSui2_11.Text = TBSui24.Text + 1

            TBSui33.Text = TBSui31.Text + 1
            TBSui2_31.Text = TBSui34.Text + 1


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Focus on the extra-fee boxes moves PSui2_3 to (2, 148) and clears UpDoFg.
    ''' </summary>
    Private Sub TBSui2_Set_In(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSui2_53.GotFocus, TBSui2_52.GotFocus, TBSui2_51.GotFocus
        PSui2_3.Location = New Point(2, 148)
        UpDoFg = 0
    End Sub

End Class
