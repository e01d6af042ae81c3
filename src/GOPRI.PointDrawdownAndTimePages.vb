' Prints two report pages that explain, with formulas and the project's own figures, the drawdown
' at chosen points around a group of deep wells and the time needed to lower the water table. Each
' PrintPage handler raises the shared page counter and draws the common frame through PrintArea,
' DateTime, PageNomber and PageFootor. It then places text and lines at fixed pixel positions. The
' figures come from the form's shared arrays: D and C choose the formula variants, PR holds result
' strings at fixed indices, and PTEXT collects the built substitution lines. Neither handler sets
' HasMorePages, so each document prints a single page.
Option Strict Off
Option Explicit On
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds section 7: the formula chosen by D(0) and C(0), its legend, the planned drawdown S, a
    ''' table of point coordinates and drawdowns, and a plan drawing scaled to fit the space left
    ''' below the table.
    ''' </summary>
    Private Sub PrintDocument16_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument16.PrintPage

        ' PNO goes up before PageNomber runs, so the number printed already counts this page.
        PNO = PNO + 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)

        With e.Graphics

            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            .DrawString("  7.　任意位置での水位低下量", FONTAP, Brushes.Black, 116, 100)
            .DrawString("   (1)　任意位置での水位低下量", FONTAP, Brushes.Black, 116, 132)

            ' D(0) = 1 selects the group-well formula with influence radius R; any other value
            ' selects a sum of per-well drawdowns that uses the well function W(u).
            If D(0) = 1 Then

                .DrawString("     任意位置での水位低下量は、群井の式より求める。", FONTAP, Brushes.Black, 116, 164)

                ' C(0) = 1 draws the confined form with aquifer thickness B; otherwise the
                ' unconfined form is drawn, with a square root built from lines.
                If C(0) = 1 Then
                    X5 = 188 : Y5 = 196 : X6 = 318
                    ' A stacked fraction is the numerator at Y5, the formula line at Y5+8 and the
                    ' denominator at Y5+16, with the bar drawn as a separate line at Y5+16.
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5 + 76, Y5, stringFormat01)
                    .DrawString("Ｓｎ＝                 ・｛ｌｎ（Ｒ）－(１／ｎｄ)・ｌｎ（ｘ1・ｘ2・・・ｘｎ）｝", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("２π・ｋ・Ｂ", FONTAP, Brushes.Black, X5 + 76, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 40, Y5 + 16, X5 + 112, Y5 + 16)
                Else
                    X5 = 188 : Y5 = 196 : X6 = 260
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5 + 154, Y5, stringFormat01)
                    .DrawString("Ｓｎ＝ Ｈ－   Ｈ   － 　  　　　・｛ｌｎ（Ｒ）－(１／ｎｄ)・ｌｎ（ｘ1・ｘ2・・・ｘｎ）｝", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("π・ｋ", FONTAP, Brushes.Black, X5 + 154, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 132, Y5 + 16, X5 + 176, Y5 + 16)

                    ' These three lines draw a radical sign: a short tick down to Y5+32, a stroke
                    ' up to Y5-2, then a 368 px bar from X6+8. The small '2' at X5+98 is the
                    ' exponent on H.
                    .DrawLine(Pens.Black, X6, Y5 + 28, X6 + 4, Y5 + 32)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 32, X6 + 8, Y5 - 2)
                    .DrawLine(Pens.Black, X6 + 8, Y5 - 2, X6 + 376, Y5 - 2)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 98, Y5 + 4)
                End If
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 48)

                .DrawString("Ｓｎ", FONTAP, Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：任意位置での水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 48)

                .DrawString("Ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：各ディープウエルの総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 68)

                .DrawString("ｘ1・ｘ2・・・ｘｎ", FONTAP, Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：任意位置から各ディープウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 88)

                .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + 108, stringFormat02)
                .DrawString("：透水係数（ｍ/min）", FONTAP, Brushes.Black, 258, Y5 + 108)

                If C(0) = 1 Then
                    .DrawString("Ｂ", FONTAP, Brushes.Black, 255, Y5 + 128, stringFormat02)
                    .DrawString("：被圧帯水層の厚さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 128)
                Else
                    .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5 + 128, stringFormat02)
                    .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 128)
                End If
                .DrawString("Ｒ", FONTAP, Brushes.Black, 255, Y5 + 148, stringFormat02)
                .DrawString("：影響半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 148)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + 168, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + 168)

                ' Y5 and j6 pass the table's top (396) and the PR index of the planned drawdown
                ' (199) to the shared code after the If. VB names are not case-sensitive, so j6
                ' and J6 are one variable.
                Y5 = 396 : j6 = 199

            Else

                ' The sum sign is written as text, with the limits nd and i=1 in the small font 12
                ' px above and below it.
                .DrawString("     任意位置での水位低下量は、各ディープウエル毎の水位低下量を求め、合計する。", FONTAP, Brushes.Black, 116, 164)

                X5 = 188 : Y5 = 196 : X6 = 318
                .DrawString("           nd ", FONTMP, Brushes.Black, X5, Y5 - 12)
                .DrawString("Ｓｎ＝ ΣＳｎi", FONTAP, Brushes.Black, X5, Y5)
                .DrawString("           i=1", FONTMP, Brushes.Black, X5, Y5 + 12)

                Y5 = 228
                .DrawString("0.0796・Ｑｂi・Ｗi(u)", FONTAP, Brushes.Black, X5 + 114, Y5, stringFormat01)
                .DrawString("Ｓni＝", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("Ｔ", FONTAP, Brushes.Black, X5 + 114, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 184, Y5 + 16)

                ' The small '2' at Y5-2 is the exponent on xni in the numerator.
                Y5 = 276
                .DrawString("ｘni  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 78, Y5 - 2)
                .DrawString("ｕi  ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 116, Y5 + 16)
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 48)

                .DrawString("Ｓn", FONTAP, Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：全ディープウエルによる任意位置での水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 48)

                .DrawString("Ｓni", FONTAP, Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：ｉ番目のウエルによる任意位置での水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 68)

                .DrawString("Ｑbi", FONTAP, Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：各ディープウエル１本当りの揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 88)

                .DrawString("ｘni", FONTAP, Brushes.Black, 255, Y5 + 108, stringFormat02)
                .DrawString("：任意位置からｉ番目のディープウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 108)

                .DrawString("Ｔ", FONTAP, Brushes.Black, 255, Y5 + 128, stringFormat02)
                .DrawString("：透水量係数（㎡/min）", FONTAP, Brushes.Black, 258, Y5 + 128)

                .DrawString("Ｗi(u)", FONTAP, Brushes.Black, 255, Y5 + 148, stringFormat02)
                .DrawString("：ｕiの井戸関数", FONTAP, Brushes.Black, 258, Y5 + 148)
                .DrawString("ｓ", FONTAP, Brushes.Black, 255, Y5 + 168, stringFormat02)
                .DrawString("：貯留係数", FONTAP, Brushes.Black, 258, Y5 + 168)

                .DrawString("ｔ", FONTAP, Brushes.Black, 255, Y5 + 188, stringFormat02)
                .DrawString("：揚水継続時間（min）", FONTAP, Brushes.Black, 258, Y5 + 188)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + 208, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + 208)

                ' The table starts lower here (524) because this legend is two rows longer, and
                ' the planned drawdown is read from PR(331).
                Y5 = 524 : J6 = 331

            End If

            ' Two-cell box for the planned drawdown. The label is placed at 348 and the value at
            ' 532, the midpoints of the two cells divided at x 484.
            .DrawRectangle(Pens.Black, 212, Y5, 368, 32)
            .DrawLine(Pens.Black, 484, Y5, 484, Y5 + 32)

            .DrawString("計画低下量 : Ｓ（ｍ）", FONTAP, Brushes.Black, 348, Y5 + 8, stringFormat01)
            .DrawString(PR(j6), FONTAP, Brushes.Black, 532, Y5 + 8, stringFormat01)

            Y5 = Y5 + 48
            .DrawLine(Pens.Black, 212, Y5, 580, Y5)
            .DrawLine(Pens.Black, 292, Y5 + 20, 484, Y5 + 20)
            J2 = CInt(D(16))
            J3 = Y5 + 40
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 212, J4, 580, J4)
            Next I
            .DrawLine(Pens.Black, 212, Y5, 212, J4)
            .DrawLine(Pens.Black, 292, Y5, 292, J4)
            ' The line at x 388 starts at Y5+20, so the coordinate heading spans both the X and Y
            ' columns, matching the half-row line from 292 to 484.
            .DrawLine(Pens.Black, 388, Y5 + 20, 388, J4)
            .DrawLine(Pens.Black, 484, Y5, 484, J4)
            .DrawLine(Pens.Black, 580, Y5, 580, J4)

            .DrawString("任意位置", FONTAP, Brushes.Black, 252, Y5 + 13, stringFormat01)

            .DrawString("任意位置の座標", FONTAP, Brushes.Black, 388, Y5 + 3, stringFormat01)
            .DrawString("水位低下量", FONTAP, Brushes.Black, 532, Y5 + 3, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 340, Y5 + 23, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 436, Y5 + 23, stringFormat01)
            .DrawString("Ｓｎ(m)", FONTAP, Brushes.Black, 532, Y5 + 23, stringFormat01)
            ' Rows sit 3 px below their grid lines. The values are anchored 4 px left of each
            ' column's right border, at 384, 480 and 576.
            J5 = Y5 + 43
            ' Point rows start two entries after the planned drawdown, at PR(201) or PR(333). Each
            ' row takes X, Y and Sn from three consecutive entries and then moves on by four.
            J6 = J6 + 2
            For I = 1 To CInt(D(16))
                .DrawString(I, FONTAP, Brushes.Black, 260, J5, stringFormat02)
                .DrawString(PR(j6), FONTAP, Brushes.Black, 384, J5, stringFormat02)
                .DrawString(PR(j6 + 1), FONTAP, Brushes.Black, 480, J5, stringFormat02)
                .DrawString(PR(j6 + 2), FONTAP, Brushes.Black, 576, J5, stringFormat02)
                J6 = J6 + 4
                J5 = J5 + 20

            Next I

            ' PLANY1 is the height left for the plan: 1020 minus the last row position and a 40 px
            ' margin. For example, with D(0) = 1 and D(16) = 3, the rows are at 487, 507 and 527,
            ' J5 ends at 547, and PLANY1 = 433.
            PLANY1 = 1020 - J5 - 40 - 0

            ' Up to a height of 600 the plan keeps its full size. Below that, PLANX1 and both
            ' sizes shrink by PLANY1/600, so 433 scales 500 and 450 by about 0.72.
            If PLANY1 > 600 Then
                PLANY1 = 600 : PLANX1 = 500
                PLANSIZEX = 450 : PLANSIZEY = 450
            Else
                PLANX1 = 500 * PLANY1 / 600
                PLANSIZEX = 450 * PLANY1 / 600
                PLANSIZEY = 450 * PLANY1 / 600
            End If
            ' PLANY works out to 1020. All PLAN* values are set before PLAN and POINT draw on the
            ' same Graphics.
            PLANX = 200 : PLANY = 1020 - 1000 + 1000
            PLAN(e.Graphics)
            POINT(e.Graphics)
            .DrawString("図－2.7.1　任意位置", FONTAP, Brushes.Black, 252, 1048)

        End With
    End Sub

    ''' <summary>
    ''' Builds section 8: the Theis relation shown twice, first giving W(u) from the heads and the
    ''' pumping rate, then giving the time t from u. Each step is a symbolic formula followed by the
    ''' figures from PR substituted in and the result.
    ''' </summary>
    Private Sub PrintDocument17_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument17.PrintPage

        PNO = PNO + 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            .DrawString("  8.　水位低下時間", FONTAP, Brushes.Black, 116, 100)
            .DrawString("       井戸からの揚水開始後、初期においては、地下水位は時間と共に低下するとして、タイス", FONTAP, Brushes.Black, 116, 132)
            .DrawString("　　の式により単一井戸として求める。", FONTAP, Brushes.Black, 116, 152)

            X5 = 174 : Y5 = 184 : X6 = 318
            .DrawString("4π・ｋ・Ｂ", FONTAP, Brushes.Black, X5 + 90, Y5, stringFormat01)
            .DrawString("Ｗ(ｕ)＝                 ・（Ｈ－ｈ）", FONTAP, Brushes.Black, X5, Y5 + 8)
            .DrawString("Ｑｗ", FONTAP, Brushes.Black, X5 + 90, Y5 + 16, stringFormat01)
            .DrawLine(Pens.Black, X5 + 56, Y5 + 16, X5 + 124, Y5 + 16)
            ' The symbolic W(u) line starts at x 174; the substituted lines start at 188.
            X5 = 188
            ' D(0) picks which block of PR entries and which computed time, C(25) or U(29), fill
            ' the substitutions. Both blocks start the t numerator with PR(712).
            If D(0) = 1 Then
                PTEXT(27) = "4×3.14×" + PR(46) + "×" + PR(41)
                PTEXT(28) = " ×( " + PR(40) + " - " + PR(0) + " )"
                PTEXT(29) = PR(712) + "   ×" + PR(47)
                PTEXT(30) = "4 × " + PR(46) + " × " + PR(41) + " × " + PR(380)
                ' The pattern gives three decimals with thousands grouping, so 1234.5 prints as
                ' 1,234.500 between the literal ＝ and 分.
                PTEXT(31) = Format(C(25), "＝   ###,###,##0.000 分")
                PTEXT(32) = "故に、水位低下に要する時間は " + PR(131) + " 分となる。"
            Else
                PTEXT(27) = "4×3.14×" + PR(57) + "×" + PR(398)
                PTEXT(28) = " ×( " + PR(51) + " - " + PR(711) + " )"
                PTEXT(29) = PR(712) + "   ×" + PR(58)
                PTEXT(30) = "4 × " + PR(57) + " × " + PR(398) + " × " + PR(382)
                PTEXT(31) = Format(U(29), "＝   ###,###,##0.000 分")
                PTEXT(32) = "故に、水位低下に要する時間は " + PR(263) + " 分となる。"
            End If

            ' LINE1 is the numerator width. Centering the numerator at X5+52+LINE1/2 puts its left
            ' edge at X5+52, so the bar from X5+44 overhangs 8 px on the left. The factor (H−h)
            ' starts 8 px past the bar's right end.
            LINE1 = .MeasureString(PTEXT(27), FONTAP).Width
            .DrawString(PTEXT(27), FONTAP, Brushes.Black, X5 + 52 + LINE1 / 2, Y5 + 48, stringFormat01)

            .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)

            .DrawString(PTEXT(28), FONTAP, Brushes.Black, X5 + 60 + LINE1, Y5 + 56)

            If D(0) = 1 Then
                .DrawString(PR(132), FONTAP, Brushes.Black, X5 + 52 + LINE1 / 2, Y5 + 64, stringFormat01)
                .DrawString("＝    " + PR(381), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
            Else
                .DrawString(PR(264), FONTAP, Brushes.Black, X5 + 52 + LINE1 / 2, Y5 + 64, stringFormat01)
                .DrawString("＝    " + PR(383), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
            End If

            .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 52 + LINE1, Y5 + 64)

            ' Moves 130 px down so the time formula starts below the W(u) result line.
            Y5 = Y5 + 130
            .DrawString("Ｚ  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
            .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 - 2)
            .DrawString("ｔ　 ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
            .DrawString("4ｋ・Ｂ・ｕ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
            .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)

            ' Here the denominator is the wider line, so LINE1 is measured again from PTEXT(30)
            ' and both rows are centered on it. The '2' goes where PR(712) ends inside the
            ' centered numerator: center − LINE3/2 + LINE2. With LINE1 200, LINE3 160 and LINE2
            ' 40, the center is 188+52+100 = 340, the text starts at 260 and the '2' lands at 300.
            LINE1 = .MeasureString(PTEXT(30), FONTAP).Width
            LINE2 = .MeasureString(PR(712), FONTAP).Width
            LINE3 = .MeasureString(PTEXT(29), FONTAP).Width
            .DrawString(PTEXT(29), FONTAP, Brushes.Black, X5 + 52 + LINE1 / 2, Y5 + 48, stringFormat01)
            .DrawString("2", FONTMP, Brushes.Black, X5 + 52 + LINE1 / 2 - LINE3 / 2 + LINE2, Y5 + 46)

            .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)

            .DrawString(PTEXT(30), FONTAP, Brushes.Black, X5 + 52 + LINE1 / 2, Y5 + 64, stringFormat01)
            .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 52 + LINE1, Y5 + 64)

            ' PTEXT(31) is the computed time and PTEXT(32) the closing sentence, which takes the
            ' time from PR. The legend follows 32 px lower, at 20 px per row.
            .DrawString(PTEXT(31), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
            .DrawString(PTEXT(32), FONTAP, Brushes.Black, X5 + 20, Y5 + 128)

            .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 160)

            .DrawString("ｔ", FONTAP, Brushes.Black, 255, Y5 + 160, stringFormat02)
            .DrawString("：水位低下時間（min）", FONTAP, Brushes.Black, 258, Y5 + 160)

            .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + 180, stringFormat02)
            .DrawString("：透水係数（ｍ/min）", FONTAP, Brushes.Black, 258, Y5 + 180)

            .DrawString("Ｚ", FONTAP, Brushes.Black, 255, Y5 + 200, stringFormat02)
            .DrawString("：水位低下計画位置から最遠点までの距離（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 200)

            .DrawString("Ｂ", FONTAP, Brushes.Black, 255, Y5 + 220, stringFormat02)
            .DrawString("：帯水層の厚さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 220)

            .DrawString("ｕ", FONTAP, Brushes.Black, 255, Y5 + 240, stringFormat02)
            .DrawString("：Ｗ(u)に対する変数", FONTAP, Brushes.Black, 258, Y5 + 240)

            .DrawString("ｓ", FONTAP, Brushes.Black, 255, Y5 + 260, stringFormat02)
            .DrawString("：貯留係数", FONTAP, Brushes.Black, 258, Y5 + 260)

            .DrawString("Ｑｗ", FONTAP, Brushes.Black, 255, Y5 + 280, stringFormat02)
            .DrawString("：掘削部全体の総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 280)

            .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5 + 300, stringFormat02)
            .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 300)

            .DrawString("ｈ", FONTAP, Brushes.Black, 255, Y5 + 320, stringFormat02)
            .DrawString("：仮想井戸半径位置（ｒ）の水位高（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 320)

            .DrawString("Ｗ(u)", FONTAP, Brushes.Black, 255, Y5 + 340, stringFormat02)
            .DrawString("：ｕの井戸関数", FONTAP, Brushes.Black, 258, Y5 + 340)

        End With

    End Sub
End Class
