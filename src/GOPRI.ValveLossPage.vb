' Prints one page of a valve loss calculation report for the GOPRI form from the PrintPage handler
' of PrintDocument29. The handler first draws the shared page furniture through PrintArea,
' DateTime, PageNomber and PageFootor. It then lays out a sluice valve section when SE(8) is
' nonzero and a check valve section when SE(9) is positive. Each section shows the loss
' coefficient, the formula hf = f·V²/2g, its substitution with values from the PR string array,
' the total Hf = hf × n and a legend of symbols. Sections are stacked by the running vertical
' position Y5 and numbered from the form-level counters N1 to N3, shared with the rest of the
' class.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO

Imports System.Math
Imports System.Drawing.Printing

Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per page. e.HasMorePages is left at its default of False, so printing stops after
    ''' this page. PNO is advanced before the helpers run, so any helper reading it sees this page's
    ''' number.
    ''' </summary>
    Private Sub PrintDocument29_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument29.PrintPage
        '印刷ページ数を1ページ進める
        PNO = PNO + 1
        '-------------------------------------------
        '　印刷帳票ページの外枠を印刷する
        '-------------------------------------------
        PrintArea(e.Graphics)
        '-------------------------------------------
        '　印刷時刻を出力する
        '-------------------------------------------
        DateTime(e.Graphics)
        '-------------------------------------------
        '　ノンブル（ページ数)を印刷する
        '-------------------------------------------
        PageNomber(e.Graphics)
        '-------------------------------------------
        '　ページフッターを出力する
        '-------------------------------------------
        PageFootor(e.Graphics)

        '-------------------------------------------
        '　「プリントページ」の開始
        '-------------------------------------------  

        With e.Graphics
            ' Str puts a leading space before a non-negative number, so BPNON is drawn with that
            ' space near the bottom left, at x 20, y 1100.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            '-------------------------------------------
            '　プリント用テキスト１２行を出力する
            '-------------------------------------------  

            Y5 = 100
            ' X5 is set to 188 again inside the sluice valve block, so the check valve block is
            ' drawn from x 188 either way.
            X5 = 188

            ' N7 is the subscript for the sluice valve symbols and N8 the subscript for the check
            ' valve legend. For example, N1 = 2, N2 = 1 and N3 = 1 give N7 = 4 and N8 = 5.
            N7 = N1 + N2 + 1
            N8 = N1 + N2 + N3 + 1

            '損失係数
            If SE(8) = 0 Then
            Else
                ' The section number is one above the symbol subscript, and each pattern puts N7
                ' at the digit placeholder. So N7 = 4 gives "(5)", "f4 ＝ ", "hf4＝ｆ4・ " and "Hf4 ＝
                ' hf4 × ｎ4 ".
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

                ' The sluice heading is always the first section, so it is drawn at the fixed y of
                ' 100 rather than at Y5.
                PTEXT(3) = "  　" + SF1 + "　スリース弁"
                .DrawString(PTEXT(3), FONTAP, Brushes.Black, 116, 100)
                ' SNO counts the sections drawn on this page.
                SNO = SNO + 1


                X5 = 188
                Y5 = 132
                X6 = 312
                ' When SE(13) is 0, a source note line is printed above the coefficient, adding 32
                ' to the height. Either way, Y5 ends just below the line f = PR(187).
                If SE(13) = 0 Then
                    PTEXT(4) = "ウェルポイント工法便覧より"
                    PTEXT(5) = SF2 + PR(187)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5, Y5 + 32)
                    Y5 = Y5 + 64
                Else
                    PTEXT(4) = SF2 + PR(187)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    Y5 = Y5 + 32
                End If

                X6 = 318
                PTEXT(3) = SF8
                PTEXT(4) = SF5
                PTEXT(5) = " V2 "
                PTEXT(6) = "1"
                PTEXT(7) = "＝ " + PR(187) + " × "
                PTEXT(8) = ""
                PTEXT(9) = " " + PR(142) + " "
                PTEXT(10) = ""
                PTEXT(11) = " 2 × 9.8 "
                PTEXT(12) = "＝ " + PR(158) + " ｍ"

                ' Widths are measured in the same font used for drawing, so the fraction bars and
                ' the aligned ＝ signs follow the real text length.
                LINE1 = .MeasureString(PTEXT(4), FONTAP).Width
                LINE2 = .MeasureString(PTEXT(5), FONTAP).Width
                LINE3 = .MeasureString(PTEXT(6), FONTAP).Width
                LINE4 = .MeasureString(PTEXT(7), FONTAP).Width
                LINE5 = .MeasureString(PTEXT(8), FONTAP).Width
                LINE6 = .MeasureString(PTEXT(9), FONTAP).Width
                LINE7 = .MeasureString(PTEXT(10), FONTAP).Width
                LINE8 = .MeasureString(PTEXT(11), FONTAP).Width
                LINE9 = .MeasureString("12", FONTAP).Width
                LINE10 = .MeasureString(PTEXT(3), FONTAP).Width

                ' The symbolic fraction V²/2g starts right after the width of "hf4＝ｆ4・ " (LINE1)
                ' and spans LINE2. The smaller "2" is raised 2 at its right end, the left text is
                ' lowered 8 to meet the bar at Y5 + 16, and the bar overhangs by 6.
                .DrawString(" V", FONTAP, Brushes.Black, X5 + LINE1 + 0 + LINE2 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE1 + 0 + LINE2 - 2, Y5 - 2, stringFormat03)
                .DrawString(SF5, FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString(" 2g", FONTAP, Brushes.Black, X5 + LINE1 + 0 + LINE2 / 2, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + LINE1 + 0, Y5 + 16, X5 + LINE1 + 6 + LINE2, Y5 + 16)

                Y5 = Y5 + 48
                ' In the substituted line, PTEXT(7) starts at the width of "hf4" (LINE10), so its
                ' ＝ sits under the ＝ above. The fraction PR(142)²/(2 × 9.8) is then offset by the
                ' widths of PTEXT(7), "12" and PTEXT(6).
                .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 - 6, Y5 - 2, stringFormat03)
                .DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 8)
                .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + LINE4 + LINE9 + LINE3 + LINE8 / 2, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + LINE4 + LINE9 + LINE3, Y5 + 16, X5 + LINE4 + LINE9 + LINE3 + 6 + LINE8, Y5 + 16)
                ' The per-valve loss PR(158) is printed in metres two rows below, in the same ＝
                ' column.
                .DrawString(PTEXT(12), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 48)
                Y5 = Y5 + 80

                ' The total loss is Hf = hf × n, substituted as PR(158) × PR(148) and resolved to
                ' PR(163) metres. LINE10 is re-measured from "Hf4", so the ＝ column moves to suit
                ' that label.
                X6 = 318
                PTEXT(3) = SF10
                PTEXT(4) = Sf9
                PTEXT(5) = " ＝ " + PR(158) + " × " + PR(148)
                PTEXT(6) = " ＝ " + PR(163) + " ｍ"

                LINE10 = .MeasureString(PTEXT(3), FONTAP).Width
                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
                .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)
                Y5 = Y5 + 96

                ' The patterns are rebuilt without ＝ and spacing, so the legend shows bare symbols
                ' such as f4, hf4, n4 and Hf4.
                SF1 = Format(N7 + 1, "(#)")
                SF2 = Format(N7, "f#")
                SF3 = Format(N7, "hf#")
                SF4 = Format(N7, "n#")
                SF5 = Format(N7, "Hf#")
                SF6 = Format(N8, "f#")
                SF7 = Format(N8, "hf#")
                SF8 = Format(N8, "n#")
                Sf9 = Format(N8, "Hf#")

                ' Each symbol is drawn at x 255 with stringFormat02, and its colon label at x 258.
                ' Rows are 20 apart.
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
                .DrawString(SF2, FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：スリース弁の損失係数", FONTAP, Brushes.Black, 258, Y5)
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
                .DrawString(SF3, FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：スリース弁１個当りの損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString(SF4, FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：スリース弁の個数（個）", FONTAP, Brushes.Black, 258, Y5 + 20)
                .DrawString(SF5, FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
                .DrawString("：スリース弁の損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)
                ' Stepping 72 after the last row at Y5 + 40 leaves a gap before the next section.
                ' With SE(13) = 0, Y5 runs 132, 196, 244, 324 and then 420 for the legend. It
                ' continues 440, 480, 520 and ends at 592, where a check valve heading would
                ' start.
                Y5 = Y5 + 72

                ' Moves the subscript on by one, so the check valve formulas below use the next
                ' number.
                N7 = N7 + 1

            End If

            '条件から判断
            If SE(9) > 0 Then
                ' Same construction as the sluice section, with PR(188) as the coefficient,
                ' PR(159) as the per-valve loss, PR(149) as the count and PR(164) as the total.
                ' When SE(8) is zero, N7 is unchanged and Y5 is still 100, so this section takes
                ' the first position.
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

                PTEXT(3) = "  　" + SF1 + "　キャッチ弁"
                .DrawString(PTEXT(3), FONTAP, Brushes.Black, 116, Y5)
                SNO = SNO + 1
                Y5 = Y5 + 32
                ' Here SE(12), not SE(13), decides whether the source note is printed.
                If SE(12) = 0 Then
                    PTEXT(4) = "ウェルポイント工法便覧より"
                    PTEXT(5) = SF2 + PR(188)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5, Y5 + 32)
                    Y5 = Y5 + 64
                Else
                    PTEXT(4) = SF2 + PR(188)
                    .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                    Y5 = Y5 + 32
                End If

                X6 = 318

                PTEXT(3) = SF8
                PTEXT(4) = SF5
                PTEXT(5) = " V2 "
                ' PTEXT(6) is empty here, so LINE3 adds nothing. The substituted fraction
                ' therefore sits closer to its ＝ than in the sluice section, where PTEXT(6) was
                ' "1".
                PTEXT(6) = ""
                PTEXT(7) = " ＝ " + PR(188) + " × "
                PTEXT(8) = ""
                PTEXT(9) = " " + PR(142) + " "
                PTEXT(10) = ""
                PTEXT(11) = " 2 × 9.8 "
                PTEXT(12) = " ＝ " + PR(159) + " ｍ"

                LINE1 = .MeasureString(PTEXT(4), FONTAP).Width
                LINE2 = .MeasureString(PTEXT(5), FONTAP).Width
                LINE3 = .MeasureString(PTEXT(6), FONTAP).Width
                LINE4 = .MeasureString(PTEXT(7), FONTAP).Width
                LINE5 = .MeasureString(PTEXT(8), FONTAP).Width
                LINE6 = .MeasureString(PTEXT(9), FONTAP).Width
                LINE7 = .MeasureString(PTEXT(10), FONTAP).Width
                LINE8 = .MeasureString(PTEXT(11), FONTAP).Width
                LINE9 = .MeasureString("12", FONTAP).Width
                LINE10 = .MeasureString(PTEXT(3), FONTAP).Width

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

                X6 = 318
                ' As in the sluice section, LINE10 is taken from the "Hf#" label so the total loss
                ' lines share one ＝ column.
                PTEXT(3) = SF10
                PTEXT(4) = Sf9
                PTEXT(5) = " ＝ " + PR(159) + " × " + PR(149)
                PTEXT(6) = " ＝ " + PR(164) + " ｍ"

                LINE10 = .MeasureString(PTEXT(3), FONTAP).Width
                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
                .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)
                Y5 = Y5 + 96
            End If


            ' N7 and N8 are recomputed from N1 to N3, which drops the increment made above. The
            ' check valve legend takes its subscripts from N8 and is drawn only when SE(9) shows
            ' a check valve.
            If SE(9) > 0 Then
                N7 = N1 + N2 + 1
                N8 = N1 + N2 + N3 + 1

                SF1 = Format(N7 + 1, "(#)")
                SF2 = Format(N7, "f#")
                SF3 = Format(N7, "hf#")
                SF4 = Format(N7, "n#")
                SF5 = Format(N7, "Hf#")
                SF6 = Format(N8, "f#")
                SF7 = Format(N8, "hf#")
                SF8 = Format(N8, "n#")
                Sf9 = Format(N8, "Hf#")

                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
                ' This legend uses the N8-based strings SF6 to Sf9, for example f5, hf5, n5 and
                ' Hf5 when N8 = 5. The Ｄ, Ｒ, Ｖ and ｇ rows repeat those of the sluice legend.
                .DrawString(SF6, FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：キャッチ弁の損失係数", FONTAP, Brushes.Black, 258, Y5)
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
                .DrawString(SF7, FONTAP, Brushes.Black, 255, Y5, stringFormat02)
                .DrawString("：キャッチ弁１個当りの損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5)
                .DrawString(SF8, FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：キャッチ弁の個数（個）", FONTAP, Brushes.Black, 258, Y5 + 20)
                .DrawString(Sf9, FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
                .DrawString("：キャッチ弁の損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)
                ' Y5 ends at the bottom of the check valve legend. Nothing reads it again before
                ' the handler returns.
                Y5 = Y5 + 72
            End If

        End With
    End Sub
End Class
