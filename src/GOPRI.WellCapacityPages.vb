' Prints the deep-well pumping-capacity pages of the report through two PrintPage handlers. The
' first explains the check that each well's possible pumping rate qo must reach the required rate
' qb, draws one of two formula layouts chosen by D(0), then a planned-value table and a per-well
' table. The second continues the per-well table for the remaining wells. Both read formatted
' strings from the shared PR array, where each well row takes five consecutive slots and four of
' them are printed. The continuation page starts at the PR index where the first page's rows stop,
' and both pages leave Y5 below the closing text before calling WELLVIEW.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic

Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First capacity page: header block, explanatory text, formula, planned-value table, then J2
    ''' well rows, all placed in absolute page units with Y5 as the running vertical cursor.
    ''' </summary>
    Private Sub PrintDocument15_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument15.PrintPage
        ' PNO counts printed pages and is advanced before the frame, date, page-number and footer
        ' helpers draw.
        PNO = PNO + 1
        PrintArea(e.Graphics)                                    '// 印刷枠
        Call DateTime(e.Graphics)                                 '// 作成日時
        PageNomber(e.Graphics)                                   '// ページ数
        PageFootor(e.Graphics)                                   '// フッダー
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            '///////////////////////////////////////////////////////////////////////
            .DrawString("   (2)　ディープウエル１本の可能揚水量", FONTAP, Brushes.Black, 116, 100)
            .DrawString("       井戸内水位と仮定したフィルター長をチェックし、このフィルター長で各ウエルから所要の揚水量", FONTAP, Brushes.Black, 116, 132)
            .DrawString("    が揚水出来るかチェックしなければならない。この可能揚水量（ｑo）が必要揚水量（ｑｂ）以上であ", FONTAP, Brushes.Black, 116, 152)
            .DrawString("    れば設置した、ディープウエルで所定の水位低下が得られる事となる。", FONTAP, Brushes.Black, 116, 172)
            '//////////////////////////////////////////////////////////////////////
            If D(0) = 1 Then
                X5 = 332
                Y5 = 204
                X6 = 318
                .DrawString("ｋ", FONTAP, Brushes.Black, X5, Y5)
                .DrawString("１５", FONTAP, Brushes.Black, X5 + 8, Y5 + 16, stringFormat01)
                ' These three strokes draw a radical sign: a short tick down, a rise to the top at
                ' X6 + 8, then the overbar running right over k; the line at Y5 + 16 below it is
                ' the fraction bar over 15.
                .DrawLine(Pens.Black, X6, Y5 + 11, X6 + 4, Y5 + 14)
                .DrawLine(Pens.Black, X6 + 4, Y5 + 14, X6 + 8, Y5)
                .DrawLine(Pens.Black, X6 + 8, Y5, X6 + 32, Y5)
                .DrawLine(Pens.Black, X6, Y5 + 16, X6 + 40, Y5 + 16)
                ' X5 is moved left so the formula line starts before the radical, and the run of
                ' spaces in the string leaves room for the fraction drawn above it.
                X5 = 188
                .DrawString("ｑｏ＝ ２π・Ｌｗ・ｒｗ            ・ξ×６０　≧　ｑｂ　", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 48)
                .DrawString("ｑｏ", FONTAP, Brushes.Black, 255, Y5 + 48, stringFormat02)
                .DrawString("：ディープウエル１本当りの可能揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 48)
                .DrawString("Ｌｗ", FONTAP, Brushes.Black, 255, Y5 + 68, stringFormat02)
                .DrawString("：有効フィルター長（ウエル内への実際の流入長）（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 68)
                .DrawString("ｋ", FONTAP, Brushes.Black, 255, Y5 + 88, stringFormat02)
                .DrawString("：透水係数（ｍ/sec）", FONTAP, Brushes.Black, 258, Y5 + 88)
                .DrawString("ｒｗ", FONTAP, Brushes.Black, 255, Y5 + 108, stringFormat02)
                .DrawString("：井戸半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 108)
                .DrawString("ξ", FONTAP, Brushes.Black, 255, Y5 + 128, stringFormat02)
                .DrawString("：井戸効率", FONTAP, Brushes.Black, 258, Y5 + 128)
                .DrawString("ｑｂ", FONTAP, Brushes.Black, 255, Y5 + 148, stringFormat02)
                .DrawString("：計画水位まで低下させるのに必要なウエル１本当りの揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 148)
                ' Both branches advance Y5 by 180 to the top of the planned-value table, so the
                ' table sits at the same height whichever formula is drawn.
                Y5 = Y5 + 180
                ' J7 is the PR index of the first well row for this layout; the continuation page
                ' starts where this page's rows end.
                J7 = 802                                    '// PR COLA / ROW
            Else
                X5 = 188
                Y5 = 204
                .DrawString(" Ｔ・Ｓｘ", FONTAP, Brushes.Black, X5 + 92, Y5, stringFormat01)
                .DrawString("ｑo  ＝         　　       ・ξ　≧　ｑｂ　", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString(" 0.0796Ｗ(u)", FONTAP, Brushes.Black, X5 + 92, Y5 + 16, stringFormat01)
                .DrawLine(Pens.Black, X5 + 46, Y5 + 16, X5 + 138, Y5 + 16)
                .DrawString("ｒw  ・ｓ", FONTAP, Brushes.Black, X5 + 78, Y5 + 48, stringFormat01)
                ' The small 2 is drawn in the smaller font just before rw to form the squared term
                ' in u.
                .DrawString("2", FONTMP, Brushes.Black, X5 + 74, Y5 + 46)
                .DrawString("ｕ　 ＝ ", FONTAP, Brushes.Black, X5, Y5 + 56)
                .DrawString("4Ｔ・ｔ", FONTAP, Brushes.Black, X5 + 78, Y5 + 64, stringFormat01)
                .DrawLine(Pens.Black, X5 + 44, Y5 + 64, X5 + 112, Y5 + 64)
                .DrawString("ここに、", FONTAP, Brushes.Black, 184, Y5 + 96)
                .DrawString("ｑｏ", FONTAP, Brushes.Black, 255, Y5 + 96, stringFormat02)
                .DrawString("：ディープウエル１本当りの可能揚水量（m3/min）", FONTAP, Brushes.Black, 258, Y5 + 96)
                .DrawString("Ｓｘ", FONTAP, Brushes.Black, 255, Y5 + 116, stringFormat02)
                .DrawString("：ウエル内水位降下（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 116)
                .DrawString("ｒｗ", FONTAP, Brushes.Black, 255, Y5 + 136, stringFormat02)
                .DrawString("：井戸半径（ｍ）", FONTAP, Brushes.Black, 258, Y5 + 136)
                .DrawString("ξ", FONTAP, Brushes.Black, 255, Y5 + 156, stringFormat02)
                .DrawString("：井戸効率", FONTAP, Brushes.Black, 258, Y5 + 156)
                Y5 = Y5 + 180
                J7 = 1002                                    '// PR COLA / ROW
            End If

            ' Planned-value table: vertical rules at x = 182, 262, 358, 454, 582 and 678 form five
            ' columns, with a 52-unit header band over a 32-unit value row, 84 in all.
            .DrawLine(Pens.Black, 182, Y5, 678, Y5)
            .DrawLine(Pens.Black, 182, Y5 + 52, 678, Y5 + 52)
            .DrawLine(Pens.Black, 182, Y5 + 84, 678, Y5 + 84)
            .DrawLine(Pens.Black, 182, Y5, 182, Y5 + 84)
            .DrawLine(Pens.Black, 262, Y5, 262, Y5 + 84)
            .DrawLine(Pens.Black, 358, Y5, 358, Y5 + 84)
            .DrawLine(Pens.Black, 454, Y5, 454, Y5 + 84)
            .DrawLine(Pens.Black, 582, Y5, 582, Y5 + 84)
            .DrawLine(Pens.Black, 678, Y5, 678, Y5 + 84)

            '//////////////////////////////////////////////////////////////////////
            .DrawString("計画値", FONTAP, Brushes.Black, 222, Y5 + 60, stringFormat01)
            .DrawString("計画低下量", FONTAP, Brushes.Black, 406, Y5 + 8, stringFormat01)
            .DrawString("フィルター長", FONTAP, Brushes.Black, 518, Y5 + 8, stringFormat01)
            .DrawString("必要揚水量", FONTAP, Brushes.Black, 630, Y5 + 8, stringFormat01)
            .DrawString("Ｓ(m)", FONTAP, Brushes.Black, 406, Y5 + 28, stringFormat01)
            .DrawString("ＦＬ(m)", FONTAP, Brushes.Black, 518, Y5 + 28, stringFormat01)
            .DrawString("ｑb(m3/min)", FONTAP, Brushes.Black, 630, Y5 + 28, stringFormat01)
            ' Planned values come from PR(136..138) or PR(268..270) depending on the layout, each
            ' placed just inside the right rule of its column.
            If D(0) = 1 Then
                .DrawString(PR(136), FONTAP, Brushes.Black, 450, Y5 + 60, stringFormat02)
                .DrawString(PR(137), FONTAP, Brushes.Black, 574, Y5 + 60, stringFormat02)
                .DrawString(PR(138), FONTAP, Brushes.Black, 674, Y5 + 60, stringFormat02)
            Else
                .DrawString(PR(268), FONTAP, Brushes.Black, 450, Y5 + 60, stringFormat02)
                .DrawString(PR(269), FONTAP, Brushes.Black, 574, Y5 + 60, stringFormat02)
                .DrawString(PR(270), FONTAP, Brushes.Black, 674, Y5 + 60, stringFormat02)
            End If

            '/////////////////////////////////////////////////////////////////////
            Y5 = Y5 + 108
            .DrawLine(Pens.Black, 182, Y5, 678, Y5)
            ' When JRP = 1 all D(13) wells go on this page; otherwise this page holds a fixed 12
            ' rows (D(0) = 1) or 8, and the continuation page prints the rest.
            If JRP = 1 Then
                J2 = D(13)
            Else
                If D(0) = 1 Then
                    J2 = 12                                                 '// LINE = 12
                Else
                    J2 = 8
                End If
            End If

            ' Rows start 40 below the header top, and the loop draws J2 + 1 rules 20 apart. With
            ' J2 = 12 the last rule falls at Y5 + 40 + 240 = Y5 + 280, and J4 keeps that value as
            ' the bottom end of the column rules.
            J3 = Y5 + 40
            For I = 0 To J2
                J4 = J3 + (I * 20)
                .DrawLine(Pens.Black, 182, J4, 678, J4)
            Next
            .DrawLine(Pens.Black, 182, Y5, 182, J4)
            .DrawLine(Pens.Black, 262, Y5, 262, J4)
            .DrawLine(Pens.Black, 358, Y5, 358, J4)
            .DrawLine(Pens.Black, 454, Y5, 454, J4)
            .DrawLine(Pens.Black, 582, Y5, 582, J4)
            .DrawLine(Pens.Black, 678, Y5, 678, J4)
            '//////////////////////////////////////////////////////////////////////
            .DrawString("ウエル番号", FONTAP, Brushes.Black, 222, Y5 + 13, stringFormat01)
            .DrawString("井戸内水位", FONTAP, Brushes.Black, 310, Y5 + 3, stringFormat01)
            .DrawString("水位低下量", FONTAP, Brushes.Black, 406, Y5 + 3, stringFormat01)
            .DrawString("有効フィルター長", FONTAP, Brushes.Black, 518, Y5 + 3, stringFormat01)
            .DrawString("可能揚水量", FONTAP, Brushes.Black, 630, Y5 + 3, stringFormat01)
            .DrawString("Ｈｘ(m)", FONTAP, Brushes.Black, 310, Y5 + 23, stringFormat01)
            .DrawString("Ｓｘ(m)", FONTAP, Brushes.Black, 406, Y5 + 23, stringFormat01)
            .DrawString("Ｌｗ(m)", FONTAP, Brushes.Black, 518, Y5 + 23, stringFormat01)
            .DrawString("ｑo(m3/min)", FONTAP, Brushes.Black, 630, Y5 + 23, stringFormat01)

            ' Row text starts 3 below each row's top rule (Y5 + 40 + 3).
            J5 = Y5 + 43
            ' Each row prints the well number and the four PR strings at J7..J7+3, then steps J7
            ' by 5, so one slot per well is not printed. With D(0) = 1 and 12 rows, J7 runs from
            ' 802 to 802 + 12 × 5 = 862, the index where the continuation page begins; the other
            ' layout gives 1002 + 8 × 5 = 1042.
            For I = 1 To J2
                .DrawString(I, FONTAP, Brushes.Black, 230, J5, stringFormat02)
                .DrawString(PR(J7), FONTAP, Brushes.Black, 350, J5, stringFormat02)
                .DrawString(PR(J7 + 1), FONTAP, Brushes.Black, 446, J5, stringFormat02)
                .DrawString(PR(J7 + 2), FONTAP, Brushes.Black, 574, J5, stringFormat02)
                .DrawString(PR(J7 + 3), FONTAP, Brushes.Black, 670, J5, stringFormat02)
                J5 = J5 + 20
                J7 = J7 + 5
            Next
            ' Y5 moves to 12 below the last row for the closing statement; the later +32 leaves it
            ' below both text lines.
            Y5 = J5 + 12
            .DrawString("       上記の結果、可能揚水量（ｑｏ）が必要揚水量（ｑｂ）以上となり、設置したディープウエルで、", FONTAP, Brushes.Black, 116, Y5)
            .DrawString("　　必要な水位低下が得られる。", FONTAP, Brushes.Black, 116, Y5 + 20)
            Y5 = Y5 + 32

            ' WELLVIEW receives the same Graphics once Y5 has been advanced past the closing text.
            Call WELLVIEW(e.Graphics)
        End With
    End Sub

    ''' <summary>
    ''' Continuation page for the per-well table covering wells J2..D(13) after the first page's
    ''' fixed rows; it has no text or formula above the table, which starts at Y5 = 108.
    ''' </summary>
    Private Sub PrintDocument22_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument22.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)                                    '// 印刷枠
        Call DateTime(e.Graphics)                                 '// 作成日時
        PageNomber(e.Graphics)                                   '// ページ数
        PageFootor(e.Graphics)                                   '// フッダー
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            '///////////////////////////////////////////////////////////////////////
            Y5 = 108
            .DrawLine(Pens.Black, 182, Y5, 678, Y5)
            ' J2 is the first well number on this page and J7 its PR index, one row past the first
            ' page's last row: 13 and 862 for D(0) = 1, otherwise 9 and 1042.
            If D(0) = 1 Then
                J2 = 13
                J7 = 862
            Else
                J2 = 9
                J7 = 1042
            End If
            J3 = Y5 + 40
            ' D(13) − J2 + 1 rows need D(13) − J2 + 2 rules. For example, D(13) = 15 and J2 = 13
            ' give wells 13–15 in three rows, with rules at I = 0..3 and the last at Y5 + 100.
            For I = 0 To D(13) - J2 + 1
                J4 = J3 + (I * 20)
                .DrawLine(Pens.Black, 182, J4, 678, J4)
            Next
            .DrawLine(Pens.Black, 182, Y5, 182, J4)
            .DrawLine(Pens.Black, 262, Y5, 262, J4)
            .DrawLine(Pens.Black, 358, Y5, 358, J4)
            .DrawLine(Pens.Black, 454, Y5, 454, J4)
            .DrawLine(Pens.Black, 582, Y5, 582, J4)
            .DrawLine(Pens.Black, 678, Y5, 678, J4)
            '//////////////////////////////////////////////////////////////////////
            .DrawString("ウエル番号", FONTAP, Brushes.Black, 222, Y5 + 13, stringFormat01)
            .DrawString("井戸内水位", FONTAP, Brushes.Black, 310, Y5 + 3, stringFormat01)
            .DrawString("水位低下量", FONTAP, Brushes.Black, 406, Y5 + 3, stringFormat01)
            .DrawString("有効フィルター長", FONTAP, Brushes.Black, 518, Y5 + 3, stringFormat01)
            .DrawString("可能揚水量", FONTAP, Brushes.Black, 630, Y5 + 3, stringFormat01)
            .DrawString("Ｈｘ(m)", FONTAP, Brushes.Black, 310, Y5 + 23, stringFormat01)
            .DrawString("Ｓｘ(m)", FONTAP, Brushes.Black, 406, Y5 + 23, stringFormat01)
            .DrawString("Ｌｗ(m)", FONTAP, Brushes.Black, 518, Y5 + 23, stringFormat01)
            .DrawString("ｑo(m3/min)", FONTAP, Brushes.Black, 630, Y5 + 23, stringFormat01)

            J5 = Y5 + 43
            For I = J2 To D(13)
                .DrawString(I, FONTAP, Brushes.Black, 230, J5, stringFormat02)
                .DrawString(PR(J7), FONTAP, Brushes.Black, 350, J5, stringFormat02)
                .DrawString(PR(J7 + 1), FONTAP, Brushes.Black, 446, J5, stringFormat02)
                .DrawString(PR(J7 + 2), FONTAP, Brushes.Black, 574, J5, stringFormat02)
                .DrawString(PR(J7 + 3), FONTAP, Brushes.Black, 670, J5, stringFormat02)
                J5 = J5 + 20
                J7 = J7 + 5
            Next
            ' The closing text and the WELLVIEW call follow as on the first page, with Y5 left
            ' below the text.
            Y5 = J5 + 12
            .DrawString("       上記の結果、可能揚水量（ｑｏ）が必要揚水量（ｑｂ）以上となり、設置したディープウエルで、", FONTAP, Brushes.Black, 116, Y5)
            .DrawString("　　必要な水位低下が得られる。", FONTAP, Brushes.Black, 116, Y5 + 20)
            Y5 = Y5 + 32
            Call WELLVIEW(e.Graphics)
        End With
    End Sub
End Class
