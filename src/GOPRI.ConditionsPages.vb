' Prints the first two report pages of a deep-well dewatering design calculation from the form's
' shared state. PrintDocument1's handler sets fonts, page geometry and the page counter, then
' draws the header and a design-conditions table. The table has a steady-state and a
' non-steady-state layout, chosen by D(0), followed by VIEW and then HIATU or FUATU.
' PrintDocument2's handler continues the counter and prints the virtual-well-radius method, the
' shape coordinate table and a PLAN figure. Both handlers pass one Graphics to helpers and share
' placement through class fields, so layout values must be set before each helper call.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

#Region "グローバル宣言"
    ''' <summary>
    ''' Distance from the bottom of the margin box to the paper's bottom edge, recomputed on the
    ''' first page.
    ''' </summary>
    Private YYBOTTOM As Integer
    Private PAPERSIZEHEIGHT As Integer
    ''' <summary>
    ''' FONTMP, FONTSP and FONTAP are disposed and recreated on each first-page print, so they hold
    ''' a live font only after PrintDocument1 has printed at least once.
    ''' </summary>
    Private FONTMP As Font
    Private FONTSP As Font
    Private JRP, JR, WAKUSEN, PNO, SNO, J2, J6, J7, N1, N2, N3, N4, N5, N7, N8, N9, WELLR As Integer
    Private X5, Y5, X3, Y3, J3, J4, J5, N6, PLANX, PLANY, PLANX1, PLANY1, PLANSIZEX, PLANSIZEY, XSSCALE, YSSCALE As Single
    Private LINE1, LINE2, LINE3, LINE4, LINE5, LINE6, LINE7, LINE8, LINE9, LINE10, LINE11 As Single
    ''' <summary>
    ''' VB array bounds are upper indices, so LINEX(5) has six slots; the table code uses indices 1
    ''' to 5 as the five vertical rule positions.
    ''' </summary>
    Private VIEWX(13), VIEWY(10), LINEX(5), LINEY(5) As Single
    Private SVIEW(6), PLANXMIN, PLANYMIN, DWPXMIN, DWPYMIN, LMAX, QT1, QT2, ST1, ST2, MU, ML, K1, PP As Double
    ''' <summary>
    ''' PTEXT(1) carries the formatted radius sentence on the second page.
    ''' </summary>
    Private PTEXT(44) As String
    Private DAT1, DAT2, DAT3, SF1, SF2, SF3, SF4, SF5, SF6, SF7, SF8, Sf9, SF10, SF11 As String
    Private BSE1, BSE2, BSE3, BSE4, BSE5, BSE6, BSE9, GRAPPATH, GRAPPATH1 As String
#End Region

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        ' Resets the counter so that PrintDocument2's PNO += 1 yields 2; the second document
        ' therefore depends on this one printing first.
        PNO = 1
        stringFormat01.Alignment = StringAlignment.Center
        stringFormat02.Alignment = StringAlignment.Far
        stringFormat03.Alignment = StringAlignment.Near
        FONTST = FontDialog1.Font
        FONTA = FontDialogA.Font
        FONTB = FontDialogB.Font
        FONTC = FontDialogC.Font
        ' Disposing before replacement releases the previous page's font handles instead of
        ' leaving one set per print run.
        If FONTAP IsNot Nothing Then FONTAP.Dispose()
        If FONTSP IsNot Nothing Then FONTSP.Dispose()
        If FONTMP IsNot Nothing Then FONTMP.Dispose()
        FONTAP = New Font("MS UI Gothic", 11, FontStyle.Regular)
        FONTSP = New Font("MS UI Gothic", 14, FontStyle.Regular)
        FONTMP = New Font("MS UI Gothic", 9, FontStyle.Regular)
        ' The drawing frame is the margin box grown by 20 units on every side. For a left margin
        ' of 100 and a width of 627, XXTOP is 80 and XXWIDTH is 667.
        XXTOP = e.MarginBounds.Left - 20
        YYTOP = e.MarginBounds.Top - 20
        XXWIDTH = e.MarginBounds.Width + 40
        YYHEIGHT = e.MarginBounds.Height + 40
        PAPERSIZEWIDTH = e.PageSettings.PaperSize.Width
        PAPERSIZEHEIGHT = e.PageSettings.PaperSize.Height
        ' Paper width minus left margin minus margin width gives the right margin. For paper width
        ' 827, left 100 and width 627, the result is 100.
        XXBOTTOM = e.PageSettings.PaperSize.Width - e.MarginBounds.Left - e.MarginBounds.Width
        YYBOTTOM = e.PageSettings.PaperSize.Height - e.MarginBounds.Top - e.MarginBounds.Height
        With e.Graphics
            PrintArea(e.Graphics)
            DateTime(e.Graphics)
            PageNomber(e.Graphics)
            PageFootor(e.Graphics)
            ' Str puts a leading space before non-negative numbers, which shifts this text one
            ' character right.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("***　ディープウエル工法の設計計算　***", FONTSP, Brushes.Black, 100, 100)
            .DrawString(" **　工事名：" & TITLE & " **", FONTAP, Brushes.Black, 100, 140)
            .DrawString("§1.　設計条件", FONTAP, Brushes.Black, 116, 172)
            .DrawString("  1.　地層・地下水状態", FONTAP, Brushes.Black, 116, 204)
            ' D(0) = 1 picks the steady-state sentence and table; 2 picks the non-steady one. Any
            ' other value draws no sentence here, but it still falls into the non-steady table
            ' below.
            If D(0) = 1 Then
                If C(0) = 1 Then
                    .DrawString("      定常時（平衡状態）被圧地下水状態について設計する。", FONTAP, Brushes.Black, 116, 236)
                Else
                    .DrawString("      定常時（平衡状態）不圧地下水状態について設計する。", FONTAP, Brushes.Black, 116, 236)
                End If
            ElseIf D(0) = 2 Then
                If U(39) = 1 Then
                    .DrawString("      非定常時（非平衡状態）被圧地下水状態について設計する。", FONTAP, Brushes.Black, 116, 236)
                Else
                    .DrawString("      非定常時（非平衡状態）不圧地下水状態について設計する。", FONTAP, Brushes.Black, 116, 236)
                End If
            End If
            ' Rows are 32 units tall with text drawn 8 below each rule. The header is at 276, and
            ' the data rows run from 308 down.
            If D(0) = 1 Then
                LINEX(1) = 132
                LINEX(2) = 420
                LINEX(3) = 468
                LINEX(4) = 532
                LINEX(5) = 660
                ' Twelve rules from 268 to 620 make eleven rows: the header and ten data rows at
                ' 308 through 596.
                For I = 0 To 352 Step 32
                    .DrawLine(Pens.Black, LINEX(1), I + 268, LINEX(5), I + 268)
                Next I
                For I = 1 To 5
                    .DrawLine(Pens.Black, LINEX(I), 268, LINEX(I), 620)
                Next I
                ' Centred headers sit at the midpoints of adjacent LINEX pairs. For example, (132
                ' + 420) / 2 = 276 is the centre of the item column.
                .DrawString("項　　　　　　　　 目", FONTAP, Brushes.Black, (LINEX(1) + LINEX(2)) / 2, 276, stringFormat01)
                .DrawString("記号", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 276, stringFormat01)
                .DrawString("単位", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 276, stringFormat01)
                .DrawString("数　 　 値", FONTAP, Brushes.Black, (LINEX(4) + LINEX(5)) / 2, 276, stringFormat01)
                .DrawString("地表面から初期水位までの深さ", FONTAP, Brushes.Black, LINEX(1) + 8, 308)
                .DrawString("GL", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 308, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 308, stringFormat01)
                .DrawString("初期水位から帯水層下端までの深さ", FONTAP, Brushes.Black, LINEX(1) + 8, 340)
                .DrawString("Ｈ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 340, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 340, stringFormat01)
                .DrawString("帯水層の厚さ", FONTAP, Brushes.Black, LINEX(1) + 8, 372)
                .DrawString("Ｂ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 372, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 372, stringFormat01)
                .DrawString("計画水位低下量", FONTAP, Brushes.Black, LINEX(1) + 8, 404)
                .DrawString("Ｓ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 404, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 404, stringFormat01)
                .DrawString("井戸の半径", FONTAP, Brushes.Black, LINEX(1) + 8, 436)
                .DrawString("Ro", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 436, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 436, stringFormat01)
                .DrawString("フィルター長(ウエル内への流入部分長さ)", FONTAP, Brushes.Black, LINEX(1) + 8, 468)
                .DrawString("FL", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 468, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 468, stringFormat01)
                .DrawString("井戸効率", FONTAP, Brushes.Black, LINEX(1) + 8, 500)
                .DrawString("ξ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 500, stringFormat01)

                ' If C(0) is not 1 and SANTEI is neither 0 nor 1, the permeability row gets no
                ' label, though its symbol, unit and value still print.
                If C(0) = 1 Or SANTEI = 0 Then
                    .DrawString("透水係数(帯水層全体の加重平均値)", FONTAP, Brushes.Black, LINEX(1) + 8, 532)
                ElseIf SANTEI = 1 Then
                    .DrawString("透水係数(水位低下計画範囲加重平均値)", FONTAP, Brushes.Black, LINEX(1) + 8, 532)
                End If
                .DrawString("ｋ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 532, stringFormat01)
                .DrawString("m /min", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 532, stringFormat01)
                .DrawString("貯留係数", FONTAP, Brushes.Black, LINEX(1) + 8, 564)
                .DrawString("ｓ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 564, stringFormat01)

                .DrawString("揚水安全率", FONTAP, Brushes.Black, LINEX(1) + 8, 596)
                .DrawString("ｆ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 596, stringFormat01)

                ' PR(39) through PR(48) are ten values placed at J = 308, 340, up to 596, one per
                ' data row. They are right-aligned 8 units inside the last rule at 660.
                J = 308
                For I = 39 To 48
                    .DrawString(PR(I), FONTAP, Brushes.Black, LINEX(5) - 8, J, stringFormat02)
                    J = J + 32
                Next I
                ' VIEW runs first. HIATU or FUATU is then chosen by the same C(0) test that picked
                ' the opening sentence, so the text and figure agree.
                VIEW(e.Graphics)
                If C(0) = 1 Then
                    HIATU(e.Graphics)
                Else
                    FUATU(e.Graphics)
                End If
            Else
                LINEX(1) = 132
                LINEX(2) = 420
                LINEX(3) = 468
                LINEX(4) = 532
                LINEX(5) = 660
                ' Fourteen rules from 268 to 684 give the header plus twelve data rows (308 to
                ' 660). This layout adds drawdown-in-well and pumping-duration rows.
                For I = 0 To 416 Step 32
                    .DrawLine(Pens.Black, LINEX(1), I + 268, LINEX(5), I + 268)
                Next I
                For I = 1 To 5
                    .DrawLine(Pens.Black, LINEX(I), 268, LINEX(I), 684)
                Next I
                .DrawString("項　　　　　　　　 目", FONTAP, Brushes.Black, (LINEX(1) + LINEX(2)) / 2, 276, stringFormat01)
                .DrawString("記号", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 276, stringFormat01)
                .DrawString("単位", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 276, stringFormat01)
                .DrawString("数　 　 値", FONTAP, Brushes.Black, (LINEX(4) + LINEX(5)) / 2, 276, stringFormat01)
                .DrawString("地表面から初期水位までの深さ", FONTAP, Brushes.Black, LINEX(1) + 8, 308)
                .DrawString("GL", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 308, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 308, stringFormat01)
                .DrawString("初期水位から帯水層下端までの深さ", FONTAP, Brushes.Black, LINEX(1) + 8, 340)
                .DrawString("Ｈ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 340, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 340, stringFormat01)
                .DrawString("帯水層の厚さ", FONTAP, Brushes.Black, LINEX(1) + 8, 372)
                .DrawString("Ｂ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 372, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 372, stringFormat01)
                .DrawString("計画水位低下量", FONTAP, Brushes.Black, LINEX(1) + 8, 404)
                .DrawString("Ｓ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 404, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 404, stringFormat01)
                .DrawString("井戸の半径", FONTAP, Brushes.Black, LINEX(1) + 8, 436)
                .DrawString("Ro", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 436, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 436, stringFormat01)
                .DrawString("ディープウエル内の水位降下量", FONTAP, Brushes.Black, LINEX(1) + 8, 468)
                .DrawString("SW", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 468, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 468, stringFormat01)
                .DrawString("フィルター長(ウエル内への流入部分長さ)", FONTAP, Brushes.Black, LINEX(1) + 8, 500)
                .DrawString("FL", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 500, stringFormat01)
                .DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 500, stringFormat01)
                .DrawString("井戸効率", FONTAP, Brushes.Black, LINEX(1) + 8, 532)
                .DrawString("ξ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 532, stringFormat01)
                ' Here U(39) replaces C(0) as the first test. The label is missing when U(39) is
                ' not 1 and SANTEI is neither 0 nor 1.
                If U(39) = 1 Or SANTEI = 0 Then
                    .DrawString("透水係数(帯水層全体の加重平均値)", FONTAP, Brushes.Black, LINEX(1) + 8, 564)
                ElseIf SANTEI = 1 Then
                    .DrawString("透水係数(水位低下計画範囲加重平均値)", FONTAP, Brushes.Black, LINEX(1) + 8, 564)
                End If
                .DrawString("ｋ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 564, stringFormat01)
                .DrawString("m /min", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 564, stringFormat01)
                .DrawString("貯留係数", FONTAP, Brushes.Black, LINEX(1) + 8, 596)
                .DrawString("ｓ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 596, stringFormat01)
                .DrawString("揚水継続時間", FONTAP, Brushes.Black, LINEX(1) + 8, 628)
                .DrawString("ｔ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 628, stringFormat01)
                .DrawString("min", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, 628, stringFormat01)
                .DrawString("揚水安全率", FONTAP, Brushes.Black, LINEX(1) + 8, 660)
                .DrawString("ｆ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, 660, stringFormat01)
                ' The first three values come from PR(50), PR(51) and PR(398). PR(52) to PR(60)
                ' then fill the nine rows from 404 to 660 in 32-unit steps.
                .DrawString(PR(50), FONTAP, Brushes.Black, LINEX(5) - 8, 308, stringFormat02)
                .DrawString(PR(51), FONTAP, Brushes.Black, LINEX(5) - 8, 340, stringFormat02)
                .DrawString(PR(398), FONTAP, Brushes.Black, LINEX(5) - 8, 372, stringFormat02)
                J = 404
                For I = 52 To 60
                    .DrawString(PR(I), FONTAP, Brushes.Black, LINEX(5) - 8, J, stringFormat02)
                    J = J + 32
                Next I
                VIEW(e.Graphics)
                ' Uses the same U(39) test as the sentence printed at 236.
                If U(39) = 1 Then
                    HIATU(e.Graphics)
                Else
                    FUATU(e.Graphics)
                End If
            End If
            ' The caption is centred at x = 380 via stringFormat01, below the figures drawn by the
            ' helpers.
            .DrawString("図－1.1.1　模　式　図", FONTAP, Brushes.Black, 380, 1056, stringFormat01)
        End With
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' Continues from the value PrintDocument1 set, so printing this document alone leaves PNO
        ' one past whatever it last held.
        PNO += 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("  2.　仮想井戸半径・形状範囲", FONTAP, Brushes.Black, 116, 100)
            ' The custom format embeds the label around a grouped three-decimal number. For
            ' example, D(10) = 1234.5 gives "1,234.500" between the label and " m".
            PTEXT(1) = Format(D(10), "      仮想井戸半径：ｒ＝###,###,##0.000 m")
            ' Each method branch sets J, the y of the radius line, just below its own explanation;
            ' the coordinate table is laid out from J. D(1) = 1 states that the input value is
            ' used; 2 uses area, 3 uses perimeter, and anything else shows both.
            If D(1) = 1 Then
                .DrawString("      仮想井戸半径は、入力値を用いる。", FONTAP, Brushes.Black, 116, 132)
                J = 164
            ElseIf D(1) = 2 Then
                .DrawString("      仮想井戸半径は、図-1.2.1の範囲の面積から次式で計算する。", FONTAP, Brushes.Black, 116, 132)
                .DrawString("ｒ ＝  　 Ａ／π", FONTAP, Brushes.Black, 188, 164)
                .DrawString("ここに、", FONTAP, Brushes.Black, 188, 196)
                .DrawString("ｒ", FONTAP, Brushes.Black, 243, 196, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 246, 196)
                .DrawString("Ａ", FONTAP, Brushes.Black, 243, 216, stringFormat02)
                .DrawString("：地下掘削部の面積（㎡）", FONTAP, Brushes.Black, 246, 216)
                ' These three strokes draw a square-root sign over "Ａ／π" to complete the area
                ' formula.
                .DrawLine(Pens.Black, 224, 175, 228, 178)
                .DrawLine(Pens.Black, 228, 178, 232, 164)
                .DrawLine(Pens.Black, 232, 164, 298, 164)
                J = 248
            ElseIf D(1) = 3 Then
                .DrawString("       仮想井戸半径は、図-1.2.1の範囲の周長から次式で計算する。", FONTAP, Brushes.Black, 116, 132)
                .DrawString("ｒ ＝  Ｕ／２π", FONTAP, Brushes.Black, 188, 164)
                .DrawString("ここに、", FONTAP, Brushes.Black, 188, 196)
                .DrawString("ｒ", FONTAP, Brushes.Black, 243, 196, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 246, 196)
                .DrawString("Ｕ", FONTAP, Brushes.Black, 243, 216, stringFormat02)
                .DrawString("：地下掘削部の周長（ｍ）", FONTAP, Brushes.Black, 246, 216)
                J = 248
            Else
                .DrawString("       仮想井戸半径は、図-1.2.1の範囲の面積又は周長の大きい方から次式で計算する。", FONTAP, Brushes.Black, 116, 132)
                .DrawString("ｒ ＝  　 Ａ／π", FONTAP, Brushes.Black, 188, 164)
                .DrawString("ｒ ＝  Ｕ／２π", FONTAP, Brushes.Black, 188, 196)
                .DrawString("ここに、", FONTAP, Brushes.Black, 188, 228)
                .DrawString("ｒ", FONTAP, Brushes.Black, 243, 228, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 246, 228)
                .DrawString("Ａ", FONTAP, Brushes.Black, 243, 248, stringFormat02)
                .DrawString("：地下掘削部の面積（㎡）", FONTAP, Brushes.Black, 246, 248)
                .DrawString("Ｕ", FONTAP, Brushes.Black, 243, 268, stringFormat02)
                .DrawString("：地下掘削部の周長（ｍ）", FONTAP, Brushes.Black, 246, 268)
                .DrawLine(Pens.Black, 224, 175, 228, 178)
                .DrawLine(Pens.Black, 228, 178, 232, 164)
                .DrawLine(Pens.Black, 232, 164, 298, 164)
                J = 300
            End If
            .DrawString(PTEXT(1), FONTAP, Brushes.Black, 132, J)

            ' J2 + 1 rules spaced 20 apart make a header row plus D(5) point rows. With D(5) = 4,
            ' six rules run from J3 to J3 + 100. With D(5) = 0, only the header box is drawn.
            J2 = D(5) + 1
            J3 = J + 65
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 244, J4, 484, J4)
            Next I
            ' J4 still holds the y of the last rule from the loop, so the four column rules span
            ' exactly the drawn rows.
            .DrawLine(Pens.Black, 244, J3, 244, J4)
            .DrawLine(Pens.Black, 292, J3, 292, J4)
            .DrawLine(Pens.Black, 388, J3, 388, J4)
            .DrawLine(Pens.Black, 484, J3, 484, J4)
            .DrawString("形状範囲の座標(m)", FONTAP, Brushes.Black, 364, J + 48, stringFormat01)
            .DrawString("番号", FONTAP, Brushes.Black, 268, J + 68, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 340, J + 68, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 436, J + 68, stringFormat01)
            ' Point rows start 88 below J, which is 20 under the header text at J + 68.
            J5 = J + 88
            ' Coordinates are stored in pairs starting at PR(14): point n reads PR(12 + 2n) for X
            ' and PR(13 + 2n) for Y. Point 3, for example, uses PR(18) and PR(19).
            J6 = 14
            For I = 1 To D(5)
                ' The integer counter is implicitly converted to text for the number column.
                .DrawString(I, FONTAP, Brushes.Black, 276, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 384, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 480, J5, stringFormat02)
                J6 = J6 + 2
                J5 = J5 + 20
            Next I
            PLANX = 200
            ' The figure's base moves up 12 units for each point fewer than 12: D(5) = 12 gives
            ' 1020, and D(5) = 4 gives 924. More than 12 points pushes it below 1020.
            PLANY = 1020 - (12 - D(5)) * 12
            ' Six or more points lower PLANY1 from 500 to 400; the size stays 300 by 300 either
            ' way.
            If D(5) < 6 Then
                PLANX1 = 500
                PLANY1 = 500
                PLANSIZEX = 300
                PLANSIZEY = 300
            Else
                PLANX1 = 500
                PLANY1 = 400
                PLANSIZEX = 300
                PLANSIZEY = 300
            End If


            ' PLANX, PLANY, PLANX1, PLANY1 and PLANSIZEX/Y are assigned just before this call,
            ' which takes only the Graphics. Nothing else in this file reads them.
            PLAN(e.Graphics)

            If D(1) = 1 Then
                ' The caption is placed 28 units below PLANY, so it follows the figure's shifted
                ' position.
                .DrawString("図－1.2.1　形状範囲", FONTAP, Brushes.Black, 300, PLANY + 28)
            Else

                .DrawString("図－1.2.1　形状範囲", FONTAP, Brushes.Black, 300, PLANY + 28)
            End If


        End With
    End Sub

End Class
