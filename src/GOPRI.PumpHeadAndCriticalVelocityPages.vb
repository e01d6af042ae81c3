' Prints two report pages from values already computed elsewhere. The first page sums the
' discharge pipe friction losses and checks the total head against the pump head. The second
' explains the sand critical (scour) velocity, derives it from grain size and judges whether the
' screen inflow velocity is acceptable. Both handlers share class-level state: page and section
' counters PNO and SNO, text buffers PTEXT and SF*, measured widths LINE*, the pen position X5/Y5,
' numeric inputs SE and preformatted figures PR. Any buffer must be set on a page before that page
' uses it.
Imports System.Drawing.Printing
Imports System.Drawing.Font
Imports System.Drawing.StringFormat
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

#Region "Variable"
#End Region

''' <summary>
''' Renders the loss and total-head page by drawing the page frame helpers and then three equation
''' blocks plus a legend. Y5 acts as a running vertical cursor, advanced after each block.
''' </summary>
Private Sub PrintDocument33_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument33.PrintPage
        Dim TextSize As SizeF
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            Y5 = 100 : X5 = 350
            N7 = N1 + N2 + 1 : N8 = N1 + N2 + N3 + 1
            SF1 = Format((N7 + 1), "(#)")
            SF2 = Format((N7), "f# ＝ ")
            SF3 = Format((N7), "hf#＝")
            SF4 = Format((N7), "ｆ#・ ")
            SF5 = SF3 + SF4
            SF6 = Format((N7), " × ｎ# ")
            SF7 = Format((N7), "Hf# ＝ ")
            SF8 = Format((N7), "hf#")
            Sf9 = SF7 + SF8 + SF6
            SF10 = Format((N7), "Hf#")

            ' SNO persists across calls and is not reset here, so the heading number depends on
            ' call count. The third call prints "(4)", the fourth "(5)", and every other count
            ' prints "(6)". SF11 receives the next item number, because Format swaps the # for the
            ' value, e.g. 5 gives "(5)".
            SNO = SNO + 1
            X5 = 188 : Y5 = 100 : X6 = 312
            If SNO = 3 Then
                .DrawString("  　(4)　損失水頭", FONTAP, Brushes.Black, 116, Y5)
                SF11 = Format((5), "　　　(#)　使用揚水ポンプ")
            ElseIf SNO = 4 Then
                .DrawString("  　(5)　損失水頭", FONTAP, Brushes.Black, 116, Y5)
                SF11 = Format((6), "　　　(#)　使用揚水ポンプ")
            Else
                .DrawString("  　(6)　損失水頭", FONTAP, Brushes.Black, 116, Y5)
                SF11 = Format((7), "　　　(#)　使用揚水ポンプ")
            End If
            ' X5 = 174 is the left edge of the equation column for this page.
            X5 = 174 : Y5 = 132 : X6 = 318

            PTEXT(3) = "ΣHf"
            PTEXT(4) = "ΣHf ＝ Hf0"
            PTEXT(5) = " ＝ " + PR(160)

            ' Term indices are running totals. With N1=2, N2=3, N3=1 and N4=2 the suffixes become
            ' " ＋ Hf2", " ＋ Hf5", " ＋ Hf6" and " ＋ Hf8".
            N6 = N1 : N7 = N1 + N2 : N8 = N1 + N2 + N3 : N9 = N1 + N2 + N3 + N4
            SF1 = Format((N6), " ＋ Hf#") : SF2 = Format((N7), " ＋ Hf#")
            SF3 = Format((N8), " ＋ Hf#") : SF4 = Format((N9), " ＋ Hf#")

            ' A term is added only when its flag SE(21)–SE(24) is positive. The symbolic line
            ' PTEXT(4) and the numeric line PTEXT(5) always gain the term together, so they stay
            ' in step. With no positive flag, the sum shows only Hf0 and PR(160).
            If SE(21) > 0 Then
                PTEXT(4) = PTEXT(4) + SF1
                PTEXT(5) = PTEXT(5) + " ＋ " + PR(161)
            End If
            If SE(22) > 0 Then
                PTEXT(4) = PTEXT(4) + SF2
                PTEXT(5) = PTEXT(5) + " ＋ " + PR(162)
            End If
            If SE(23) > 0 Then
                PTEXT(4) = PTEXT(4) + SF3
                PTEXT(5) = PTEXT(5) + " ＋ " + PR(163)
            End If
            If SE(24) > 0 Then
                PTEXT(4) = PTEXT(4) + SF4
                PTEXT(5) = PTEXT(5) + " ＋ " + PR(164)
            End If
            PTEXT(6) = " ＝ " + PR(165) + " ｍ"

            ' The bare left-hand symbol is measured because the continuation lines start with " ＝"
            ' and are drawn at X5 plus this width. That puts their equals signs under the one in
            ' PTEXT(4).
            TextSize = .MeasureString(PTEXT(3), FONTAP)
            LINE10 = TextSize.Width

            .DrawString("   　排水管路の損失水頭", FONTAP, Brushes.Black, 116, Y5)
            .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5 + 32)
            .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)
            .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 96)

            ' 128 is four 32-unit rows: the heading row and three equation rows.
            Y5 = Y5 + 128
            PTEXT(3) = "Ｈ"
            PTEXT(4) = "Ｈ ＝ SH + DH + ΣHf"
            ' PR(165) is the same ΣHf total printed at the end of the previous block, so both
            ' blocks show one figure.
            PTEXT(5) = " ＝ " + PR(181) + " ＋ " + PR(182) + " ＋ " + PR(165)
            PTEXT(6) = " ＝ " + PR(166) + " ｍ"

            TextSize = .MeasureString(PTEXT(3), FONTAP)
            LINE10 = TextSize.Width

            .DrawString("   2)　揚排水管路の揚程の照査", FONTAP, Brushes.Black, 116, Y5)
            Y5 = Y5 + 32
            .DrawString("   　揚排水管路の揚程", FONTAP, Brushes.Black, 116, Y5)
            .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5 + 32)
            .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 64)
            .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5 + LINE10, Y5 + 96)

            ' The verdict compares SE(26) against the pump head SE(28). Strictly greater prints
            ' ＮＧ; equal or less prints ＯＫ. The "#00.000" pattern forces two integer digits and
            ' three decimals, so 5.2 prints as 05.200 and 123.45 as 123.450.
            If SE(26) > SE(28) Then
                PTEXT(9) = Format((SE(28)), " ＞　使用揚水ポンプの揚程：Ｈp ＝ #00.000 m ∴ＮＧ")
            Else
                PTEXT(9) = Format((SE(28)), " ≦　使用揚水ポンプの揚程：Ｈp ＝ #00.000 m ∴ＯＫ")
            End If
            ' After the 32-unit step above, the equations sit at Y5+32..Y5+96, so +128 lands one
            ' row below the last one.
            Y5 = Y5 + 128
            .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5, Y5)

            Y5 = Y5 + 32
            .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
            ' Legend rows draw each symbol at x=255 with stringFormat02 and start its description
            ' at 258, so descriptions form one column. The rows are 20 units apart, tighter than
            ' the 32-unit equation rows.
            .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
            .DrawString("：揚排水管路の実揚程（ｍ）", FONTAP, Brushes.Black, 258, Y5)
            Y5 = Y5 + 20
            .DrawString("SH", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
            .DrawString("：ストレーナ内のポンプ位置深さ（ｍ）", FONTAP, Brushes.Black, 258, Y5)
            .DrawString("DH", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
            .DrawString("：揚水管の地上揚程（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 20)
            .DrawString("ΣHf", FONTAP, Brushes.Black, 255, Y5 + 40, stringFormat02)
            .DrawString("：損失水頭（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 40)

        End With
    End Sub
    ''' <summary>
    ''' Renders the critical velocity page as a fixed sequence. First comes an explanatory
    ''' paragraph. Then, when SE(37) is 0, the piecewise derivation from grain size SE(36);
    ''' otherwise only the result. Finally the inflow velocity is compared against that velocity and
    ''' the matching conclusion is printed.
    ''' </summary>
    Private Sub PrintDocument34_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument34.PrintPage
        Dim TextSize As SizeF
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics

            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            X5 = 188 : Y5 = 100
            .DrawString("  　(3)　掃流限界流速の計算", FONTAP, Brushes.Black, 116, Y5)
            Y5 = Y5 + 32
            ' Paragraphs use stringFormat03 with 24-unit line spacing. The first line starts at
            ' x=178 and the rest at 162, which indents each opening line.
            .DrawString("一般にストレーナに流入する水は、帯水層の砂粒子を移動させ砂と共に流入して", FONTAP, Brushes.Black, 178, Y5, stringFormat03)
            .DrawString("くる。流速が速いと、やがては充填材とスクリーンの開口部に砂が詰り、目詰まり状態", FONTAP, Brushes.Black, 162, Y5 + 24, stringFormat03)
            .DrawString("となり、揚水量の大幅な減少や水位低下が生ずる。また、ポンプについても羽根のす", FONTAP, Brushes.Black, 162, Y5 + 48, stringFormat03)
            .DrawString("り減りの原因となり、寿命の低下や故障の原因となる。", FONTAP, Brushes.Black, 162, Y5 + 72, stringFormat03)
            .DrawString("したがって、流入速度は設計の段階で砂の掃流限界流速以下とする事が望ましい。", FONTAP, Brushes.Black, 162, Y5 + 96, stringFormat03)
            ' The two extra formula lines appear only when SE(37) is 0. Y5 then moves 176 (last
            ' line at +144, plus a 32 gap) instead of 128 (last line at +96, plus 32).
            If SE(37) = 0 Then
                .DrawString("砂の掃流限界流速は、河川工学の分野では掃流力として研究されており、栗原", FONTAP, Brushes.Black, 178, Y5 + 120, stringFormat03)
                .DrawString("公式や岩垣公式がよく使用されており、当報告書は岩垣公式による。", FONTAP, Brushes.Black, 162, Y5 + 144, stringFormat03)
                Y5 = Y5 + 176
            Else
                Y5 = Y5 + 128
            End If

            PTEXT(3) = "ｕc2" : PTEXT(4) = "ｕc  ＝ "
            TextSize = .MeasureString(PTEXT(3), FONTAP)
            LINE1 = TextSize.Width

            ' SF4 shows SE(50) scaled by 100 for the cm/sec line, e.g. 0.0148 becomes " 1.48000".
            ' The m/sec figure comes separately from PR(190).
            SF4 = Format((SE(50) * 100), " ##0.00000")
            If SE(37) = 0 Then
                ' Select Case takes the first matching branch, so each shared boundary goes to the
                ' lower range. For example, d = 0.0565 uses 8.41·d^(11/32), not 55·d. Every branch
                ' sets PP to uc² in cm²/sec², and SF3 prints it with five decimals.
                Select Case SE(36)
                    Case Is <= 0.0065
                        ' Example d = 0.003: PP = 226 × 0.003 = 0.678, shown as " 0.67800".
                        PP = 226 * SE(36)
                        SF3 = Format((PP), " ##0.00000")
                        PTEXT(5) = "ｄ ≦ 0.0065 cm"
                        PTEXT(6) = "ｕc  ＝ 226ｄ "
                        PTEXT(7) = "ｕc2"
                        PTEXT(8) = "ｕc2 ＝ 226ｄ "
                        PTEXT(9) = " ＝ 226 × " + PR(176)
                        PTEXT(11) = " ＝ " + SF3 + " cm  /sec"
                        PTEXT(12) = " ＝ " + SF3 + " cm2"
                        PTEXT(14) = " ＝ " + SF3 + " cm2 /sec2"
                        PTEXT(10) = "故に ｕc ＝ " + SF4 + " cm/sec"
                        PTEXT(13) = "ｕc ＝  " + PR(190) + " ｍ/sec"
                        PTEXT(15) = "故に "
                        ' These widths position the small superscripts. LINE2 (width of "ｕc2")
                        ' places the "2" after uc and is also where continuation lines start.
                        ' LINE4 and LINE5 come from PTEXT(12) and PTEXT(14), which are measured
                        ' but never drawn; they place the "2"s after "cm" and "sec" in PTEXT(11).
                        ' LINE6 is the width of "故に ".
                        TextSize = .MeasureString(PTEXT(7), FONTAP)
                        LINE2 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(8), FONTAP)
                        LINE3 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(12), FONTAP)
                        LINE4 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(14), FONTAP)
                        LINE5 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(15), FONTAP)
                        LINE6 = TextSize.Width
                    Case 0.0065 To 0.0565
                        ' Example d = 0.02: 0.02^(11/32) ≈ 0.2606, so PP ≈ 8.41 × 0.2606 ≈ 2.19.
                        PP = 8.41 * SE(36) ^ (11 / 32)
                        SF3 = Format((PP), " ##0.00000")
                        PTEXT(5) = "0.0065 cm ≦ ｄ ≦ 0.0565 cm"
                        PTEXT(6) = "ｕc  ＝ 8.41ｄ "
                        PTEXT(7) = "ｕc2"
                        PTEXT(8) = "ｕc2 ＝ 8.41ｄ "
                        PTEXT(9) = " ＝ 8.41 × " + PR(176)
                        PTEXT(11) = " ＝ " + SF3 + " cm  /sec"
                        PTEXT(12) = " ＝ " + SF3 + " cm2"
                        PTEXT(14) = " ＝ " + SF3 + " cm2 /sec2"
                        PTEXT(10) = "故に ｕc ＝ " + SF4 + " cm/sec"
                        PTEXT(13) = "ｕc ＝  " + PR(190) + " ｍ/sec"
                        PTEXT(15) = "故に "
                        TextSize = .MeasureString(PTEXT(7), FONTAP)
                        LINE2 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(8), FONTAP)
                        LINE3 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(12), FONTAP)
                        LINE4 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(14), FONTAP)
                        LINE5 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(15), FONTAP)
                        LINE6 = TextSize.Width
                        ' LINE7, the width of the numeric line, puts the second "11/32" just after
                        ' PR(176). The first exponent follows the coefficient on the formula line
                        ' at offset LINE3. LINE7 is set only in the two fractional-power branches,
                        ' which are the only ones drawing an exponent.
                        TextSize = .MeasureString(PTEXT(9), FONTAP)
                        LINE7 = TextSize.Width
                        .DrawString("11/32", FONTMP, Brushes.Black, X5 + LINE3, Y5 + 30, stringFormat03)
                        .DrawString("11/32", FONTMP, Brushes.Black, X5 + LINE2 + LINE7, Y5 + 62, stringFormat03)
                    Case 0.0565 To 0.118
                        ' Example d = 0.1: PP = 55 × 0.1 = 5.5, shown as " 5.50000".
                        PP = 55 * SE(36)
                        SF3 = Format((PP), " ##0.00000")
                        PTEXT(5) = "0.0565 cm ≦ ｄ ≦ 0.118 cm"
                        PTEXT(6) = "ｕc  ＝ 55.0ｄ "
                        PTEXT(7) = "ｕc2"
                        PTEXT(8) = "ｕc2 ＝ 55.0ｄ "
                        PTEXT(9) = " ＝ 55.0 × " + PR(176)
                        PTEXT(11) = " ＝ " + SF3 + " cm  /sec"
                        PTEXT(12) = " ＝ " + SF3 + " cm2"
                        PTEXT(14) = " ＝ " + SF3 + " cm2 /sec2"
                        PTEXT(10) = "故に ｕc ＝ " + SF4 + " cm/sec"
                        PTEXT(13) = "ｕc ＝  " + PR(190) + " ｍ/sec"
                        PTEXT(15) = "故に "
                        TextSize = .MeasureString(PTEXT(7), FONTAP)
                        LINE2 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(8), FONTAP)
                        LINE3 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(12), FONTAP)
                        LINE4 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(14), FONTAP)
                        LINE5 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(15), FONTAP)
                        LINE6 = TextSize.Width
                    Case 0.118 To 0.303
                        ' Example d = 0.2: 0.2^(31/32) ≈ 0.2103, so PP ≈ 134.6 × 0.2103 ≈ 28.31.
                        PP = 134.6 * SE(36) ^ (31 / 32)
                        SF3 = Format((PP), " ##0.00000")
                        PTEXT(5) = "0.118 cm ≦ ｄ ≦ 0.303 cm"
                        PTEXT(6) = "ｕc  ＝ 134.6ｄ "
                        PTEXT(7) = "ｕc2"
                        PTEXT(8) = "ｕc2 ＝ 134.6ｄ "
                        PTEXT(9) = " ＝ 134.6 × " + PR(176)
                        PTEXT(11) = " ＝ " + SF3 + " cm  /sec"
                        PTEXT(12) = " ＝ " + SF3 + " cm2"
                        PTEXT(14) = " ＝ " + SF3 + " cm2 /sec2"
                        PTEXT(10) = "故に ｕc ＝ " + SF4 + " cm/sec"
                        PTEXT(13) = "ｕc ＝  " + PR(190) + " ｍ/sec"
                        PTEXT(15) = "故に "
                        TextSize = .MeasureString(PTEXT(7), FONTAP)
                        LINE2 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(8), FONTAP)
                        LINE3 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(12), FONTAP)
                        LINE4 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(14), FONTAP)
                        LINE5 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(15), FONTAP)
                        LINE6 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(9), FONTAP)
                        LINE7 = TextSize.Width
                        .DrawString("31/32", FONTMP, Brushes.Black, X5 + LINE3, Y5 + 30, stringFormat03)
                        .DrawString("31/32", FONTMP, Brushes.Black, X5 + LINE2 + LINE7, Y5 + 62, stringFormat03)
                    Case Is >= 0.303
                        ' Reached only for d strictly above 0.303, since 0.303 itself matches the
                        ' previous case. Example d = 0.5 gives PP = 40.45.
                        PP = 80.9 * SE(36)
                        SF3 = Format((PP), " ##0.00000")
                        PTEXT(5) = "ｄ ≧ 0.303 cm"
                        PTEXT(6) = "ｕc  ＝ 80.9ｄ "
                        PTEXT(7) = "ｕc2"
                        PTEXT(8) = "ｕc2 ＝ 80.9ｄ "
                        PTEXT(9) = " ＝ 80.9 × " + PR(176)
                        PTEXT(11) = " ＝ " + SF3 + " cm  /sec"
                        PTEXT(12) = " ＝ " + SF3 + " cm2"
                        PTEXT(14) = " ＝ " + SF3 + " cm2 /sec2"
                        PTEXT(10) = "故に ｕc ＝ " + SF4 + " cm/sec"
                        PTEXT(13) = "ｕc ＝  " + PR(190) + " ｍ/sec"
                        PTEXT(15) = "故に "
                        TextSize = .MeasureString(PTEXT(7), FONTAP)
                        LINE2 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(8), FONTAP)
                        LINE3 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(12), FONTAP)
                        LINE4 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(14), FONTAP)
                        LINE5 = TextSize.Width
                        TextSize = .MeasureString(PTEXT(15), FONTAP)
                        LINE6 = TextSize.Width
                End Select

                ' Equation rows step by 32 units. Superscripts use the smaller FONTMP two units
                ' higher (Y5+30, Y5+94) so they sit raised. The final +192 moves past all six
                ' rows.
                .DrawString(PTEXT(5), FONTAP, Brushes.Black, X5, Y5)
                .DrawString(PTEXT(6), FONTAP, Brushes.Black, X5, Y5 + 32)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE2, Y5 + 30, stringFormat02)
                .DrawString(PTEXT(9), FONTAP, Brushes.Black, X5 + LINE2, Y5 + 64)
                .DrawString(PTEXT(11), FONTAP, Brushes.Black, X5 + LINE2, Y5 + 96)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE2 + LINE4 - 0, Y5 + 94, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE2 + LINE5 - 0, Y5 + 94, stringFormat02)
                .DrawString(PTEXT(10), FONTAP, Brushes.Black, X5, Y5 + 128)
                .DrawString(PTEXT(13), FONTAP, Brushes.Black, X5 + LINE6, Y5 + 160)
                Y5 = Y5 + 192
            Else
                ' Without the derivation, both result lines are shifted right by the width of "故に
                ' ". Their values therefore start in the same column as in the derivation branch.
                PTEXT(10) = "ｕc ＝ " + SF4 + " cm/sec"
                PTEXT(13) = "ｕc ＝  " + PR(190) + " ｍ/sec"
                PTEXT(15) = "故に "
                TextSize = .MeasureString(PTEXT(15), FONTAP)
                LINE6 = TextSize.Width
                .DrawString(PTEXT(10), FONTAP, Brushes.Black, X5 + LINE6, Y5)
                .DrawString(PTEXT(13), FONTAP, Brushes.Black, X5 + LINE6, Y5 + 32)
                Y5 = Y5 + 64
            End If
            .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
            .DrawString("ｕc", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
            .DrawString("：掃流限界流速（cm/sec）", FONTAP, Brushes.Black, 258, Y5)
            ' The grain-size row appears only with the derivation. The advance is 52 instead of
            ' 32, covering its extra 20-unit row.
            If SE(37) = 0 Then
                .DrawString("ｄ", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：土砂の平均粒径（cm）", FONTAP, Brushes.Black, 258, Y5 + 20)
                Y5 = Y5 + 52
            Else
                Y5 = Y5 + 32
            End If

            .DrawString("   2)　スクリーンの流入速度の可否", FONTAP, Brushes.Black, 116, Y5)
            ' Both comparison lines are built but only one is drawn; they differ only in ＞ versus
            ' ≦.
            PTEXT(3) = "        Ｖ ＝ " + PR(175) + " ｍ/sec ＞ ｕc＝ " + PR(190) + " ｍ/sec"
            PTEXT(4) = "        Ｖ ＝ " + PR(175) + " ｍ/sec ≦ ｕc＝ " + PR(190) + " ｍ/sec"
            Y5 = Y5 + 32
            ' SE(35) strictly greater than SE(50) selects the three-line warning and a 112
            ' advance. Equal or less selects the two-line acceptance and an 88 advance. Either way
            ' the final legend starts one row below the paragraph.
            If SE(35) > SE(50) Then
                .DrawString(PTEXT(3), FONTAP, Brushes.Black, X5, Y5)
                .DrawString("ストレーナに流入する流速が掃流限界流速を超えており、帯水層の砂粒子を移動", FONTAP, Brushes.Black, 178, Y5 + 32, stringFormat03)
                .DrawString("させ水と共に流入し、目詰まり状態となる可能性が高くスクリーンの形状等の見直しが", FONTAP, Brushes.Black, 162, Y5 + 56, stringFormat03)
                .DrawString("必要である。", FONTAP, Brushes.Black, 162, Y5 + 80, stringFormat03)
                Y5 = Y5 + 112
            Else
                .DrawString(PTEXT(4), FONTAP, Brushes.Black, X5, Y5)
                .DrawString("ストレーナに流入する流速が掃流限界流速以下であり、目詰り状態等の問題の発", FONTAP, Brushes.Black, 178, Y5 + 32, stringFormat03)
                .DrawString("生は少なく現形状で問題は無い。", FONTAP, Brushes.Black, 162, Y5 + 56, stringFormat03)
                Y5 = Y5 + 88
            End If
            .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5)
            .DrawString("Ｖ", FONTAP, Brushes.Black, 255, Y5, stringFormat02)
            .DrawString("：スクリーンの流入速度（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5)
            .DrawString("ｕc", FONTAP, Brushes.Black, 255, Y5 + 20, stringFormat02)
            .DrawString("：掃流限界流速（ｍm/sec）", FONTAP, Brushes.Black, 258, Y5 + 20)
        End With
    End Sub
End Class
