' Three print-page handlers lay out pages of the deep-well drawdown report on the shared form.
' Each one advances the shared page counter PNO and draws the common frame, date, page number and
' footer before its own content. PrintDocument13 prints the section heading, a formula chosen by
' D(0) with its symbol legend, and a table of at most 18 wells read from PR. PrintDocument21
' continues that table from well 19, starting at the PR offsets where page 13 stopped.
' PrintDocument14 prints well coordinates and cumulative distances for all D(13) wells. Layout
' positions and row counts pass through shared fields (Y5, X5, X6, J2 to J7), which each handler
' overwrites.
Imports System.Drawing.Printing
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form
    Private Sub PrintDocument13_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument13.PrintPage
        ' The shared page counter advances once per printed page, before any of the page helpers
        ' are called.
        PNO = PNO + 1
        Call PrintArea(e.Graphics)                                          'エリア描画
        Call DateTime(e.Graphics)                                           '日付印字
        Call PageNomber(e.Graphics)                                         'ページ番号印字
        Call PageFootor(e.Graphics)
        With e.Graphics
            ' BPNON is printed at the bottom-left corner. Str gives a non-negative number a
            ' leading space.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("  6.　ディープウエル外壁位置での水位低下量", FONTAP, Brushes.Black, 116, 100)
            .DrawString("   (1)　各ディープウエルの外壁位置での水位低下量", FONTAP, Brushes.Black, 116, 132)
            ' D(0) = 1 selects the group-well formula, with the planned level in PR(129). Any
            ' other value selects the per-well superposition with the well function, using
            ' PR(261). The branch also fixes where the table reads drawdown results in PR: from
            ' 802 for the first, from 1002 for the second.
            If D(0) = 1 Then
                .DrawString("    計画水位 " & PR(129) & " m まで低下させた場合、各ディープウエルの外壁位置での水位低下量は、", FONTAP, Brushes.Black, 116, 164)
                .DrawString("    群井の式より求める。", FONTAP, Brushes.Black, 116, 184)
                ' C(0) = 1 draws the form with the 2π·k·B denominator. Otherwise the form with a
                ' hand-drawn square root is used.
                If C(0) = 1 Then
                    X5 = 188 : Y5 = 236 : X6 = 318
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5 + 76, Y5, stringFormat01)
                    .DrawString("Ｓｘ＝                 ・｛ｌｎ（Ｒ）－(１／ｎｄ)・ｌｎ（ｘ1・ｘ2・・・ｘｎ-1・ｒｗ）｝", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("２π・ｋ・Ｂ", FONTAP, Brushes.Black, X5 + 76, Y5 + 16, stringFormat01)
                    ' The fraction bar spans X5+40 to X5+112 and is centred under Qb at X5+76.
                    ' With X5 = 188 it runs from 228 to 300 at y = 252.
                    .DrawLine(Pens.Black, X5 + 40, Y5 + 16, X5 + 112, Y5 + 16)
                Else
                    X5 = 188 : Y5 = 236 : X6 = 260
                    .DrawString("Ｑｂ", FONTAP, Brushes.Black, X5 + 154, Y5, stringFormat01)
                    .DrawString("Ｓｘ＝ Ｈ－   Ｈ   － 　  　　　・｛ｌｎ（Ｒ）－(１／ｎｄ)・ｌｎ（ｘ1・ｘ2・・・ｘｎ-1・ｒｗ）｝", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("π・ｋ", FONTAP, Brushes.Black, X5 + 154, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 132, Y5 + 16, X5 + 176, Y5 + 16)
                    ' These three segments build the radical sign from X6 = 260. They are a short
                    ' down-right tick, a rising stroke to Y5-2, and an overline ending at X6+424 =
                    ' 684.
                    .DrawLine(Pens.Black, X6, Y5 + 28, X6 + 4, Y5 + 32)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 32, X6 + 8, Y5 - 2)
                    .DrawLine(Pens.Black, X6 + 8, Y5 - 2, X6 + 424, Y5 - 2)
                    ' The smaller FONTMP font sets the superscript 2 of the squared term.
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 98, Y5 + 4)
                End If
                .DrawString("Ｈｘ＝  Ｈ－Ｓｘ", FONTAP, Brushes.Black, X5, Y5 + 48)
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 80)
                .DrawString("Ｓｘ", FONTAP, Brushes.Black, 255, Y5 + 80, stringFormat02)
                .DrawString("：ディープウエルの外壁位置での水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 80)
                .DrawString("Ｈｘ", FONTAP, Brushes.Black, 255, Y5 + 100, stringFormat02)
                .DrawString("：井戸内水位（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 100)
                .DrawString("Ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 120, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエルの総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 120)
                .DrawString("ｘｉ", FONTAP, Brushes.Black, 255, Y5 + 140, stringFormat02)
                .DrawString("：水位低下を求めるウエルから他のウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 140)
                .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + 160, stringFormat02)
                .DrawString("：透水係数（ｍ/min）", FONTAP, Brushes.Black, 258, Y5 + 160)
                .DrawString("Ｂ", FONTAP, Brushes.Black, 255, Y5 + 180, stringFormat02)
                .DrawString("：被圧帯水層の厚さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 180)
                .DrawString("Ｒ", FONTAP, Brushes.Black, 255, Y5 + 200, stringFormat02)
                .DrawString("：影響半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 200)
                .DrawString("ｒｗ", FONTAP, Brushes.Black, 255, Y5 + 220, stringFormat02)
                .DrawString("：井戸半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 220)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255, Y5 + 240, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258, Y5 + 240)
                .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5 + 260, stringFormat02)
                .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 260)
                .DrawString("  上記の式より各ディープウエルの外壁位置での水位低下量と井戸内水位を求める", FONTAP, Brushes.Black, 172, Y5 + 292)
                .DrawString("と下表のようになる", FONTAP, Brushes.Black, 172, Y5 + 312)
                ' The table starts below the legend, at 236 + 344 = 580. J2 holds the well count.
                ' J6 points at the first X coordinate in PR, and J7 at the first drawdown result.
                Y5 = Y5 + 344
                J2 = D(13)
                J6 = 720 : J7 = 802
            Else
                .DrawString("    計画水位 " & PR(261) & " m まで低下させた場合、各ディープウエルの外壁位置での水位低下量は、", FONTAP, Brushes.Black, 116, 164)
                .DrawString("    各ディープウエルからの影響による水位低下量をウェル毎に求め、重ね合わせる。", FONTAP, Brushes.Black, 116, 184)
                ' This branch draws two stacked fractions. Sxi uses Y5 = 268, and ui uses Y5 =
                ' 316, reset below. The table top then lands at 316 + 324 = 640.
                X5 = 188 : Y5 = 268 : X6 = 318
                .DrawString("Ｓｘ ＝ ΣＳｘi", FONTAP, Brushes.Black, X5, 236)
                .DrawString("0.0796・Ｑｂi・Ｗi(u)", FONTAP, Brushes.Black, X5 + 114, Y5, stringFormat01)
                .DrawString("Ｓｘi＝", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("Ｔ", FONTAP, Brushes.Black, X5 + 114, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 184, Y5 + 16)
                Y5 = 316
                .DrawString("ｘi  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 - 2)
                .DrawString("ｕi  ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)
                .DrawString("Ｈｘ ＝  Ｈ－Ｓｘ", FONTAP, Brushes.Black, X5, Y5 + 48)
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 80)
                .DrawString("Ｓｘ", FONTAP, Brushes.Black, 255, Y5 + 80, stringFormat02)
                .DrawString("：ディープウエルの外壁位置での水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 80)
                .DrawString("Ｈｘ", FONTAP, Brushes.Black, 255, Y5 + 100, stringFormat02)
                .DrawString("：井戸内水位（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 100)
                .DrawString("Ｑｂi", FONTAP, Brushes.Black, 255, Y5 + 120, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエル1本当りの揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 120)
                .DrawString("ｘｉ", FONTAP, Brushes.Black, 255, Y5 + 140, stringFormat02)
                .DrawString("：水位低下を求めるウエルから他のウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 140)
                .DrawString("Ｔ", FONTAP, Brushes.Black, 255, Y5 + 160, stringFormat02)
                .DrawString("：透水量係数（㎡/min）", FONTAP, Brushes.Black, 258, Y5 + 160)
                .DrawString("Ｗi(u)", FONTAP, Brushes.Black, 255, Y5 + 180, stringFormat02)
                .DrawString("：ｕiの井戸関数", FONTAP, Brushes.Black, 258, Y5 + 180)
                .DrawString("ｓ", FONTAP, Brushes.Black, 255, Y5 + 200, stringFormat02)
                .DrawString("：貯留係数", FONTAP, Brushes.Black, 258, Y5 + 200)
                .DrawString("ｔ", FONTAP, Brushes.Black, 255, Y5 + 220, stringFormat02)
                .DrawString("：揚水継続時間（min）", FONTAP, Brushes.Black, 258, Y5 + 220)
                .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5 + 240, stringFormat02)
                .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 240)
                .DrawString("  上記の式より各ディープウエルの外壁位置での水位低下量と井戸内水位を求める", FONTAP, Brushes.Black, 172, Y5 + 272)
                .DrawString("と下表のようになる", FONTAP, Brushes.Black, 172, Y5 + 292)
                Y5 = Y5 + 324
                J2 = D(13)
                J6 = 720 : J7 = 1002
            End If
            ' The two-level header has a full-width top rule from 182 to 646. A second rule spans
            ' only the coordinate columns, 262 to 454, which are split into X and Y.
            .DrawLine(Pens.Black, 182, Y5, 646, Y5)
            .DrawLine(Pens.Black, 262, Y5 + 20, 454, Y5 + 20)
            ' The header is 40 px tall (two 20 px rows). J3 is its bottom edge, and each data row
            ' adds 20 px.
            J3 = Y5 + 40
            ' At most 18 rows fit under the formula. With D(13) = 25, for example, wells 1 to 18
            ' print here and wells 19 to 25 print on the PrintDocument21 page.
            If D(13) > 18 Then
                J2 = 18
            End If
            ' The loop draws J2+1 rules: the header bottom plus one per row. J4 ends at J3 +
            ' J2·20, which is where the vertical column lines stop.
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 182, J4, 646, J4)
            Next I
            .DrawLine(Pens.Black, 182, Y5, 182, J4)
            .DrawLine(Pens.Black, 262, Y5, 262, J4)
            .DrawLine(Pens.Black, 358, Y5 + 20, 358, J4)
            .DrawLine(Pens.Black, 454, Y5, 454, J4)
            .DrawLine(Pens.Black, 550, Y5, 550, J4)
            .DrawLine(Pens.Black, 646, Y5, 646, J4)
            .DrawString("ウエル番号", FONTAP, Brushes.Black, 222, Y5 + 13, stringFormat01)
            .DrawString("各ディープウエルの座標", FONTAP, Brushes.Black, 358, Y5 + 3, stringFormat01)
            .DrawString("井戸内水位", FONTAP, Brushes.Black, 502, Y5 + 3, stringFormat01)
            .DrawString("水位低下量", FONTAP, Brushes.Black, 598, Y5 + 3, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 310, Y5 + 23, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 406, Y5 + 23, stringFormat01)
            .DrawString("Ｈｘ(m)", FONTAP, Brushes.Black, 502, Y5 + 23, stringFormat01)
            .DrawString("Ｓｘ(m)", FONTAP, Brushes.Black, 598, Y5 + 23, stringFormat01)
            J5 = Y5 + 43
            ' Each row reads two PR values per well for X and Y (J6 step 2). It reads Hx and Sx
            ' from the first two slots of a five-value group per well (J7 step 5). Text sits 3 px
            ' below each row's top rule.
            For I = 1 To J2
                .DrawString(I, FONTAP, Brushes.Black, 230, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 354, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 450, J5, stringFormat02)
                .DrawString(PR(J7), FONTAP, Brushes.Black, 546, J5, stringFormat02)
                .DrawString(PR(J7 + 1), FONTAP, Brushes.Black, 642, J5, stringFormat02)
                J6 = J6 + 2
                J5 = J5 + 20
                J7 = J7 + 5
            Next I
        End With
    End Sub
    Private Sub PrintDocument21_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument21.PrintPage
        PNO = PNO + 1
        Call PrintArea(e.Graphics)                                          'エリア描画
        Call DateTime(e.Graphics)                                           '日付印字
        Call PageNomber(e.Graphics)                                         'ページ番号印字
        Call PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("  前記の式より各ディープウエルの外壁位置での水位低下量と井戸内水位を求める", FONTAP, Brushes.Black, 172, 100)
            .DrawString("と下表のようになる", FONTAP, Brushes.Black, 172, 120)
            If D(0) = 1 Then
                ' The offsets resume exactly after 18 wells: 756 = 720 + 18·2, 892 = 802 + 18·5
                ' and 1092 = 1002 + 18·5. With no formula on this page, the table starts high, at
                ' Y5 = 152.
                Y5 = 152 : J2 = D(13) - 18 : J6 = 756 : J7 = 892
            Else
                Y5 = 152 : J2 = D(13) - 18 : J6 = 756 : J7 = 1092
            End If
            .DrawLine(Pens.Black, 182, Y5, 646, Y5)
            .DrawLine(Pens.Black, 262, Y5 + 20, 454, Y5 + 20)
            J3 = Y5 + 40
            ' The row count is D(13) - 18. When D(13) is exactly 18, only the header-bottom rule
            ' is drawn and J4 equals J3.
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 182, J4, 646, J4)
            Next I
            .DrawLine(Pens.Black, 182, Y5, 182, J4)
            .DrawLine(Pens.Black, 262, Y5, 262, J4)
            .DrawLine(Pens.Black, 358, Y5 + 20, 358, J4)
            .DrawLine(Pens.Black, 454, Y5, 454, J4)
            .DrawLine(Pens.Black, 550, Y5, 550, J4)
            .DrawLine(Pens.Black, 646, Y5, 646, J4)
            .DrawString("ウエル番号", FONTAP, Brushes.Black, 222, Y5 + 13, stringFormat01)
            .DrawString("各ディープウエルの座標", FONTAP, Brushes.Black, 358, Y5 + 3, stringFormat01)
            .DrawString("井戸内水位", FONTAP, Brushes.Black, 502, Y5 + 3, stringFormat01)
            .DrawString("水位低下量", FONTAP, Brushes.Black, 598, Y5 + 3, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 310, Y5 + 23, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 406, Y5 + 23, stringFormat01)
            .DrawString("Ｈｘ(m)", FONTAP, Brushes.Black, 502, Y5 + 23, stringFormat01)
            .DrawString("Ｓｘ(m)", FONTAP, Brushes.Black, 598, Y5 + 23, stringFormat01)
            J5 = Y5 + 43
            For I = 1 To (D(13) - 18)
                ' Numbering continues from 19, matching the PR offsets that skip the first 18
                ' wells.
                .DrawString(I + 18, FONTAP, Brushes.Black, 230, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 354, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 450, J5, stringFormat02)
                .DrawString(PR(J7), FONTAP, Brushes.Black, 546, J5, stringFormat02)
                .DrawString(PR(J7 + 1), FONTAP, Brushes.Black, 642, J5, stringFormat02)
                J6 = J6 + 2
                J5 = J5 + 20
                J7 = J7 + 5
            Next I
        End With
    End Sub
    Private Sub PrintDocument14_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument14.PrintPage
        PNO = PNO + 1
        Call PrintArea(e.Graphics)                                          'エリア描画
        Call DateTime(e.Graphics)                                           '日付印字
        Call PageNomber(e.Graphics)                                         'ページ番号印字
        Call PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("水位低下量を求めるウエルから各ウエルまでの距離の累計", FONTAP, Brushes.Black, 182, 100)
            ' X5 = 182 keeps this table's left edge aligned with the other pages, and 182 + 464 =
            ' 646 keeps the right edge aligned too. The right-hand column spans X5+272 to X5+464,
            ' one merged column instead of the Hx and Sx pair.
            Y5 = 132 : X5 = 182
            .DrawLine(Pens.Black, X5, Y5, X5 + 464, Y5)
            .DrawLine(Pens.Black, X5 + 80, Y5 + 20, X5 + 272, Y5 + 20)
            ' J2 is set here but not read; the loops below use D(13) directly. All wells go on
            ' this one page, with no 18-row cap.
            J2 = D(13)
            J3 = Y5 + 40
            ' The loop draws D(13)+1 rules: the header bottom plus one per well. The last J4 sets
            ' the height of the vertical lines.
            For I = 0 To D(13)
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, X5, J4, X5 + 464, J4)
            Next I
            .DrawLine(Pens.Black, X5, Y5, X5, J4)
            .DrawLine(Pens.Black, X5 + 80, Y5, X5 + 80, J4)
            .DrawLine(Pens.Black, X5 + 176, Y5 + 20, X5 + 176, J4)
            .DrawLine(Pens.Black, X5 + 272, Y5, X5 + 272, J4)
            .DrawLine(Pens.Black, X5 + 464, Y5, X5 + 464, J4)
            .DrawString("ウエル番号", FONTAP, Brushes.Black, 222, Y5 + 13, stringFormat01)
            .DrawString("各ディープウエルの座標", FONTAP, Brushes.Black, 358, Y5 + 3, stringFormat01)
            .DrawString("各ウエルまでの累加距離", FONTAP, Brushes.Black, 560, Y5 + 3, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 310, Y5 + 23, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 406, Y5 + 23, stringFormat01)
            .DrawString("X1・X2・・・Xn", FONTAP, Brushes.Black, 560, Y5 + 23, stringFormat01)
            ' Coordinates start at PR(720), as on the drawdown pages. Cumulative distances start
            ' at PR(560), one value per well. Text here sits on the row's top rule (Y5+40), not 3
            ' px below it as on the other tables.
            J5 = Y5 + 40
            J6 = 720
            J7 = 560
            For I = 1 To D(13)
                .DrawString(I, FONTAP, Brushes.Black, 230, J5, stringFormat02)
                .DrawString(PR(J6), FONTAP, Brushes.Black, 354, J5, stringFormat02)
                .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 450, J5, stringFormat02)
                .DrawString(PR(J7), FONTAP, Brushes.Black, 642, J5, stringFormat02)
                J6 = J6 + 2
                J5 = J5 + 20
                J7 = J7 + 1
            Next I
        End With
    End Sub
End Class
