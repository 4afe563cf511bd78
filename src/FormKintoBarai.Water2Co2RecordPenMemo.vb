' Handles several calculator and record panels of the form, plus a freehand pen memo. The
' water-fee handler fills six fields, each with one more than its paired field. The electricity
' handler turns quantity and rate inputs into daily and 30-day figures. The utility-record grid
' takes typed values cell by cell and refuses the columns mapped as 電気, ガス or 水道. In the pen memo,
' MouseDown must set hasCapture and the start point before MouseMove draws through the shared
' graphics field, while Paint copies bitmap to the panel; the pen colour is the BackColor of
' currentColorPanel.
Option Strict Off
Option Explicit On 
Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form

#Region " 水道料金② "
    Private Sub TBSui2_Set_Out(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSui2_1.Click, PSui2_2.Click, PSui2_3.Click, TPSui2.Click
        ' Moves PSui2_3 back to a fixed spot and resets UpDoFg before any parsing, so both resets
        ' happen even when a conversion later fails.
        PSui2_3.Location = New System.Drawing.Point(2, 196) : UpDoFg = 0
        Try
            ' Each target becomes its source plus one, e.g. "10" gives 11; a non-numeric source
            ' throws, skips the remaining lines and shows the message, so later fields keep their
            ' old values.
            TBSui2_14.Text = CSng(TBSui2_12.Text) + 1.0
            TBSui2_17.Text = CSng(TBSui2_15.Text) + 1.0
            TBSui2_20.Text = CSng(TBSui2_18.Text) + 1.0
            TBSui2_34.Text = CSng(TBSui2_32.Text) + 1.0
            TBSui2_37.Text = CSng(TBSui2_35.Text) + 1.0
            TBSui2_40.Text = CSng(TBSui2_38.Text) + 1.0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region " 電力使用量 "
    Private Sub ButtonDen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDen1.Click
        Dim kakaku(5) As Double
        Try
            ' With Option Strict Off the text boxes convert implicitly; the label below treats
            ' this product as daily Wh, e.g. 100 × 5 = 500.
            kakaku(0) = TBDenCo2_1.Text * TBDenCo2_2.Text
            ' Dividing the rate by 1000 applies it per kWh: 500 Wh at 25 gives 12.5, and the next
            ' line's times 30 gives 375.
            kakaku(1) = kakaku(0) * (TBDenCo2_4.Text / 1000)
            kakaku(2) = kakaku(1) * 30
            ' Same per-kWh step with the TBDenCo2_7 factor; its result alone is rounded to three
            ' decimals.
            kakaku(3) = kakaku(0) / 1000 * TBDenCo2_7.Text
            kakaku(4) = kakaku(3) * 30
            TBDenCo2_3.Text = Math.Round(kakaku(1), 2)
            TBDenCo2_5.Text = Math.Round(kakaku(2), 2)
            TBDenCo2_6.Text = Math.Round(kakaku(3), 3)
            TBDenCo2_8.Text = Math.Round(kakaku(4), 2)
            LabelDen14.Text = "x1日=" & Math.Round(kakaku(0), 2) & "Wh  x30日=" & Math.Round(kakaku(0) * 30 / 1000, 2) & "kWh"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region " 光熱費記録 "
    Private Sub DGKouKir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGKouKir.CurrentCellChanged
        Dim sHidUke5 As String
        LKouKir2.Text = ""
        ' The mapping name of the current column decides the case; the three fixed-name columns
        ' are not editable here, so the input box is disabled.
        Select Case Me.DGKouKir.TableStyles(0).GridColumnStyles(Me.DGKouKir.CurrentCell.ColumnNumber).MappingName()
            Case "電気", "ガス", "水道"
                TBKouKir1.Enabled = False
            Case Else
                ' The fifth character of the mapping name is the marker that picks the utility; an
                ' unknown marker leaves only the year and month in the label.
                sHidUke5 = Mid(Me.DGKouKir.TableStyles(0).GridColumnStyles(Me.DGKouKir.CurrentCell.ColumnNumber).MappingName(), 5, 1)
                If sHidUke5 = " " Then          '電気
                    LKouKir2.Text = "電気 "
                ElseIf sHidUke5 = "." Then      'ガス
                    LKouKir2.Text = "ガス "
                ElseIf sHidUke5 = "," Then      '水道
                    LKouKir2.Text = "水道 "
                End If
                ' The first four characters are shown as the year and the zero-based row as the
                ' month, e.g. mapping "2020." at row 2 gives "ガス 2020年 3月".
                LKouKir2.Text = LKouKir2.Text & LSet(Me.DGKouKir.TableStyles(0).GridColumnStyles(Me.DGKouKir.CurrentCell.ColumnNumber).MappingName(), 4) & "年 " & Me.DGKouKir.CurrentCell.RowNumber + 1 & "月"
                TBKouKir1.Enabled = True
        End Select
    End Sub

    Private Sub BKouKir1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BKouKir1.Click '光熱費記録
        Select Case Me.DGKouKir.TableStyles(0).GridColumnStyles(Me.DGKouKir.CurrentCell.ColumnNumber).MappingName()
            Case "電気", "ガス", "水道"
                MsgBox("このセルへは書き込めません", MsgBoxStyle.OKOnly, "光熱費記録")
            Case Else
                ' The same name check as the selection handler keeps the fixed columns from being
                ' written even if the box was left enabled.
                Me.DGKouKir.Item(Me.DGKouKir.CurrentCell.RowNumber, Me.DGKouKir.CurrentCell.ColumnNumber) = TBKouKir1.Text
        End Select
    End Sub

#End Region

#Region " 画面作成･消去 "
    Private Sub bClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClear.Click
        Dim backgroundColorBrush As Brush
        backgroundColorBrush = New SolidBrush(System.Drawing.Color.White)
        ' Paints the whole panel area white, then disposes the brush; Invalidate makes Paint copy
        ' bitmap again.
        graphics.FillRectangle(backgroundColorBrush, 0, 0, pDrawWindow.Size.Width, pDrawWindow.Size.Height)
        backgroundColorBrush.Dispose()
        pDrawWindow.Invalidate()
    End Sub
#End Region

#Region " ペンメモ描画 "
    Private Sub pDrawWindow_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pDrawWindow.Paint
        e.Graphics.DrawImage(bitmap, 0, 0)
    End Sub

    Private Sub pDrawWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pDrawWindow.MouseDown
        ' Records the anchor point that the first MouseMove segment starts from.
        hasCapture = True
        oldX = e.X
        oldY = e.Y
    End Sub

    Private Sub pDrawWindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pDrawWindow.MouseMove

        If hasCapture Then

            Dim currentX, currentY As Integer
            currentX = e.X
            currentY = e.Y
            Using linePen As New Pen(currentColorPanel.BackColor)
                ' Each move draws only the segment from the previous point, so a stroke is a chain
                ' of short lines.
                graphics.DrawLine(linePen, oldX, oldY, currentX, currentY)
            End Using

            ' Repaints only the segment's bounding box; the +1 keeps it at least one pixel wide or
            ' high when the move is purely vertical or horizontal.
            pDrawWindow.Invalidate(New Rectangle(Math.Min(currentX, oldX), Math.Min(currentY, oldY), Math.Abs(oldX - currentX) + 1, Math.Abs(oldY - currentY) + 1))
            oldX = currentX
            oldY = currentY

        End If

    End Sub

    Private Sub pDrawWindow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pDrawWindow.MouseUp

        ' Ends the stroke, so later moves without a press draw nothing.
        hasCapture = False

    End Sub
#End Region

#Region " ペンの色 "

    ' A panel holding current color.

    Private Sub colorPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pGreen.Click, pBlack.Click, pBlue.Click, pBrown.Click, pPurple.Click, pRed.Click, pYellow.Click
        ' Modify current color panel's border to a normal one.
        currentColorPanel.Location = New System.Drawing.Point(currentColorPanel.Location.X + 2, currentColorPanel.Location.Y + 2)
        ' Shrinks the previous selection back to 14 by 10 after moving it 2 pixels right and down,
        ' undoing its enlarged border.
        currentColorPanel.Size = New System.Drawing.Size(14, 10)

        Dim colorPanel As Panel
        colorPanel = CType(sender, Panel)

        ' Set the sender's border to a bold one.
        colorPanel.Location = New System.Drawing.Point(colorPanel.Location.X - 2, colorPanel.Location.Y - 2)
        ' The clicked panel grows by 4 each way and shifts 2 up and left, so it stays centred.
        colorPanel.Size = New System.Drawing.Size(18, 14)

        ' Save current color panel.
        currentColorPanel = colorPanel
    End Sub
#End Region

End Class
