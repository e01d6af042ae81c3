' Prints the report pages for the well layout used in groundwater pumping. Each PrintPage handler
' first increments the shared page counter PNO and draws the common frame, date, page number and
' footer. It then draws its own heading, coordinate table and plan figure. Coordinate tables read
' X/Y pairs from PR, starting at a fixed index per page. Plan figures are placed by assigning
' PLANX, PLANY, PLANX1, PLANY1, PLANSIZEX and PLANSIZEY just before PLAN and a marker routine
' (WELL, POINT or WELLRADIUS) are called. No handler sets HasMorePages, so each document prints
' exactly one page per print job.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deep-well position page: a heading with the well count D(13), a number/X/Y table with one
    ''' row per well, and the layout plan when the table is short enough.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        '================================================================
        '地下水揚水に伴う井戸の配置計画
        '================================================================
        PNO = PNO + 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("  3.　ディープウエル設置位置", FONTAP, Brushes.Black, 116, 100)
            PTEXT(2) = Format$(D(13), "      　　ディープウエル設置本数：Ｎ＝### 本")
            .DrawString(PTEXT(2), FONTAP, Brushes.Black, 116, 132)
            ' The loop draws D(13)+2 horizontal rules 20 units apart, giving one header row plus
            ' one row per well. For D(13)=3 the rules fall at 181, 201, 221, 241 and 261, and J4
            ' ends at 261, which is where the four vertical column lines stop.
            J2 = D(13) + 1 : J3 = 181
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 244, J4, 484, J4)
            Next
            .DrawLine(Pens.Black, 244, J3, 244, J4)
            .DrawLine(Pens.Black, 292, J3, 292, J4)
            .DrawLine(Pens.Black, 388, J3, 388, J4)
            .DrawLine(Pens.Black, 484, J3, 484, J4)
            .DrawString("ディープウエル設置位置の座標(m)", FONTAP, Brushes.Black, 260, 164)
            .DrawString("番号", FONTAP, Brushes.Black, 268, 184, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 340, 184, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 436, 184, stringFormat01)
            ' Well n takes its X from PR(718+2n) and its Y from PR(719+2n), so well 1 reads
            ' PR(720) and PR(721). Rows start at y=204, just below the header row's text at 184.
            J5 = 204 : J6 = 720
            For I = 1 To D(13)
                .DrawString(I, FONTAP, Brushes.Black, 276, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 384, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 480, J5, stringFormat02)
                J6 = J6 + 2 : J5 = J5 + 20
            Next
            ' With more than 18 wells, only the table is drawn on this page. With 18 or fewer, the
            ' plan is drawn below it.
            If D(13) > 18 Then
            Else
                PLANX = 160
                ' The vertical placement depends on D(5), not D(13). With D(5)=18 the plan uses
                ' PLANY=1020, PLANY1=600 and PLANSIZEY=450. With D(5)=10 it uses 956, 568 and 418.
                PLANY = 1020 - (18 - D(5)) * 8
                PLANX1 = 550
                PLANY1 = 600 - (18 - D(5)) * 4
                PLANSIZEX = 450
                PLANSIZEY = 450 - (18 - D(5)) * 4
                PLAN(e.Graphics)
                WELL(e.Graphics)
                .DrawString("図－1.3.1　ディープウエル設置位置", FONTAP, Brushes.Black, 252, PLANY + 28)
            End If


        End With
    End Sub

    ''' <summary>
    ''' Draws only the plan and the same caption as the deep-well page, with no table.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            ' Same formulas as the deep-well page but based on 40 instead of 18. D(5)=40 gives
            ' 1020, 600 and 450, and each unit below 40 raises PLANY by 8 and shrinks PLANY1 and
            ' PLANSIZEY by 4.
            PLANX = 160 : PLANY = 1020 - (40 - D(5)) * 8
            PLANX1 = 550 : PLANY1 = 600 - (40 - D(5)) * 4
            PLANSIZEX = 450 : PLANSIZEY = 450 - (40 - D(5)) * 4
            PLAN(e.Graphics)
            WELL(e.Graphics)
            .DrawString("図－1.3.1　ディープウエル設置位置", FONTAP, Brushes.Black, 252, PLANY + 28)
        End With
    End Sub

    ''' <summary>
    ''' Page for the positions where the water-level drop is checked. The table has one row per
    ''' point, D(16) in all, and is built the same way as the deep-well table.
    ''' </summary>
    Private Sub PrintDocument5_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument5.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("  5.　水位低下確認位置", FONTAP, Brushes.Black, 116, 100)
            PTEXT(3) = Format$(D(16), "      　　水位低下確認位置数：Ｎ＝### 箇所")
            .DrawString(PTEXT(3), FONTAP, Brushes.Black, 116, 132)
            J2 = D(16) + 1 : J3 = 181
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 244, J4, 484, J4)
            Next
            .DrawLine(Pens.Black, 244, J3, 244, J4)
            .DrawLine(Pens.Black, 292, J3, 292, J4)
            .DrawLine(Pens.Black, 388, J3, 388, J4)
            .DrawLine(Pens.Black, 484, J3, 484, J4)
            .DrawString("水位低下確認位置の座標(m)", FONTAP, Brushes.Black, 260, 164)
            .DrawString("番号", FONTAP, Brushes.Black, 268, 184, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 340, 184, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 436, 184, stringFormat01)
            ' Point n reads PR(92+2n) for X and PR(93+2n) for Y, so point 1 uses PR(94) and
            ' PR(95).
            J5 = 204 : J6 = 94
            For I = 1 To D(16)
                .DrawString(I, FONTAP, Brushes.Black, 276, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 384, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 480, J5, stringFormat02)
                J6 = J6 + 2 : J5 = J5 + 20
            Next
            ' The plan layout here is fixed rather than derived from D(5). The caption's y of 1048
            ' equals PLANY+28, matching the other pages.
            PLANX = 160 : PLANY = 1020
            PLANX1 = 550 : PLANY1 = 650
            PLANSIZEX = 450 : PLANSIZEY = 450
            PLAN(e.Graphics)
            POINT(e.Graphics)
            .DrawString("図－1.5.1　水位低下確認位置", FONTAP, Brushes.Black, 252, 1048)
        End With
    End Sub

    ''' <summary>
    ''' Section 2 page: how the virtual well radius is obtained, followed by a plan figure showing
    ''' that radius.
    ''' </summary>
    Private Sub PrintDocument6_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument6.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        DateTime(e.Graphics)
        PageNomber(e.Graphics)
        PageFootor(e.Graphics)
        ' Format$ fills the # and 0 placeholders and keeps the other characters as literal text.
        ' The " ／ 3.142" parts are appended after formatting, so their digits are never treated as
        ' placeholders.
        PTEXT(1) = Format$(D(10), "       仮想井戸半径：ｒ＝###,###,##0.000 m")
        PTEXT(40) = Format$(D(6), "ｒ ＝   Ａ／π    ＝     ###,###,##0.000") + " ／ 3.142"
        PTEXT(41) = Format$(D(8), "＝  ###,###,##0.000 m")
        PTEXT(42) = Format$(D(7), "ｒ ＝ Ｕ／2π ＝###,###,##0.000") + " ／(2×3.142)"
        PTEXT(43) = Format$(D(9), "＝  ###,###,##0.000 m")
        PTEXT(44) = Format$(D(10), "採用仮想井戸半径：ｒ ＝ ###,###,##0.000 m")
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            ' D(0)=1 selects the steady-state title. Any other value prints the unsteady-state
            ' title.
            If D(0) = 1 Then '定常状態
                .DrawString("§2.　定常状態の計算", FONTAP, Brushes.Black, 116, 100)
            Else
                .DrawString("§2.　非定常状態の計算", FONTAP, Brushes.Black, 116, 100)
            End If
            .DrawString("  1.　地下掘削部全体の必要揚水量", FONTAP, Brushes.Black, 116, 132)
            .DrawString("   (1)　仮想井戸半径", FONTAP, Brushes.Black, 116, 164)

            ' D(1) picks the explanation: 1 uses the entered radius, 2 uses the area, 3 uses the
            ' perimeter. Any other value shows both formulas plus the adopted radius.
            If D(1) = 1 Then '①が入力の場合
                .DrawString("       仮想井戸半径は、入力値を用いる。", FONTAP, Brushes.Black, 116, 196)
                .DrawString(PTEXT(1), FONTAP, Brushes.Black, 116, 228)

            ElseIf D(1) = 2 Then
                .DrawString("       仮想井戸半径は、図-2.1.1の範囲の面積から次式で計算する。", FONTAP, Brushes.Black, 116, 196)
                X5 = 188 : Y5 = 228
                .DrawString(PTEXT(40), FONTAP, Brushes.Black, X5, Y5)
                ' The square-root sign over "Ａ／π" is drawn as three segments (a short tick, a
                ' rising stroke and a bar) laid over the text of PTEXT(40).
                .DrawLine(Pens.Black, X5 + 32, Y5 + 11, X5 + 36, Y5 + 14)
                .DrawLine(Pens.Black, X5 + 36, Y5 + 14, X5 + 40, Y5)
                .DrawLine(Pens.Black, X5 + 40, Y5, X5 + 96, Y5)
                ' A second, longer root sign covers the numeric quotient further right on the same
                ' line.
                X5 = 268 : Y5 = 228
                .DrawLine(Pens.Black, X5 + 52, Y5 + 11, X5 + 56, Y5 + 14)
                .DrawLine(Pens.Black, X5 + 56, Y5 + 14, X5 + 60, Y5)
                .DrawLine(Pens.Black, X5 + 60, Y5, X5 + 192, Y5)
                .DrawString(PTEXT(41), FONTAP, Brushes.Black, 203, 260)
                .DrawString("ここに、", FONTAP, Brushes.Black, 188, 292)
                .DrawString("ｒ", FONTAP, Brushes.Black, 243, 292, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 246, 292)
                .DrawString("Ａ", FONTAP, Brushes.Black, 243, 312, stringFormat02)
                .DrawString("：地下掘削部の面積（㎡）", FONTAP, Brushes.Black, 246, 312)
            ElseIf D(1) = 3 Then
                .DrawString("       仮想井戸半径は、図-2.1.1の範囲の周長から次式で計算する。", FONTAP, Brushes.Black, 132, 196)
                .DrawString(PTEXT(42), FONTAP, Brushes.Black, 172, 228)
                .DrawString(PTEXT(43), FONTAP, Brushes.Black, 172, 260)
                .DrawString("ここに、", FONTAP, Brushes.Black, 188, 292)
                .DrawString("ｒ", FONTAP, Brushes.Black, 243, 292, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 246, 292)
                .DrawString("Ｕ", FONTAP, Brushes.Black, 243, 312, stringFormat02)
                .DrawString("：地下掘削部の周長（ｍ）", FONTAP, Brushes.Black, 246, 312)
            Else
                ' This branch repeats the area formula, adds the perimeter formula below it, then
                ' prints the adopted radius D(10) from PTEXT(44). The legend therefore moves down
                ' to y=392.
                .DrawString("       仮想井戸半径は、図-2.1.1の範囲の面積又は周長の大きい方から次式で計算する。", FONTAP, Brushes.Black, 132, 196)
                X5 = 188 : Y5 = 228
                .DrawString(PTEXT(40), FONTAP, Brushes.Black, X5, Y5)
                .DrawLine(Pens.Black, X5 + 32, Y5 + 11, X5 + 36, Y5 + 14)
                .DrawLine(Pens.Black, X5 + 36, Y5 + 14, X5 + 40, Y5)
                .DrawLine(Pens.Black, X5 + 40, Y5, X5 + 96, Y5)
                X5 = 268 : Y5 = 228
                .DrawLine(Pens.Black, X5 + 52, Y5 + 11, X5 + 56, Y5 + 14)
                .DrawLine(Pens.Black, X5 + 56, Y5 + 14, X5 + 60, Y5)
                .DrawLine(Pens.Black, X5 + 60, Y5, X5 + 192, Y5)
                .DrawString(PTEXT(41), FONTAP, Brushes.Black, 203, 260)
                .DrawString(PTEXT(42), FONTAP, Brushes.Black, 192, 296)
                .DrawString(PTEXT(43), FONTAP, Brushes.Black, 203, 328)
                .DrawString(PTEXT(44), FONTAP, Brushes.Black, 192, 360)
                .DrawString("ここに、", FONTAP, Brushes.Black, 188, 392)
                .DrawString("ｒ", FONTAP, Brushes.Black, 243, 392, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 246, 392)
                .DrawString("Ａ", FONTAP, Brushes.Black, 243, 412, stringFormat02)
                .DrawString("：地下掘削部の面積（㎡）", FONTAP, Brushes.Black, 246, 412)
                .DrawString("Ｕ", FONTAP, Brushes.Black, 243, 432, stringFormat02)
                .DrawString("：地下掘削部の周長（ｍ）", FONTAP, Brushes.Black, 246, 432)
            End If
            ' GraphicsCALC is called before the next lines, which read SSCALE.
            GraphicsCALC()
            ' The plan is shifted and shrunk by the gap between D(10) and D(21) horizontally and
            ' between D(10) and D(22) vertically, scaled by SSCALE. With D(10)=10, D(21)=6 and
            ' SSCALE=2, the offset is 8, giving PLANX=168, PLANX1=542 and PLANSIZEX=442.
            PLANX = 160 + Math.Abs(D(10) - D(21)) * SSCALE : PLANY = 1020 - Math.Abs(D(10) - D(22)) * SSCALE
            PLANX1 = 550 - Math.Abs(D(10) - D(21)) * SSCALE : PLANY1 = 550 - Math.Abs(D(10) - D(22)) * SSCALE
            PLANSIZEX = 450 - Math.Abs(D(10) - D(21)) * SSCALE : PLANSIZEY = 450 - Math.Abs(D(10) - D(22)) * SSCALE
            PLAN(e.Graphics)
            WELLRADIUS(e.Graphics)
            ' The caption's x follows PLANX and PLANX1, and its y is 28 below PLANY, so it moves
            ' with the shifted plan.
            .DrawString("図－2.1.1　仮想井戸", FONTAP, Brushes.Black, PLANX + (PLANX1 - 8) / 2, PLANY + 28, stringFormat01)
        End With
    End Sub
End Class
