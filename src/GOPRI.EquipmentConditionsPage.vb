' Prints one page of a design-conditions table and lets the user choose whether frame lines are
' printed. The PrintPage handler advances the shared page counter PNO, calls the shared frame,
' date, page-number and footer helpers, then draws a five-column bordered table. Four flags SE(6)
' to SE(9) switch optional fitting rows on, and the grid grows by one 32-unit row per enabled
' flag. Cell values are mostly the ready-made strings in PR, except the row drawn from PTEXT(9),
' which is computed here from SE. The button handler stores the Yes/No frame-line answer in
' WAKUSEN before calling PageSet.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Font
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call renders a whole page, so PNO rises once per printed page and the helper calls
    ''' below read that updated value.
    ''' </summary>
    Private Sub PrintDocument26_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument26.PrintPage
        '印刷設定　頁数
        PNO = PNO + 1
        '枠描画
        PrintArea(e.Graphics)
        '日付印刷
        DateTime(e.Graphics)
        '頁数印刷　
        PageNomber(e.Graphics)
        'フッダ印刷
        PageFootor(e.Graphics)

        With e.Graphics
            ' Str pads positive numbers with a leading space, so BPNON prints one character right
            ' of x = 20.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("§4.　設備設計", FONTAP, Brushes.Black, 116, 100)
            .DrawString("  1.　設計条件", FONTAP, Brushes.Black, 116, 132)


            ' LINEX holds the x positions of the five vertical borders, which bound four columns:
            ' item, symbol, unit and value.
            LINEX(1) = 132 : LINEX(2) = 420 : LINEX(3) = 468 : LINEX(4) = 532 : LINEX(5) = 660
            ' Each nonzero SE flag becomes a 0/1 count so that N5 below is the number of optional
            ' rows to add.
            If SE(6) = 0 Then N1 = 0 Else N1 = 1
            If SE(7) = 0 Then N2 = 0 Else N2 = 1
            If SE(8) = 0 Then N3 = 0 Else N3 = 1
            If SE(9) = 0 Then N4 = 0 Else N4 = 1
            N5 = N1 + N2 + N3 + N4
            ' With N5 = 0 this draws 19 horizontal lines from y = 196 to 772, giving 18 rows: the
            ' header plus 17 fixed data rows. Each enabled flag adds one more line, keeping the
            ' bottom border 32 units lower per optional row.
            For I = 0 To 576 + N5 * 32 Step 32
                .DrawLine(Pens.Black, LINEX(1), I + 196, LINEX(5), I + 196)
            Next I

            For I = 1 To 5
                ' The vertical borders end at 772 + N5 * 32, the same y as the last horizontal
                ' line, so the grid stays closed.
                .DrawLine(Pens.Black, LINEX(I), 196, LINEX(I), 772 + N5 * 32)
            Next I
            ' Example: SE(3) = 10, SE(43) = 1.5 and SE(30) = 6 give L11 = 2.5, which prints as
            ' "2.500". A result of 0.25 prints as "0.250", because the format keeps a leading zero
            ' and three decimals.
            L11 = SE(3) - SE(43) - SE(30)
            PTEXT(9) = Format(L11, "##0.000")
            ' Text baselines sit 8 units below each row's top line, so the header row spanning 196
            ' to 228 is labelled at y = 204.
            .DrawString("項　　　　　　　　 目", FONTAP, Brushes.Black, (LINEX(1) + LINEX(2)) / 2, 204, stringFormat01)
            .DrawString("記号", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 204, stringFormat01)
            .DrawString("単位", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 204, stringFormat01)
            .DrawString("数　 　 値", FONTAP, Brushes.Black, (LINEX(4) + LINEX(5)) / 2, 204, stringFormat01)
            .DrawString("ストレーナ長", FONTAP, Brushes.Black, LINEX(1) + 8, 236)
            .DrawString("L", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 236, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 236, stringFormat01)
            ' Values are anchored 8 units inside the right border with stringFormat02; labels in
            ' the symbol and unit columns sit at their column midpoints with stringFormat01.
            .DrawString(PR(143), FONTAP, Brushes.Black, LINEX(5) - 8, 236, stringFormat02)
            .DrawString("揚水管管径", FONTAP, Brushes.Black, LINEX(1) + 8, 268)
            .DrawString("Ｄ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 268, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 268, stringFormat01)
            .DrawString(PR(144), FONTAP, Brushes.Black, LINEX(5) - 8, 268, stringFormat02)
            .DrawString("排水管直管長", FONTAP, Brushes.Black, LINEX(1) + 8, 300)
            .DrawString("Ls", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 300, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 300, stringFormat01)
            .DrawString(PR(145), FONTAP, Brushes.Black, LINEX(5) - 8, 300, stringFormat02)
            ' N6 tracks the y of the last row drawn, starting at the third fixed row at 300. Each
            ' optional row below adds 32 only when its flag is set, so the rows after them shift
            ' down without leaving gaps.
            N6 = 300 : N7 = 1
            If N1 = 1 Then
                ' Because N1 is 1 inside this branch, the step is exactly 32, so this row lands at
                ' y = 332.
                N6 = N6 + N1 * 32
                SF1 = Format(1, "n#")
                .DrawString("エルボ(90°)個数", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

                ' SF1 is drawn in the symbol column of this row.
                .DrawString(SF1, FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
                .DrawString("個", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
                .DrawString(PR(146), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
                N7 = N7 + 1
            End If
            If N2 = 1 Then
                N6 = N6 + N2 * 32
                .DrawString("エルボ(45°)個数", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

                ' If both the 90° and 45° rows are enabled, this row prints at y = 364; if only
                ' this one is enabled, it prints at y = 332.
                .DrawString("n2", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
                .DrawString("個", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
                .DrawString(PR(147), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            End If
            If N3 = 1 Then
                N6 = N6 + N3 * 32
                .DrawString("スリース弁", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

                .DrawString("n3", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
                .DrawString("個", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
                .DrawString(PR(148), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            End If
            If N4 = 1 Then
                N6 = N6 + N4 * 32
                .DrawString("チャッキ弁", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

                .DrawString("n4", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
                .DrawString("個", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
                .DrawString(PR(149), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            End If
            ' From here on every row is unconditional and steps a fixed 32 from wherever the
            ' optional rows left N6.
            N6 = N6 + 32
            .DrawString("揚水ポンプ口径", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("Dp", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("mm", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(194), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("揚水ポンプの可能揚水量", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("qp", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            ' The space in "m /min" leaves a gap that the small "3" below fills, drawn in FONTMP 9
            ' units left of the column midpoint to form the cubic exponent.
            .DrawString("m /min", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString("3", FONTMP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2 - 9, N6, stringFormat01)
            .DrawString(PR(189), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("揚水ポンプの揚程", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("Ｈ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(168), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("設計必要揚水量", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("qb", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("m /min", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString("3", FONTMP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2 - 9, N6, stringFormat01)
            .DrawString(PR(193), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("スクリーン位置", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("L0", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(183), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("スクリーン長", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("L1", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(170), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("砂溜り長", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("L2", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            ' This value comes from PTEXT(9), the sand-trap length computed above, not from PR.
            .DrawString(PTEXT(9), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("スクリーンのタイプ", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            ' SE(31) = 0 selects the slit label and any other value selects the wire label; the
            ' symbol and unit cells are left blank and the text is placed at the value column's
            ' midpoint.
            If SE(31) = 0 Then
                .DrawString("スリット型", FONTAP, Brushes.Black, (LINEX(4) + LINEX(5)) / 2, N6, stringFormat01)
            Else
                .DrawString("ワイヤー型", FONTAP, Brushes.Black, (LINEX(4) + LINEX(5)) / 2, N6, stringFormat01)
            End If
            N6 = N6 + 32
            .DrawString("スクリーン外径", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("D1", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(172), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("開口率", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("μ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("％", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(173), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("揚水区間の土砂の間隙率", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("P", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("％", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(174), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("揚水区間の土砂の平均粒径", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("d", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("cm", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(176), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            ' With no optional rows, this penultimate row falls at y = 716, and the last row at
            ' 748, inside the final grid cell that ends at 772.
            N6 = N6 + 32
            .DrawString("揚水ポンプ位置", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("SH", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(181), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
            N6 = N6 + 32
            .DrawString("地上揚程", FONTAP, Brushes.Black, LINEX(1) + 8, N6)

            .DrawString("DH", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, N6, stringFormat01)
            .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, N6, stringFormat01)
            .DrawString(PR(182), FONTAP, Brushes.Black, LINEX(5) - 8, N6, stringFormat02)
        End With
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Any answer other than Yes, including closing the box, sets WAKUSEN to 2.
        Msg = MsgBox("枠線有り", MsgBoxStyle.YesNo, "枠線の有無") '枠線印刷するかを選択
        If Msg = vbYes Then

            WAKUSEN = 1
        Else
            WAKUSEN = 2
        End If

        ' WAKUSEN is assigned before PageSet runs, so the choice is already stored whenever
        ' PageSet or the printing it leads to reads it.
        PageSet()
    End Sub
End Class
