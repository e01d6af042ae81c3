''' <summary>
''' Drives Form21 on fresh projects. Values typed into the boxes, along with qb in record 138 and Qp
''' in record 706, go through the calculate button (Button2103) or OK (Button2101), and the saved
''' records are checked against hand-worked numbers. Reopening the file shows the inputs, the radio
''' choice, the total head and the three OK/NG verdicts again. Other tests cover the grain-size
''' bands of the critical velocity, the boundaries of the verdicts and the refusal of an empty
''' number box.
''' </summary>
Public Class Form21Tests

    <Fact>
    Public Sub DesignComputedSavedAndShownAgain()
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.Radio201.Checked = True
                f.RadioButton6.Checked = True
                f.Button201.PerformClick()
            End Sub)
        Put(138, 0.6)
        Put(706, 2.5)
        Drive(Of Form21)(Sub() ShowModal(New Form21),
            Sub(f)
                ' qb from record 138 is shown with five decimals; Qp from record 706 with three.
                Assert.Equal("0.60000", f.TextBox2111.Text)
                Assert.Equal("2.500", f.TextBox2109.Text)
                Fill(f, "TextBox2101", "30", "TextBox2102", "0.1", "TextBox2103", "5", "TextBox2104", "2",
                     "TextBox2105", "1", "TextBox2106", "1", "TextBox2107", "1", "TextBox2108", "100",
                     "TextBox2110", "30", "TextBox2112", "15", "TextBox2113", "5", "TextBox2114", "0.3",
                     "TextBox2115", "20", "TextBox2116", "30", "TextBox2117", "0.1", "TextBox2118", "20",
                     "TextBox2119", "2", "TextBox2121", "0.17", "TextBox2122", "0.12", "TextBox2123", "0.2",
                     "TextBox2124", "1.5")
                f.RadioButton2102.Checked = True
                f.Button2101.PerformClick()
            End Sub)
        ' V = 0.6/(60·π·0.1²/4) ≈ 1.27324, V²/2g ≈ 0.082711, f0 = (0.02+0.005)·1.5 = 0.0375,
        ' hf0 ≈ 0.031017, Hf0 = hf0·(20+5) ≈ 0.775417, ΣHf ≈ 0.954073, H ≈ 22.954073.
        Dim v = 0.6 / (60 * Math.PI * 0.1 ^ 2 / 4)
        ' The velocity head V²/2g uses g = 9.8.
        Dim k = v ^ 2 / (2 * 9.8)
        Dim hf0 = 0.0375 * (1 / 0.1) * k
        ' The friction loss covers 25 m of pipe. Each minor-loss coefficient typed as 0.17, 0.12,
        ' 0.2 and 1.5 multiplies the same velocity head; the 0.17 term counts twice.
        Dim sum = hf0 * 25 + 0.17 * k * 2 + 0.12 * k + 0.2 * k + 1.5 * k
        Assert.Equal(v, Rec(142), 9)
        Assert.Equal(0.0375, Rec(184), 9)
        Assert.Equal(hf0, Rec(155), 9)
        Assert.Equal(hf0 * 25, Rec(160), 9)
        Assert.Equal(0.17 * k * 2, Rec(161), 9)
        Assert.Equal(1.5 * k, Rec(164), 9)
        Assert.Equal(sum, Rec(165), 9)
        ' The total head adds the losses to 20 + 2 m from TextBox2118 and TextBox2119.
        Assert.Equal(22 + sum, Rec(166), 9)
        ' A = 0.2·0.3·π·0.3·5 ≈ 0.282743 m², V = 0.01/A ≈ 0.035368 m/s, uc = √(55·0.1)/100 ≈
        ' 0.023452 m/s, Qp = A·uc·60 ≈ 0.397855 m³/min.
        Dim a = 0.2 * 0.3 * Math.PI * 0.3 * 5
        Dim uc = Math.Sqrt(55 * 0.1) / 100
        Assert.Equal(a, Rec(141), 9)
        ' The entrance velocity is qb converted to m³/s (0.6/60 = 0.01) over the screen area A.
        Assert.Equal(0.01 / a, Rec(175), 9)
        ' A grain size of 0.1 falls in the 0.0565 < d ≦ 0.118 band, so uc = √(55·d)/100.
        Assert.Equal(uc, Rec(190), 9)
        Assert.Equal(a * uc * 60, Rec(180), 9)
        Assert.Equal(0.0, Rec(177))
        Assert.Equal(1.0, Rec(171))
        Assert.Equal(0.0, Rec(150))
        Assert.Equal(0.0, Rec(151))
        ' Records 193 and 189 keep the qb and Qp the form was opened with.
        Assert.Equal(0.6, Rec(193))
        Assert.Equal(2.5, Rec(189))
        Assert.Equal(100.0, Rec(194))
        Assert.Equal(5.0, Rec(191))
        Assert.Equal(1.0, Rec(140))
        main.OpenFile(savefile)
        Drive(Of Form21)(Sub() ShowModal(New Form21),
            Sub(f)
                Assert.Equal("30.000", f.TextBox2101.Text)
                Assert.Equal("0.10000", f.TextBox2117.Text)
                Assert.True(f.RadioButton2102.Checked)
                Assert.Equal(Format(22 + sum, "###,##0.000"), f.TextBox2142.Text)
                ' The head passes (22.954 ≦ 30). The velocity fails (0.0354 > 0.0235), and so does
                ' Qp (0.398 < 0.6).
                Assert.Equal("ＯＫ", f.TextBox2143.Text)
                Assert.Equal("ＮＧ", f.TextBox2147.Text)
                Assert.Equal("ＮＧ", f.TextBox2149.Text)
                Assert.Equal("10.000", f.TextBox2144.Text)
                f.Close()
            End Sub)
    End Sub

    ''' <summary>
    ''' 岩垣公式 by band, each at its upper boundary (which belongs to it) and d = 0.5 above them.
    ''' </summary>
    <Fact>
    Public Sub CriticalVelocityBands()
        Dim main = NewProject()
        Drive(Of Form21)(Sub() ShowModal(New Form21),
            Sub(f)
                f.TextBox2102.Text = "0.1"
                ' uc in m/sec: 0.012120, 0.017697, 0.025475, 0.065065, 0.063600.
                For Each b As Double() In {New Double() {0.0065, 226, 1}, New Double() {0.0565, 8.41, 11 / 32},
                               New Double() {0.118, 55, 1}, New Double() {0.303, 134.6, 31 / 32},
                               New Double() {0.5, 80.9, 1}}
                    ' Each row gives d, the band's coefficient and its exponent. For example,
                    ' 226·0.0065 = 1.469, and √1.469/100 ≈ 0.012120; d = 0.5 lies past every
                    ' boundary and takes 80.9·d.
                    f.TextBox2117.Text = CStr(b(0))
                    f.Button2103.PerformClick()
                    Assert.Equal(Format(Math.Sqrt(b(1) * b(0) ^ b(2)) / 100, "##,##0.00000"), f.TextBox2125.Text)
                Next
                f.Close()
            End Sub)
    End Sub

    ''' <summary>
    ''' H ≦ Hp is OK (PD33); V ≦ uc is OK (PD34); Qp ＞ qb is OK (PD31). With no losses H = SH + DH
    ''' = 22. With uc typed as 0.02, Qp = 0.2·0.3·π·0.3·5·0.02·60 ≈ 0.339292.
    ''' </summary>
    <Fact>
    Public Sub HeadAndScreenVerdicts()
        Dim main = NewProject()
        Drive(Of Form21)(Sub() ShowModal(New Form21),
            Sub(f)
                f.CheckBox2101.Checked = False
                f.CheckBox2105.Checked = False
                Fill(f, "TextBox2102", "0.1", "TextBox2118", "20", "TextBox2119", "2", "TextBox2113", "5",
                     "TextBox2114", "0.3", "TextBox2115", "20", "TextBox2116", "30", "TextBox2125", "0.02")
                ' Each row gives Hp, qb and the two expected verdicts. Hp = 22 equals H, so the
                ' head passes at equality, and 21.999 fails. Since V = qb/(60A) and Qp = 60A·uc, V
                ' ≦ uc holds exactly when qb ≦ Qp. Thus qb = 0.339 passes both tests against Qp ≈
                ' 0.339292, and 0.34 fails both.
                For Each r As String() In {New String() {"22", "0.339", "ＯＫ", "ＯＫ"}, New String() {"21.999", "0.34", "ＮＧ", "ＮＧ"}}
                    Fill(f, "TextBox2110", r(0), "TextBox2111", r(1))
                    f.Button2103.PerformClick()
                    Assert.Equal("22.000", f.TextBox2142.Text)
                    Assert.Equal(r(2), f.TextBox2143.Text)
                    Assert.Equal(r(3), f.TextBox2147.Text)
                    Assert.Equal(r(3), f.TextBox2149.Text)
                    ' The uc typed into TextBox2125 is kept through the calculation.
                    Assert.Equal("0.02000", f.TextBox2125.Text)
                Next
                f.Close()
            End Sub)
    End Sub

    ''' <summary>Issue 13: an empty number box is refused with a message, and nothing is saved.</summary>
    <Fact>
    Public Sub EmptyNumberIsRefused()
        NewProject()
        Drive(Of Form21)(Sub() ShowModal(New Form21),
            Sub(f)
                f.TextBox2102.Text = "0.1"
                f.TextBox2103.Text = ""
                f.Button2103.PerformClick()
                f.Button2101.PerformClick()
                ' Calculate and OK each refuse the empty box with the same message.
                Assert.Equal({"数値を入力して下さい", "数値を入力して下さい"}, Shown)
                Assert.True(f.Visible)
                f.Close()
            End Sub)
        ' Record 142 (V) stays 0 because nothing was saved.
        Assert.Equal(0.0, Rec(142))
    End Sub

End Class
