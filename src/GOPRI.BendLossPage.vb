' Renders one printed page of the bend-loss calculation for 90° and 45° pipe bends in the
' PrintPage event of PrintDocument28. The handler increments the page counter and calls the
' page-decoration routines. It then draws up to two sections, each gated by a nonzero flag in SE.
' Each section has a coefficient line, the formula hf = f·V²/2g laid out as a hand-built fraction,
' its numeric substitution, the total Hf = hf × n, and a legend of symbols. The vertical cursor Y5
' and section number N7 carry over from the first section into the second, so the 45° section's
' position and subscripts depend on whether the 90° section was drawn.
Imports System.Drawing.Printing

Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument28_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument28.PrintPage
        ' PNO is incremented before the page-decoration calls below, so within this handler it
        ' already holds this page's number.
        PNO = PNO + 1   '### ﾍﾟｰｼﾞｶｳﾝﾄ
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        With e.Graphics
            ' Str puts a leading space before a non-negative number; the value is drawn at the
            ' fixed point (20, 1100).
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            ' Y5 is reset to 100 here so that, when the 90° section is skipped, the 45° heading
            ' lands at y 100, the spot the 90° heading uses.
            Y5 = 100
            X5 = 350

            ' N7 numbers the bend sections and drives the subscripts in f#, hf#, n# and Hf#: 1 for
            ' whichever section comes first, 2 for the 45° section when the 90° one precedes it.
            N7 = 1
            ' SE(6) of zero skips the 90° section entirely and leaves Y5 and N7 unchanged.
            If SE(6) = 0 Then

            Else

                ' Each # is replaced by N7, e.g. N7 = 1 gives SF1 "(2)", SF2 "f1 ＝ ", SF5 "hf1＝ｆ1・
                ' " and Sf9 "Hf1 ＝ hf1 × ｎ1 ". The heading number is N7 + 1, so sections print as
                ' (2) and (3).
                SF1 = Format(N7 + 1, "(#)")
                SF2 = Format(N7, "f# ＝ ")
                SF3 = Format(N7, "hf#＝")
                SF4 = Format(N7, "ｆ#・ ")
                SF5 = SF3 + SF4
                SF6 = Format(N7, " × ｎ# ")
                SF7 = Format(N7, "Hf# ＝ ")
                SF8 = Format(N7, "hf#")
                Sf9 = SF7 + SF8 + SF6
                SF10 = Format(N7, "Hf#")

                PTEXT(3) = "  　" & SF1 & "　曲管（90°）"
                .DrawString(PTEXT(3), FONTAP, Brushes.Black, 116, 100)

                ' SNO is incremented only in the 90° branch; the 45° branch leaves it alone.
                SNO = SNO + 1
                X5 = 188
                Y5 = 132

                '-------------------------------------------------------------
                X6 = 312
                ' With SE(11) zero, a source line stating R/D = 1.5 is printed before the
                ' coefficient PR(185), taking 64 pixels of height instead of 32.
                If SE(11) = 0 Then
                    PTEXT(4) = "ウェルポイント工法便覧より Ｒ／Ｄ ＝ 1.5 として"
                    PTEXT(5) = SF2 & PR(185)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5, Y5 + 32)
                    Y5 = Y5 + 64
                Else
                    PTEXT(4) = SF2 & PR(185)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    Y5 = Y5 + 32
                End If

                X6 = 318
                ' PTEXT(3..12) hold the pieces of the substitution line; only some are drawn, and
                ' the others are measured to position the fraction.
                PTEXT(3) = SF8
                PTEXT(4) = SF5
                PTEXT(5) = " V2 "
                PTEXT(6) = "1"
                PTEXT(7) = "＝ " & PR(185) & " × "
                PTEXT(8) = ""
                PTEXT(9) = " " & PR(142) & " "
                PTEXT(10) = ""
                PTEXT(11) = " 2 × 9.8 "
                PTEXT(12) = "＝ " & PR(156) & " ｍ"

                ' Widths are measured with the same Graphics and font used for drawing so the
                ' hand-built fraction lines up; CInt rounds them to whole pixels.
                LINE1 = CInt(.MeasureString(PTEXT(4), FONTAP).Width)
                LINE2 = CInt(.MeasureString(PTEXT(5), FONTAP).Width)
                LINE3 = CInt(.MeasureString(PTEXT(6), FONTAP).Width)
                LINE4 = CInt(.MeasureString(PTEXT(7), FONTAP).Width)
                LINE5 = CInt(.MeasureString(PTEXT(8), FONTAP).Width)
                LINE6 = CInt(.MeasureString(PTEXT(9), FONTAP).Width)
                LINE7 = CInt(.MeasureString(PTEXT(10), FONTAP).Width)
                LINE8 = CInt(.MeasureString(PTEXT(11), FONTAP).Width)
                LINE9 = CInt(.MeasureString("12", FONTAP).Width)
                LINE10 = CInt(.MeasureString(PTEXT(3), FONTAP).Width)

                ' Symbolic fraction: " V" and " 2g" are placed at the midpoint of the " V2 " width
                ' with stringFormat01. The small FONTMP "2" sits at its right edge, 2 pixels
                ' higher, as an exponent. The hf1＝ｆ1・ label is drawn 8 pixels down to sit level
                ' with the bar at Y5 + 16.
                .DrawString(" V", FONTAP, Brushes.Black, X5 + LINE1 + 0 + LINE2 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE1 + 0 + LINE2 - 2, Y5 - 2, stringFormat03)
                .DrawString(SF5, FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString(" 2g", FONTAP, Brushes.Black, X5 + LINE1 + 0 + LINE2 / 2, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + LINE1 + 0, Y5 + 16, X5 + LINE1 + 6 + LINE2, Y5 + 16)
                Y5 = Y5 + 48
                ' Numeric fraction: PR(142) squared over 2 × 9.8, placed after the "＝ coefficient
                ' × " text. Its x offset adds the widths of "12" and "1" to that text's width,
                ' because the "＝" line itself is shifted right by the hf1 label width (LINE10).
                .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 - 6, Y5 - 2, stringFormat03)
                .DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 8)
                .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 / 2, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + LINE4 + LINE9 + LINE3, Y5 + 16, X5 + LINE4 + LINE9 + LINE3 + 6 + LINE8, Y5 + 16)
                ' The result PR(156) is drawn 48 pixels lower and indented by the width of hf1, so
                ' its ＝ lines up with the one above.
                .DrawString(PTEXT(12), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 48)

                ' Y5 trace with SE(11) = 0: 132, then 196 after the coefficient, 244 after the
                ' symbolic fraction, 324 here, 420 after the total and 592 after the legend. With
                ' SE(11) nonzero, every value after 132 is 32 lower.
                Y5 = Y5 + 80
                '-------------------------------------------------------------
                X6 = 318

                PTEXT(3) = SF10
                PTEXT(4) = Sf9
                ' Total loss for the 90° bends: per-bend head PR(156) times count PR(146), giving
                ' PR(161). The two continuation lines are indented by the width of Hf1 so their ＝
                ' signs align.
                PTEXT(5) = " ＝ " & PR(156) & " × " & PR(146)
                PTEXT(6) = " ＝ " & PR(161) & " ｍ"

                LINE10 = CInt(.MeasureString(PTEXT(3), FONTAP).Width)

                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
                .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)

                Y5 = Y5 + 96

                ' Legend: symbols are drawn at x 255 with stringFormat02 and descriptions start at
                ' 258. This legend always uses subscript 1 because N7 is 1 whenever this section
                ' is drawn.
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
                .DrawString("ｆ1", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：曲管（90°）の損失係数", FONTAP, Brushes.Black, 258, Y5)
                Y5 = Y5 + 20
                .DrawString("Ｄ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：管径（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString("Ｒ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 20)
                Y5 = Y5 + 40
                .DrawString("Ｖ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：流速（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString("ｇ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：重力加速度　9.8（ｍ/sec2）", FONTAP, Brushes.Black, 258, Y5 + 20)
                Y5 = Y5 + 40
                .DrawString("ｈf1", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：曲管（90°）１個当りの損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString("ｎ1", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：曲管（90°）の個数（個）", FONTAP, Brushes.Black, 258, Y5 + 20)
                .DrawString("Ｈf1", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
                .DrawString("：曲管（90°）の損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)
                Y5 = Y5 + 72

                ' Advances the subscript so a following 45° section becomes f2/hf2/n2/Hf2 with
                ' heading (3).
                N7 = N7 + 1
            End If

            ' Same layout as the 90° section, but using flag SE(12) and values PR(186), PR(157),
            ' PR(147) and PR(162). It starts at the current Y5 rather than a fixed y.
            If SE(7) = 0 Then

            Else

                SF1 = Format(N7 + 1, "(#)")
                SF2 = Format(N7, "f# ＝ ")
                SF3 = Format(N7, "hf#＝")
                SF4 = Format(N7, "ｆ#・ ")
                SF5 = SF3 + SF4
                SF6 = Format(N7, " × ｎ# ")
                SF7 = Format(N7, "Hf# ＝ ")
                SF8 = Format(N7, "hf#")
                Sf9 = SF7 + SF8 + SF6
                SF10 = Format(N7, "Hf#")

                PTEXT(3) = "  　" & SF1 & "　曲管（45°）"
                ' Heading at Y5: 100 when the 90° section was skipped, otherwise just below its
                ' legend (592 in the trace above when SE(11) is zero).
                .DrawString(PTEXT(3), FONTAP, Brushes.Black, 116, Y5)

                X5 = 188
                Y5 = Y5 + 32
                '-------------------------------------------------------------
                If SE(12) = 0 Then
                    PTEXT(4) = "ウェルポイント工法便覧より Ｒ／Ｄ ＝ 1.5 として"
                    PTEXT(5) = SF2 & PR(186)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5, Y5 + 32)
                    Y5 = Y5 + 64
                Else
                    PTEXT(4) = SF2 & PR(186)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    Y5 = Y5 + 32
                End If

                X6 = 318
                PTEXT(3) = SF8
                PTEXT(4) = SF5
                PTEXT(5) = " V2 "
                PTEXT(6) = "1"
                PTEXT(7) = "＝ " & PR(186) & " × "
                PTEXT(8) = ""
                PTEXT(9) = " " & PR(142) & " "
                PTEXT(10) = ""
                PTEXT(11) = " 2 × 9.8 "
                PTEXT(12) = "＝ " & PR(157) & " ｍ"

                LINE1 = CInt(.MeasureString(PTEXT(4), FONTAP).Width)
                LINE2 = CInt(.MeasureString(PTEXT(5), FONTAP).Width)
                LINE3 = CInt(.MeasureString(PTEXT(6), FONTAP).Width)
                LINE4 = CInt(.MeasureString(PTEXT(7), FONTAP).Width)
                LINE5 = CInt(.MeasureString(PTEXT(8), FONTAP).Width)
                LINE6 = CInt(.MeasureString(PTEXT(9), FONTAP).Width)
                LINE7 = CInt(.MeasureString(PTEXT(10), FONTAP).Width)
                LINE8 = CInt(.MeasureString(PTEXT(11), FONTAP).Width)
                LINE9 = CInt(.MeasureString("12", FONTAP).Width)
                LINE10 = CInt(.MeasureString(PTEXT(3), FONTAP).Width)

                .DrawString(" V", FONTAP, Brushes.Black, X5 + LINE1 + 0 + LINE2 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE1 + 0 + LINE2 - 2, Y5 - 2, stringFormat03)
                .DrawString(SF5, FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString(" 2g", FONTAP, Brushes.Black, X5 + LINE1 + 0 + LINE2 / 2, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + LINE1 + 0, Y5 + 16, X5 + LINE1 + 6 + LINE2, Y5 + 16)
                Y5 = Y5 + 48
                .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 - 6, Y5 - 2, stringFormat03)
                .DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 8)
                .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 / 2, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + LINE4 + LINE9 + LINE3, Y5 + 16, X5 + LINE4 + LINE9 + LINE3 + 6 + LINE8, Y5 + 16)
                .DrawString(PTEXT(12), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 48)

                Y5 = Y5 + 80
                '-------------------------------------------------------------
                X6 = 318

                PTEXT(3) = SF10
                PTEXT(4) = Sf9
                ' Total for the 45° bends: PR(157) × PR(147) = PR(162).
                PTEXT(5) = " ＝ " & PR(157) & " × " & PR(147)
                PTEXT(6) = " ＝ " & PR(162) & " ｍ"

                LINE10 = CInt(.MeasureString(PTEXT(3), FONTAP).Width)

                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
                .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)

                Y5 = Y5 + 96

                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)

                ' Legend subscripts follow N7's numbering: 2 when the 90° section was drawn before
                ' this one, otherwise 1.
                If SE(6) > 0 Then
                    .DrawString("ｆ2", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                    .DrawString("：曲管（45°）の損失係数", FONTAP, Brushes.Black, 258, Y5)
                    Y5 = Y5 + 20
                ElseIf SE(7) > 0 Then
                    .DrawString("ｆ1", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                    .DrawString("：曲管（45°）の損失係数", FONTAP, Brushes.Black, 258, Y5)
                    Y5 = Y5 + 20
                End If

                .DrawString("Ｄ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：管径（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString("Ｒ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 20)
                Y5 = Y5 + 40
                .DrawString("Ｖ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：流速（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString("ｇ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：重力加速度　9.8（ｍ/sec2）", FONTAP, Brushes.Black, 258, Y5 + 20)
                Y5 = Y5 + 40

                ' The same choice as above is applied to the loss-head rows, keeping their
                ' subscripts consistent with the f label.
                If SE(6) > 0 Then
                    .DrawString("ｈf2", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                    .DrawString("：曲管（45°）１個当りの損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                    .DrawString("ｎ2", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                    .DrawString("：曲管（45°）の個数（個）", FONTAP, Brushes.Black, 258, Y5 + 20)
                    .DrawString("Ｈf2", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
                    .DrawString("：曲管（45°）の損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)
                    Y5 = Y5 + 72
                ElseIf SE(7) > 0 Then
                    .DrawString("ｈf1", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                    .DrawString("：曲管（45°）１個当りの損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                    .DrawString("ｎ1", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                    .DrawString("：曲管（45°）の個数（個）", FONTAP, Brushes.Black, 258, Y5 + 20)
                    .DrawString("Ｈf1", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
                    .DrawString("：曲管（45°）の損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)
                    Y5 = Y5 + 72
                End If

            End If

        End With

    End Sub

End Class
