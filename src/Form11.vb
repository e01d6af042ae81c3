''' <summary>
''' Shows and recomputes, for each well, the drawdown at its outer wall and the flow it can take in,
''' for the steady and unsteady states held in the project file. Load reads the case D(0), the well
''' count D(13), the well coordinates and the stored results, then fills the tables through
''' TableSet. The calculate button runs the steady routine when D(0) is 1 or 3 and the unsteady one
''' when it is 2 or 3. Each routine rereads its inputs, writes its results back to the same records
''' Load reads, and then TableSet redraws the tables from the arrays.
''' </summary>
Public Class Form11

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With NEWF at 999 the load returns before reading the file or filling any table.
        If NEWF = 999 Then
            Exit Sub
        End If

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(0), 3)
        FileGet(filenum, D(13), 66)
        J = 720
        For I = 0 To 39
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
        Next I
        For I = 30 To 32
            FileGet(filenum, C(I), I + 106)
        Next I
        For I = 34 To 36
            FileGet(filenum, U(I), I + 234)
        Next I
        ' K(I, I1) is record 801 + 5I + I1 and G(I, I1) record 1001 + 5I + I1.
        J = 801
        For I = 0 To 39
            For I1 = 0 To 4
                FileGet(filenum, K(I, I1), J)
                FileGet(filenum, G(I, I1), J + 200)
                J = J + 1
            Next I1
        Next I
        FileClose(filenum)

        ' Only D(0) = 1 keeps the steady tab. Any other value, including 3, disables it and
        ' selects the unsteady tab, even though both tables are filled.
        If D(0) = 1 Then
            TabPage1102.Enabled = False
            TabControl1101.SelectedIndex = 0
        Else
            TabPage1101.Enabled = False
            TabControl1101.SelectedIndex = 1
        End If

        TableSet()

    End Sub

    Private Sub TableSet()

        ' Clearing first keeps repeated calls after each calculation from adding the rows again.
        DataGridView1101.Rows.Clear()
        DataGridView1102.Rows.Clear()

        If D(0) = 1 Or D(0) = 3 Then
            TextBox1101.Text = Format(C(30), "###,##0.000")
            TextBox1102.Text = Format(C(31), "###,##0.000")
            TextBox1103.Text = Format(C(32), "###,##0.000")
            ' Only the first D(13) of the 40 rows are listed. When D(13) is 0, no rows are added.
            For I = 0 To D(13) - 1
                DataGridView1101.Rows.Add(Format(K(I, 0), "#0"), Format(X(1, I), "###,##0.000"), Format(Y(1, I), "###,##0.000"), _
                    Format(K(I, 1), "###,##0.000"), Format(K(I, 2), "###,##0.000"), Format(K(I, 3), "###,##0.000"), Format(K(I, 4), "###,##0.000"))
            Next I
        End If

        If D(0) = 2 Or D(0) = 3 Then
            TextBox1104.Text = Format(U(34), "###,##0.000")
            TextBox1105.Text = Format(U(35), "###,##0.000")
            TextBox1106.Text = Format(U(36), "###,##0.000")
            For I = 0 To D(13) - 1
                DataGridView1102.Rows.Add(Format(G(I, 0), "#0"), Format(X(1, I), "###,##0.000"), Format(Y(1, I), "###,##0.000"), _
                    Format(G(I, 1), "###,##0.000"), Format(G(I, 2), "###,##0.000"), Format(G(I, 3), "###,##0.000"), Format(G(I, 4), "###,##0.000"))
            Next I
        End If

    End Sub

    ''' <summary>
    ''' Group-well drawdown at the outer wall of each well (report 2.6): Qb = C(29) and R = C(28)
    ''' from Form10, and W(0, I), the product of the distances from well I to the other wells,
    ''' from Form6.
    ''' </summary>
    Private Sub FORM11TEIZYOU()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(13), 66)
        For I = 0 To 11
            FileGet(filenum, C(I), I + 38)
        Next I
        FileGet(filenum, C(28), 134)
        FileGet(filenum, C(29), 135)
        For I = 0 To 39
            FileGet(filenum, W(0, I), I + 560)
            ' All 40 rows are zeroed, so rows past D(13) are written back as zeros rather than as
            ' stale values.
            For I1 = 0 To 4
                K(I, I1) = 0
            Next I1
        Next I

        For I = 0 To D(13) - 1
            ' ln R minus the mean log of the n distances: W(0, I)·rw supplies them. For example, n
            ' = 2, R = 100 and a product of 10 × 0.5 = 5 gives 4.605 − 0.805 = 3.80.
            L11 = Math.Log(C(28)) - 1 / D(13) * Math.Log(W(0, I) * C(5))
            If C(0) = 1 Then
                K(I, 2) = C(29) / (2 * Math.PI * C(8) * C(3)) * L11
            Else
                K(I, 2) = C(2) - Math.Sqrt(C(2) ^ 2 - C(29) / (Math.PI * C(8)) * L11)
            End If
            K(I, 0) = I + 1
            ' The water level left in well I, above the base: H minus the drawdown.
            K(I, 1) = C(2) - K(I, 2)
            ' The inflow length is the filter below the water level in the well.
            K(I, 3) = Math.Min(C(6), K(I, 1))
            ' Sichardt with k in m/s: qo = 2π·Lw·rw·(√k/15)·ξ×60.
            K(I, 4) = 2 * Math.PI * K(I, 3) * C(5) * (Math.Sqrt(C(8) / 60) / 15) * C(7) * 60
        Next I
        C(30) = C(4)
        C(31) = C(6)
        ' Same qb as Form10 computes from C(10), Qb and the well count.
        C(32) = C(10) * C(29) / D(13)

        For I = 30 To 32
            FilePut(filenum, C(I), I + 106)
        Next I
        ' All 200 records, 801 to 1000, are written, so the unsteady rows at 1001 follow right
        ' after them.
        J = 801
        For I = 0 To 39
            For I1 = 0 To 4
                FilePut(filenum, K(I, I1), J)
                J = J + 1
            Next I1
        Next I
        FileClose(filenum)
    End Sub

    ''' <summary>
    ''' Unsteady drawdown at the outer wall of each well: every well pumps qb (record 705, from
    ''' Form10), and its own well counts at the distance rw.
    ''' </summary>
    Private Sub FORM11HITEIZYOU()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(13), 66)
        For I = 0 To 13
            FileGet(filenum, U(I), I + 50)
        Next I
        FileGet(filenum, U(38), 705)
        FileGet(filenum, T(19), 399)
        J = 720
        For I = 0 To 39
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
            For I1 = 0 To 4
                G(I, I1) = 0
            Next I1
        Next I

        For I = 0 To D(13) - 1
            For I1 = 0 To D(13) - 1
                ' The well's own drawdown is taken at distance rw. The other wells use their
                ' coordinate distance, and every term is added into G(I, 2).
                If I1 = I Then
                    L11 = U(3)
                Else
                    L11 = Math.Sqrt((X(1, I) - X(1, I1)) ^ 2 + (Y(1, I) - Y(1, I1)) ^ 2)
                End If
                ' u = r²·U(8)/(4·T(19)·U(9)). The Jacob term is positive only while u < 0.5625, so
                ' a far well with a larger u subtracts from the sum.
                U1 = L11 ^ 2 * U(8) / (4 * T(19) * U(9))
                Q11 = Math.Log(2.25 / (4 * U1))
                G(I, 2) = G(I, 2) + 0.0796 * U(38) * Q11 / T(19)
            Next I1
            G(I, 0) = I + 1
            G(I, 1) = U(1) - G(I, 2)
            ' As in the steady table, the inflow length is the filter length, capped at the level
            ' left in the well.
            G(I, 3) = Math.Min(U(5), G(I, 1))
            ' qo = T·Sx/(0.0796·W(u))·ξ with u = rw²·s/(4T·t).
            U1 = U(3) ^ 2 * U(8) / (4 * T(19) * U(9))
            G(I, 4) = T(19) * G(I, 2) / (0.0796 * Math.Log(2.25 / (4 * U1))) * U(6)
        Next I
        ' Summary values for the text boxes, saved at records 268 to 270.
        U(34) = U(2)
        U(35) = U(5)
        U(36) = U(38)

        For I = 34 To 36
            FilePut(filenum, U(I), I + 234)
        Next I
        ' 40 × 5 rows fill records 1001 to 1200.
        J = 1001
        For I = 0 To 39
            For I1 = 0 To 4
                FilePut(filenum, G(I, I1), J)
                J = J + 1
            Next I1
        Next I
        FileClose(filenum)
    End Sub

    Private Sub Button1103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1103.Click
        '計算処理
        If D(0) = 1 Or D(0) = 3 Then
            FORM11TEIZYOU()
        End If
        If D(0) = 2 Or D(0) = 3 Then
            FORM11HITEIZYOU()
        End If
        ' Redraws from the arrays just computed. Tabs whose case did not run keep the rows Load
        ' read.
        TableSet()
    End Sub

    Private Sub Button1102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1102.Click
        Msg = MsgBox("入出力選択画面に戻りますか", MsgBoxStyle.YesNo, "選択画面に戻る")
        ' No FileClose is needed here, since each routine closes the file it opened.
        If Msg = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1101.Click
        Dim form As New Form8
        form.Show()
    End Sub

End Class
