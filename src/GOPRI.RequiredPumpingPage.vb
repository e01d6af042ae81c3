' Prints one report page on the calculation of the pumping rate needed to lower groundwater to a
' planned level. The PrintPage handler raises the shared counter PNO, calls the page-frame
' helpers, then writes a heading, an explanatory sentence, a formula with its symbol legend, and a
' figure caption. D(0) chooses between a group-well formula, where C(0) picks one of two variants,
' and a well-by-well superposition formula. Z(0) chooses the printed wording of the planned
' position. Both D(0) branches set the PLAN* fields before PLAN, WELL and CENTER are called on the
' same Graphics.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' e.HasMorePages is never set here, so it keeps its default of False and the print job ends
    ''' after this one page.
    ''' </summary>
    Private Sub PrintDocument11_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument11.PrintPage

        '----------------------------------------
        '印刷処理（「PrintDocument11_PrintPage」イベントハンドラ）
        '----------------------------------------

        PNO = PNO + 1
        ' PNO is raised before these helpers run, so any of them that reads it sees this page's
        ' number rather than the previous one.
        Call PrintArea(e.Graphics)                              '印刷範囲
        Call DateTime(e.Graphics)                               '年月日表記処理
        Call PageNomber(e.Graphics)                             'ページ番号表記処理
        Call PageFootor(e.Graphics)                             'フッター表記処理


        With e.Graphics

            ' Str puts a leading space before a non-negative number, so the printed value sits one
            ' character to the right of x = 20.
            .DrawString(Str(BPNON), FONTAP, System.Drawing.Brushes.Black, 20, 1100)

            '---------------------------------------------------
            '　　式入り文字列の出力
            '---------------------------------------------------

            .DrawString("  5.　計画地下水位まで低下させるのに必要な揚水量の算定", FONTAP, System.Drawing.Brushes.Black, 116, 100)

            ' The D(0) = 1 branch prints the group-well formula and its sentence with PR(129); any
            ' other value falls through to the superposition branch, which uses PR(261) instead.
            If D(0) = 1 Then

                ' Z(0) = 1 and 2 name the centroid of the deep-well layout and of the excavation;
                ' any other value, including 0, prints the arbitrary-position wording.
                If Z(0) = 1 Then

                    .DrawString("       水位低下の計画位置をディープウエルを配置した平面形状の図心位置として計画水位", FONTAP, System.Drawing.Brushes.Black, 116, 132)
                    .DrawString("    " & PR(129) & "m まで低下させるのに必要な揚水量を群井の水位低下より求める。", FONTAP, System.Drawing.Brushes.Black, 116, 152)

                ElseIf Z(0) = 2 Then

                    .DrawString("       水位低下の計画位置を掘削部の平面形状の図心位置として計画水位 " & PR(129) & "m ", FONTAP, System.Drawing.Brushes.Black, 116, 132)
                    .DrawString("     まで低下させるのに必要な揚水量を群井の水位低下より求める。", FONTAP, System.Drawing.Brushes.Black, 116, 152)


                Else

                    .DrawString("       水位低下の計画位置を任意の位置として計画水位 " & PR(129) & "m まで低下させる", FONTAP, System.Drawing.Brushes.Black, 116, 132)
                    .DrawString("     のに必要な揚水量を群井の水位低下より求める。", FONTAP, System.Drawing.Brushes.Black, 116, 152)

                End If

                ' C(0) = 1 prints the form with aquifer thickness B and the matching B legend row
                ' further down; every other value prints the squared-head form without B.
                If C(0) = 1 Then

                    X5 = 188
                    Y5 = 188

                    ' The numerator and denominator share x = X5 + 164 = 352 and the same
                    ' stringFormat01, so they line up on each other above and below the fraction
                    ' bar.
                    .DrawString("２π・ｋ・Ｂ・（Ｈ－ｈ）", FONTAP, System.Drawing.Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑｂ＝ ", FONTAP, System.Drawing.Brushes.Black, X5, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, System.Drawing.Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)

                    ' With X5 = Y5 = 188 the bar runs from x = 234 to 470 at y = 204: the
                    ' numerator sits at y = 188, "Qb =" at 196 and the denominator at 204.
                    .DrawLine(System.Drawing.Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)

                Else

                    X5 = 188
                    Y5 = 188

                    ' The blank runs after H and h leave room for the small "2" exponents drawn
                    ' below in FONTMP.
                    .DrawString("π・ｋ・（Ｈ   －ｈ   ）", FONTAP, System.Drawing.Brushes.Black, X5 + 164, Y5, stringFormat01)
                    .DrawString("Ｑｂ＝ ", FONTAP, System.Drawing.Brushes.Black, X5, Y5 + 8)
                    .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, System.Drawing.Brushes.Black, X5 + 164, Y5 + 16, stringFormat01)


                    ' The exponents sit at x = 354 and 390, at y = 186, two units above the
                    ' numerator, so they read as superscripts of H and h.
                    .DrawString("2", FONTMP, System.Drawing.Brushes.Black, X5 + 166, Y5 - 2)
                    .DrawString("2", FONTMP, System.Drawing.Brushes.Black, X5 + 202, Y5 - 2)


                    .DrawLine(System.Drawing.Pens.Black, X5 + 46, Y5 + 16, X5 + 282, Y5 + 16)

                End If

                ' Legend rows are 20 units apart, starting at Y5 + 48 = 236; symbols are drawn at
                ' x = 255 with stringFormat02 and their descriptions start at 258.
                .DrawString("ここに、", FONTAP, System.Drawing.Brushes.Black, 184, Y5 + 48)

                .DrawString("Ｑｂ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエルの総揚水量（m3/min）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 48)

                .DrawString("ｘｉ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：排水計画で計画水位位置からｉ番目のウエルまでの距離（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 68)

                .DrawString("ｋ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：透水係数（ｍ/min）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 88)

                ' Y5 is moved so that the R row always lands 20 below the last row drawn. With B
                ' present, Y5 = 296, so B is at 296 and R at 316. Without B, Y5 = 276, so R is at
                ' 296, just under k at 276.
                If C(0) = 1 Then

                    .DrawString("Ｂ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 108, stringFormat02)
                    .DrawString("：被圧帯水層の厚さ（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 108)
                    Y5 = Y5 + 108

                Else

                    Y5 = Y5 + 88

                End If

                .DrawString("Ｒ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 20, stringFormat02)
                .DrawString("：影響半径（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 20)

                .DrawString("Ｈ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 40, stringFormat02)
                .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 40)

                .DrawString("ｈ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 60, stringFormat02)
                .DrawString("：仮想井戸半径位置（ｒ）の水位高（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 60)

                .DrawString("ｎｄ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 80, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 80)


                ' These placement values are assigned before PLAN is called at the end of the
                ' handler; the two D(0) branches differ only in PLANY1, which is 620 here and 550
                ' below.
                PLANX = 160
                PLANY = 1020
                PLANX1 = 550
                PLANY1 = 620
                PLANSIZEX = 450
                PLANSIZEY = 450

            Else

                ' Same three-way choice on Z(0) as above, but each sentence takes three lines, so
                ' the formula block that follows starts lower.
                If Z(0) = 1 Then

                    .DrawString("       水位低下の計画位置をディープウエルを配置した平面形状の図心位置として計画水", FONTAP, System.Drawing.Brushes.Black, 116, 132)
                    .DrawString("    位 " & PR(261) & " m まで低下させるのに必要な揚水量を各ウエルからの影響による水位低下量", FONTAP, System.Drawing.Brushes.Black, 116, 152)
                    .DrawString("    をウェル毎に求め、重ね合わせる。", FONTAP, System.Drawing.Brushes.Black, 116, 172)

                ElseIf Z(0) = 2 Then

                    .DrawString("       水位低下の計画位置を掘削部の平面形状の図心位置として計画水位 " & PR(261) & "m ", FONTAP, System.Drawing.Brushes.Black, 116, 132)
                    .DrawString("    まで低下させるのに必要な揚水量を各ウエルからの影響による水位低下量をウェル毎", FONTAP, System.Drawing.Brushes.Black, 116, 152)
                    .DrawString("    に求め、重ね合わせる。", FONTAP, System.Drawing.Brushes.Black, 116, 172)

                Else

                    .DrawString("       水位低下の計画位置を任意の位置として計画水位 " & PR(261) & "m まで低下させ", FONTAP, System.Drawing.Brushes.Black, 116, 132)
                    .DrawString("    るのに必要な揚水量を各ウエルからの影響による水位低下量をウェル毎に求め、", FONTAP, System.Drawing.Brushes.Black, 116, 152)
                    .DrawString("    重ね合わせる。", FONTAP, System.Drawing.Brushes.Black, 116, 172)

                End If


                ' With Y5 = 120 the Qbi fraction has its numerator at y = 204, "Qbi =" at 212, its
                ' denominator at 220 and its bar from x = 232 to 358 at y = 220.
                X5 = 188
                Y5 = 120

                .DrawString(" Ｔ・（Ｈ－ｈ）／ｎｄ", FONTAP, System.Drawing.Brushes.Black, X5 + 108, Y5 + 84, stringFormat01)


                .DrawString("Ｑｂi＝", FONTAP, System.Drawing.Brushes.Black, X5 - 8, Y5 + 92)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, System.Drawing.Brushes.Black, X5 + 108, Y5 + 100, stringFormat01)


                .DrawLine(System.Drawing.Pens.Black, X5 + 44, Y5 + 100, X5 + 170, Y5 + 100)

                ' Y5 is reset to an absolute 252 rather than offset, so the u formula's position
                ' does not depend on the Qbi fraction above it.
                Y5 = 252
                .DrawString("ｘi  ・ｓ", FONTAP, System.Drawing.Brushes.Black, X5 + 78, Y5, stringFormat01)
                ' The exponent at x = 262, y = 250 falls in the gap after xi in the numerator,
                ' which is drawn centred on x = 266.
                .DrawString("2", FONTMP, System.Drawing.Brushes.Black, X5 + 74, Y5 - 2)


                .DrawString("ｕi ＝ ", FONTAP, System.Drawing.Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, System.Drawing.Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)


                ' The bar for ui runs from x = 232 to 300 at y = 268, between the numerator at 252
                ' and the denominator at 268.
                .DrawLine(System.Drawing.Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)

                ' This legend runs from y = 300 for Qbi down to y = 460 for nd, in steps of 20,
                ' with no row for B or R.
                .DrawString("ここに、", FONTAP, System.Drawing.Brushes.Black, 184, Y5 + 48)
                .DrawString("Ｑｂi", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要な各ウエルの総揚水量（m3/min）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 48)

                .DrawString("ｘｉ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：排水計画で計画水位位置からｉ番目のウエルまでの距離（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 68)

                .DrawString("Ｔ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：透水量係数（㎡/min）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 88)

                .DrawString("Ｗi(u)", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 108, stringFormat02)
                .DrawString("：ｕiの井戸関数", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 108)

                .DrawString("Ｈ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 128, stringFormat02)
                .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 128)

                .DrawString("ｈ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 148, stringFormat02)
                .DrawString("：仮想井戸半径位置（ｒ）の水位高（ｍ）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 148)

                .DrawString("ｓ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 168, stringFormat02)
                .DrawString("：貯留係数", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 168)

                .DrawString("ｔ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 188, stringFormat02)
                .DrawString("：揚水継続時間（min）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 188)

                .DrawString("ｎｄ", FONTAP, System.Drawing.Brushes.Black, 255, Y5 + 208, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, System.Drawing.Brushes.Black, 258, Y5 + 208)

                PLANX = 160
                PLANY = 1020
                PLANX1 = 550
                ' PLANY1 is 550 in this branch; all the other placement values match the
                ' group-well branch.
                PLANY1 = 550
                PLANSIZEX = 450
                PLANSIZEY = 450

            End If

            ' The three helpers run in this order after every formula and legend line has been
            ' drawn, so anything they draw lands on top of that text where the two overlap.
            Call PLAN(e.Graphics)

            Call WELL(e.Graphics)

            Call CENTER(e.Graphics)

            ' The caption at y = 1048 sits just under PLANY = 1020 and above the value drawn at y
            ' = 1100.
            .DrawString("図－2.5.1　計画水位位置", FONTAP, System.Drawing.Brushes.Black, 220, 1048)

        End With

    End Sub

End Class
