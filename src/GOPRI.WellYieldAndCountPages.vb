' Prints two report pages: the possible pumping rate of one deep well, and the required number of
' wells with the total rate they give. Each handler raises PNO, draws the shared header and
' footer, and then writes fixed Japanese text, symbolic formulas and substituted formulas. The
' substituted values come from the preformatted strings in PR and the numbers in C, U and T. D(0)
' picks the same branch on both pages: 1 uses the C values, and anything else uses the U values.
' X5, Y5, X6, LINE1, LINE2, PTEXT and DAT1 are scratch fields that are reassigned before each use.
' Y5 is also the field WELLVIEW offsets its figure from, so whatever value a page leaves there
' carries over.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Prints the "possible pumping rate per well" page. D(0) = 1 selects the Sichardt formula; any
    ''' other value selects the Theis formula.
    ''' </summary>
    Private Sub PrintDocument8_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument8.PrintPage
        ' PNO is incremented before the header and footer are drawn, so they show this page's
        ' number.
        PNO = PNO + 1
        PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)
        With e.Graphics
            ' Str puts a leading space before a non-negative number, so this value is printed one
            ' character in from x=20.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("  2.　ディープウエル１本当りの可能揚水量", FONTAP, Brushes.Black, 116, 100)
            If D(0) = 1 Then
                .DrawString("       ディープウエル１本当りの揚水できる揚水量は、シーハルトの式により求める。", FONTAP, Brushes.Black, 116, 132)
                ' Builds the symbolic root over k/15. The root sign is a tick from (318,175) to
                ' (322,178), a rise to (326,164) and a bar to x=350, with the fraction line at
                ' y=180 from x=318 to 358.
                X5 = 332 : Y5 = 164 : X6 = 318
                .DrawString("ｋ", FONTAP, Brushes.Black, X5, Y5)
                .DrawString("１５", FONTAP, Brushes.Black, X5 + 8, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X6, Y5 + 11, X6 + 4, Y5 + 14)
                .DrawLine(Pens.Black, X6 + 4, Y5 + 14, X6 + 8, Y5)
                .DrawLine(Pens.Black, X6 + 8, Y5, X6 + 32, Y5)
                .DrawLine(Pens.Black, X6, Y5 + 16, X6 + 40, Y5 + 16)
                ' Moves X5 back to the formula start. The blank run inside the string leaves room
                ' for the root drawn at x=318 to 358.
                X5 = 188
                .DrawString("ｑo ＝２π・ＦＬ・ｒｗ           ×６０", FONTAP, Brushes.Black, X5, Y5 + 8)
                ' The PR strings are joined as they are, so the digits and precision shown come
                ' from however PR was filled.
                PTEXT(9) = "＝　2×3.14×" & PR(44) & "×" & PR(43) & "×"
                PTEXT(10) = Format(C(15), "＝  ###,###,##0.000 m /min")
                ' The gap after "m" in the format string leaves room for a superscript "3". LINE1
                ' is the width less 40, so the "3" lands on that gap at X5 + 21 + LINE1.
                LINE1 = .MeasureString(PTEXT(10), FONTAP).Width - 40
                ' LINE2 is the width of the substituted prefix, which fixes where the second root
                ' sign begins.
                LINE2 = .MeasureString(PTEXT(9), FONTAP).Width
                ' The substituted root sign starts right where PTEXT(9) ends. PTEXT(9) is drawn at
                ' X5 + 24 = 212, so both use the same origin.
                Y5 = 212 : X6 = 212 + LINE2
                ' The value under the printed root is C(8) divided by 60, shown to ten decimals.
                ' For example, C(8) = 0.0006 prints as 0.0000100000.
                K1 = C(8) / 60
                ' DAT1 is only scratch here. It is reused below for the losses sentence.
                DAT1 = Format(K1, "###,##0.0000000000")
                .DrawString(DAT1, FONTAP, Brushes.Black, X6 + 16, Y5)
                ' This root sign has a fixed shape. Its bar runs 112 px (X6+8 to X6+120) and its
                ' fraction line runs 124 px, whatever the width of DAT1.
                .DrawLine(Pens.Black, X6, Y5 + 11, X6 + 4, Y5 + 14)
                .DrawLine(Pens.Black, X6 + 4, Y5 + 14, X6 + 8, Y5)
                .DrawLine(Pens.Black, X6 + 8, Y5, X6 + 120, Y5)
                .DrawLine(Pens.Black, X6, Y5 + 16, X6 + 124, Y5 + 16)
                .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + 24, Y5 + 8)
                ' " × 60" is placed at X6 + 128, just past the fraction bar, which ends at X6 +
                ' 124.
                .DrawString(" × 60", FONTAP, Brushes.Black, X6 + 128, Y5 + 8)
                ' Anchored at X6+60, near the middle of the 124 px fraction line.
                .DrawString("15", FONTAP, Brushes.Black, X6 + 60, Y5 + 16, stringFormat01)
                ' The result goes 48 px below the substituted line, at y=260.
                .DrawString(PTEXT(10), FONTAP, Brushes.Black, X5 + 24, Y5 + 48)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 21 + LINE1, Y5 + 46)
                ' Only C(7) = 1 prints the "losses not considered" sentence. Every other value
                ' prints the "losses considered" sentence.
                If C(7) = 1 Then
                    DAT1 = "尚、ここでは井戸損失と井戸相互間干渉による揚水量の低減は考慮しないものとする。"
                Else
                    DAT1 = "尚、ここでは井戸損失と井戸相互間干渉による揚水量の低減を考慮する。"
                End If
                ' The note lands at y=292, below the result line.
                .DrawString(DAT1, FONTAP, Brushes.Black, 148, Y5 + 80)
                ' Y5=324 starts the efficiency block below the note at 292.
                X5 = 188 : Y5 = 324
                PTEXT(11) = "ｑ   ＝　ξ × ｑo ＝　" & PR(45) & " × " & PR(121)
                PTEXT(12) = VB.Format(C(20), "＝  ###,###,##0.000 m /min")
                ' The same width less 40 offset as above, so the superscript lands at X5+21+LINE1,
                ' which is X5 plus the width less 19.
                LINE1 = .MeasureString(PTEXT(12), FONTAP).Width - 40
                .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + 0, Y5)
                .DrawString(PTEXT(12), FONTAP, Brushes.Black, X5 + 24, Y5 + 32)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 21 + LINE1, Y5 + 30)
                ' The legend puts each symbol at x=255 with stringFormat02 and its description at
                ' x=258. Rows are 20 px apart, here from y=388 to 468.
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 64)
                .DrawString("ｑ", FONTAP, Brushes.Black, 255, Y5 + 64, stringFormat02)
                .DrawString("：ディープウエル１本当りの可能揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 64)
                .DrawString("FL", FONTAP, Brushes.Black, 255, Y5 + 84, stringFormat02)
                .DrawString("：仮定フィルター長（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 84)
                .DrawString("ｒｗ", FONTAP, Brushes.Black, 255, Y5 + 104, stringFormat02)
                .DrawString("：井戸半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 104)
                .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + 124, stringFormat02)
                .DrawString("：透水係数（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5 + 124)
                .DrawString("ξ", FONTAP, Brushes.Black, 255, Y5 + 144, stringFormat02)
                .DrawString("：井戸効率", FONTAP, Brushes.Black, 258, Y5 + 144)
            Else
                ' Theis u = rw²·s / (4T·t), matching the legend drawn below.
                U1 = (U(3) ^ 2 * U(8)) / (4 * T(19) * U(9))
                ' 2.25/(4u) equals 2.25Tt/(rw²s), so this is the logarithmic approximation of
                ' W(u). For u = 0.01 it gives ln(56.25) ≈ 4.0298. For u ≥ 0.5625 the result is
                ' zero or negative.
                Q11 = Math.Log(2.25 / (4 * U1))
                ' The Theis branch lays out three blocks on Y5 = 80, 292 and 452.
                .DrawString("       ディープウエル１本当りの揚水できる揚水量は、タイスの式により求める。", FONTAP, Brushes.Black, 116, 132)
                X5 = 188 : Y5 = 80
                ' The numerator of the substituted form is T × sw, taken from PR(399) and PR(54).
                PTEXT(9) = PR(399) & " × " & PR(54)
                ' 0.0796 ≈ 1/(4π), so the printed form T·sw / (0.0796·W(u)) equals 4πT·sw / W(u).
                PTEXT(10) = "0.0796 × " & VB.Format(Q11, "###,###,##0.000000")
                PTEXT(11) = VB.Format(U(17), "＝  ###,###,##0.000 m /min")
                ' LINE1 is the numerator width. It centres both numerator and denominator at
                ' X5+52+LINE1/2 and sizes the fraction line from X5+46 to X5+50+LINE1.
                LINE1 = .MeasureString(PTEXT(9), FONTAP).Width
                ' Here the superscript uses the full width at X5-20+LINE2. That is one pixel left
                ' of the Sichardt branch's X5+21+(width−40).
                LINE2 = .MeasureString(PTEXT(11), FONTAP).Width
                .DrawString(" Ｔ・ｓｗ", FONTAP, Brushes.Black, X5 + 92, Y5 + 84, stringFormat01)
                .DrawString("ｑo  ＝", FONTAP, Brushes.Black, X5, Y5 + 92)
                .DrawString(" 0.0796Ｗ(u)", FONTAP, Brushes.Black, X5 + 92, Y5 + 100, stringFormat01)
                ' The symbolic fraction line is 92 px long, from X5+46 to X5+138. Its labels are
                ' anchored at X5+92, the middle.
                .DrawLine(Pens.Black, X5 + 46, Y5 + 100, X5 + 138, Y5 + 100)
                .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + 52 + (LINE1 / 2), Y5 + 132, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 140)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 148, X5 + 50 + LINE1, Y5 + 148)
                .DrawString(PTEXT(10), FONTAP, Brushes.Black, X5 + 52 + (LINE1 / 2), Y5 + 148, stringFormat01)
                .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + 24, Y5 + 180)
                .DrawString("3", FONTMP, Brushes.Black, X5 - 20 + LINE2, Y5 + 176)
                ' Y5=292 puts the u block below the qo result line, which was drawn at y=260.
                Y5 = 292
                ' The numerator rw²·s is substituted from PR(53) and PR(58). The squared sign is
                ' added separately below.
                PTEXT(12) = PR(53) & "   ×" & PR(58)
                ' The denominator 4·T·t is substituted, with the same PR(399) used as T in the qo
                ' block.
                PTEXT(13) = "4 × " & PR(399) & " × " & PR(59)
                ' Scientific notation is used because u is typically far below the three decimals
                ' used elsewhere.
                PTEXT(14) = Format(U1, "＝  0.00000000e+00")
                ' LINE1, the denominator width, sets the fraction line end and the centring of
                ' both numerator and denominator.
                LINE1 = .MeasureString(PTEXT(13), FONTAP).Width
                ' The superscript "2" is placed from the width of PR(248), at X5+76+LINE2,
                ' independent of where the centred numerator actually falls.
                LINE2 = .MeasureString(PR(248), FONTAP).Width
                .DrawString("ｒw  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                ' The symbolic superscript sits at a fixed X5+74, just after "ｒw" and 2 px above
                ' the baseline.
                .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 - 2)
                .DrawString("ｕ　 ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)
                .DrawString(PTEXT(12), FONTAP, Brushes.Black, X5 + 52 + (LINE1 / 2), Y5 + 48, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 76 + LINE2, Y5 + 46)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 56)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 52 + LINE1, Y5 + 64)
                .DrawString(PTEXT(13), FONTAP, Brushes.Black, X5 + 52 + (LINE1 / 2), Y5 + 64, stringFormat01)
                ' The value of u prints at y=388.
                .DrawString(PTEXT(14), FONTAP, Brushes.Black, X5 + 24, Y5 + 96)
                ' Only U(6) = 1 prints the "losses not considered" sentence.
                If U(6) = 1 Then
                    DAT1 = "尚、ここでは井戸損失と井戸相互間干渉による揚水量の低減は考慮しないものとする。"
                Else
                    DAT1 = "尚、ここでは井戸損失と井戸相互間干渉による揚水量の低減を考慮する。"
                End If
                ' The note lands at y=420. Y5 then moves to 452 so the efficiency block starts
                ' clear of it.
                .DrawString(DAT1, FONTAP, Brushes.Black, 148, Y5 + 128)
                X5 = 188 : Y5 = 452
                PTEXT(15) = "ｑ   ＝　ξ × ｑo ＝　" & PR(56) & " × " & PR(251)
                ' This format has two spaces before "/min", where the Sichardt branch has one. The
                ' superscript offset below uses the full width, not the width less 40.
                PTEXT(16) = Format(U(22), "＝  ###,###,##0.000 m  /min")
                LINE1 = .MeasureString(PTEXT(16), FONTAP).Width
                .DrawString(PTEXT(15), FONTAP, Brushes.Black, X5 + 0, Y5)
                .DrawString(PTEXT(16), FONTAP, Brushes.Black, X5 + 24, Y5 + 32)
                .DrawString("3", FONTMP, Brushes.Black, X5 - 20 + LINE1, Y5 + 30)
                ' Nine legend rows run 20 px apart from y=516 to 676, including an indented line
                ' that defines sw.
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 64)
                .DrawString("ｑ", FONTAP, Brushes.Black, 255, Y5 + 64, stringFormat02)
                .DrawString("：ディープウエル１本当りの可能揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 64)
                .DrawString("Ｔ", FONTAP, Brushes.Black, 255, Y5 + 84, stringFormat02)
                .DrawString("：透水量係数（㎡/min）", FONTAP, Brushes.Black, 258, Y5 + 84)
                .DrawString("ｓｗ", FONTAP, Brushes.Black, 255, Y5 + 104, stringFormat02)
                .DrawString("：ウエル内水位降下（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 104)
                .DrawString("     ｓｗ＝Ｈ－Ｈｘ", FONTAP, Brushes.Black, 255, Y5 + 124)
                .DrawString("Ｗ(u)", FONTAP, Brushes.Black, 255, Y5 + 144, stringFormat02)
                .DrawString("：ｕの井戸関数", FONTAP, Brushes.Black, 258, Y5 + 144)
                .DrawString("ｓ", FONTAP, Brushes.Black, 255, Y5 + 164, stringFormat02)
                .DrawString("：貯留係数", FONTAP, Brushes.Black, 258, Y5 + 164)
                .DrawString("ｔ", FONTAP, Brushes.Black, 255, Y5 + 184, stringFormat02)
                .DrawString("：揚水継続時間（min）", FONTAP, Brushes.Black, 258, Y5 + 184)
                .DrawString("ｒｗ", FONTAP, Brushes.Black, 255, Y5 + 204, stringFormat02)
                .DrawString("：井戸半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 204)
                .DrawString("ξ", FONTAP, Brushes.Black, 255, Y5 + 224, stringFormat02)
                .DrawString("：井戸効率", FONTAP, Brushes.Black, 258, Y5 + 224)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Prints the "required number of wells" page: n = f·Qo / q, then the total rate Qw from the
    ''' number of wells actually placed.
    ''' </summary>
    Private Sub PrintDocument19_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument19.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            ' The title sits at y=100, and the two explanatory lines follow at 132 and 152.
            Y5 = 100
            .DrawString("  3.　ディープウエルの必要本数", FONTAP, Brushes.Black, 116, Y5)
            .DrawString("       ディープウエルの必要本数は掘削部全体の必要揚水量をディープウエル１本当りの", FONTAP, Brushes.Black, 116, Y5 + 32)
            .DrawString("     可能揚水量で除して求める。", FONTAP, Brushes.Black, 116, Y5 + 52)
            ' y=172 is the slot just below the explanatory lines.
            Y5 = 172
            ' The initial-pumping factor sentence appears only when the factor (C(10) or U(10))
            ' exceeds 1. In that case Y5 moves from 172 to 224 so the formula clears the two added
            ' lines.
            If D(0) = 1 Then
                If C(10) > 1 Then
                    DAT1 = "     計算値の" & PR(48) & "倍を総揚水量とする。"
                    .DrawString("       尚、揚水の初期段階に於いては、定常状態より揚水量が多くなることを考慮して、", FONTAP, Brushes.Black, 116, Y5)
                    .DrawString(DAT1, FONTAP, Brushes.Black, 116, Y5 + 20)
                    Y5 = 224
                End If
            Else
                If U(10) > 1 Then
                    DAT1 = "     計算値の" & PR(60) & "倍を総揚水量とする。"
                    .DrawString("       尚、揚水の初期段階に於いては、定常状態より揚水量が多くなることを考慮して、", FONTAP, Brushes.Black, 116, Y5)
                    .DrawString(DAT1, FONTAP, Brushes.Black, 116, Y5 + 20)
                    Y5 = 224
                End If
            End If
            ' X5 anchors "n =" and the result lines. X6 is the base for the symbolic fraction and
            ' the substituted fraction.
            X5 = 188 : X6 = 228
            If D(0) = 1 Then
                ' The numerator f × Qo is substituted. The first factor is the same PR value
                ' quoted in the initial-pumping sentence above.
                PTEXT(13) = PR(48) & " × " & PR(120)
                LINE1 = .MeasureString(PTEXT(13), FONTAP).Width - .MeasureString(PR(120), FONTAP).Width + 42
                ' n prints with three decimals, so it is not rounded up to a whole number of wells
                ' here.
                PTEXT(14) = VB.Format(C(16), "＝  ###,##0.000 本")
            Else
                PTEXT(13) = PR(60) & " × " & PR(250)
                LINE1 = .MeasureString(PTEXT(13), FONTAP).Width - .MeasureString(PR(250), FONTAP).Width + 42
                PTEXT(14) = VB.Format(U(18), "＝  ###,##0.000 本")
            End If
            ' The symbolic numerator is anchored at x=260, and the substituted one starts at
            ' x=318, past the second "＝" at x=292.
            .DrawString("ｆ・Ｑｏ", FONTAP, Brushes.Black, X6 + 32, Y5, stringFormat01)
            .DrawString(PTEXT(13), FONTAP, Brushes.Black, X6 + 90, Y5)
            .DrawString("ｎ   ＝", FONTAP, Brushes.Black, X5, Y5 + 8)
            .DrawString("＝", FONTAP, Brushes.Black, X5 + 104, Y5 + 8)
            ' LINE2, the width of the substituted numerator, sets the fraction line from X6+86 and
            ' centres the denominator at X6+90+LINE2/2.
            LINE2 = .MeasureString(PTEXT(13), FONTAP).Width
            ' The symbolic fraction line spans 60 px, from x=230 to 290, ending just before the
            ' "＝" at 292.
            .DrawLine(Pens.Black, X5 + 42, Y5 + 16, X5 + 102, Y5 + 16)
            .DrawLine(Pens.Black, X6 + 86, Y5 + 16, X6 + 86 + LINE2, Y5 + 16)
            .DrawString("ｑ", FONTAP, Brushes.Black, X6 + 32, Y5 + 16, stringFormat01)
            If D(0) = 1 Then
                ' The denominator q here is the same PR value used again as q in the Qw line.
                .DrawString(PR(126), FONTAP, Brushes.Black, X6 + 90 + (LINE2 / 2), Y5 + 16, stringFormat01)
                ' DAT1 holds the end of the sentence about placed wells. It is printed two lines
                ' below, after the n result.
                DAT1 = "     は、ｎｄ＝" & PR(128) & "本とする。"
            Else
                .DrawString(PR(256), FONTAP, Brushes.Black, X6 + 90 + (LINE2 / 2), Y5 + 16, stringFormat01)
                DAT1 = "     は、ｎｄ＝" & PR(258) & "本とする。"
            End If
            .DrawString(PTEXT(14), FONTAP, Brushes.Black, X5 + 24, Y5 + 48)
            ' Moves below the result line, which was drawn at Y5 + 48.
            Y5 = Y5 + 80
            ' These three lines sit at Y5, Y5+20 and Y5+40, which are 80, 100 and 120 px below the
            ' n formula's top.
            .DrawString("       ディープウエルの必要本数は上記のようになるが、この必要本数に対して、配置本数", FONTAP, Brushes.Black, 116, Y5)
            .DrawString(DAT1, FONTAP, Brushes.Black, 116, Y5 + 20)
            .DrawString("       したがって、配置したディープウエルによる総揚水量は次のようになる。", FONTAP, Brushes.Black, 116, Y5 + 40)
            If D(0) = 1 Then
                ' Qw uses the placed count nd (PR(128) or PR(258)), not the computed n. The two
                ' can differ when more wells are placed than required.
                PTEXT(15) = "Ｑｗ＝　nd × ｑ ＝　" & PR(128) & " × " & PR(126)
                PTEXT(16) = VB.Format(C(26), "＝  ###,###,##0.000 m  /min")
            Else
                PTEXT(15) = "Ｑｗ＝　nd × ｑ ＝　" & PR(258) & " × " & PR(256)
                PTEXT(16) = VB.Format(U(30), "＝  ###,###,##0.000 m  /min")
            End If
            LINE1 = .MeasureString(PTEXT(16), FONTAP).Width
            Y5 = Y5 + 72
            .DrawString(PTEXT(15), FONTAP, Brushes.Black, X5 + 0, Y5)
            .DrawString(PTEXT(16), FONTAP, Brushes.Black, X5 + 24, Y5 + 32)
            ' As on the Theis page, the superscript "3" sits 20 px left of the full result width.
            .DrawString("3", FONTMP, Brushes.Black, X5 - 20 + LINE1, Y5 + 30)
            ' Six legend rows run 20 px apart, using the same symbol and description columns as
            ' the pumping-rate page.
            .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 64)
            .DrawString("ｎ", FONTAP, Brushes.Black, 255, Y5 + 64, stringFormat02)
            .DrawString("：ディープウエルの必要本数（本）", FONTAP, Brushes.Black, 258, Y5 + 64)
            .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + 84, stringFormat02)
            .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + 84)
            .DrawString("ｑ", FONTAP, Brushes.Black, 255, Y5 + 104, stringFormat02)
            .DrawString("：ディープウエル１本当りの可能揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 104)
            .DrawString("Ｑｏ", FONTAP, Brushes.Black, 255, Y5 + 124, stringFormat02)
            .DrawString("：掘削部全体の必要揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 124)
            .DrawString("Ｑｗ", FONTAP, Brushes.Black, 255, Y5 + 144, stringFormat02)
            .DrawString("：掘削部全体の総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 144)
            .DrawString("ｆ", FONTAP, Brushes.Black, 255, Y5 + 164, stringFormat02)
            .DrawString("：初期揚水を考慮した安全率", FONTAP, Brushes.Black, 258, Y5 + 164)
        End With
    End Sub

End Class
