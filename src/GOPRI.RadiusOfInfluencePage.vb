' Prints one report page, in Japanese, covering section (2) on the radius of influence and section
' (3) on the total pumping rate needed for the whole excavation. The PrintDocument7 page handler
' first bumps the shared page counter and calls the form's header and footer helpers. It then lays
' out formulas, substituted values and symbol legends with hand-placed coordinates. Flag D(0)
' picks between a Sichardt-style branch fed by array C and a Theis-style branch fed by array U and
' the preformatted strings in PR. Flag D(2) picks whether each branch shows a computed radius or
' an input value. Both branches share the layout cursors X5, Y5 and X6, the measured widths LINE1
' and LINE2, and the scratch strings in PTEXT.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument7_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument7.PrintPage
        ' PNO is advanced before the header and footer helpers run, so any of them that reads it
        ' sees this page's count rather than the previous one.
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics
            ' Str gives a non-negative number a leading space, so the value printed at the
            ' bottom-left (y = 1100) is offset by one character.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("   (2)" & ChrW(&H3000) & "影響半径", FONTAP, Brushes.Black, 116, 100)
            ' When D(0) is 1, every printed value comes from array C and the radius section uses
            ' the Sichardt form. Any other value falls to the Theis branch, which reads U and PR
            ' instead.
            If D(0) = 1 Then
                ' When D(2) is 1, the radius is shown as a formula with its substituted values.
                ' Otherwise only the resulting value C(13) is printed as an input value.
                If D(2) = 1 Then
                    .DrawString("       影響半径は、シーハルトの式により求める。", FONTAP, Brushes.Black, 116, 100 + 32)
                    X5 = 116 + 72
                    Y5 = 100 + 64
                    X6 = 116 + 196
                    ' C(8) is divided by 60 before display, which matches the m/sec unit the
                    ' legend below gives for k, while the pumping legend lists k in m/min. The
                    ' ten-decimal format keeps small permeability values from rounding to zero.
                    DAT1 = Format(C(8) / 60, "###,##0.0000000000")
                    ' The full-width spaces leave a gap under which the hand-drawn square-root
                    ' signs are placed. PR(42) is inserted already formatted.
                    PTEXT(4) = "Ｒ＝   3000×Ｓ×" + ChrW(&H3000) + ChrW(&H3000) + "ｋ ＝   3000 ×" + PR(42) + "×" + ChrW(&H3000) + "  " + DAT1
                    PTEXT(5) = Format(C(13), "＝  ###,###,##0.000 m")
                    ' The width of the whole substituted line fixes where the second radical sign
                    ' starts (X6 = 82 + LINE1), so changing PTEXT(4) or the font moves that sign
                    ' with it.
                    LINE1 = .MeasureString(PTEXT(4), FONTAP).Width
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    ' Each radical is three segments: a short down-tick, a rising stroke to the
                    ' baseline Y5, and an overbar. This first one has an overbar 20 units long and
                    ' sits over the symbolic S.
                    .DrawLine(Pens.Black, X6, Y5 + 11, X6 + 4, Y5 + 14)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 14, X6 + 8, Y5)
                    .DrawLine(Pens.Black, X6 + 8, Y5, X6 + 28, Y5)
                    X5 = 116 + 156
                    Y5 = 100 + 64
                    ' This second radical covers the numeric k that was printed inside PTEXT(4).
                    ' Its overbar is 96 units long, so a much longer DAT1 would run past it.
                    X6 = 82 + LINE1
                    .DrawLine(Pens.Black, X6, Y5 + 11, X6 + 4, Y5 + 14)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 14, X6 + 8, Y5)
                    .DrawLine(Pens.Black, X6 + 8, Y5, X6 + 104, Y5)
                    ' The result line sits one 32-unit row below the formula, and the legend rows
                    ' below it are 20 units apart.
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, 203, Y5 + 32)
                    .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 64)
                    .DrawString("Ｒ", FONTAP, Brushes.Black, 243, Y5 + 64, stringFormat02)
                    .DrawString("：影響半径（ｍ）", FONTAP, Brushes.Black, 246, Y5 + 64)
                    .DrawString("Ｓ", FONTAP, Brushes.Black, 243, Y5 + 84, stringFormat02)
                    .DrawString("：計画水位低下量（ｍ）", FONTAP, Brushes.Black, 246, Y5 + 84)
                    .DrawString("ｋ", FONTAP, Brushes.Black, 243, Y5 + 104, stringFormat02)
                    .DrawString("：透水係数（ｍ/sec）", FONTAP, Brushes.Black, 246, Y5 + 104)
                    ' This sets where section (3) begins. It is 300 after the Sichardt layout and
                    ' 196 in the input-value case.
                    Y5 = 100 + 200
                Else
                    .DrawString("       影響半径は、入力値を用いる。", FONTAP, Brushes.Black, 116, 100 + 32)
                    ' In the input-value case the Format pattern itself carries the "Ｒ＝" label, so
                    ' one string gives both label and value.
                    PTEXT(5) = Format(C(13), "Ｒ＝  ###,###,##0.000 m")
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, 116 + 72, 100 + 64)
                    Y5 = 100 + 96
                End If

                X5 = 72 + 116
                .DrawString("   (3)" & ChrW(&H3000) & "掘削部全体の必要揚水量", FONTAP, Brushes.Black, 116, Y5)
                .DrawString("       掘削部全体を所定の水位低下量にする場合の、井戸全体の必要揚水量は、", FONTAP, Brushes.Black, 116, Y5 + 32)
                .DrawString("     各井戸と低下位置の相関関係を元に群井の考えにより計算する。", FONTAP, Brushes.Black, 116, Y5 + 52)
                ' The "m /min" text keeps a space so a smaller superscript 3 can be drawn into it,
                ' making it read as m³/min.
                PTEXT(8) = Format(C(14), "＝  ###,###,##0.000 m /min")
                ' Subtracting 40 from the measured width places the superscript 3 (drawn at X5 +
                ' 17 + LINE1) over that gap rather than at the end of the string.
                LINE1 = .MeasureString(PTEXT(8), FONTAP).Width - 40
                Y5 = Y5 + 80
                ' When C(0) is 1, the confined form with thickness B and a linear (H − h) is
                ' drawn. Otherwise the squared form is drawn, with separate superscript 2s.
                If C(0) = 1 Then
                    .DrawString("２π・ｋ・Ｂ・（Ｈ－ｈ）", FONTAP, Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑo＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)
                Else
                    .DrawString("π・ｋ・（Ｈ   －ｈ   ）", FONTAP, Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑo＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)
                    ' The two small "2" glyphs are placed by fixed offsets over the gaps left
                    ' after Ｈ and ｈ in the numerator. Editing that numerator text would misalign
                    ' them.
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 166, Y5 - 2)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 202, Y5 - 2)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)
                End If

                ' Y5 is pulled back by 128 so the following offsets (+176, +208) are relative to
                ' it. For example, from Y5 = 300 the formula is at 380, Y5 becomes 252, the result
                ' is at 428 and the legend starts at 460.
                Y5 = Y5 - 128
                .DrawString(PTEXT(8), FONTAP, Brushes.Black, X5 + 20, Y5 + 176)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 17 + LINE1, Y5 + 176)
                ' J is a running row offset for the legend, so an optional row can be inserted
                ' without recomputing the rows after it.
                J = 0 + 208
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + J)
                .DrawString("Ｑｏ", FONTAP, Brushes.Black, 255, Y5 + J, stringFormat02)
                .DrawString("：掘削部全体の必要揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + J)
                .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + J + 20, stringFormat02)
                .DrawString("：透水係数（ｍ/min）", FONTAP, Brushes.Black, 258, Y5 + J + 20)
                J = J + 40
                ' The thickness row B is listed only for the confined form. When it is present, J
                ' grows by 20 and pushes the remaining legend rows down one line.
                If C(0) = 1 Then
                    .DrawString("Ｂ", FONTAP, Brushes.Black, 255, Y5 + J, stringFormat02)
                    .DrawString("：被圧帯水層の厚さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + J)
                    J = J + 20
                End If
                .DrawString("Ｒ", FONTAP, Brushes.Black, 255, Y5 + J, stringFormat02)
                .DrawString("：影響半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + J)
                .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5 + J + 20, stringFormat02)
                .DrawString("：影響半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + J + 20)
                .DrawString("ｈ", FONTAP, Brushes.Black, 255, Y5 + J + 40, stringFormat02)
                .DrawString("：仮想井戸半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + J + 40)
                .DrawString("ｘｉ", FONTAP, Brushes.Black, 255, Y5 + J + 60, stringFormat02)
                .DrawString("：排水計画で計画水位位置からｉ番目のウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 258, Y5 + J + 60)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + J + 80, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + J + 80)


            Else
                If D(2) = 1 Then
                    .DrawString("       影響半径は、タイスの式により求める。", FONTAP, Brushes.Black, 116, 100 + 32)
                    X5 = 116 + 72
                    Y5 = 100 + 64
                    X6 = 116 + 114
                    ' The substituted Theis radius uses the preformatted values PR(399), PR(59)
                    ' and PR(62) in the numerator and PR(58) as the denominator. The computed
                    ' radius itself comes from U(11).
                    PTEXT(4) = " 4 × " + PR(399) + " × " + PR(59) + " × " + PR(62)
                    PTEXT(5) = Format(U(11), "＝  ###,###,##0.000 m")
                    ' LINE1 sizes the fraction bar, centres the denominator (X5 + 60 + LINE1 / 2)
                    ' and stretches the second radical's overbar, so all three follow the length
                    ' of the numerator.
                    LINE1 = .MeasureString(PTEXT(4), FONTAP).Width
                    .DrawString("4Ｔ・ｔ・ｕ", FONTAP, Brushes.Black, X5 + 88, Y5, stringFormat01)
                    .DrawString("Ｒ" + ChrW(&H3000) + "＝", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("ｓ", FONTAP, Brushes.Black, X5 + 88, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 60, Y5 + 16, X5 + 120, Y5 + 16)
                    .DrawLine(Pens.Black, X6, Y5 + 28, X6 + 4, Y5 + 32)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 32, X6 + 8, Y5 - 2)
                    .DrawLine(Pens.Black, X6 + 8, Y5 - 2, X6 + 80, Y5 - 2)
                    ' The numeric form is drawn 48 units below the symbolic form. The result line
                    ' then sits another 48 units lower, at 260.
                    Y5 = 100 + 112
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5 + 60, Y5)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 8)
                    .DrawString(PR(58), FONTAP, Brushes.Black, X5 + 60 + LINE1 / 2, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 56, Y5 + 16, X5 + 56 + LINE1, Y5 + 16)
                    .DrawLine(Pens.Black, X6, Y5 + 28, X6 + 4, Y5 + 32)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 32, X6 + 8, Y5 - 2)
                    .DrawLine(Pens.Black, X6 + 8, Y5 - 2, X6 + 16 + LINE1, Y5 - 2)
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + 24, Y5 + 48)

                    X5 = 58 + 116
                    Y5 = 100 + 192
                    X6 = 82 + 116 + 120
                    .DrawString("Ｔ・Ｓ", FONTAP, Brushes.Black, X5 + 90, Y5, stringFormat01)
                    .DrawString("Ｗ(ｕ)＝", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("0.079Ｑ", FONTAP, Brushes.Black, X5 + 90, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 56, Y5 + 16, X5 + 124, Y5 + 16)
                    X5 = 72 + 116
                    ' The numerator is T times 0.001, matching the legend's note that S is
                    ' generally taken as 0.001. The denominator uses PR(250).
                    PTEXT(6) = PR(399) + " × 0.001"
                    LINE1 = .MeasureString(PTEXT(6), FONTAP).Width
                    PTEXT(7) = "0.079 × " + PR(250)
                    ' U(13) is shown with five decimals because it is the well-function value
                    ' W(u), not a length.
                    PTEXT(8) = Format(U(13), "＝   ###,###,##0.00000")
                    .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + 50 + LINE1 / 2, Y5 + 48, stringFormat01)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)
                    .DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + 50 + LINE1 / 2, Y5 + 64, stringFormat01)
                    .DrawString(PTEXT(8), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
                    .DrawLine(Pens.Black, X5 + 42, Y5 + 64, X5 + 56 + LINE1, Y5 + 64)
                    ' The legend starts 64 units below this new Y5 (at 420). The later reset to
                    ' 592 leaves section (3) below the last legend row at 560.
                    Y5 = 100 + 256
                    .DrawString("ここに、", FONTAP, Brushes.Black, 180, Y5 + 64)
                    .DrawString("Ｔ", FONTAP, Brushes.Black, 243, Y5 + 64, stringFormat02)
                    .DrawString("：透水量係数（㎡/min）", FONTAP, Brushes.Black, 246, Y5 + 64)
                    .DrawString("Ｔ ＝" + ChrW(&H3000) + "透水係数（ｋ）×帯水層厚さ（Ｈ）", FONTAP, Brushes.Black, 246, Y5 + 84)
                    .DrawString("Ｗ(u)", FONTAP, Brushes.Black, 243, Y5 + 104, stringFormat02)
                    .DrawString("：ｕの井戸関数", FONTAP, Brushes.Black, 246, Y5 + 104)
                    .DrawString("ｕ", FONTAP, Brushes.Black, 243, Y5 + 124, stringFormat02)
                    .DrawString("：Ｗ(u)に対する変数", FONTAP, Brushes.Black, 246, Y5 + 124)
                    .DrawString("ｓ", FONTAP, Brushes.Black, 243, Y5 + 144, stringFormat02)
                    .DrawString("：貯留係数", FONTAP, Brushes.Black, 246, Y5 + 144)
                    .DrawString("ｔ", FONTAP, Brushes.Black, 243, Y5 + 164, stringFormat02)
                    .DrawString("：揚水継続時間（min）", FONTAP, Brushes.Black, 246, Y5 + 164)
                    .DrawString("Ｓ", FONTAP, Brushes.Black, 243, Y5 + 184, stringFormat02)
                    .DrawString("：水位低下（一般にＳ＝0.001とする）", FONTAP, Brushes.Black, 246, Y5 + 184)
                    .DrawString("Ｑｏ", FONTAP, Brushes.Black, 243, Y5 + 204, stringFormat02)
                    .DrawString("：掘削部全体の必要揚水量（m3/min）", FONTAP, Brushes.Black, 246, Y5 + 204)
                    Y5 = 100 + 492
                Else
                    ' In the input-value case section (3) starts at 196. Its formulas then land at
                    ' 280 and 408, and its legend runs from 456 to 744.
                    .DrawString("       影響半径は、入力値を用いる。", FONTAP, Brushes.Black, 116, 100 + 32)
                    PTEXT(5) = Format(U(11), "Ｒ＝  ###,###,##0.000 m")
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, 116 + 72, 100 + 64)
                    Y5 = 100 + 96
                End If

                X5 = 72 + 116
                .DrawString("   (3)" & ChrW(&H3000) & "掘削部全体の必要揚水量", FONTAP, Brushes.Black, 116, Y5)
                .DrawString("       掘削部全体を所定の水位低下量にする場合の、井戸全体の必要揚水量は、", FONTAP, Brushes.Black, 116, Y5 + 32)
                .DrawString("     各井戸と低下位置の相関関係を元に群井の考えにより計算する。", FONTAP, Brushes.Black, 116, Y5 + 52)
                X5 = 72 + 116
                Y5 = Y5 + 84
                ' The per-well pumping line substitutes T, H, h and nd from PR(399), PR(51),
                ' PR(711) and PR(258). The result, U(33), is shown on the next line.
                PTEXT(22) = PR(399) + " ×（ " + PR(51) + " －" + ChrW(&H3000) + PR(711) + " )／ " + PR(258)
                PTEXT(24) = Format(U(33), "＝  ###,###,##0.000 m /min")
                LINE1 = .MeasureString(PTEXT(22), FONTAP).Width
                ' LINE2 places the superscript 3 at X5 − 20 + LINE2, over the space inside "m
                ' /min", just as in the other branch.
                LINE2 = .MeasureString(PTEXT(24), FONTAP).Width
                .DrawString(" Ｔ・（Ｈ－ｈ）／ｎｄ", FONTAP, Brushes.Black, X5 + 108, Y5, stringFormat01)
                .DrawString("Ｑoi ＝", FONTAP, Brushes.Black, X5 - 8, Y5 + 8)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 108, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 170, Y5 + 16)
                .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 48, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 52 + LINE1, Y5 + 64)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 64, stringFormat01)
                .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
                .DrawString("3", FONTMP, Brushes.Black, X5 - 20 + LINE2, Y5 + 94)
                Y5 = Y5 + 128
                PTEXT(25) = "ｘi   ×" + PR(58)
                PTEXT(26) = "4 × " + PR(399) + " × " + PR(59)
                LINE1 = .MeasureString(PTEXT(26), FONTAP).Width
                LINE2 = .MeasureString(PTEXT(25), FONTAP).Width
                ' The superscript 2 on xi is drawn separately at a fixed offset into the spaces
                ' left after "ｘi".
                .DrawString("ｘi  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 - 2)
                .DrawString("ｕi  ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)

                ' Y5 is moved back by 80 so the legend starts at Y5 + 128, which is 48 units below
                ' the top of the ui formula.
                Y5 = Y5 - 80
                .DrawString("ここに、", FONTAP, Brushes.Black, 170, Y5 + 128)
                .DrawString("Ｑｏ", FONTAP, Brushes.Black, 243, Y5 + 128, stringFormat02)
                .DrawString("：掘削部全体の必要揚水量（m3/min）", FONTAP, Brushes.Black, 246, Y5 + 128)
                .DrawString("Ｔ", FONTAP, Brushes.Black, 243, Y5 + 148, stringFormat02)
                .DrawString("：透水量係数（㎡/min）", FONTAP, Brushes.Black, 246, Y5 + 148)
                .DrawString("Ｗ(u)", FONTAP, Brushes.Black, 243, Y5 + 168, stringFormat02)
                .DrawString("：ｕの井戸関数", FONTAP, Brushes.Black, 246, Y5 + 168)
                .DrawString("Ｈ", FONTAP, Brushes.Black, 243, Y5 + 188, stringFormat02)
                .DrawString("：影響半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 246, Y5 + 188)
                .DrawString("ｈ", FONTAP, Brushes.Black, 243, Y5 + 208, stringFormat02)
                .DrawString("：仮想井戸半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 246, Y5 + 208)
                .DrawString("ｓ", FONTAP, Brushes.Black, 243, Y5 + 228, stringFormat02)
                .DrawString("：貯留係数", FONTAP, Brushes.Black, 246, Y5 + 228)
                .DrawString("ｔ", FONTAP, Brushes.Black, 243, Y5 + 248, stringFormat02)
                .DrawString("：揚水継続時間（min）", FONTAP, Brushes.Black, 246, Y5 + 248)
                .DrawString("ｘｉ", FONTAP, Brushes.Black, 243, Y5 + 268, stringFormat02)
                .DrawString("：排水計画で計画水位位置からｉ番目のウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 246, Y5 + 268)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 243, Y5 + 288, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 246, Y5 + 288)

            End If

        End With
    End Sub


End Class
