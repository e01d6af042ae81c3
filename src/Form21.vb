Public Class Form21

    Private Sub Form21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If NEWF = 999 Then Exit Sub

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(0), 3)
        FileGet(filenum, C(32), 138)
        FileGet(filenum, U(36), 270)
        FileGet(filenum, D(17), 706)
        ' SE(0) to SE(55) are records 140 to 195.
        For I = 0 To 55
            J = I + 140
            FileGet(filenum, SE(I), J)
        Next I
        FileClose(filenum)

        ' Until the form has saved its own, qb is the project's rate per well (chosen by D(0) as
        ' §3 chooses it) and qp the pump of Form13.
        If SE(53) = 0 Then
            If D(0) = 1 Or D(0) = 3 Then
                SE(53) = C(32)
            Else
                SE(53) = U(36)
            End If
        End If
        If SE(49) = 0 Then SE(49) = D(17)

        TextBox2101.Text = Format(SE(3), "###,##0.000")
        TextBox2102.Text = Format(SE(4), "###,##0.000")
        TextBox2103.Text = Format(SE(5), "###,##0.000")
        TextBox2104.Text = Format(SE(6), "#0")
        TextBox2105.Text = Format(SE(7), "#0")
        TextBox2106.Text = Format(SE(8), "#0")
        TextBox2107.Text = Format(SE(9), "#0")
        TextBox2108.Text = Format(SE(54), "###0")
        TextBox2109.Text = Format(SE(49), "###,##0.000")
        TextBox2110.Text = Format(SE(28), "###,##0.000")
        TextBox2111.Text = Format(SE(53), "##,##0.00000")
        TextBox2112.Text = Format(SE(43), "###,##0.000")
        TextBox2113.Text = Format(SE(30), "###,##0.000")
        TextBox2114.Text = Format(SE(32), "###,##0.000")
        TextBox2115.Text = Format(SE(33), "###,##0.000")
        TextBox2116.Text = Format(SE(34), "###,##0.000")
        TextBox2117.Text = Format(SE(36), "##,##0.00000")
        TextBox2118.Text = Format(SE(41), "###,##0.000")
        TextBox2119.Text = Format(SE(42), "###,##0.000")
        TextBox2121.Text = Format(SE(45), "##,##0.00000")
        TextBox2122.Text = Format(SE(46), "##,##0.00000")
        TextBox2123.Text = Format(SE(47), "##,##0.00000")
        TextBox2124.Text = Format(SE(48), "##,##0.00000")
        ' A flag of 0 is the page's own value (formula or handbook); any other is a typed one.
        CheckBox2101.Checked = (SE(10) = 0)
        CheckBox2102.Checked = (SE(11) = 0)
        CheckBox2103.Checked = (SE(12) = 0)
        CheckBox2104.Checked = (SE(13) = 0)
        CheckBox2105.Checked = (SE(37) = 0)
        RadioButton2101.Checked = (SE(31) = 0)
        RadioButton2102.Checked = (SE(31) <> 0)

        FORM21SHOW()

    End Sub

    ''' <summary>
    ''' §4 of the report: the pump head through the pipe and fitting losses, the screen inflow
    ''' velocity against the critical velocity, and the screen capacity, by the formulas its pages
    ''' print (GOPRI PD27 to PD34).
    ''' </summary>
    Private Function FORM21CALC() As Boolean
        Dim V2G, UC2 As Double

        For I = 2101 To 2125
            If IsNumeric(Controls.Find("TextBox" & I, True)(0).Text) = False Then
                MsgBox("数値を入力して下さい")
                Return False
            End If
        Next I
        SE(3) = TextBox2101.Text
        SE(4) = TextBox2102.Text
        SE(5) = TextBox2103.Text
        SE(6) = TextBox2104.Text
        SE(7) = TextBox2105.Text
        SE(8) = TextBox2106.Text
        SE(9) = TextBox2107.Text
        SE(54) = TextBox2108.Text
        SE(49) = TextBox2109.Text
        SE(28) = TextBox2110.Text
        SE(53) = TextBox2111.Text
        SE(43) = TextBox2112.Text
        SE(30) = TextBox2113.Text
        SE(32) = TextBox2114.Text
        SE(33) = TextBox2115.Text
        SE(34) = TextBox2116.Text
        SE(36) = TextBox2117.Text
        SE(41) = TextBox2118.Text
        SE(42) = TextBox2119.Text
        SE(44) = TextBox2120.Text
        SE(45) = TextBox2121.Text
        SE(46) = TextBox2122.Text
        SE(47) = TextBox2123.Text
        SE(48) = TextBox2124.Text
        SE(50) = TextBox2125.Text
        If CheckBox2101.Checked Then SE(10) = 0 Else SE(10) = 1
        If CheckBox2102.Checked Then SE(11) = 0 Else SE(11) = 1
        If CheckBox2103.Checked Then SE(12) = 0 Else SE(12) = 1
        If CheckBox2104.Checked Then SE(13) = 0 Else SE(13) = 1
        If CheckBox2105.Checked Then SE(37) = 0 Else SE(37) = 1
        If RadioButton2101.Checked Then SE(31) = 0 Else SE(31) = 1

        ' Pipe velocity, qb in m3/min.
        SE(2) = SE(53) / (60 * (Math.PI * SE(4) ^ 2 / 4))
        If SE(10) = 0 Then SE(44) = (0.02 + 0.0005 / SE(4)) * 1.5
        V2G = SE(2) ^ 2 / (2 * 9.8)
        ' hf0 is the loss of 1 m of straight pipe.
        SE(15) = SE(44) * (1 / SE(4)) * V2G
        SE(20) = SE(15) * (SE(41) + SE(5))
        ' Fittings 1 to 4: f in SE(45..48), hf in SE(16..19), Hf in SE(21..24), counts in SE(6..9).
        For I = 1 To 4
            SE(15 + I) = SE(44 + I) * V2G
            SE(20 + I) = SE(15 + I) * SE(5 + I)
        Next I
        SE(25) = SE(20) + SE(21) + SE(22) + SE(23) + SE(24)
        SE(26) = SE(41) + SE(42) + SE(25)

        ' Screen: A = K·P·π·D1·L1 with K and P in percent.
        SE(1) = (SE(33) / 100) * (SE(34) / 100) * Math.PI * SE(32) * SE(30)
        SE(35) = (SE(53) / 60) / SE(1)
        ' 岩垣公式: uc² in cm²/sec² from d in cm. The ranges are tested in PD34's order, so a
        ' shared boundary belongs to the lower range.
        If SE(37) = 0 Then
            Select Case SE(36)
                Case Is <= 0.0065
                    UC2 = 226 * SE(36)
                Case 0.0065 To 0.0565
                    UC2 = 8.41 * SE(36) ^ (11 / 32)
                Case 0.0565 To 0.118
                    UC2 = 55 * SE(36)
                Case 0.118 To 0.303
                    UC2 = 134.6 * SE(36) ^ (31 / 32)
                Case Is >= 0.303
                    UC2 = 80.9 * SE(36)
            End Select
            SE(50) = Math.Sqrt(UC2) / 100
        End If
        SE(40) = SE(1) * SE(50) * 60
        ' The PD32 figure label between the screen top L0 and the pump position SH.
        SE(51) = SE(41) - SE(43)

        FORM21SHOW()
        Return True

    End Function

    Private Sub FORM21SHOW()

        TextBox2120.Text = Format(SE(44), "##,##0.00000")
        TextBox2125.Text = Format(SE(50), "##,##0.00000")
        TextBox2130.Text = Format(SE(2), "###,##0.000")
        TextBox2131.Text = Format(SE(15), "##,##0.00000")
        TextBox2132.Text = Format(SE(16), "##,##0.00000")
        TextBox2133.Text = Format(SE(17), "##,##0.00000")
        TextBox2134.Text = Format(SE(18), "##,##0.00000")
        TextBox2135.Text = Format(SE(19), "##,##0.00000")
        TextBox2136.Text = Format(SE(20), "###,##0.000")
        TextBox2137.Text = Format(SE(21), "###,##0.000")
        TextBox2138.Text = Format(SE(22), "###,##0.000")
        TextBox2139.Text = Format(SE(23), "###,##0.000")
        TextBox2140.Text = Format(SE(24), "###,##0.000")
        TextBox2141.Text = Format(SE(25), "###,##0.000")
        TextBox2142.Text = Format(SE(26), "###,##0.000")
        TextBox2144.Text = Format(SE(3) - SE(43) - SE(30), "##0.000")
        TextBox2145.Text = Format(SE(1), "##,##0.00000")
        TextBox2146.Text = Format(SE(35), "##,##0.00000")
        TextBox2148.Text = Format(SE(40), "###,##0.000")
        TextBox2150.Text = Format(SE(51), "###,##0.000")

        ' The verdicts of PD33, PD34 and PD31, with their strict comparisons.
        If SE(26) > SE(28) Then TextBox2143.Text = "ＮＧ" Else TextBox2143.Text = "ＯＫ"
        If SE(35) > SE(50) Then TextBox2147.Text = "ＮＧ" Else TextBox2147.Text = "ＯＫ"
        If SE(40) > SE(53) Then TextBox2149.Text = "ＯＫ" Else TextBox2149.Text = "ＮＧ"

    End Sub

    Private Sub Button2103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2103.Click
        '計算処理
        FORM21CALC()
    End Sub

    Private Sub Button2101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2101.Click

        If FORM21CALC() = False Then Exit Sub

        ' SE(0) belongs to Form2 and stays as it is.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 1 To 55
            J = I + 140
            FilePut(filenum, SE(I), J)
        Next I
        FileClose(filenum)
        Me.Close()
        Dim form As New Form8
        form.Show()

    End Sub

    Private Sub Button2102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2102.Click
        Msg = MsgBox("入出力選択画面に戻りますか", MsgBoxStyle.YesNo, "選択画面に戻る")
        If Msg = vbYes Then
            Me.Close()
        End If
    End Sub

End Class
