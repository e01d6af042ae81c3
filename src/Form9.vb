''' <summary>
''' 揚水量・ディープウエル本数の決定 (report §2.1–2.3): influence radius, required rate, rate per
''' well and the number of wells. Steady results go to C(13..26) and WRS, unsteady ones to
''' U(11..33); only those elements are written, since Form10 and Form11 share the same blocks.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If NEWF = 999 Then
            Exit Sub
        End If

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 0 To 3
            FileGet(filenum, D(I), I + 3)
        Next I
        For I = 0 To 11
            FileGet(filenum, C(I), I + 38)
        Next I
        For I = 0 To 13
            FileGet(filenum, U(I), I + 50)
        Next I
        For I = 11 To 15
            FileGet(filenum, D(I), I + 53)
        Next I
        FileGet(filenum, EIKYO, 81)
        For I = 12 To 32
            FileGet(filenum, C(I), I + 106)
        Next I
        For I = 14 To 36
            FileGet(filenum, U(I), I + 234)
        Next I
        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)
        For I = 0 To 39
            FileGet(filenum, W(1, I), I + 600)
        Next I
        FileGet(filenum, T(51), 710)
        J = 1201
        For I = 0 To 9
            FileGet(filenum, DT(I, 0), J)
            FileGet(filenum, DT(I, 1), J + 1)
            J = J + 2
        Next I
        For I = 0 To 9
            FileGet(filenum, HK(I), I + 1221)
            FileGet(filenum, HS(I), I + 1231)
        Next I
        For I = 1 To 20
            FileGet(filenum, WRS(I), I + 1240)
        Next I
        FileClose(filenum)

        Call TextBoxSet()

    End Sub

    ''' <summary>
    ''' 計算処理: D(0) = 1 is the steady case (Sichardt, group-well formula), any other value the
    ''' unsteady one (Theis with the Jacob form of W(u)), as the report pages choose.
    ''' </summary>
    Private Sub Button901_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button901.Click
        Dim Hi, Lo, Qo, Ui As Double

        If D(0) = 1 Then
            C(22) = D(13)
            ' k is kept in m/min; Sichardt's formula takes it in m/s.
            If D(2) = 1 Then
                C(13) = 3000 * C(4) * Math.Sqrt(C(8) / 60)
            Else
                C(13) = D(11)
            End If
            If C(0) = 1 Then
                C(14) = 2 * Math.PI * C(8) * C(3) * C(4) / (Math.Log(C(13)) - 1 / C(22) * Math.Log(T(51)))
            Else
                C(14) = Math.PI * C(8) * (C(2) ^ 2 - (C(2) - C(4)) ^ 2) / (Math.Log(C(13)) - 1 / C(22) * Math.Log(T(51)))
            End If
            C(15) = 2 * Math.PI * C(6) * C(5) * (Math.Sqrt(C(8) / 60) / 15) * 60
            C(20) = C(7) * C(15)
            C(16) = C(10) * C(14) / C(20)
            C(26) = C(22) * C(20)

            ' Each layer from the one holding the initial level (HK(5)) to the one holding the
            ' planned level (HK(8)) gives the slice of H² − h² it holds, as heights above the
            ' aquifer base HK(6).
            For I = 1 To 20
                WRS(I) = 0
            Next I
            If C(0) <> 1 Then
                For I = 1 To HK(2)
                    If I >= HK(5) And I <= HK(8) And DT(I - 1, 1) > 0 Then
                        If I = 1 Then
                            Hi = HK(6) - C(1)
                        Else
                            Hi = HK(6) - Math.Max(HS(I - 2), C(1))
                        End If
                        Lo = HK(6) - Math.Min(HS(I - 1), C(1) + C(4))
                        If EIKYO = 1 And D(2) = 1 Then
                            WRS(I) = 3000 * C(4) * Math.Sqrt(DT(I - 1, 1) / 60)
                        Else
                            WRS(I) = C(13)
                        End If
                        WRS(I + 10) = Math.PI * DT(I - 1, 1) * (Hi ^ 2 - Lo ^ 2) / (Math.Log(WRS(I)) - 1 / C(22) * Math.Log(T(51)))
                    End If
                Next I
            End If
        Else
            U(24) = D(13)
            ' Qo is the sum over the wells of T·S / (nd·0.0796·Wi(u)), ui = xi²·s / (4T·t).
            Qo = 0
            For I = 0 To D(13) - 1
                Ui = W(1, I) ^ 2 * U(8) / (4 * T(19) * U(9))
                Qo = Qo + T(19) * U(2) / (U(24) * 0.0796 * Math.Log(2.25 / (4 * Ui)))
            Next I
            U(16) = Qo
            U(33) = U(16)
            ' R is where the drawdown is 0.001 m.
            If D(2) = 1 Then
                U(13) = T(19) * 0.001 / (0.0796 * U(16))
                U(12) = Math.Exp(-U(13) - 0.5772)
                U(11) = Math.Sqrt(4 * T(19) * U(9) * U(12) / U(8))
            Else
                U(11) = D(11)
            End If
            U(17) = T(19) * U(4) / (0.0796 * Math.Log(2.25 * T(19) * U(9) / (U(3) ^ 2 * U(8))))
            U(22) = U(6) * U(17)
            U(18) = U(10) * U(16) / U(22)
            U(30) = U(24) * U(22)
        End If

        Call TextBoxSet()

    End Sub

    ''' <summary>
    ''' OK: writes the results of the present case, element by element, and closes.
    ''' </summary>
    Private Sub Button902_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button902.Click
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        If D(0) = 1 Then
            For I = 13 To 16
                FilePut(filenum, C(I), I + 106)
            Next I
            FilePut(filenum, C(20), 126)
            FilePut(filenum, C(22), 128)
            FilePut(filenum, C(26), 132)
            For I = 1 To 20
                FilePut(filenum, WRS(I), I + 1240)
            Next I
        Else
            For I = 11 To 13
                FilePut(filenum, U(I), I + 50)
            Next I
            For I = 16 To 18
                FilePut(filenum, U(I), I + 234)
            Next I
            FilePut(filenum, U(22), 256)
            FilePut(filenum, U(24), 258)
            FilePut(filenum, U(30), 264)
            FilePut(filenum, U(33), 267)
        End If
        FileClose(filenum)
        Me.Close()
        Dim form As New Form8
        form.Show()
    End Sub

    Private Sub Button903_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button903.Click
        Me.Close()
    End Sub

    Private Sub TextBoxSet()
        TextBox908.Text = ""
        TextBox909.Text = ""
        TextBox910.Text = ""
        If D(0) = 1 Then
            TextBox901.Text = Format(C(13), "###,##0.000")
            TextBox902.Text = Format(C(14), "###,##0.000")
            TextBox903.Text = Format(C(15), "###,##0.000")
            TextBox904.Text = Format(C(20), "###,##0.000")
            TextBox905.Text = Format(C(16), "###,##0.000")
            TextBox906.Text = Format(C(22), "##0")
            TextBox907.Text = Format(C(26), "###,##0.000")
            For I = 1 To HK(2)
                TextBox910.AppendText("第" & CStr(I) & "層  " & Format(WRS(I), "###,##0.000") & "  " & Format(WRS(I + 10), "###,##0.000") & vbCrLf)
            Next I
        Else
            TextBox901.Text = Format(U(11), "###,##0.000")
            TextBox902.Text = Format(U(16), "###,##0.000")
            TextBox903.Text = Format(U(17), "###,##0.000")
            TextBox904.Text = Format(U(22), "###,##0.000")
            TextBox905.Text = Format(U(18), "###,##0.000")
            TextBox906.Text = Format(U(24), "##0")
            TextBox907.Text = Format(U(30), "###,##0.000")
            TextBox908.Text = Format(U(13), "###,##0.00000")
            TextBox909.Text = Format(U(12), "0.00000000e+00")
        End If
    End Sub

End Class
