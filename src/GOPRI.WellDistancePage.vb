' Lays out and prints one report page for deep-well dewatering. The page holds a grid listing each
' well's number, X and Y coordinates and distance from the planned water level position. When
' there are at most 18 wells, the worked total and per-well pumping-rate equations follow below
' the grid. All values come from class-level arrays: PR supplies display text, D and C are
' switches and counts, and U holds a raw number. Whatever fills these arrays must run before
' printing. Option Strict Off lets Integer values such as the loop counter go straight into
' DrawString.
Option Strict Off
Option Explicit On
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Handles one PrintPage call; nothing sets e.HasMorePages, so the print job ends after this
	''' page.
	''' </summary>
	Private Sub PrintDocument12_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument12.PrintPage

        ' PNO is bumped before the shared helpers run, so any of them that reads it sees this
        ' page's count.
        PNO = PNO + 1


        ' The four shared page helpers draw on the same Graphics before the body, which is then
        ' laid over them.
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)


        With e.Graphics
            '''''''''''''''''''''''''''''''座標軸表へのデータの表示''''''''''''''''''''''''''''

            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            .DrawString("       計画水位位置から各ディープウエルまでの距離", FONTAP, Brushes.Black, 116, 100)
            .DrawString("各ウエルまでの距離", FONTAP, Brushes.Black, 388, 135, stringFormat01)
            .DrawLine(Pens.Black, 212, 151, 580, 151)
            .DrawLine(Pens.Black, 292, 171, 484, 171)

            ' D(13) is the row count, so the grid needs D(13) + 1 rules spaced 20 apart from y =
            ' 191: one under the header and one under each row.
            J2 = D(13)
            J3 = 191

            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 212, J4, 580, J4)
            Next I

            ' J4 is left at the last rule, 191 + D(13) × 20, so the dividers end at the table's
            ' bottom edge; with 5 wells that is y = 291. The 292 and 484 dividers start at 151 to
            ' span both header rows, while 388 starts at 171 to split only the coordinate group.
            .DrawLine(Pens.Black, 212, 151, 212, J4)
            .DrawLine(Pens.Black, 292, 151, 292, J4)
            .DrawLine(Pens.Black, 388, 171, 388, J4)
            .DrawLine(Pens.Black, 484, 151, 484, J4)
            .DrawLine(Pens.Black, 580, 151, 580, J4)

            .DrawString("ウエル番号", FONTAP, Brushes.Black, 252, 164, stringFormat01)
            .DrawString("各ディープウエルの座標", FONTAP, Brushes.Black, 388, 154, stringFormat01)
            .DrawString("距離", FONTAP, Brushes.Black, 532, 154, stringFormat01)

            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 340, 174, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 436, 174, stringFormat01)
            .DrawString("Ｘ(m)", FONTAP, Brushes.Black, 532, 174, stringFormat01)

            ' Row 1 text sits 3 units below the rule at 191. Coordinates are stored in PR as X,Y
            ' pairs from PR(720), and distances are stored one per well from PR(600).
            J5 = 194
            J6 = 720

            For I = 1 To D(13)
                .DrawString(I, FONTAP, Brushes.Black, 260, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 384, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 480, J5, stringFormat02)
                ' Example: well 3 is drawn at y = 194 + 2 × 20 = 234, using PR(724) and PR(725)
                ' for X and Y and PR(602) for the distance.
                .DrawString(PR(I + 599), FONTAP, Brushes.Black, 576, J5, stringFormat02)
                J6 = J6 + 2
                J5 = J5 + 20
            Next I

            ' With more than 18 wells the page ends after the table; with 18 the cursor stops at
            ' 554 and the text below starts at 568.
            If D(13) > 18 Then
                Return


            End If


            ' The gap below the last row sets J5, and every equation position below is relative to
            ' it.
            J5 = J5 + 14
            .DrawString("       掘削部全体で必要な総揚水量は次のように求まる。", FONTAP, Brushes.Black, 116, J5)

            ' D(0) = 1 prints the Qb formula with ln R in its denominator; any other value prints
            ' the Qbi form with Wi(u) and its ui term.
            If D(0) = 1 Then
                ' C(0) = 1 prints the version with B and (H − h); otherwise it prints the
                ' squared-head version. Both share the denominator and the result layout.
                If C(0) = 1 Then

                    ' Each equation stacks three parts. The symbolic fraction sits at Y5 to Y5 +
                    ' 16 and the substituted numbers at Y5 + 48 to Y5 + 64. The result goes at Y5
                    ' + 96, and each bar is drawn on the numerator/denominator boundary.
                    X5 = 188
                    Y5 = J5 + 32

                    .DrawString("２π・ｋ・Ｂ・（Ｈ－ｈ）", FONTAP, Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 8)

                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)

                    ' The numerator is measured here, so its width sets both the centre point X5 +
                    ' 54 + LINE1 / 2 and the bar length. The denominator is centred on the same
                    ' point even if it is wider.
                    PTEXT(22) = "2 × 3.14 × " + PR(46) + " × " + PR(41) + " × ( " + PR(40) + " - " + PR(0) + " )"
                    LINE1 = .MeasureString(PTEXT(22), FONTAP).Width
                    .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 48, stringFormat01)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 56)


                    PTEXT(23) = "ln ( " + PR(134) + " ) - ( 1 / " + PR(66) + " ) × ln ( " + PR(710) + " )"
                    .DrawString(PTEXT(23), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 64, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 64, X5 + 62 + LINE1, Y5 + 64)

                    PTEXT(24) = " " + PR(135) + " m  /min"
                    LINE2 = .MeasureString(PTEXT(24), FONTAP).Width
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 96)
                    .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 56, Y5 + 96)
                    ' The small "3" is laid into the two spaces of "m  /min" to show m³, placed by
                    ' the measured width of the result string.
                    .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 94)
                Else

                    X5 = 188
                    Y5 = J5 + 32

                    ' Gaps in the text leave room for the superscript 2s that are drawn separately
                    ' after H and h.
                    .DrawString("π・ｋ・（Ｈ   －ｈ   ）", FONTAP, Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 166, Y5 - 2)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 202, Y5 - 2)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)

                    PTEXT(22) = " 3.14 × " + PR(46) + " × ( " + PR(40) + "   - " + PR(0) + "   )"
                    PTEXT(23) = "ln ( " + PR(134) + " ) - ( 1 / " + PR(66) + " ) × ln ( " + PR(710) + " )"

                    ' Here the denominator is measured instead, so the bar and both centred lines
                    ' follow the denominator's width.
                    LINE1 = .MeasureString(PTEXT(23), FONTAP).Width
                    .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 48, stringFormat01)
                    LINE2 = .MeasureString(PTEXT(22), FONTAP).Width
                    ' LINE3 estimates, at about 8 units per character, how far left the H term's 2
                    ' sits from the h term's 2. Example: if PR(0) has 5 characters, the string is
                    ' 9 long and LINE3 = (9 − 1.5) × 8 = 60.
                    LINE3 = (Len("   －" + PR(0)) - 1.5) * 8
                    ' The centred numerator's right edge lies at X5 + 54 + (LINE1 + LINE2) / 2, so
                    ' this 2 lands 30 units left of it, in the gap before ")".
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 24 + (LINE1 + LINE2) / 2, Y5 + 44)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 24 + (LINE1 + LINE2) / 2 - LINE3, Y5 + 44)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 56)

                    .DrawString(PTEXT(23), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 64, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 64, X5 + 64 + LINE1, Y5 + 64)

                    PTEXT(24) = " " + PR(135) + " m  /min"
                    LINE2 = .MeasureString(PTEXT(24), FONTAP).Width
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 96)
                    .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 56, Y5 + 96)
                    .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 94)
                End If

                ' Moves the cursor below the result line for the per-well equation.
                Y5 = Y5 + 128

                .DrawString("       故に、ディープウエル１本の必要揚水量は、", FONTAP, Brushes.Black, 116, Y5)
                ' The per-well rate is f times the total, divided by nd. PR(48), PR(135) and
                ' PR(66) fill in f, Qb and nd.
                .DrawString("ｆ・Ｑｂ", FONTAP, Brushes.Black, X5 + 76, Y5 + 32, stringFormat01)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 40)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 40)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, X5 + 76, Y5 + 48, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 48, X5 + 106, Y5 + 48)

                PTEXT(25) = PR(48) + " × " + PR(135)
                LINE1 = .MeasureString(PTEXT(25), FONTAP).Width
                .DrawString(PTEXT(25), FONTAP, Brushes.Black, X5 + 56 + LINE1 / 2, Y5 + 80, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 88)
                ' nd reuses PR(66), the same value substituted into the total-rate denominator.
                .DrawString(PR(66), FONTAP, Brushes.Black, X5 + 56 + LINE1 / 2, Y5 + 96, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 96, X5 + 56 + LINE1, Y5 + 96)

                ' PR(138) is the per-well result, printed like the total with an overlaid 3.
                PTEXT(26) = " " + PR(138) + " m  /min"
                LINE2 = .MeasureString(PTEXT(26), FONTAP).Width
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 128)
                .DrawString(PTEXT(26), FONTAP, Brushes.Black, X5 + 56, Y5 + 128)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 126)

                ' Legend rows are 20 apart. Symbols are anchored at x = 255 with stringFormat02,
                ' the format used for the table's value columns, and descriptions start at 258.
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 160)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 160, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエル１本の揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 160)
                .DrawString("Ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 180, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエルの総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 180)
                .DrawString("ｆ", FONTAP, Brushes.Black, 255, Y5 + 200, stringFormat02)
                .DrawString("：初期揚水を考慮した安全率", FONTAP, Brushes.Black, 258, Y5 + 200)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + 220, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + 220)

            Else
                X5 = 188
                Y5 = J5 + 32

                ' This numerator is T·(H − h)/nd filled from PR(399), PR(51), PR(711) and PR(258).
                ' The result comes from U(33), formatted here rather than taken from PR.
                PTEXT(22) = PR(399) + " ×（ " + PR(51) + " －　" + PR(711) + " )／ " + PR(258)
                ' The pattern groups thousands and keeps three decimals, with the ＝ and unit text
                ' carried in the pattern itself.
                PTEXT(24) = Format(U(33), "＝  ###,###,##0.000 m /min")
                LINE1 = .MeasureString(PTEXT(22), FONTAP).Width
                LINE2 = .MeasureString(PTEXT(24), FONTAP).Width

                .DrawString(" Ｔ・（Ｈ－ｈ）／ｎｄ", FONTAP, Brushes.Black, X5 + 108, Y5, stringFormat01)
                .DrawString("Ｑｂi ＝", FONTAP, Brushes.Black, X5 - 8, Y5 + 8)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 108, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 170, Y5 + 16)

                .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 48, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)

                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 52 + LINE1, Y5 + 64)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 64, stringFormat01)


                .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
                ' The 3 is placed from the width of the whole formatted result, so it shifts with
                ' the number's length.
                .DrawString("3", FONTMP, Brushes.Black, X5 - 20 + LINE2, Y5 + 94)
                Y5 = Y5 + 128

                ' The ui equation substitutes PR(58) for s, and PR(399) and PR(59) for T and t.
                ' The spaces after ｘi leave room for the superscript 2.
                PTEXT(25) = "ｘi   ×" + PR(58)
                PTEXT(26) = "4 × " + PR(399) + " × " + PR(59)
                LINE1 = .MeasureString(PTEXT(26), FONTAP).Width
                LINE2 = .MeasureString(PTEXT(25), FONTAP).Width
                .DrawString("ｘi  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 - 2)
                .DrawString("ｕi  ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)

                .DrawString(PTEXT(25), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 48, stringFormat01)
                ' This 2 is placed from the numerator's own width, although the line itself is
                ' centred on LINE1, the denominator's width.
                .DrawString("2", FONTMP, Brushes.Black, X5 - 24 + LINE2, Y5 + 46)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)

                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 48 + LINE1, Y5 + 64)
                .DrawString(PTEXT(26), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 64, stringFormat01)

                ' The ui block has no result line, so the cursor advances 96 rather than 128.
                Y5 = Y5 + 96

                .DrawString("       故に、ディープウエル１本の必要揚水量は、", FONTAP, Brushes.Black, 116, Y5)
                ' The per-well rate is f·ΣQbi/nd, filled from PR(60), PR(267) and PR(258), with
                ' PR(705) as the result. Here nd is PR(258), the same value that divides the Qbi
                ' numerator.
                .DrawString("ｆ・ΣＱｂi", FONTAP, Brushes.Black, X5 + 88, Y5 + 32, stringFormat01)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 40)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 40)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, X5 + 88, Y5 + 48, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 48, X5 + 130, Y5 + 48)
                PTEXT(27) = PR(60) + " × " + PR(267)
                LINE1 = .MeasureString(PTEXT(27), FONTAP).Width
                .DrawString(PTEXT(27), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 80, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 88)
                .DrawString(PR(258), FONTAP, Brushes.Black, X5 + 50 + LINE1 / 2, Y5 + 96, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 96, X5 + 58 + LINE1, Y5 + 96)

                PTEXT(28) = " " + PR(705) + " m  /min"
                LINE2 = .MeasureString(PTEXT(28), FONTAP).Width
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 128)
                .DrawString(PTEXT(28), FONTAP, Brushes.Black, X5 + 56, Y5 + 128)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 126)

                ' The legend matches the other branch's layout, naming ΣQbi in place of Qb.
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 160)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 160, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエル１本の揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 160)
                .DrawString("ΣＱｂi", FONTAP, Brushes.Black, 255, Y5 + 180, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエルの総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 180)
                .DrawString("ｆ", FONTAP, Brushes.Black, 255, Y5 + 200, stringFormat02)
                .DrawString("：初期揚水を考慮した安全率", FONTAP, Brushes.Black, 258, Y5 + 200)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + 220, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + 220)
            End If
        End With
    End Sub
End Class
