' Loads a saved project when the form opens. It reads fixed-numbered records from the
' random-access file named by savefile into the form's shared arrays and copies most records into
' the PR string table as formatted text. It also derives a few summary values from the loaded
' data. Because record numbers are fixed, each array occupies a known block, and the record number
' is reused as the PR index. After closing the file, it picks the layout codes JR and JRP from
' D(0), D(13) and C(0), resets the preview and input controls, and fills ListBox1 with a table of
' contents whose page numbers depend on JRP.
Option Explicit On
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    Private Sub GOPRI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim PATH As String

        ' When NEWF is 999 the handler returns before anything is read, so the arrays, PR table,
        ' controls and list box keep whatever state they already had.
        If NEWF = 999 Then Exit Sub

        ' The image path is built from the process's current working directory, which can differ
        ' from the folder that holds the executable.
        PATH = System.IO.Directory.GetCurrentDirectory()
        GRAPPATH1 = System.IO.Path.Combine(PATH, "Fig22.jpg")

        ' FreeFile gives an unused file number, which every FileGet below and the FileClose at the
        ' end must share. Random mode with no record length uses the runtime default record size,
        ' so the file must have been written with the same layout.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)

        ' Records 1 and 2 hold TITLE and PONP, and later go into PR(1) and PR(2) without
        ' formatting.
        FileGet(filenum, TITLE, 1)
        FileGet(filenum, PONP, 2)

        I = 0
        ' D(0) to D(10) sit in records 3 to 13 (record = index + 3).
        Do While I <= 10
            J = I + 3
            FileGet(filenum, D(I), J)
            I = I + 1
        Loop

        J = 14
        I = 0
        Do While I <= 11
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
            I = I + 1
        Loop                'Ｘ，Ｙ座標（計画井戸）

        I = 0
        Do While I <= 11
            ' C(0..11) fill records 38 to 49, directly after the coordinate block.
            J = I + 38
            FileGet(filenum, C(I), J)
            I = I + 1
        Loop

        I = 0
        Do While I <= 13
            J = I + 50
            FileGet(filenum, U(I), J)
            I = I + 1
        Loop

        I = 11
        Do While I <= 15
            ' D(11..15) come from records 64 to 68, so D is split across two blocks plus the
            ' single records 93, 706, 708 and 709.
            J = I + 53
            FileGet(filenum, D(I), J)
            I = I + 1
        Loop
        FileGet(filenum, Z(0), 70)
        FileGet(filenum, Z(1), 71)
        FileGet(filenum, Z(2), 72)
        FileGet(filenum, SANTEI, 80)
        FileGet(filenum, EIKYO, 81)      'SANTEI:1 既存井戸 2 新設井戸

        ' Row 1 of X and Y holds 40 interleaved pairs at records 720 to 799 (I = 39 reads 798 and
        ' 799), placed far from rows 0 and 2.
        J = 720
        I = 0
        Do While I <= 39
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
            I = I + 1
        Loop

        FileGet(filenum, D(16), 93)

        ' Row 2 of X and Y uses records 94 to 117 with the same interleaving as row 0.
        J = 94
        I = 0
        Do While I <= 11
            FileGet(filenum, X(2, I), J)
            FileGet(filenum, Y(2, I), J + 1)
            J = J + 2
            I = I + 1
        Loop

        I = 12
        Do While I <= 32
            ' C(12..32) fill records 118 to 138, while C(33) and C(34) come from the single
            ' records 704 and 199.
            J = I + 106
            FileGet(filenum, C(I), J)
            I = I + 1
        Loop
        '＊
        I = 0
        Do While I <= 55
            ' SE(0..55) fill records 140 to 195.
            J = I + 140
            FileGet(filenum, SE(I), J)
            I = I + 1
        Loop
        FileGet(filenum, C(34), 199)

        ' F is 12 rows of 4 read row by row: F(I, I1) is record 200 + 4I + I1, so F(11, 3) is
        ' record 247.
        J = 200
        I = 0
        Do While I <= 11
            For I1 = 0 To 3
                FileGet(filenum, F(I, I1), J)
                J = J + 1
            Next I1
            I = I + 1
        Loop

        I = 14
        Do While I <= 36
            ' U(14..36) fill records 248 to 270, and U(37) comes separately from record 331.
            J = I + 234
            FileGet(filenum, U(I), J)
            I = I + 1
        Loop

        FileGet(filenum, U(37), 331)

        ' H has the same 12 by 4 shape as F, at 332 + 4I + I1, ending at record 379.
        J = 332
        I = 0
        Do While I <= 11
            For I1 = 0 To 3
                FileGet(filenum, H(I, I1), J)
                J = J + 1
            Next I1
            I = I + 1
        Loop

        ' T is read out of index order: T(14..17) from records 380 to 383 come first, then
        ' T(0..12) from 384 to 396, and T(13) is not loaded here.
        J = 380
        For I = 14 To 17
            FileGet(filenum, T(I), J)
            J = J + 1
        Next I

        J = 384
        For I = 0 To 12
            FileGet(filenum, T(I), J)
            J = J + 1
        Next I

        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)

        ' Six 40-element blocks follow back to back: L(0), SX(0), L(1), SX(1), W(0) and W(1) start
        ' at records 400, 440, 480, 520, 560 and 600.
        J = 400
        I = 0
        Do While I <= 39
            FileGet(filenum, L(0, I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 440
        I = 0
        Do While I <= 39
            FileGet(filenum, SX(0, I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 480
        I = 0
        Do While I <= 39
            FileGet(filenum, L(1, I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 520
        I = 0
        Do While I <= 39
            FileGet(filenum, SX(1, I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 560
        I = 0
        Do While I <= 39
            FileGet(filenum, W(0, I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 600
        I = 0
        Do While I <= 39
            FileGet(filenum, W(1, I), J)
            J = J + 1
            I = I + 1
        Loop
        '＊
        FileGet(filenum, C(33), 704)
        FileGet(filenum, U(38), 705)        'EIKYO
        FileGet(filenum, D(17), 706)        'YUKOHOU
        FileGet(filenum, U(39), 707)        'DWGPYUKO
        FileGet(filenum, D(21), 708)        'DWGKUMI
        FileGet(filenum, D(22), 709)        'KUMIPONPDAI
        FileGet(filenum, T(51), 710)        'RSUIGN　自然放置時間　増加
        ' Record 800 holds a string. Its length goes to LINE1 and its text to TextBoxC, and the PR
        ' loops below skip record 800.
        FileGet(filenum, ComName, 800)      'ComName = String
        LINE1 = Len(ComName)                '会社名
        TextBoxC.Text = ComName

        ' K and G are 40 by 5 tables in records 801 to 1000 and 1001 to 1200; entry (I, I1) is at
        ' base + 5I + I1, so K(39, 4) is record 1000.
        J = 801
        I = 0
        Do While I <= 39
            For I1 = 0 To 4
                FileGet(filenum, K(I, I1), J)
                J = J + 1
            Next
            I = I + 1
        Loop
        '＊
        J = 1001
        For I = 0 To 39
            For I1 = 0 To 4
                FileGet(filenum, G(I, I1), J)
                J = J + 1
            Next I1
        Next I

        ' DT is 10 by 2 at records 1201 to 1220, followed by HK at 1221 to 1230 and HS at 1231 to
        ' 1240.
        J = 1201
        For I = 0 To 9
            For I1 = 0 To 1
                FileGet(filenum, DT(I, I1), J)
                J = J + 1
            Next I1
        Next I

        J = 1221
        I = 0
        Do While I <= 9
            FileGet(filenum, HK(I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 1231
        I = 0
        Do While I <= 9
            FileGet(filenum, HS(I), J)
            J = J + 1
            I = I + 1
        Loop
        '＊
        J = 1241
        ' WRS and WRT are read from index 1: indexes 1 to 20 land in records 1241 to 1260 and 1261
        ' to 1280, and index 0 is not loaded.
        I = 1
        Do While I < 21
            FileGet(filenum, WRS(I), J)
            J = J + 1
            I = I + 1
        Loop

        J = 1261
        I = 1
        Do While I < 21
            FileGet(filenum, WRT(I), J)
            J = J + 1
            I = I + 1
        Loop

        '＊
        J = 1281
        ' DW rows 1 to 40 take 11 records each from 1281, so DW(I, I1) is record 1281 + 11(I - 1)
        ' + I1 and the block ends at 1720. HDW follows at 1730 to 1740.
        For I = 1 To 40
            For I1 = 0 To 10
                FileGet(filenum, DW(I, I1), J)
                J = J + 1
            Next I1
        Next I

        J = 1730
        I = 0
        Do While I <= 10
            FileGet(filenum, HDW(I), J)
            J = J + 1
            I = I + 1
        Loop

        '＊
        PR(1) = TITLE
        PR(2) = PONP

        For I = 3 To 559
            FileGet(filenum, A, I)
            PR(I) = Format(A, "###,##0.000")
        Next I

        ' Records 560 to 599, the W(0) block, are shown in scientific notation; the other numeric
        ' ranges use three decimals.
        For I = 560 To 599
            FileGet(filenum, A, I)
            PR(I) = Format(A, "0.0000000000e+00")
        Next I

        For I = 600 To 799
            FileGet(filenum, A, I)
            PR(I) = Format(A, "###,##0.000")
        Next I

        ' The range restarts at 801, leaving PR(800) unset because record 800 is the company-name
        ' string.
        For I = 801 To 1200
            FileGet(filenum, A, I)
            PR(I) = Format(A, "###,##0.000")
        Next I
        '＊
        LMAX = 0
        For I = 0 To D(13) - 1
            If LMAX < W(1, I) Then
                LMAX = W(1, I)
            End If
        Next I
        '＊
        T1 = C(2) - C(4)
        PR(0) = Format(T1, "##0.000")         '初期設定 D**
        T2 = U(1) - U(2)
        PR(711) = Format(T2, "##0.000")         '初期設定 D**
        '＊
        PR(46) = Format(C(8), "###,##0.0000000000")         '初期設定 D10
        PR(47) = Format(C(9), "###,##0.0000000000")         '初期設定 D10

        PR(48) = Format(C(10), "#0.000")                    '初期設定 D10(m)
        PR(49) = Format(C(11), "###,###,##0.000")            '初期設定 D10(m3/sec)
        PR(57) = Format(U(7), "###,##0.0000000000")         '初期設定
        PR(58) = Format(U(8), "###,##0.0000000000")         '初期設定
        PR(60) = Format(U(10), "#0.000")
        PR(61) = Format(U(11), "###,###,###0.000")          '初期設定
        PR(62) = Format(U(12), "0.00000000e+00")            '初期設定
        PR(66) = Format(D(13), "##0")

        PR(118) = Format(C(12), "###,###,##0.000")            '初期設定
        PR(119) = Format(C(13), "###,###,##0.000")            '初期設定
        PR(128) = Format(C(22), "##0")          '初期設定 D11
        PR(131) = Format(C(25), "###,###,##0.000")          '初期設定
        '＊
        PR(141) = Format(SE(1), "##,##0.00000")          '初期設定
        PR(146) = Format(SE(6), "#0")          '初期設定
        PR(147) = Format(SE(7), "#0")                         '初期設定
        PR(148) = Format(SE(8), "#0")                         '初期設定
        PR(149) = Format(SE(9), "#0")
        PR(155) = Format(SE(15), "##,##0.00000")          '初期設定
        PR(156) = Format(SE(16), "##,##0.00000")          '初期設定
        PR(157) = Format(SE(17), "##,##0.00000")          '初期設定
        PR(158) = Format(SE(18), "##,##0.00000")          '初期設定
        PR(159) = Format(SE(19), "##,##0.00000")          '初期設定
        PR(175) = Format(SE(35), "##,##0.00000")          '給水pipe長さ
        PR(176) = Format(SE(36), "##,##0.00000")          '給水pipe長さ
        PR(184) = Format(SE(44), "##,##0.00000")          '50A
        PR(185) = Format(SE(45), "##,##0.00000")          '50A
        PR(186) = Format(SE(46), "##,##0.00000")          '50A
        PR(187) = Format(SE(47), "##,##0.00000")          '50A
        PR(188) = Format(SE(48), "##,##0.00000")          '50A
        PR(190) = Format(SE(50), "##,##0.00000")          '初期設定
        PR(193) = Format(SE(53), "##,##0.00000")          '初期設定
        PR(194) = Format(SE(54), "###0")          '初期設定

        PR(199) = Format(C(34), "##,##0.00000")          '初期設定
        '＊
        PR(258) = Format(U(24), "##0")          '初期設定 D11
        PR(263) = Format(U(29), "###,###,###0.000")          '初期設定
        PR(259) = Format(U(25), "0.00000000e+00")           '初期設定
        '＊
        PR(380) = Format(T(14), "0.00000000e+00")           '初期設定
        PR(382) = Format(T(16), "0.00000000e+00")           '初期設定

        PR(399) = Format(T(19), "###,##0.0000000000")          '初期設定

        PR(712) = Format(LMAX, "###,##0.000")    '不足試行必要揚水量(m3/min)

        ' D(21) and D(22) are converted with CStr, so they appear without the fixed decimals used
        ' for the other entries.
        PR(708) = CStr(D(21))               '組立フラグによる設備設計チェック
        PR(709) = CStr(D(22))               'クミ上げポンプ台数 2017/02/16

        PR(710) = Format(T(51), "###,###,###,##0.000")

        '＊
        'すべて配置済　6/8
        PLANXMIN = 0.0
        PLANYMIN = 0.0

        For I = 0 To D(5) - 1                'ディープウエルの位置(左上)Ｘ座標とＹ座標
            PLANXMIN = Math.Min(PLANXMIN, X(0, I))
            PLANYMIN = Math.Min(PLANYMIN, Y(0, I))
        Next I

        DWPXMIN = 0.0
        DWPYMIN = 0.0

        For I = 0 To D(13) - 1                'ディープウエルの位置(左上)Ｘ座標とＹ座標
            DWPXMIN = Math.Min(DWPXMIN, X(1, I))
            DWPYMIN = Math.Min(DWPYMIN, Y(1, I))
        Next I

        ' With D(0) = 1 the D(13) thresholds are 13 and 18, and C(0) = 2 raises JRP by 3.
        ' Otherwise the thresholds are 9 and 18 and C(0) is ignored. For example, D(0) = 1, D(13)
        ' = 15 and C(0) = 2 give JR = 12 and JRP = 5.
        If D(0) = 1 Then
            JR = 12

            If D(13) > 18 Then
                JRP = 3
                If C(0) = 2 Then JRP = 6
            ElseIf D(13) < 13 Then
                JRP = 1
                If C(0) = 2 Then JRP = 4
            Else
                JRP = 2
                If C(0) = 2 Then JRP = 5
            End If

        Else
            JR = 8
            If D(13) > 18 Then
                JRP = 3
            ElseIf D(13) < 9 Then
                JRP = 1
            Else
                JRP = 2
            End If

        End If
        ' The file is closed only after the last read, and everything below works from the loaded
        ' arrays.
        FileClose(filenum)
        '＊
        WAKUSEN = 1
        ' On load the preview shows one column at page 1, and all six group boxes and the six
        ' offset spinners are disabled.
        PrintPreviewControl1.Visible = True
        PrintPreviewControl1.Columns = 1
        NumericUpDown1.Value = 1
        GroupBoxA.Enabled = False
        GroupBoxB.Enabled = False
        GroupBoxC.Enabled = False
        GroupBoxA2.Enabled = False
        GroupBoxB2.Enabled = False
        GroupBoxC2.Enabled = False
        NumericUpDownAX.Enabled = False

        '２，３，４
        NumericUpDownAY.Enabled = False

        '２，３，４
        NumericUpDownBX.Enabled = False
        '２，３，４
        NumericUpDownBY.Enabled = False
        '１，２，３
        NumericUpDownCX.Enabled = False
        '１，２，３
        NumericUpDownCY.Enabled = False

        '＊
        BPNOM = 31

        ' The first eight contents lines are the same for every layout. The remaining lines carry
        ' page prefixes that depend on JRP.
        ListBox1.Items.Add("")
        ListBox1.Items.Add(" 　　　目　　　次")
        ListBox1.Items.Add("")
        ListBox1.Items.Add(" 1:§1.設計条件")
        ListBox1.Items.Add(" 1:　1.地層・地下水状態")
        ListBox1.Items.Add(" 2:　  地層")
        ListBox1.Items.Add(" 3:　2.仮想井戸半径・形状範囲")
        ListBox1.Items.Add(" 4:　3.ディープウエル設置位置")

        ' JRP can only be 1 to 6 at this point, so exactly one branch runs. The equipment-design
        ' line is added only when SE(0) = 1, and its page is always one past the pump section.
        If JRP = 1 Then
            ListBox1.Items.Add(" 5:　4.計画水位低下位置")
            ListBox1.Items.Add(" 6:　5.水位低下確認位置")
            ListBox1.Items.Add(" 7:§2.定常状態の計算")
            ListBox1.Items.Add(" 7: 1.地下掘削部全体の必要揚水量")
            ListBox1.Items.Add(" 9: 2.ディープウエル1本当りの可能揚水量")
            ListBox1.Items.Add("10: 3.ディープウエルの必要本数")
            ListBox1.Items.Add("11: 4.単一井戸とみなした場合の水位低下分布")
            ListBox1.Items.Add("13: 5.計画地下水位まで低下させるのに必要な揚水量の算定")
            ListBox1.Items.Add("15: 6.ディープウエル外壁位置での水位低下量")
            ListBox1.Items.Add("18: 7.任意位置での水位低下量")
            ListBox1.Items.Add("19: 8.水位低下時間")
            ListBox1.Items.Add("20:§3.揚水ポンプ")

            If SE(0) = 1 Then
                ListBox1.Items.Add("21:§4.設備設計")
            End If

        ElseIf JRP = 2 Then

            ListBox1.Items.Add(" 5:　4.計画水位低下位置")
            ListBox1.Items.Add(" 6:　5.水位低下確認位置")
            ListBox1.Items.Add(" 7:§2.定常状態の計算")
            ListBox1.Items.Add(" 7: 1.地下掘削部全体の必要揚水量")
            ListBox1.Items.Add(" 9: 2.ディープウエル1本当りの可能揚水量")
            ListBox1.Items.Add("10: 3.ディープウエルの必要本数")
            ListBox1.Items.Add("11: 4.単一井戸とみなした場合の水位低下分布")
            ListBox1.Items.Add("13: 5.計画地下水位まで低下させるのに必要な揚水量の算定")
            ListBox1.Items.Add("15: 6.ディープウエル外壁位置での水位低下量")
            ListBox1.Items.Add("19: 7.任意位置での水位低下量")
            ListBox1.Items.Add("20: 8.水位低下時間")
            ListBox1.Items.Add("21:§3.揚水ポンプ")

            If SE(0) = 1 Then
                ListBox1.Items.Add("22:§4.設備設計")
            End If

        ElseIf JRP = 3 Then

            ' Layouts 3 and 6, chosen when D(13) is above 18, start heading 4 on page 6 instead of
            ' 5 and push the later sections further back.
            ListBox1.Items.Add(" 6:　4.計画水位低下位置")
            ListBox1.Items.Add(" 7:　5.水位低下確認位置")
            ListBox1.Items.Add(" 8:§2.定常状態の計算")
            ListBox1.Items.Add(" 8: 1.地下掘削部全体の必要揚水量")
            ListBox1.Items.Add("10: 2.ディープウエル1本当りの可能揚水量")
            ListBox1.Items.Add("11: 3.ディープウエルの必要本数")
            ListBox1.Items.Add("12: 4.単一井戸とみなした場合の水位低下分布")
            ListBox1.Items.Add("14: 5.計画地下水位まで低下させるのに必要な揚水量の算定")
            ListBox1.Items.Add("17: 6.ディープウエル外壁位置での水位低下量")
            ListBox1.Items.Add("22: 7.任意位置での水位低下量")
            ListBox1.Items.Add("23: 8.水位低下時間")
            ListBox1.Items.Add("24:§3.揚水ポンプ")

            If SE(0) = 1 Then
                ListBox1.Items.Add("25:§4.設備設計")
            End If

        ElseIf JRP = 4 Then

            ListBox1.Items.Add(" 5:　4.計画水位低下位置")
            ListBox1.Items.Add(" 6:　5.水位低下確認位置")
            ListBox1.Items.Add(" 7:§2.定常状態の計算")
            ListBox1.Items.Add(" 7: 1.地下掘削部全体の必要揚水量")
            ListBox1.Items.Add("10: 2.ディープウエル1本当りの可能揚水量")
            ListBox1.Items.Add("11: 3.ディープウエルの必要本数")
            ListBox1.Items.Add("12: 4.単一井戸とみなした場合の水位低下分布")
            ListBox1.Items.Add("14: 5.計画地下水位まで低下させるのに必要な揚水量の算定")
            ListBox1.Items.Add("16: 6.ディープウエル外壁位置での水位低下量")
            ListBox1.Items.Add("19: 7.任意位置での水位低下量")
            ListBox1.Items.Add("20: 8.水位低下時間")
            ListBox1.Items.Add("21:§3.揚水ポンプ")

            If SE(0) = 1 Then
                ListBox1.Items.Add("22:§4.設備設計")
            End If

        ElseIf JRP = 5 Then

            ListBox1.Items.Add(" 5:　4.計画水位低下位置")
            ListBox1.Items.Add(" 6:　5.水位低下確認位置")
            ListBox1.Items.Add(" 7:§2.定常状態の計算")
            ListBox1.Items.Add(" 7: 1.地下掘削部全体の必要揚水量")
            ListBox1.Items.Add("10: 2.ディープウエル1本当りの可能揚水量")
            ListBox1.Items.Add("11: 3.ディープウエルの必要本数")
            ListBox1.Items.Add("12: 4.単一井戸とみなした場合の水位低下分布")
            ListBox1.Items.Add("14: 5.計画地下水位まで低下させるのに必要な揚水量の算定")
            ListBox1.Items.Add("16: 6.ディープウエル外壁位置での水位低下量")
            ListBox1.Items.Add("20: 7.任意位置での水位低下量")
            ListBox1.Items.Add("21: 8.水位低下時間")
            ListBox1.Items.Add("22:§3.揚水ポンプ")

            If SE(0) = 1 Then
                ListBox1.Items.Add("23:§4.設備設計")
            End If

        ElseIf JRP = 6 Then

            ListBox1.Items.Add(" 6:　4.計画水位低下位置")
            ListBox1.Items.Add(" 7:　5.水位低下確認位置")
            ListBox1.Items.Add(" 8:§2.定常状態の計算")
            ListBox1.Items.Add(" 8: 1.地下掘削部全体の必要揚水量")
            ListBox1.Items.Add("11: 2.ディープウエル1本当りの可能揚水量")
            ListBox1.Items.Add("12: 3.ディープウエルの必要本数")
            ListBox1.Items.Add("13: 4.単一井戸とみなした場合の水位低下分布")
            ListBox1.Items.Add("15: 5.計画地下水位まで低下させるのに必要な揚水量の算定")
            ListBox1.Items.Add("18: 6.ディープウエル外壁位置での水位低下量")
            ListBox1.Items.Add("23: 7.任意位置での水位低下量")
            ListBox1.Items.Add("24: 8.水位低下時間")
            ListBox1.Items.Add("25:§3.揚水ポンプ")

            If SE(0) = 1 Then
                ListBox1.Items.Add("26:§4.設備設計")
            End If

        End If

    End Sub

End Class
