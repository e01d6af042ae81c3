' Prints one page of the pump head check, showing the straight-pipe part of the loss-head
' calculation. The PrintPage handler first advances the shared page counter PNO and calls the
' shared page-frame routines. It then draws, from top to bottom, the flow velocity V, the loss
' coefficient f0, the loss per metre hf0, the total straight-pipe loss Hf0 and a legend of
' symbols. Every figure is read from the PR and SE arrays; nothing is computed here. Each fraction
' is placed by measuring strings into the shared LINE fields and offsetting them from the X5/Y5
' cursor.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form

    Private Sub PrintDocument27_PrintPage_1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument27.PrintPage

        ' The counter is advanced before any drawing, so the helper routines below already see the
        ' updated page count.
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics

            Dim size As SizeF
            ' Str puts a leading space before non-negative numbers, so the value at the
            ' bottom-left corner (20, 1100) starts one blank in.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            Y5 = 100 : X5 = 350

            .DrawString("  2.　揚水ポンプ揚程の照査", FONTAP, Brushes.Black, 116, Y5)
            .DrawString("   1)　損失水頭の計算", FONTAP, Brushes.Black, 116, Y5 + 32)

            SNO = 1
            .DrawString("  　(1)　直管", FONTAP, Brushes.Black, 116, Y5 + 64)

            ' X5 = 188 stays the left margin of every formula block, while Y5 works as a downward
            ' cursor that each block advances.
            X5 = 188 'Left position of Formura
            Y5 = 196 : X6 = 312
            PTEXT(3) = "Ｖ"
            PTEXT(4) = "Ｖ ＝ "
            ' PTEXT(5), PTEXT(6) and PTEXT(9) are only measured, never drawn; their widths place
            ' the superscripts and centre the numerators.
            PTEXT(5) = " 60 × ( π・Ｄ "
            PTEXT(6) = " 60 × ( π・Ｄ2／４ ) "
            PTEXT(7) = " 60 × ( π× " & PR(144) & "  ／４ )"
            PTEXT(8) = "＝  " & PR(142) & " ｍ/sec"
            PTEXT(9) = " 60 × ( π× " & PR(144) & " "
            ' SE(53) becomes the numerator of the substituted V formula, with five decimals and a
            ' thousands separator, so 1.5 prints as "1.50000".
            PTEXT(10) = VB.Format(SE(53), "##,##0.00000")

            ' Widths are in FONTAP page units. LINE1, the width of "Ｖ ＝ ", is the offset from the
            ' margin to where the fraction starts.
            size = .MeasureString(PTEXT(4), FONTAP) : LINE1 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(5), FONTAP) : LINE2 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(6), FONTAP) : LINE3 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(7), FONTAP) : LINE4 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(8), FONTAP) : LINE5 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(9), FONTAP) : LINE6 = size.Width '３番目の文字幅を求める
            size = .MeasureString("1", FONTAP) : LINE9 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(3), FONTAP) : LINE10 = size.Width '３番目の文字幅を求める

            ' The x value is the fraction start plus half of the denominator width LINE3. For
            ' example, with LINE1 = 40, LINE9 = 8 and LINE3 = 120 it gives 188 + 40 + 8 + 60 =
            ' 296.
            .DrawString(" qb ", FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE3 / 2, Y5, stringFormat01)
            .DrawString("Ｖ ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
            .DrawString(" 60 × ( π・Ｄ  ／ ４ )", FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE3 / 2, Y5 + 16, stringFormat01)
            ' The smaller FONTMP "2" goes right after the measured " 60 × ( π・Ｄ " text and 2 units
            ' higher, so it reads as D squared.
            .DrawString("2", FONTMP, Brushes.Black, X5 + LINE1 + LINE9 + LINE2 - 2, Y5 + 14, stringFormat03)
            ' The fraction bar runs from the fraction start across the denominator width plus one
            ' digit width and 15 units of slack.
            .DrawLine(Pens.Black, X5 + LINE1, Y5 + 16, X5 + LINE1 + LINE3 + LINE9 + 15, Y5 + 16)

            ' In each fraction row the numerator sits at Y5, the "＝" at Y5+8, and the bar and
            ' denominator at Y5+16. An advance of 48 clears all three.
            Y5 = Y5 + 48
            .DrawString(PTEXT(10), FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE4 / 2, Y5, stringFormat01)
            .DrawString("＝ ", FONTAP, Brushes.Black, X5 + LINE10, Y5 + 8)
            .DrawLine(Pens.Black, X5 + LINE1, Y5 + 16, X5 + LINE1 + LINE9 + LINE4 + 10, Y5 + 16)
            .DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + LINE1 + LINE9, Y5 + 16, stringFormat03)
            .DrawString("2", FONTMP, Brushes.Black, X5 + LINE1 + LINE9 + LINE6 + 1, Y5 + 14, stringFormat03)
            ' The V result goes one more row down, and the 80-unit step that follows clears it.
            .DrawString(PTEXT(8), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 48)

            Y5 = Y5 + 80

            ' When SE(10) is 0, the f0 formula with α = 1.5 is printed on two lines; otherwise
            ' only its value is printed on one. The legend repeats this same test to decide
            ' whether to list D and α, so the two branches must change together.
            If SE(10) = 0 Then

                'F0を求める
                PTEXT(4) = "ｆ0 ＝ (0.02＋0.0005／D)×α ＝ ( 0.02 ＋ 0.0005 ／" & PR(144) & " )×　1.5"
                PTEXT(5) = "    ＝ " & PR(184)

                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5, Y5 + 32)

                Y5 = Y5 + 64
            Else
                PTEXT(4) = "ｆ0 ＝ " & PR(184)
                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                Y5 = Y5 + 32
            End If

            ' The hf0 block measures its widths again, which replaces every LINE value left over
            ' from the V block.
            X6 = 318
            PTEXT(3) = "hf0"
            PTEXT(4) = "hf0 ＝ｆ0 ・"
            PTEXT(5) = " V2 "
            PTEXT(6) = " L0 "
            PTEXT(7) = "＝ " & PR(184) & " × "
            ' The L0 numerator is fixed at 1.000, which matches the legend's meaning of hf0 as the
            ' loss per metre of straight pipe.
            PTEXT(8) = " 1.000 "
            PTEXT(9) = " " & PR(142) & " "
            PTEXT(10) = " " & PR(144) & " "
            PTEXT(11) = " 2 × 9.8 "
            PTEXT(12) = "＝ " & PR(155) & " ｍ"

            size = .MeasureString(PTEXT(4), FONTAP) : LINE1 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(5), FONTAP) : LINE2 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(6), FONTAP) : LINE3 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(7), FONTAP) : LINE4 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(8), FONTAP) : LINE5 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(9), FONTAP) : LINE6 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(10), FONTAP) : LINE7 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(11), FONTAP) : LINE8 = size.Width '３番目の文字幅を求める
            size = .MeasureString("1", FONTAP) : LINE9 = size.Width '３番目の文字幅を求める
            size = .MeasureString(PTEXT(3), FONTAP) : LINE10 = size.Width '３番目の文字幅を求める
            ' LINE11, the width of "12", is the spacing between the symbol, the two fractions and
            ' the "×" in the substituted row.
            size = .MeasureString("12", FONTAP) : LINE11 = size.Width '３番目の文字幅を求める

            .DrawString(" L0 ", FONTAP, Brushes.Black, X5 + LINE1 + LINE3 / 2, Y5, stringFormat01)
            .DrawString(" V", FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE3 + LINE9 + LINE2 / 2, Y5, stringFormat01)
            .DrawString("2", FONTMP, Brushes.Black, X5 + LINE1 + LINE9 + LINE3 + LINE9 + LINE2 - 4, Y5 - 2, stringFormat03)

            ' The blank spaces in this string leave room for the two fractions drawn over it, so
            ' editing them would misalign the "・" marks.
            .DrawString("hf0 ＝ｆ0 ・  　　　 ・", FONTAP, Brushes.Black, X5, Y5 + 8)
            .DrawString(" D ", FONTAP, Brushes.Black, X5 + LINE1 + LINE3 / 2, Y5 + 16, stringFormat01)
            .DrawString(" 2g", FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE3 + LINE9 + LINE2 / 2, Y5 + 16, stringFormat01)

            .DrawLine(Pens.Black, X5 + LINE1 + 0, Y5 + 16, X5 + LINE1 + LINE9 + LINE3 - 2, Y5 + 16)
            .DrawLine(Pens.Black, X5 + LINE1 + LINE9 + LINE3 + LINE9, Y5 + 16, X5 + LINE1 + LINE9 + LINE3 + LINE9 + LINE2 + 6, Y5 + 16)

            Y5 = Y5 + 48
            '１行目
            .DrawString(PTEXT(8), FONTAP, Brushes.Black, X5 + LINE4 + LINE11 + LINE9 + LINE7 / 2, Y5, stringFormat01)
            .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + LINE4 + LINE11 + LINE11 + LINE7 + LINE11 + 2 + LINE8 / 2, Y5, stringFormat01)
            .DrawString("2", FONTMP, Brushes.Black, X5 + LINE4 + LINE11 + LINE11 + LINE7 + LINE11 + LINE8 - 8, Y5 - 2, stringFormat03)
            '２行目
            .DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 8)
            .DrawString(" × ", FONTAP, Brushes.Black, X5 + LINE10 + LINE4 + LINE7 + LINE9, Y5 + 8)
            .DrawString(PTEXT(10), FONTAP, Brushes.Black, X5 + LINE4 + LINE11 + LINE9 + LINE7 / 2, Y5 + 16, stringFormat01)
            .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + LINE4 + LINE11 + LINE11 + LINE7 + LINE11 + 2 + LINE8 / 2, Y5 + 16, stringFormat01)
            .DrawLine(Pens.Black, X5 + LINE4 + LINE11 + LINE9, Y5 + 16, X5 + LINE4 + LINE11 + LINE7 + LINE11, Y5 + 16)
            .DrawLine(Pens.Black, X5 + LINE4 + LINE11 + LINE11 + LINE11 + 2 + LINE7, Y5 + 16, X5 + LINE4 + LINE11 + LINE7 + LINE11 + LINE11 + LINE8 + 6, Y5 + 16)
            '３行目
            .DrawString(PTEXT(12), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 48)
            Y5 = Y5 + 80 'Next LINE

            X6 = 318
            PTEXT(3) = "Hf0"
            PTEXT(4) = "Hf0 ＝ hf0 × ( SH ＋ Ls ) "
            PTEXT(5) = "＝ " & PR(155) & " × ( " & PR(181) & " ＋ " & PR(145) & " )"
            PTEXT(6) = "＝ " & PR(160) & " ｍ"

            ' LINE10 is now the width of "Hf0", so the continuation lines start indented by that
            ' width.
            size = .MeasureString(PTEXT(3), FONTAP) : LINE10 = size.Width '３番目の文字幅を求める
            .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
            .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
            .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)

            ' Legend symbols are drawn at x 255 using stringFormat02, and their descriptions start
            ' at 258, with rows 20 units apart.
            Y5 = Y5 + 96
            .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
            .DrawString("ｆ0", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
            .DrawString("：直管の損失係数", FONTAP, Brushes.Black, 258, Y5)
            If SE(10) = 0 Then
                .DrawString("Ｄ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：管径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 20)
                .DrawString("α", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
                .DrawString("：経年変化による増加率", FONTAP, Brushes.Black, 258, Y5 + 40)
                ' Three rows (60 units) are used when D and α are listed, and only the f0 row (20)
                ' otherwise, so the V entry always follows with no gap.
                Y5 = Y5 + 60
            Else
                Y5 = Y5 + 20
            End If

            .DrawString("Ｖ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
            .DrawString("：管内流速（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5)

            .DrawString("ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
            .DrawString("：ウエル１本の必要揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 20)

            .DrawString("ｈf0", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
            .DrawString("：直管１ｍ当りの損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)

            .DrawString("Ｌ0", FONTAP, Brushes.Black, 255, Y5 + 60, stringFormat02)
            .DrawString("：直管長（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 60)

            .DrawString("ｇ", FONTAP, Brushes.Black, 255, Y5 + 80, stringFormat02)
            .DrawString("：重力加速度　9.8（ｍ/sec2）", FONTAP, Brushes.Black, 258, Y5 + 80)

            .DrawString("Ｈf0", FONTAP, Brushes.Black, 255, Y5 + 100, stringFormat02)
            .DrawString("：直管の損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 100)

            ' SH and Ls appear here because Hf0 multiplies hf0 by their sum.
            .DrawString("ＳH", FONTAP, Brushes.Black, 255, Y5 + 120, stringFormat02)
            .DrawString("：揚水管長（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 120)

            .DrawString("Ｌｓ", FONTAP, Brushes.Black, 255, Y5 + 140, stringFormat02)
            .DrawString("：排水管直管長（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 140)
        End With
    End Sub
End Class
