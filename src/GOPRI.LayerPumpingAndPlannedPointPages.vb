' Two PrintPage handlers of the form draw fixed-position report pages onto e.Graphics, sharing the
' page counter PNO, fonts FONTAP and FONTMP, string formats and many numeric arrays. Each one
' first counts the page and draws the common frame, then the content. The first page explains and
' tabulates the pumping rate per layer. D(0) picks either a log-radius formula backed by WRS or a
' well-function formula backed by WRT. The second page states how the planned groundwater position
' is chosen from Z(0), prints its coordinates, and draws a plan through PLAN and CENTER.
Imports System.Drawing.Drawing2D
Imports VB = Microsoft.VisualBasic

Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    '  PrintPage

    Private Sub PrintDocument24_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument24.PrintPage

        ' PNO goes up before PageNomber runs, so the number drawn belongs to this page. Each page
        ' of every document adds one.
        PNO = PNO + 1

        ' The border, date, page number and footer routines all draw on the same Graphics before
        ' any page content.
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics
            ' Str puts a leading space before a non-negative BPNON. The value sits near the
            ' bottom-left corner.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20.0!, 1100.0!)

            '   (4) 各層の揚水量

            Y5 = 100
            .DrawString("  (4)　各層の揚水量", FONTAP, Brushes.Black, 116.0!, Y5)
            ' D(0)=1 makes the text quote PR(42); any other value quotes PR(52). The same flag
            ' later picks the formula layout, the WRS or WRT array and the source of the
            ' permeability column.
            If D(0) = 1.0# Then
                DAT1 = "     （3）による掘削部全体の必要揚水量は全体水位を" & PR(42) & "ｍ低下させるのに要するものであり"
            Else
                DAT1 = "     （3）による掘削部全体の必要揚水量は全体水位を" & PR(52) & "ｍ低下させるのに要するものであり"
            End If
            DAT2 = "     各層毎の必要揚水量を下記に求める。この合計は掘削部全体の必要揚水量に概略一致"
            DAT3 = "     する。"
            .DrawString(DAT1, FONTAP, Brushes.Black, 116.0!, Y5 + 32)
            .DrawString(DAT2, FONTAP, Brushes.Black, 116.0!, Y5 + 52)
            .DrawString(DAT3, FONTAP, Brushes.Black, 116.0!, Y5 + 72)

            ' X5 anchors the formula. Numerator and denominator are centred by stringFormat01 at
            ' X5+164, above and below the fraction bar drawn at Y5+96.
            X5 = 188
            If D(0) = 1.0# Then
                Y5 = 124
                .DrawString("π・ｋ・（Ｈi   －ｈi   ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 80, stringFormat01)
                .DrawString("Ｑoi＝ ", FONTAP, Brushes.Black, X5 - 4, Y5 + 88)
                .DrawString("ｌｎ（Ｒ）－１／ｎｄ・ｌｎ（ｘ1・ｘ2・・・ｘｎ）", FONTAP, Brushes.Black, X5 + 164, Y5 + 96, stringFormat01)
                ' The squares are drawn separately in the smaller FONTMP. Their offsets follow the
                ' spacing of the numerator text, so editing that text means moving them too.
                .DrawString("2", FONTMP, Brushes.Black, X5 + 168, Y5 + 76)    '上付き文字色
                .DrawString("2", FONTMP, Brushes.Black, X5 + 210, Y5 + 76)    '上付き文字色
                .DrawLine(Pens.Black, X5 + 46, Y5 + 96, X5 + 282, Y5 + 96)

                J = 128
                .DrawString("ここに、", FONTAP, Brushes.Black, 184.0!, Y5 + J)
                .DrawString("Qoi", FONTAP, Brushes.Black, 255.0!, Y5 + J, stringFormat02)
                .DrawString("：各層の必要揚水量（m /min）", FONTAP, Brushes.Black, 258.0!, Y5 + J)
                .DrawString("3", FONTMP, Brushes.Black, 410.0!, Y5 + J)    '上付き文字色
                .DrawString("ｋ", FONTAP, Brushes.Black, 255.0!, Y5 + J + 20, stringFormat02)
                ' The k line tests EIKYO=1 while the R line tests EIKYO=0. Any other value gives
                ' the plain k text together with the per-layer R text.
                If EIKYO = 1.0# Then
                    .DrawString("：透水係数（ｍ/min）： 各層の透水係数", FONTAP, Brushes.Black, 258.0!, Y5 + J + 20)
                Else
                    .DrawString("：透水係数（ｍ/min）", FONTAP, Brushes.Black, 258.0!, Y5 + J + 20)
                End If
                J = J + 40
                .DrawString("Ｒ", FONTAP, Brushes.Black, 255.0!, Y5 + J, stringFormat02)
                If EIKYO = 0.0# Then
                    .DrawString("：影響半径（ｍ）：全体水位の低下に対する影響半径 ", FONTAP, Brushes.Black, 258.0!, Y5 + J)
                Else
                    .DrawString("：影響半径（ｍ）：各層毎の値", FONTAP, Brushes.Black, 258.0!, Y5 + J)
                End If
                .DrawString("Ｈi", FONTAP, Brushes.Black, 255.0!, Y5 + J + 20, stringFormat02)
                .DrawString("：影響半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 258.0!, Y5 + J + 20)
                .DrawString("ｈi", FONTAP, Brushes.Black, 255.0!, Y5 + J + 40, stringFormat02)
                .DrawString("：仮想井戸半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 258.0!, Y5 + J + 40)
                .DrawString("ｘｉ", FONTAP, Brushes.Black, 255.0!, Y5 + J + 60, stringFormat02)
                .DrawString("：排水計画で計画水位位置からｉ番目のウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 258.0!, Y5 + J + 60)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 255.0!, Y5 + J + 80, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 258.0!, Y5 + J + 80)
                ' J is 168 here, so Y5 becomes 124+168+112=404. That leaves about 32 units under
                ' the last legend row.
                Y5 = Y5 + J + 112
            Else
                ' The well-function branch places its first formula at Y5=120. It then resets Y5
                ' to the fixed value 252 for the u formula.
                Y5 = 120
                .DrawString(" Ｔ・（Ｈi－ｈi）", FONTAP, Brushes.Black, X5 + 88, Y5 + 84, stringFormat01)
                .DrawString("Ｑoi＝", FONTAP, Brushes.Black, X5, Y5 + 92)
                .DrawString(" 0.0796Ｗi(u)", FONTAP, Brushes.Black, X5 + 88, Y5 + 100, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 100, X5 + 146, Y5 + 100)
                Y5 = 252
                .DrawString("xi  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 70, Y5 - 2)    '上付き文字色
                .DrawString("ｕi ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)

                J = 48
                .DrawString("ここに、", FONTAP, Brushes.Black, 184.0!, Y5 + J)
                .DrawString("Ｑi", FONTAP, Brushes.Black, 243.0!, Y5 + J, stringFormat02)
                .DrawString("：各層の必要揚水量（m /min）", FONTAP, Brushes.Black, 246.0!, Y5 + J)
                .DrawString("3", FONTMP, Brushes.Black, 398.0!, Y5 + J)    '上付き文字色
                .DrawString("Ｔ", FONTAP, Brushes.Black, 243.0!, Y5 + J + 20, stringFormat02)
                .DrawString("：透水量係数（㎡/min） ＝　透水係数（ｋ）×帯水層厚さ（Ｈ）", FONTAP, Brushes.Black, 246.0!, Y5 + J + 20)
                .DrawString("Ｗi(u)", FONTAP, Brushes.Black, 243.0!, Y5 + J + 40, stringFormat02)
                .DrawString("：ｕiの井戸関数", FONTAP, Brushes.Black, 246.0!, Y5 + J + 40)
                .DrawString("Ｈi", FONTAP, Brushes.Black, 243.0!, Y5 + J + 60, stringFormat02)
                .DrawString("：影響半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 246.0!, Y5 + J + 60)
                .DrawString("ｈi", FONTAP, Brushes.Black, 243.0!, Y5 + J + 80, stringFormat02)
                .DrawString("：仮想井戸半径位置の水位高さ（ｍ）", FONTAP, Brushes.Black, 246.0!, Y5 + J + 80)
                .DrawString("ｓ", FONTAP, Brushes.Black, 243.0!, Y5 + J + 100, stringFormat02)
                ' Storage coefficient and pumping duration are printed from the strings PR(58) and
                ' PR(59).
                .DrawString("：貯留係数           ＝" & PR(58), FONTAP, Brushes.Black, 246.0!, Y5 + J + 100)
                .DrawString("ｔ", FONTAP, Brushes.Black, 243.0!, Y5 + J + 120, stringFormat02)
                .DrawString("：揚水継続時間（min） ＝" & PR(59), FONTAP, Brushes.Black, 246.0!, Y5 + J + 120)
                .DrawString("ｘｉ", FONTAP, Brushes.Black, 243.0!, Y5 + J + 140, stringFormat02)
                .DrawString("：排水計画で計画水位位置からｉ番目のウエルまでの距離（ｍ）", FONTAP, Brushes.Black, 246.0!, Y5 + J + 140)
                .DrawString("ｎｄ", FONTAP, Brushes.Black, 243.0!, Y5 + J + 160, stringFormat02)
                .DrawString("：ディープウエルの配置使用本数（本）", FONTAP, Brushes.Black, 246.0!, Y5 + J + 160)
                ' Y5 becomes 252+48+192=492, below the last legend row at J+160.
                Y5 = Y5 + J + 192
            End If
            .DrawString("  上記の式よりディ－プウェル各層毎の計算結果は下表のようになる。", FONTAP, Brushes.Black, 172.0!, Y5)
            Y5 = Y5 + 32

            ' The header band is 40 units tall, with two text rows at Y5+3 and Y5+23. Data rows
            ' begin at J3=Y5+40.
            .DrawLine(Pens.Black, 128, Y5, 712, Y5)
            J3 = Y5 + 40
            ' J2 is the number of layer rows. It is zero when C(0)=1 (or U(39)=1 in the other
            ' mode). Otherwise it counts layers 1 to HK(2) whose discharge at index I+10 is
            ' positive. Example: HK(2)=3 and WRS(11..13)=5,0,2 give J2=2.
            If D(0) = 1.0# Then
                If C(0) = 1.0# Then
                    J2 = 0
                Else
                    J2 = 0
                    For I = 1 To HK(2)
                        If WRS(I + 10) > 0.0# Then J2 = J2 + 1
                    Next I
                End If
            Else
                If U(39) = 1.0# Then
                    J2 = 0
                Else
                    J2 = 0
                    For I = 1 To HK(2)
                        If WRT(I + 10) > 0.0# Then J2 = J2 + 1
                    Next I
                End If
            End If

            ' This draws J2+2 lines, for J2 data rows plus the total row. With J2=2 the lines fall
            ' at Y5+40, +60, +80 and +100, and J4 ends at Y5+100, the table bottom.
            For I = 0 To J2 + 1
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 128, J4, 712, J4)
            Next I
            .DrawLine(Pens.Black, 128, Y5, 128, J4)
            .DrawLine(Pens.Black, 208, Y5, 208, J4)
            ' These three dividers stop 20 short, so the total row is open across the middle
            ' columns. That row holds the total label at 568 and the sum at 708.
            .DrawLine(Pens.Black, 304, Y5, 304, J4 - 20)
            .DrawLine(Pens.Black, 400, Y5, 400, J4 - 20)
            .DrawLine(Pens.Black, 520, Y5, 520, J4 - 20)
            .DrawLine(Pens.Black, 616, Y5, 616, J4)
            .DrawLine(Pens.Black, 712, Y5, 712, J4)
            .DrawString("層番号", FONTAP, Brushes.Black, 168.0!, Y5 + 13, stringFormat01)
            .DrawString("水位高", FONTAP, Brushes.Black, 256.0!, Y5 + 3, stringFormat01)
            .DrawString("計画水位高", FONTAP, Brushes.Black, 352.0!, Y5 + 3, stringFormat01)
            .DrawString("透水係数", FONTAP, Brushes.Black, 460.0!, Y5 + 3, stringFormat01)
            .DrawString("影響半径", FONTAP, Brushes.Black, 568.0!, Y5 + 3, stringFormat01)
            .DrawString("計算揚水量", FONTAP, Brushes.Black, 664.0!, Y5 + 3, stringFormat01)
            .DrawString("Ｈi(ｍ)", FONTAP, Brushes.Black, 256.0!, Y5 + 23, stringFormat01)
            .DrawString("ｈi(ｍ)", FONTAP, Brushes.Black, 352.0!, Y5 + 23, stringFormat01)
            .DrawString("Ki(m/min)", FONTAP, Brushes.Black, 460.0!, Y5 + 23, stringFormat01)
            .DrawString("Ri(m/min)", FONTAP, Brushes.Black, 568.0!, Y5 + 23, stringFormat01)
            .DrawString("Qoi(m /min)", FONTAP, Brushes.Black, 664.0!, Y5 + 23, stringFormat01)
            .DrawString("3", FONTMP, Brushes.Black, 667.0!, Y5 + 23, stringFormat01)    '上付き文字色
            .DrawString("合　計", FONTAP, Brushes.Black, 568.0!, J4 - 17, stringFormat01)

            ' Text baselines sit 3 units below each row line, so the first data row is drawn at
            ' J3+3.
            J5 = Y5 + 43
            ' QT1 adds the discharge of all HK(2) layers, including any skipped by the
            ' positive-value count. The printed total can therefore include layers with no row.
            QT1 = 0.0# : QT2 = 0.0# : ST1 = 0.0# : ST2 = 0.0#
            If D(0) = 1.0# Then
                J6 = 1241
                For I = 1 To HK(2)
                    QT1 = QT1 + WRS(I + 10)
                Next I
            Else
                J6 = 1261
                For I = 1 To HK(2)
                    QT1 = QT1 + WRT(I + 10)
                Next I
            End If
            BSE1 = Format(QT1, "###,##0.000")

            ' I1 and I2 are the layer numbers given special planned levels. MU starts at HK(0) and
            ' carries each planned level down as the next layer's level.
            I1 = HK(5) : I2 = HK(8) : MU = HK(0)
            ' Rows cover layers 1 to J2 in order, although J2 counted positive discharges anywhere
            ' among layers 1 to HK(2).
            For I = 1 To J2
                If D(0) = 1.0# Then
                    ' With D(0)=1 each layer shows its own permeability DT(I-1,1). Otherwise the
                    ' single HK(1) is repeated on every row.
                    BSE9 = Format(WRS(I), "###,##0.000")
                    BSE4 = Format(DT(I - 1, 1), "##0.0000000000") '透水係数
                Else
                    BSE9 = Format(WRT(I), "###,##0.000")
                    BSE4 = Format(HK(1), "##0.0000000000") '透水係数
                End If
                ' Layer I1 takes its planned level from HK(0)-HK(4), layer I2 lowers the running
                ' level by HK(9), and any other layer lowers it by DT(I-1,0). For example,
                ' HK(0)=10, HK(4)=2 and I1=1 gives layer 1 a level of 10.000 and a planned level
                ' of 8.000.
                If I = I1 Then
                    ML = HK(0) - HK(4)
                ElseIf I = I2 Then
                    ML = MU - HK(9)
                Else
                    ML = MU - DT(I - 1, 0)
                End If
                BSE2 = Format(MU, "###,##0.000") '水位高
                BSE3 = Format(ML, "###,##0.000") '計画水位高
                ' BSE2 is formatted before MU is overwritten, so each row shows its starting
                ' level. Continuing the example above, layer 2 (neither I1 nor I2) would show
                ' 8.000 and 8.000-DT(1,0).
                MU = ML
                If D(0) = 1.0# Then
                    BSE5 = Format(WRS(I), "###,##0.000") '影響半径
                    BSE6 = Format(WRS(I + 10), "###,##0.000") '計算揚水量
                Else
                    BSE5 = Format(WRT(I), "###,##0.000") '影響半径
                    BSE6 = Format(WRT(I + 10), "###,##0.000") '計算揚水量
                End If

                ' The layer name is centred in the first column. The numbers are right-aligned
                ' with stringFormat02, 4 units inside each column's right border (300 against 304,
                ' and so on).
                .DrawString("第" & CStr(I) & "層", FONTAP, Brushes.Black, 168.0!, J5, stringFormat01)
                .DrawString(BSE2, FONTAP, Brushes.Black, 300.0!, J5, stringFormat02)
                .DrawString(BSE3, FONTAP, Brushes.Black, 396.0!, J5, stringFormat02)
                .DrawString(BSE4, FONTAP, Brushes.Black, 516.0!, J5, stringFormat02)
                .DrawString(BSE5, FONTAP, Brushes.Black, 612.0!, J5, stringFormat02)
                .DrawString(BSE6, FONTAP, Brushes.Black, 708.0!, J5, stringFormat02)
                J6 = J6 + 7
                J5 = J5 + 20
            Next I

            ' After the loop J5 equals J3+J2*20+3, the baseline of the total row bounded by the
            ' last two horizontal lines.
            .DrawString(BSE1, FONTAP, Brushes.Black, 708.0!, J5, stringFormat02)

        End With
    End Sub

    Private Sub PrintDocument25_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument25.PrintPage

        ' The count and frame steps are the same as on the layer page, so page numbering continues
        ' across both documents.
        PNO = PNO + 1

        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20.0!, 1100.0!)

            '   計画地下水位の計画位置

            .DrawString("  4.　計画地下水位の計画位置", FONTAP, Brushes.Black, 116.0!, 100.0!)
            ' Z(0)=1 states the centroid of the deep-well layout, 2 the centroid of the
            ' excavation, and any other value an arbitrary position.
            If Z(0) = 1.0# Then
                .DrawString("       計画地下水位の計画位置をディープウエルを配置した平面形状の図心位置とする", FONTAP, Brushes.Black, 116.0!, 132.0!)
            ElseIf Z(0) = 2.0# Then
                .DrawString("       計画地下水位の計画位置を掘削部の平面形状の図心位置とする", FONTAP, Brushes.Black, 116.0!, 132.0!)
            Else
                .DrawString("       計画地下水位の計画位置を任意の位置とする", FONTAP, Brushes.Black, 116.0!, 132.0!)
            End If
            ' J2=2 gives three horizontal lines at 181, 201 and 221, which frame one header row
            ' and one data row.
            J2 = 2   ' データー行数
            J3 = 181    '１行目の行位置
            For I = 0 To J2
                J4 = J3 + I * 20
                .DrawLine(Pens.Black, 244, J4, 484, J4)
            Next I

            .DrawLine(Pens.Black, 244, J3, 244, J4)
            .DrawLine(Pens.Black, 292, J3, 292, J4)
            .DrawLine(Pens.Black, 388, J3, 388, J4)
            .DrawLine(Pens.Black, 484, J3, 484, J4)
            .DrawString("Ｐ：計画位置の座標(m)", FONTAP, Brushes.Black, 260.0!, 164.0!)
            .DrawString("位置", FONTAP, Brushes.Black, 268.0!, 184.0!, stringFormat01)
            .DrawString("Ｘ座標(m)", FONTAP, Brushes.Black, 340.0!, 184.0!, stringFormat01)
            .DrawString("Ｙ座標(m)", FONTAP, Brushes.Black, 436.0!, 184.0!, stringFormat01)
            J5 = 204
            I = 1
            J6 = 71
            .DrawString("Ｐ", FONTAP, Brushes.Black, 276.0!, J5, stringFormat02)
            ' PR(71) and PR(72) are drawn as the X and Y coordinates, right-aligned against the
            ' borders at 388 and 484.
            .DrawString(PR(J6), FONTAP, Brushes.Black, 384.0!, J5, stringFormat02)
            .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, 480.0!, J5, stringFormat02)

            ' The PLAN* fields are assigned immediately before PLAN and CENTER run, so these
            ' placement values are in force for this page's drawing.
            PLANX = 160 : PLANY = 1020 : PLANX1 = 550 : PLANY1 = 650 : PLANSIZEX = 450 : PLANSIZEY = 450
            Call PLAN(e.Graphics)
            Call CENTER(e.Graphics)
            ' The figure caption is drawn at a fixed y of 1048, near the bottom of the page.
            .DrawString("図－1.4.1　計画地下水位の計画位置", FONTAP, Brushes.Black, 252.0!, 1048.0!)

        End With

    End Sub
End Class
