' Draws one printed page of the calculation report: the total pumping volume needed for the whole
' excavation, then the required pumping volume for a single deep well. The values come in as
' preformatted strings in PR, are substituted into each formula, and are laid out as stacked
' fractions. A branch on D(0) picks the steady-state formulas using ln(R) or the transient
' formulas using Wi(u) and ui. The page counter, the layout cursors and the PTEXT scratch strings
' are shared class fields, and they are overwritten on every call.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The print event for PrintDocument20. PNO is incremented before the shared header and footer
    ''' helpers run, so those helpers see the number of the page being drawn.
    ''' </summary>
    Private Sub PrintDocument20_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument20.PrintPage
        Dim g As Graphics = e.Graphics
        PNO += 1
        PrintArea(g)
        DateTime(g)
        PageNomber(g)
        PageFootor(g)
        '------------------------------------------------------------------------------------------------------------------
        With g
            ' BPNON is printed at the bottom-left corner (x 20, y 1100), separate from the number
            ' drawn by PageNomber.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            ' J5 is the top of the body text. Every later y coordinate is offset from Y5, which
            ' starts 32 below J5.
            J5 = 100
            .DrawString("       掘削部全体で必要な総揚水量は次のように求まる。", FONTAP, Brushes.Black, 116, J5)
            ' When D(0) is 1, the steady-state formula is used, with ln(R) minus (1/nd)·ln of the
            ' product of distances. Otherwise the page switches to the Wi(u) form.
            If D(0) = 1 Then
                ' C(0) chooses the numerator. A value of 1 gives the linear form 2π·k·B·(H−h). Any
                ' other value gives π·k·(H²−h²) with squared heads.
                If C(0) = 1 Then
                    X5 = 188
                    Y5 = J5 + 32
                    .DrawString("２π・ｋ・Ｂ・（Ｈ－ｈ）", FONTAP, Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)
                    ' The symbolic formula is drawn first. It is then repeated with the numbers
                    ' from PR substituted in, so a reader can check each term.
                    PTEXT(22) = "2 × 3.14 × " & PR(46) & " × " & PR(41) & " × ( " & PR(40) & " - " & PR(0) & " )"
                    LINE1 = .MeasureString(PTEXT(22), FONTAP).Width
                    ' LINE1 is the measured width of the numeric numerator. Half of it is added to
                    ' the x position so that the numerator and denominator line up over the
                    ' fraction bar, which is drawn with length LINE1 + 16.
                    .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 48, stringFormat01)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 56)
                    PTEXT(23) = "ln ( " & PR(134) & " ) - ( 1 / " & PR(66) & " ) × ln ( " & PR(710) & " )"
                    .DrawString(PTEXT(23), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 64, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 64, X5 + 62 + LINE1, Y5 + 64)
                    ' The two spaces in "m  /min" leave a gap for the cubic-metre exponent. That
                    ' exponent is drawn in the smaller FONTMP font.
                    PTEXT(24) = " " & PR(135) & " m  /min"
                    LINE2 = .MeasureString(PTEXT(24), FONTAP).Width
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 96)
                    .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 56, Y5 + 96)
                    ' The text starts at X5 + 56, so X5 + 16 + LINE2 falls 40 px before its end,
                    ' inside the gap. For example, with LINE2 = 120 the text ends near X5 + 176
                    ' and the "3" sits at X5 + 136.
                    .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 94)
                Else
                    X5 = 188
                    Y5 = J5 + 32
                    ' The gaps after Ｈ and ｈ are filled by the two superscript "2"s drawn just
                    ' below.
                    .DrawString("π・ｋ・（Ｈ   －ｈ   ）", FONTAP, Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 166, Y5 - 2)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 202, Y5 - 2)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)
                    ' The three spaces after PR(40) and after PR(0) reserve room for the squared
                    ' exponents of the numeric numerator.
                    PTEXT(22) = " 3.14 × " & PR(46) & " × ( " & PR(40) & "   - " & PR(0) & "   )"
                    PTEXT(23) = "ln ( " & PR(134) & " ) - ( 1 / " & PR(66) & " ) × ln ( " & PR(710) & " )"
                    ' Here LINE1 is measured from the denominator, not the numerator, and it
                    ' centres both lines. The bar length therefore follows the ln expression.
                    LINE1 = .MeasureString(PTEXT(23), FONTAP).Width
                    .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 48, stringFormat01)
                    LINE2 = .MeasureString(PTEXT(22), FONTAP).Width
                    ' LINE3 estimates the spacing between the two exponents at about 8 px per
                    ' character. For example, if PR(0) is "5.00", Len("   －5.00") is 8, so LINE3 =
                    ' (8 − 1.5) × 8 = 52.
                    LINE3 = CInt((Len("   －" & PR(0)) - 1.5) * 8)
                    ' The numerator is centred at X5 + 54 + LINE1/2 and has width LINE2, so its
                    ' right end is X5 + 54 + (LINE1 + LINE2)/2. This "2" sits 30 px left of that
                    ' end, in the gap before ")". The next "2" is LINE3 further left, after
                    ' PR(40).
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 24 + (LINE1 + LINE2) / 2, Y5 + 44)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 24 + (LINE1 + LINE2) / 2 - LINE3, Y5 + 44)
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 56)
                    .DrawString(PTEXT(23), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 64, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 46, Y5 + 64, X5 + 64 + LINE1, Y5 + 64)
                    PTEXT(24) = " " & PR(135) & " m  /min"
                    LINE2 = .MeasureString(PTEXT(24), FONTAP).Width
                    .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 96)
                    .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 56, Y5 + 96)
                    .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 94)
                End If
                ' Y5 moves down 128 to clear the three-line formula block, so the per-well result
                ' starts below it.
                Y5 = Y5 + 128
                '------------------------------------------------------------
                .DrawString("       故に、ディープウエル１本の必要揚水量は、", FONTAP, Brushes.Black, 116, Y5)
                ' Each well's volume is qb = f·Qb/nd. PR(48) supplies f, PR(135) supplies the
                ' total Qb shown above, and PR(66) supplies nd.
                .DrawString("ｆ・Ｑｂ", FONTAP, Brushes.Black, X5 + 76, Y5 + 32, stringFormat01)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 40)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 40)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, X5 + 76, Y5 + 48, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 48, X5 + 106, Y5 + 48)
                PTEXT(25) = PR(48) & " × " & PR(135)
                LINE1 = .MeasureString(PTEXT(25), FONTAP).Width
                .DrawString(PTEXT(25), FONTAP, Brushes.Black, X5 + 56 + LINE1 / 2, Y5 + 80, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 88)
                .DrawString(PR(66), FONTAP, Brushes.Black, X5 + 56 + LINE1 / 2, Y5 + 96, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 96, X5 + 56 + LINE1, Y5 + 96)
                ' PR(138) is the per-well result. It uses the same gap-and-superscript layout as
                ' the total.
                PTEXT(26) = " " & PR(138) & " m  /min"
                LINE2 = .MeasureString(PTEXT(26), FONTAP).Width
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 128)
                .DrawString(PTEXT(26), FONTAP, Brushes.Black, X5 + 56, Y5 + 128)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 126)
                ' The symbol legend uses rows 20 px apart. Each symbol is drawn with
                ' stringFormat02 at x 255, and its description starts at x 258.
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
                ' The numeric form of T·(H−h)/nd is built from PR(399), PR(51), PR(711) and
                ' PR(258). PR(258) also serves as nd in the per-well step.
                PTEXT(22) = PR(399) & " ×（ " & PR(51) & " －　" & PR(711) & " )／ " & PR(258)
                ' U(33) is formatted directly, not taken from PR. The fullwidth equals sign and
                ' the gap before "/min" are part of the format pattern itself.
                PTEXT(24) = Format(U(33), "＝  ###,###,##0.000 m /min")
                LINE1 = g.MeasureString(PTEXT(22), FONTAP).Width
                LINE2 = g.MeasureString(PTEXT(24), FONTAP).Width
                .DrawString(" Ｔ・（Ｈ－ｈ）／ｎｄ", FONTAP, Brushes.Black, X5 + 108, Y5, stringFormat01)
                .DrawString("Ｑｂi ＝", FONTAP, Brushes.Black, X5 - 8, Y5 + 8)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 108, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 170, Y5 + 16)
                .DrawString(PTEXT(22), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 48, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 52 + LINE1, Y5 + 64)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 64, stringFormat01)
                .DrawString(PTEXT(24), FONTAP, Brushes.Black, X5 + 20, Y5 + 96)
                ' PTEXT(24) starts at X5 + 20, so the exponent lands 40 px before the end of the
                ' formatted text.
                .DrawString("3", FONTMP, Brushes.Black, X5 - 20 + LINE2, Y5 + 94)
                '------------------------------------------------------------
                Y5 = Y5 + 128
                ' The spaces after ｘi leave room for the square exponent. That exponent is drawn
                ' relative to this string's measured width, LINE2.
                PTEXT(25) = "ｘi   ×" & PR(58)
                PTEXT(26) = "4 × " & PR(399) & " × " & PR(59)
                ' LINE1 is measured from the denominator 4·T·t. That width sets both the centring
                ' of the fraction and the length of its bar.
                LINE1 = .MeasureString(PTEXT(26), FONTAP).Width
                LINE2 = .MeasureString(PTEXT(25), FONTAP).Width
                .DrawString("ｘi  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 - 2)
                .DrawString("ｕi  ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)
                .DrawString(PTEXT(25), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 48, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 - 24 + LINE2, Y5 + 46)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 20, Y5 + 56)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 48 + LINE1, Y5 + 64)
                .DrawString(PTEXT(26), FONTAP, Brushes.Black, X5 + 48 + LINE1 / 2, Y5 + 64, stringFormat01)
                ' The ui block is only two lines tall, so Y5 advances 96 here rather than 128.
                Y5 = Y5 + 96
                '------------------------------------------------------------
                .DrawString("       故に、ディープウエル１本の必要揚水量は、", FONTAP, Brushes.Black, 116, Y5)
                ' This branch uses the sum ΣQbi in place of a single Qb. PR(60) and PR(267) are
                ' the two factors shown, and PR(705) is the per-well result.
                .DrawString("ｆ・ΣＱｂi", FONTAP, Brushes.Black, X5 + 88, Y5 + 32, stringFormat01)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, X5, Y5 + 40)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 40)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, X5 + 88, Y5 + 48, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 48, X5 + 130, Y5 + 48)
                PTEXT(27) = PR(60) & " × " & PR(267)
                LINE1 = .MeasureString(PTEXT(27), FONTAP).Width
                .DrawString(PTEXT(27), FONTAP, Brushes.Black, X5 + 54 + LINE1 / 2, Y5 + 80, stringFormat01)
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 88)
                ' The denominator nd reuses PR(258), the same value that divides the Qbi numerator
                ' above.
                .DrawString(PR(258), FONTAP, Brushes.Black, X5 + 50 + LINE1 / 2, Y5 + 96, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 96, X5 + 58 + LINE1, Y5 + 96)
                PTEXT(28) = " " & PR(705) & " m  /min"
                LINE2 = .MeasureString(PTEXT(28), FONTAP).Width
                .DrawString("＝", FONTAP, Brushes.Black, X5 + 24, Y5 + 128)
                .DrawString(PTEXT(28), FONTAP, Brushes.Black, X5 + 56, Y5 + 128)
                .DrawString("3", FONTMP, Brushes.Black, X5 + 16 + LINE2, Y5 + 126)
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 160)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 160, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエル１本の揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 160)
                ' The legend is the same as in the steady-state branch, except that ΣＱｂi replaces
                ' Ｑｂ to match the symbol used in this formula.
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
