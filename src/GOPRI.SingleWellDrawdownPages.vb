' Two print-page handlers on the GOPRI form draw the report pages for drawdown when the whole
' excavation is treated as one well. The first handler draws a formula and its legend, choosing
' one of three layouts from D(0) and C(0), then draws a 40-row table of distances and drawdowns
' read from PR. The second handler sets table coordinates in LINEX and LINEY, draws labels from
' PR, and loads SVIEW and PTEXT from C or U before calling GraphicsCALCSUII and SUII. Both rely on
' shared form state: the PNO page counter, the fonts, the two string formats and the global
' arrays.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form

    Private Sub PrintDocument9_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument9.PrintPage
        ' PNO is incremented before the header and footer helpers are called, so the count already
        ' includes this page when they run.
        PNO = PNO + 1
        PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics
            .DrawString(STR(BPNON), FONTAP, Brushes.Black, 20, 1100)

            .DrawString("  4.　単一井戸とみなした場合の水位低下分布", FONTAP, Brushes.Black, 116, 100)
            .DrawString("       掘削部全体を単一井戸とみなした場合の任意位置での水位低下量は、次式により求める。", FONTAP, Brushes.Black, 116, 132)

            ' When D(0) is 1, the drawn formula uses the radius of influence R and ln(R/x).
            ' Otherwise the page draws a well-function form, with W(u), storage coefficient s and
            ' pumping time t.
            If D(0) = 1 Then
                ' When C(0) is 1, the legend describes B as confined-aquifer thickness. The Else
                ' branch draws the form that uses water height H at R.
                If C(0) = 1 Then
                    X5 = 188
                    Y5 = 164
                    X6 = 318
                    .DrawString("Ｑｗ", FONTAP, Brushes.Black, X5 + 76, Y5, stringFormat01)
                    .DrawString("Ｓｘ＝" & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) _
                                & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & Chr(32) & "・ ｌｎ（Ｒ／ｘ）", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("２π・ｋ・Ｂ", FONTAP, Brushes.Black, X5 + 76, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 40, Y5 + 16, X5 + 112, Y5 + 16)
                Else
                    X5 = 188
                    Y5 = 164
                    X6 = 260
                    .DrawString("Ｑｗ", FONTAP, Brushes.Black, X5 + 154, Y5, stringFormat01)
                    .DrawString("Ｓｘ＝ Ｈ－   Ｈ   － " & "　" & "  " & "　　　" & "・ ｌｎ（Ｒ／ｘ）", FONTAP, Brushes.Black, X5, Y5 + 8)
                    .DrawString("π・ｋ", FONTAP, Brushes.Black, X5 + 154, Y5 + 16, stringFormat01)
                    .DrawLine(Pens.Black, X5 + 132, Y5 + 16, X5 + 176, Y5 + 16)
                    .DrawLine(Pens.Black, X6, Y5 + 28, X6 + 4, Y5 + 32)
                    .DrawLine(Pens.Black, X6 + 4, Y5 + 32, X6 + 8, Y5 - 2)
                    .DrawLine(Pens.Black, X6 + 8, Y5 - 2, X6 + 192, Y5 - 2)
                    .DrawString("2", FONTMP, Brushes.Black, X5 + 98, Y5 + 4)
                End If
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 48)
                .DrawString("Ｓｘ", FONTAP, Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：任意位置ｘの水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 48)

                .DrawString("Ｑｗ", FONTAP, Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：掘削部全体の総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 68)
                .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：透水係数（ｍ/min）", FONTAP, Brushes.Black, 258, Y5 + 88)
                If C(0) = 1 Then
                    .DrawString("Ｂ", FONTAP, Brushes.Black, 255, Y5 + 108, stringFormat02)
                    .DrawString("：被圧帯水層の厚さ（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 108)
                Else
                    .DrawString("Ｈ", FONTAP, Brushes.Black, 255, Y5 + 108, stringFormat02)
                    .DrawString("：影響半径位置（Ｒ）の水位高（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 108)
                End If

                .DrawString("Ｒ", FONTAP, Brushes.Black, 255, Y5 + 128, stringFormat02)
                .DrawString("：影響半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 128)
                .DrawString("ｘ", FONTAP, Brushes.Black, 255, Y5 + 148, stringFormat02)
                .DrawString("：掘削部中心から任意位置までの距離（ｍ） (Ｒ≧ｘ≧ｒ)", FONTAP, Brushes.Black, 258, Y5 + 148)
                .DrawString("ｒ", FONTAP, Brushes.Black, 255, Y5 + 168, stringFormat02)
                .DrawString("：仮想井戸半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 168)
                ' J is the table top, J5 is the first data row 16 below it, and J6 is the PR index
                ' of the first distance. With Y5 = 164, J = 364 and distances come from PR(400) to
                ' PR(439).
                J = Y5 + 200
                J3 = J + 0
                J5 = J + 16
                J6 = 400
            Else
                X5 = 188
                Y5 = 164
                X6 = 318
                .DrawString("0.0796・Ｑｗ・Ｗ(u)", FONTAP, Brushes.Black, X5 + 122, Y5, stringFormat01)
                .DrawString("Ｓｘ ＝", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("Ｔ", FONTAP, Brushes.Black, X5 + 122, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 200, Y5 + 16)
                ' Y5 is reset to 204 so the u definition sits below the Sx fraction. Every later
                ' legend and table position in this branch shifts down by 40.
                Y5 = 204
                .DrawString("ｘ  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + 70, Y5 - 2)
                .DrawString("ｕ　 ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 16, X5 + 112, Y5 + 16)

                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 48)
                .DrawString("Ｓｘ", FONTAP, Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：任意位置ｘの水位低下量（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 48)
                .DrawString("Ｑｗ", FONTAP, Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：掘削部全体の総揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 68)
                .DrawString("Ｔ", FONTAP, Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：透水量係数（㎡/min）", FONTAP, Brushes.Black, 258, Y5 + 88)
                .DrawString("ｘ", FONTAP, Brushes.Black, 255, Y5 + 108, stringFormat02)
                .DrawString("：掘削部中心から任意位置までの距離（ｍ） (Ｒ≧ｘ≧ｒ)", FONTAP, Brushes.Black, 258, Y5 + 108)
                .DrawString("Ｗ(u)", FONTAP, Brushes.Black, 255, Y5 + 128, stringFormat02)
                .DrawString("：ｕの井戸関数", FONTAP, Brushes.Black, 258, Y5 + 128)
                .DrawString("ｓ", FONTAP, Brushes.Black, 255, Y5 + 148, stringFormat02)
                .DrawString("：貯留係数", FONTAP, Brushes.Black, 258, Y5 + 148)
                .DrawString("ｔ", FONTAP, Brushes.Black, 255, Y5 + 168, stringFormat02)
                .DrawString("：揚水継続時間（min）", FONTAP, Brushes.Black, 258, Y5 + 168)

                J = Y5 + 200
                J3 = J + 0
                J5 = J + 16
                ' In this layout the distances are PR(480) to PR(519), and the drawdowns 40 slots
                ' later are PR(520) to PR(559).
                J6 = 480
            End If

            I = 0
Line210:
            J4 = J3 + I * 16
            .DrawLine(Pens.Black, 244, J4, 532, J4)
            I = I + 1
            If I <= 41 Then GoTo Line210

            ' Four vertical lines at x = 244, 292, 388 and 532 split the table into number,
            ' distance and drawdown columns.
            .DrawLine(Pens.Black, 244, J3, 244, J4)
            .DrawLine(Pens.Black, 292, J3, 292, J4)
            .DrawLine(Pens.Black, 388, J3, 388, J4)
            .DrawLine(Pens.Black, 532, J3, 532, J4)

            .DrawString("番号", FONTAP, Brushes.Black, 268, J + 0, stringFormat01)
            .DrawString("距離Ｘ(m)", FONTAP, Brushes.Black, 340, J + 0, stringFormat01)
            .DrawString("水位低下量Ｓｘ(m)", FONTAP, Brushes.Black, 460, J + 0, stringFormat01)

            ' Rows 1 to 40 each take the distance at PR(J6) and the drawdown at PR(J6 + 40). J6
            ' and J5 advance together, so row n reads index start + n - 1 at height J + 16·n.
            I = 1
Line215:
            .DrawString(I, FONTAP, Brushes.Black, 276, J5, stringFormat02)
            .DrawString(PR(J6), FONTAP, Brushes.Black, 380, J5, stringFormat02)

            .DrawString(PR(J6 + 40), FONTAP, Brushes.Black, 512, J5, stringFormat02)

            ' Row 1 is annotated as the well outer wall and row 40 as the radius of influence,
            ' matching the Ｒ≧ｘ≧ｒ range stated in the legend.
            If I = 1 Then
                .DrawString("　井戸外壁", FONTAP, Brushes.Black, 536, J5)
            ElseIf I = 40 Then
                .DrawString("　影響半径", FONTAP, Brushes.Black, 536, J5)
            End If

            J6 = J6 + 1
            J5 = J5 + 16
            I = I + 1
            If I <= 40 Then GoTo Line215

        End With
    End Sub
    Private Sub PrintDocument10_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument10.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(STR(BPNON), FONTAP, Brushes.Black, 20, 1100)

            ' The coordinates are assigned before SUIIHYOU is called, and the value labels below
            ' are positioned from LINEX(5) and LINEY(4).
            LINEX(1) = 132
            LINEX(2) = 420
            LINEX(3) = 468
            LINEX(4) = 532
            LINEX(5) = 660
            LINEY(1) = 140
            LINEY(2) = 332
            LINEY(3) = 148
            LINEY(4) = 180
            LINEY(5) = 308
            SUIIHYOU(e.Graphics)

            If D(0) = 1 Then
                ' The five values step down by 32 from LINEY(4). That gives y = 180, 212, 244, 276
                ' and 308, so the last one lands on LINEY(5).
                .DrawString(PR(134), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4), stringFormat02)
                .DrawString(PR(133), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 32, stringFormat02)
                .DrawString(PR(40), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 64, stringFormat02)
                .DrawString(PR(129), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 96, stringFormat02)
                .DrawString(PR(130), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 128, stringFormat02)

                ' SVIEW slots 1 to 6 come from C indices 1, 2, 23, 24, 27 and 28 in this branch,
                ' and from U indices 0, 1, 27, 28, 31 and 32 in the other. The same six slots are
                ' filled in both cases.
                SVIEW(1) = C(1)
                SVIEW(2) = C(2)
                SVIEW(3) = C(23)
                SVIEW(4) = C(24)
                SVIEW(5) = C(27)
                SVIEW(6) = C(28)

                PTEXT(17) = Format(C(28), "R= ###,###,##0.000 m")
                PTEXT(18) = Format(C(23), "S= ##0.000 m")
                PTEXT(19) = Format(C(24), "SD= ##0.000 m")
                PTEXT(20) = Format(C(2), "H= ##0.000 m")
                ' The diameter text doubles the radius value. For example, C(27) = 1.25 is written
                ' as "2r= 2.500 m".
                PTEXT(21) = Format(C(27) * 2, "2r= ##0.000 m")
            Else
                .DrawString(PR(266), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4), stringFormat02)
                .DrawString(PR(265), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 32, stringFormat02)
                .DrawString(PR(51), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 64, stringFormat02)
                .DrawString(PR(261), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 96, stringFormat02)
                .DrawString(PR(262), FONTAP, Brushes.Black, LINEX(5) - 8, LINEY(4) + 128, stringFormat02)

                SVIEW(1) = U(0)
                SVIEW(2) = U(1)
                SVIEW(3) = U(27)
                SVIEW(4) = U(28)
                SVIEW(5) = U(31)
                SVIEW(6) = U(32)

                ' R, S, SD, H and 2r fill PTEXT 17 to 21 in the same order in both branches. Only
                ' the source array and its indices differ.
                PTEXT(17) = Format(U(32), "R= ###,###,##0.000 m")
                PTEXT(18) = Format(U(27), "S= ##0.000 m")
                PTEXT(19) = Format(U(28), "SD= ##0.000 m")
                PTEXT(20) = Format(U(1), "H= ##0.000 m")
                PTEXT(21) = Format(U(31) * 2, "2r= ##0.000 m")

            End If

            ' GraphicsCALCSUII is called after SVIEW and PTEXT are filled and before SUII draws
            ' with the page's Graphics, and that order is kept here.
            Call GraphicsCALCSUII()

            Call SUII(e.Graphics)

        End With
    End Sub

End Class
