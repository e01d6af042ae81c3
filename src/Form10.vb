''' <summary>
''' 単一井戸とみなした場合の水位低下量: the excavation taken as one well of radius r (report §2.4),
''' the pumping needed to reach the planned level (§2.5) and the drawdown time (§2.8).
''' </summary>
Public Class Form10

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If NEWF = 999 Then
            Exit Sub
        End If

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(0), 3)
        FileGet(filenum, C(2), 40)
        FileGet(filenum, U(1), 51)
        For I = 23 To 32
            J = I + 106
            FileGet(filenum, C(I), J)
        Next I
        For I = 27 To 36
            J = I + 234
            FileGet(filenum, U(I), J)
        Next I
        FileGet(filenum, U(38), 705)
        For I = 14 To 17
            J = I + 366
            FileGet(filenum, T(I), J)
        Next I
        ' L(0, i) is record 400 + i and SX(0, i) the record 40 later; L(1, ·) and SX(1, ·) follow
        ' at 480 and 520.
        J = 400
        For I = 0 To 1
            For I1 = 0 To 39
                FileGet(filenum, L(I, I1), J)
                FileGet(filenum, SX(I, I1), J + 40)
                J = J + 1
            Next I1
            J = J + 40
        Next I
        FileClose(filenum)

        If D(0) = 1 Then
            TabPage1002.Enabled = False
            TabControl1001.SelectedIndex = 0
        Else
            TabPage1001.Enabled = False
            TabControl1001.SelectedIndex = 1
        End If

        If D(0) = 1 Or D(0) = 3 Then
            FORM10HYOUJI(0, New Double() {C(28), C(27), C(2), C(23), C(24), C(29), C(32), T(15), T(14), C(25)})
        End If
        If D(0) = 2 Or D(0) = 3 Then
            FORM10HYOUJI(1, New Double() {U(32), U(31), U(1), U(27), U(28), U(33), U(38), T(17), T(16), U(29)})
        End If

    End Sub

    ''' <summary>
    ''' Steady state: Sx = Qw/(2πkB)·ln(R/x) (confined) or H − √(H² − Qw/(πk)·ln(R/x)), the group-well
    ''' Qb, and t from W(u) = 4πkB(H − h)/Qw.
    ''' </summary>
    Private Sub FORM10TEIZYOU()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 0 To 10
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        FileGet(filenum, D(13), 66)
        For I = 0 To 11
            J = I + 38
            FileGet(filenum, C(I), J)
        Next I
        FileGet(filenum, C(13), 119)
        FileGet(filenum, C(26), 132)
        J = 600
        For I = 0 To 39
            FileGet(filenum, W(1, I), J)
            J = J + 1
        Next I
        FileGet(filenum, T(51), 710)

        ' The 40 distances run in equal steps from r (row 1, the well's outer wall) to R (row 40).
        C(27) = D(10)
        C(28) = C(13)
        For I = 0 To 39
            L(0, I) = C(27) + (C(28) - C(27)) * I / 39
            If C(0) = 1 Then
                SX(0, I) = C(26) / (2 * Math.PI * C(8) * C(3)) * Math.Log(C(28) / L(0, I))
            Else
                SX(0, I) = C(2) - Math.Sqrt(C(2) ^ 2 - C(26) / (Math.PI * C(8)) * Math.Log(C(28) / L(0, I)))
            End If
        Next I
        C(23) = C(4)
        C(24) = SX(0, 0)

        ' h = H − S, the planned level above the aquifer base.
        T1 = C(2) - C(4)
        L11 = Math.Log(C(28)) - 1 / D(13) * Math.Log(T(51))
        If C(0) = 1 Then
            C(29) = 2 * Math.PI * C(8) * C(3) * (C(2) - T1) / L11
        Else
            C(29) = Math.PI * C(8) * (C(2) ^ 2 - T1 ^ 2) / L11
        End If
        C(32) = C(10) * C(29) / D(13)

        ' Z is the farthest well from the planned point.
        L22 = 0
        For I = 0 To D(13) - 1
            If L22 < W(1, I) Then L22 = W(1, I)
        Next I
        T(15) = 4 * Math.PI * C(8) * C(3) / C(26) * (C(2) - T1)
        T(14) = Math.Exp(-T(15) - 0.5772)
        C(25) = L22 ^ 2 * C(9) / (4 * C(8) * C(3) * T(14))

        FORM10HYOUJI(0, New Double() {C(28), C(27), C(2), C(23), C(24), C(29), C(32), T(15), T(14), C(25)})

        J = 400
        For I = 0 To 39
            FilePut(filenum, L(0, I), J)
            FilePut(filenum, SX(0, I), J + 40)
            J = J + 1
        Next I
        FilePut(filenum, C(23), 129)
        FilePut(filenum, C(24), 130)
        FilePut(filenum, C(25), 131)
        FilePut(filenum, C(27), 133)
        FilePut(filenum, C(28), 134)
        FilePut(filenum, C(29), 135)
        FilePut(filenum, C(32), 138)
        FilePut(filenum, T(14), 380)
        FilePut(filenum, T(15), 381)
        FileClose(filenum)
    End Sub

    ''' <summary>
    ''' Unsteady state (Theis with the Jacob W(u) = ln(2.25/(4u)); 0.0796 is about 1/(4π)): Sx, the
    ''' sum of the per-well Qbi, and t.
    ''' </summary>
    Private Sub FORM10HITEIZYOU()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 0 To 10
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        FileGet(filenum, D(13), 66)
        For I = 0 To 13
            J = I + 50
            FileGet(filenum, U(I), J)
        Next I
        FileGet(filenum, U(24), 258)
        FileGet(filenum, U(30), 264)
        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)
        J = 600
        For I = 0 To 39
            FileGet(filenum, W(1, I), J)
            J = J + 1
        Next I

        U(31) = D(10)
        U(32) = U(11)
        For I = 0 To 39
            L(1, I) = U(31) + (U(32) - U(31)) * I / 39
            U1 = L(1, I) ^ 2 * U(8) / (4 * T(19) * U(9))
            SX(1, I) = 0.0796 * U(30) * Math.Log(2.25 / (4 * U1)) / T(19)
        Next I
        U(27) = U(2)
        U(28) = SX(1, 0)

        ' Each well i at distance W(1, i) from the planned point needs Qbi = T·(H − h)/nd / (0.0796·Wi(u)).
        U(33) = 0
        L22 = 0
        For I = 0 To D(13) - 1
            U1 = W(1, I) ^ 2 * U(8) / (4 * T(19) * U(9))
            Q11 = Math.Log(2.25 / (4 * U1))
            U(33) = U(33) + T(19) * U(2) / U(24) / (0.0796 * Q11)
            If L22 < W(1, I) Then L22 = W(1, I)
        Next I
        U(38) = U(10) * U(33) / U(24)
        U(36) = U(38)

        T(17) = 4 * Math.PI * U(7) * T(18) / U(30) * U(2)
        T(16) = Math.Exp(-T(17) - 0.5772)
        U(29) = L22 ^ 2 * U(8) / (4 * U(7) * T(18) * T(16))

        FORM10HYOUJI(1, New Double() {U(32), U(31), U(1), U(27), U(28), U(33), U(38), T(17), T(16), U(29)})

        J = 480
        For I = 0 To 39
            FilePut(filenum, L(1, I), J)
            FilePut(filenum, SX(1, I), J + 40)
            J = J + 1
        Next I
        FilePut(filenum, U(27), 261)
        FilePut(filenum, U(28), 262)
        FilePut(filenum, U(29), 263)
        FilePut(filenum, U(31), 265)
        FilePut(filenum, U(32), 266)
        FilePut(filenum, U(33), 267)
        FilePut(filenum, U(36), 270)
        FilePut(filenum, U(38), 705)
        FilePut(filenum, T(16), 382)
        FilePut(filenum, T(17), 383)
        FileClose(filenum)
    End Sub

    ''' <summary>
    ''' Shows the ten values R, r, H, S, SD, Qb, qb, W(u), u, t on tab N (0 steady, 1 unsteady) and
    ''' the 40 rows of L(N, ·), SX(N, ·).
    ''' </summary>
    Private Sub FORM10HYOUJI(ByVal N As Integer, ByVal V() As Double)
        Dim B() As TextBox
        Dim LV As ListView
        If N = 0 Then
            B = New TextBox() {TextBox1001, TextBox1002, TextBox1003, TextBox1004, TextBox1005, TextBox1006, TextBox1007, TextBox1008, TextBox1009, TextBox1010}
            LV = ListView1001
        Else
            B = New TextBox() {TextBox1011, TextBox1012, TextBox1013, TextBox1014, TextBox1015, TextBox1016, TextBox1017, TextBox1018, TextBox1019, TextBox1020}
            LV = ListView1002
        End If
        For I = 0 To 9
            B(I).Text = Format(V(I), "###,##0.000")
        Next I
        B(8).Text = Format(V(8), "0.00000000e+00")

        LV.Items.Clear()
        For I = 0 To 39
            LV.Items.Add(New ListViewItem(New String() {Format(I + 1, "#0"), Format(L(N, I), "###,##0.000"), Format(SX(N, I), "###,##0.000")}))
        Next I
    End Sub

    Private Sub Button1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1003.Click
        '計算処理
        If D(0) = 1 Or D(0) = 3 Then
            FORM10TEIZYOU()
        End If
        If D(0) = 2 Or D(0) = 3 Then
            FORM10HITEIZYOU()
        End If
    End Sub

    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click
        Msg = MsgBox("入出力選択画面に戻りますか", MsgBoxStyle.YesNo, "選択画面に戻る")
        If Msg = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click
        Dim form As New Form8
        form.Show()
    End Sub

End Class
