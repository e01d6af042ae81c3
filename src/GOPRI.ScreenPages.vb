' Prints three report pages for a well-screen check: the screen inflow area and velocity, the
' screen's possible pumping rate against the design rate, and a well structure figure with
' dimension labels. Each PrintPage handler increments PNO, runs the shared header and footer
' helpers in the same order, then draws text at fixed page coordinates, using Y5 as a running
' vertical cursor and X5 as the formula indent. Printed figures come from the PR strings and the
' numeric SE array. PTEXT, the LINE widths and SF1/SF2 are shared scratch fields that each page
' overwrites before use.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the inflow-velocity page. PNO is bumped before the helpers run, so PageNomber sees
    ''' this page's number.
    ''' </summary>
    Private Sub PrintDocument30_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument30.PrintPage
        Dim g As Graphics = e.Graphics
        PNO += 1
        Call PrintArea(g)
        Call DateTime(g)
        Call PageNomber(g)
        Call PageFootor(g)
        'SB Printer Surface
        g.DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
        ' Y5 is reset on every page, so no offset carries over from the previous page's layout.
        Y5 = 100
        X5 = 188
        g.DrawString("  3.　スクリーンの流入速度の照査", FONTAP, Brushes.Black, 116, Y5)
        g.DrawString("   1)　流入速度の計算", FONTAP, Brushes.Black, 116, Y5 + 32)
        g.DrawString("地下水はスクリーンを通して井戸内に流入されるが、その時の流量と流速の関係は", FONTAP, Brushes.Black, 178, Y5 + 64, stringFormat03)
        g.DrawString("一般水理と同様に", FONTAP, Brushes.Black, 162, Y5 + 88, stringFormat03)
        g.DrawString("            　Ｑ＝Ａ・Ｖ", FONTAP, Brushes.Black, 116, Y5 + 112)
        g.DrawString("        である。", FONTAP, Brushes.Black, 116, Y5 + 136)
        Y5 = Y5 + 168
        g.DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
        g.DrawString("Ｑ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
        g.DrawString("：流入量（揚水量）", FONTAP, Brushes.Black, 258, Y5)
        g.DrawString("Ａ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
        g.DrawString("：流入面積（スクリーンの流入面積）", FONTAP, Brushes.Black, 258, Y5 + 20)
        g.DrawString("Ｖ", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
        g.DrawString("：流入速度（スクリーンへの流入速度）", FONTAP, Brushes.Black, 258, Y5 + 40)
        Y5 = Y5 + 72
        g.DrawString("  　(1)　流入面積の計算", FONTAP, Brushes.Black, 116, Y5)
        PTEXT(3) = "Ａ"
        PTEXT(4) = "Ａ ＝ Ｋ・Ｐ・ π・Ｄ1・Ｌ1 "
        ' SE(33) and SE(34) are divided by 100 and printed with three decimals as the first two
        ' factors of the area product, e.g. 25 becomes " 0.250".
        SF1 = Format(SE(33) / 100, " #0.000")
        SF2 = Format(SE(34) / 100, " #0.000")
        PTEXT(5) = "＝ " & SF1 & " × " & SF2 & " × π × " & PR(172) & " × " & PR(170)
        PTEXT(6) = "＝ " & PR(141) & " ｍ  "
        ' LINE9 is the width of the result line and LINE10 the width of "Ａ", so continuation lines
        ' start under the text after "Ａ".
        LINE9 = g.MeasureString(PTEXT(6), FONTAP).Width
        LINE10 = g.MeasureString(PTEXT(3), FONTAP).Width
        Y5 = Y5 + 32
        g.DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
        g.DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
        g.DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)
        ' The small "2" lands just after the unit of the result line, at X5 + LINE10 + LINE9 - 2,
        ' which turns "ｍ" into square metres.
        g.DrawString("2", FONTMP, Brushes.Black, X5 + LINE9 + LINE10 - 2, Y5 + 62, stringFormat03)

        Y5 = Y5 + 96
        g.DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
        g.DrawString("Ａ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
        g.DrawString("：スクリーンの流入面積（ｍ2）", FONTAP, Brushes.Black, 258, Y5)
        g.DrawString("Ｋ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
        g.DrawString("：スクリーンの開口率", FONTAP, Brushes.Black, 258, Y5 + 20)
        g.DrawString("Ｐ", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
        g.DrawString("：土砂の間隙率", FONTAP, Brushes.Black, 258, Y5 + 40)
        Y5 = Y5 + 60
        g.DrawString("Ｄ1", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
        g.DrawString("：スクリーン径（ｍ）", FONTAP, Brushes.Black, 258, Y5)
        g.DrawString("Ｌ1", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
        g.DrawString("：スクリーン長（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 20)
        Y5 = Y5 + 52
        g.DrawString("  　(2)　流入速度の計算", FONTAP, Brushes.Black, 116, Y5)
        PTEXT(3) = "Ｖ"
        PTEXT(4) = "Ｖ ＝ "
        PTEXT(5) = " ( qb/60 ) "
        PTEXT(6) = "＝ " & PR(175) & " ｍ/sec"
        PTEXT(7) = "( " & PR(193) & " / 60 )"
        ' These widths place the two stacked fractions: LINE1 is the "Ｖ ＝ " prefix, LINE2 and
        ' LINE5 are the symbolic and numeric numerators, and LINE9 is the width of one digit used
        ' as padding.
        LINE1 = g.MeasureString(PTEXT(4), FONTAP).Width
        LINE2 = g.MeasureString(PTEXT(5), FONTAP).Width
        LINE3 = g.MeasureString(PTEXT(6), FONTAP).Width
        LINE4 = g.MeasureString(PR(141), FONTAP).Width
        LINE5 = g.MeasureString(PTEXT(7), FONTAP).Width
        LINE9 = g.MeasureString("1", FONTAP).Width
        LINE10 = g.MeasureString(PTEXT(3), FONTAP).Width
        Y5 = Y5 + 32
        ' The numerator and the "Ａ" denominator share one x position derived from LINE2, and the
        ' bar below spans LINE9 + LINE2 from just past the prefix.
        g.DrawString("( qb/60 ) ", FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE2 / 2, Y5, stringFormat01)
        g.DrawString("Ｖ ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
        g.DrawString(" Ａ ", FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE2 / 2, Y5 + 16, stringFormat01)
        g.DrawLine(Pens.Black, X5 + LINE1 + 4, Y5 + 16, X5 + LINE1 + LINE9 + LINE2 + 4, Y5 + 16)
        Y5 = Y5 + 48
        ' The numeric fraction repeats the layout but is sized by LINE5, so a longer pumping value
        ' widens the bar and moves its position.
        g.DrawString(PTEXT(7), FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE5 / 2, Y5, stringFormat01)
        g.DrawString("＝ ", FONTAP, Brushes.Black, X5 + LINE10, Y5 + 8)
        g.DrawString(PR(141), FONTAP, Brushes.Black, X5 + LINE1 + LINE9 + LINE5 / 2, Y5 + 16, stringFormat01)
        g.DrawLine(Pens.Black, X5 + LINE1 + 4, Y5 + 16, X5 + LINE1 + LINE5 + LINE9 + 8, Y5 + 16)
        g.DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 48)
        Y5 = Y5 + 80
        g.DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
        g.DrawString("Ｖ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
        g.DrawString("：スクリーンの流入速度（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5)
        g.DrawString("ｑb", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
        g.DrawString("：設計必要揚水量（ｍ3/min）", FONTAP, Brushes.Black, 258, Y5 + 20)
        g.DrawString("Ａ", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
        g.DrawString("：スクリーンの流入面積（ｍ2）", FONTAP, Brushes.Black, 258, Y5 + 40)
        Y5 = Y5 + 72
        g = Nothing
    End Sub
    ''' <summary>
    ''' Draws the pumping-rate page: the possible rate formula, then a verdict chosen by comparing
    ''' two SE values.
    ''' </summary>
    Private Sub PrintDocument31_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument31.PrintPage
        Dim g As Graphics = e.Graphics
        PNO += 1
        Call PrintArea(g)
        Call DateTime(g)
        Call PageNomber(g)
        Call PageFootor(g)
        'SB Printer Surface
        g.DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
        Y5 = 100
        X5 = 188
        g.DrawString("  4.　スクリーンの揚水量の照査", FONTAP, Brushes.Black, 116, Y5)
        g.DrawString("   1)　スクリーンの可能揚水量の計算", FONTAP, Brushes.Black, 116, Y5 + 32)
        g.DrawString("スクリーンを通してストレーナに流入する水量は、掃流限界流速以下の流速で流入", FONTAP, Brushes.Black, 178, Y5 + 64, stringFormat03)
        g.DrawString("する事が望ましく掃流限界流速以下の流速で砂を移動させずに取水出来る可能流量", FONTAP, Brushes.Black, 162, Y5 + 88, stringFormat03)
        g.DrawString("を求める。", FONTAP, Brushes.Black, 162, Y5 + 112, stringFormat03)
        Y5 = Y5 + 144
        PTEXT(3) = "Qp"
        PTEXT(4) = "Qp ＝ Ａ・ｕc "
        ' SF1 and SF2 are recomputed here as in the previous page, but no line on this page prints
        ' them.
        SF1 = Format(SE(33) / 100, " #0.000")
        SF2 = Format(SE(34) / 100, " #0.000")
        PTEXT(5) = "＝ " & PR(141) & " × " & PR(190) & " × 60"
        PTEXT(6) = "＝ " & PR(180) & " ｍ /min  "
        PTEXT(7) = "Qp ＝ " & PR(180) & "  ｍ "
        ' LINE9 measures the whole "Qp ＝ … ｍ " line, so the small "3" drawn below sits at its
        ' right end to form cubic metres.
        LINE9 = g.MeasureString(PTEXT(7), FONTAP).Width
        LINE10 = g.MeasureString(PTEXT(3), FONTAP).Width

        g.DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
        g.DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 32)
        g.DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)
        g.DrawString("3", FONTMP, Brushes.Black, X5 + LINE9 + 0, Y5 + 62, stringFormat02)
        Y5 = Y5 + 96
        g.DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
        g.DrawString("Ａ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
        g.DrawString("：スクリーンの流入面積（ｍ2）", FONTAP, Brushes.Black, 258, Y5)
        g.DrawString("ｕc", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
        g.DrawString("：掃流限界流速（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5 + 20)
        Y5 = Y5 + 52
        g.DrawString("   2)　スクリーンの可能揚水量の可否", FONTAP, Brushes.Black, 116, Y5)
        ' PTEXT(3) and PTEXT(4) are the two verdict lines, differing only in the ＞ or ≦ sign.
        ' PTEXT(5) and PTEXT(6) are measured only to position the superscripts.
        PTEXT(3) = "        Ｑp ＝ " & PR(180) & " ｍ　/min ＞ ｑb ＝ " & PR(193) & " ｍ　/min"
        PTEXT(4) = "        Ｑp ＝ " & PR(180) & " ｍ　/min ≦ ｑb ＝ " & PR(193) & " ｍ　/min"
        PTEXT(5) = "        Ｑp ＝ " & PR(180) & " ｍ3"
        PTEXT(6) = "        Ｑp ＝ " & PR(180) & " ｍ　/min ＞ ｑb ＝ " & PR(193) & " ｍ3"
        LINE9 = g.MeasureString(PTEXT(5), FONTAP).Width
        LINE10 = g.MeasureString(PTEXT(6), FONTAP).Width
        Y5 = Y5 + 32
        ' The branch uses SE(40) and SE(53), while the line shows PR(180) and PR(193). For example
        ' 1.2 against 1.0 takes the "exceeds, no problem" wording, and equal values fall to the
        ' else branch with ≦ and the "review needed" wording.
        If SE(40) > SE(53) Then
            g.DrawString(PTEXT(3), FONTAP, Brushes.Black, X5, Y5)
            g.DrawString("3", FONTMP, Brushes.Black, X5 + LINE9, Y5 - 2, stringFormat02)
            g.DrawString("3", FONTMP, Brushes.Black, X5 + LINE10, Y5 - 2, stringFormat02)
            g.DrawString("スクリーンによる揚水量が設計必要揚水量を上回っており当該スクリーン形状等で", FONTAP, Brushes.Black, 178, Y5 + 32, stringFormat03)
            g.DrawString("問題無い。", FONTAP, Brushes.Black, 162, Y5 + 56, stringFormat03)
            ' Both branches advance Y5 by 88, so the legend below starts at the same height either
            ' way.
            Y5 = Y5 + 88
        Else
            g.DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
            g.DrawString("3", FONTMP, Brushes.Black, X5 + LINE9, Y5 - 2, stringFormat02)
            g.DrawString("3", FONTMP, Brushes.Black, X5 + LINE10, Y5 - 2, stringFormat02)
            g.DrawString("スクリーンによる揚水量が設計必要揚水量を下回っており当該スクリーン形状等の", FONTAP, Brushes.Black, 178, Y5 + 32, stringFormat03)
            g.DrawString("見直しが必要である。", FONTAP, Brushes.Black, 162, Y5 + 56, stringFormat03)
            Y5 = Y5 + 88
        End If
        g.DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
        g.DrawString("Ｑp", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
        g.DrawString("：スクリーンの可能揚水量（ｍ3/min）", FONTAP, Brushes.Black, 258, Y5)
        g.DrawString("ｑb", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
        g.DrawString("：設計必要揚水量（ｍ3/min）", FONTAP, Brushes.Black, 258, Y5 + 20)
        g = Nothing
    End Sub
    ''' <summary>
    ''' Draws the well structure figure page and labels its dimensions at fixed coordinates that
    ''' match the drawing.
    ''' </summary>
    Private Sub PrintDocument32_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument32.PrintPage
        Dim g As Graphics = e.Graphics
        PNO += 1
        Call PrintArea(g)
        Call DateTime(g)
        Call PageNomber(g)
        Call PageFootor(g)
        'SB Printer Surface
        g.DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
        ' PLANX, PLANY and GRAPPATH are assigned immediately before VIEW1, so any use of them
        ' inside that call sees these values.
        PLANX = 120
        PLANY = 100
        GRAPPATH = GRAPPATH1
        ' VIEW1 gets e.Graphics directly, the same surface held in g, so the figure and the labels
        ' are drawn on one page.
        VIEW1(e.Graphics)
        g.DrawString("図－1.1.1　深井戸構造図", FONTAP, Brushes.Black, 380, 1056, stringFormat01)
        PTEXT(3) = "( " & PR(182) & " ｍ)"
        PTEXT(4) = "( " & PR(183) & " ｍ)"
        PTEXT(5) = "( " & PR(143) & " ｍ)"
        PTEXT(6) = "( " & PR(181) & " ｍ)"
        PTEXT(7) = "( " & PR(191) & " ｍ)"
        PTEXT(8) = "( " & PR(170) & " ｍ)"
        ' This label is the only dimension computed here and not taken from PR: for SE(3)=50,
        ' SE(43)=10 and SE(30)=5, L11 is 35 and prints as "( 35.000 m)".
        L11 = SE(3) - SE(43) - SE(30)
        PTEXT(11) = Format(L11, "##0.000")
        PTEXT(9) = "( " & PTEXT(11) & " m)"
        PTEXT(10) = "( " & PR(172) & " ｍ)"
        ' Each label's position is absolute, so a change to the figure drawn by VIEW1 requires
        ' these coordinates to be moved to match.
        g.DrawString(PTEXT(3), FONTAP, Brushes.Black, 270, 260)
        g.DrawString(PTEXT(4), FONTAP, Brushes.Black, 288, 480)
        g.DrawString(PTEXT(5), FONTAP, Brushes.Black, 160, 635)
        g.DrawString(PTEXT(6), FONTAP, Brushes.Black, 209, 600)
        g.DrawString(PTEXT(7), FONTAP, Brushes.Black, 245, 780)
        g.DrawString(PTEXT(8), FONTAP, Brushes.Black, 288, 750)
        g.DrawString(PTEXT(9), FONTAP, Brushes.Black, 288, 900)
        g.DrawString(PTEXT(10), FONTAP, Brushes.Black, 306, 938)

        g = Nothing
    End Sub
End Class
