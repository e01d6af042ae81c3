' Reads a random-access record file, computes one value for each of up to twelve points, shows the
' results in a grid of text boxes and writes them back into the same file. Both calculation
' routines follow the same steps. Each reopens savefile, loads header, coordinate and parameter
' records from fixed record numbers, and compares every set 2 point with the first D(13) set 1
' points. Each then fills a four-column table of number, X, Y and result. FORM12TEIZYOU builds F
' from a log of distance products and FORM12HITEIZYOU builds H from a sum of per-point log terms.
' Each routine stores its table in its own record range.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the inputs, computes F(I,3) for D(16) points with one of two formulas chosen by C(0),
    ''' shows the rows, and writes C(34) and the F table back before closing the file.
    ''' </summary>
    Private Sub FORM12TEIZYOU()
        ' FreeFile picks an unused number, and random mode lets every value below be read or
        ' written by record number in any order.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, TITLE, 1, False)
        FileGet(filenum, PONP, 2, False)
        ' Records 3 to 13 hold D(0) to D(10), so J = I + 3 maps the zero-based index to its
        ' record.
        For I = 0 To 10 Step 1
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        J = 14
        For I = 0 To 11 Step 1
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
        Next
        ' C(0..11) sits at records 38 to 49 and U(0..13) at 50 to 63.
        For I = 0 To 11 Step 1
            J = I + 38
            FileGet(filenum, C(I), J)
        Next
        For I = 0 To 13 Step 1
            J = I + 50
            FileGet(filenum, U(I), J)
        Next
        ' D(11..15) continues at records 64 to 68, after the U block, hence the offset 53.
        For I = 11 To 15 Step 1
            J = I + 53
            FileGet(filenum, D(I), J)
        Next
        ' There is room for forty interleaved set 1 pairs at records 720 to 799, but the distance
        ' loop uses only the first D(13).
        J = 720
        For I = 0 To 39 Step 1
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
        Next
        ' D(16) is the count of set 2 points, whose twelve pairs follow at records 94 to 117.
        FileGet(filenum, D(16), 93)
        J = 94
        For I = 0 To 11 Step 1
            FileGet(filenum, X(2, I), J)
            FileGet(filenum, Y(2, I), J + 1)
            J = J + 2
        Next
        ' C(12..29) is at 118 to 135, U(14..36) at 248 to 270 and W(1,0..39) at 600 to 639.
        For I = 12 To 29 Step 1
            J = I + 106
            FileGet(filenum, C(I), J)
        Next
        For I = 14 To 36 Step 1
            J = I + 234
            FileGet(filenum, U(I), J)
        Next
        J = 600
        For I = 0 To 39 Step 1
            FileGet(filenum, W(1, I), J)
            J = J + 1
        Next
        FileGet(filenum, T(12), 396)
        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)
        ' C(34) is a copy of C(4) that is shown and then written back at record 199.
        C(34) = C(4)

        ' For each set 2 point, the inner loop multiplies its distances to the set 1 points. A
        ' zero distance is skipped so the product is not zeroed; distances of 2, 0 and 5 give L22
        ' = 10. If D(13) is 0, or every distance is zero, L22 stays 1 and Log(L22) is 0.
        For I = 0 To D(16) - 1 Step 1
            L22 = 1
            For I1 = 0 To D(13) - 1 Step 1

                L11 = Math.Sqrt((X(2, I) - X(1, I1)) ^ 2 + (Y(2, I) - Y(1, I1)) ^ 2)
                If L11 > 0 Then L22 = L22 * L11

            Next
            ' C(0) = 1 selects the linear form scaled by C(29)/(2πC(8)C(3)); any other value
            ' selects the square-root form subtracted from C(2). Both forms use ln C(28) minus ln
            ' L22 / C(22). In the second form, when the subtracted term exceeds C(2)², Math.Sqrt
            ' returns NaN and NaN is shown and stored.
            If C(0) = 1 Then

                '単土立坑(I)(工法単位の単位は異なるので注意)
                F(I, 3) = C(29) / (2 * Math.PI * C(8) * C(3)) * (Math.Log(C(28)) - 1 / C(22) * Math.Log(L22))

            Else

                '単土立坑(II)
                F(I, 3) = C(2) - Math.Sqrt(C(2) ^ 2 - C(29) / (Math.PI * C(8)) * (Math.Log(C(28)) - 1 / C(22) * Math.Log(L22)))

            End If

            ' Columns 0 to 2 hold the one-based point number and its coordinates, so each stored
            ' row can be read on its own.
            F(I, 0) = I + 1
            F(I, 1) = X(2, I)
            F(I, 2) = Y(2, I)

        Next

        ' "###,##0.000" gives three decimals with thousands separators, so 1234.5 shows as
        ' "1,234.500". "#0" shows the point number as an integer.
        TextBox1201.Text = Format(C(34), "###,##0.000")
        TextBox1202.Text = Format(F(0, 0), "#0")
        TextBox1203.Text = Format(F(0, 1), "###,##0.000")
        TextBox1204.Text = Format(F(0, 2), "###,##0.000")
        TextBox1205.Text = Format(F(0, 3), "###,##0.000")
        ' D(16) is tested after each row, so exactly D(16) rows are filled for counts 1 to 11. Any
        ' other count fills all twelve rows, and unused boxes keep their earlier text.
        If D(16) = 1 Then
            GoTo Label1
        End If
        TextBox1206.Text = Format(F(1, 0), "#0")
        TextBox1207.Text = Format(F(1, 1), "###,##0.000")
        TextBox1208.Text = Format(F(1, 2), "###,##0.000")
        TextBox1209.Text = Format(F(1, 3), "###,##0.000")
        If D(16) = 2 Then
            GoTo Label1
        End If
        TextBox1210.Text = Format(F(2, 0), "#0")
        TextBox1211.Text = Format(F(2, 1), "###,##0.000")
        TextBox1212.Text = Format(F(2, 2), "###,##0.000")
        TextBox1213.Text = Format(F(2, 3), "###,##0.000")
        If D(16) = 3 Then
            GoTo Label1
        End If
        TextBox1214.Text = Format(F(3, 0), "#0")
        TextBox1215.Text = Format(F(3, 1), "###,##0.000")
        TextBox1216.Text = Format(F(3, 2), "###,##0.000")
        TextBox1217.Text = Format(F(3, 3), "###,##0.000")
        If D(16) = 4 Then
            GoTo Label1
        End If
        TextBox1218.Text = Format(F(4, 0), "#0")
        TextBox1219.Text = Format(F(4, 1), "###,##0.000")
        TextBox1220.Text = Format(F(4, 2), "###,##0.000")
        TextBox1221.Text = Format(F(4, 3), "###,##0.000")
        If D(16) = 5 Then
            GoTo Label1
        End If
        TextBox1222.Text = Format(F(5, 0), "#0")
        TextBox1223.Text = Format(F(5, 1), "###,##0.000")
        TextBox1224.Text = Format(F(5, 2), "###,##0.000")
        TextBox1225.Text = Format(F(5, 3), "###,##0.000")
        If D(16) = 6 Then
            GoTo Label1
        End If
        TextBox1226.Text = Format(F(6, 0), "#0")
        TextBox1227.Text = Format(F(6, 1), "###,##0.000")
        TextBox1228.Text = Format(F(6, 2), "###,##0.000")
        TextBox1229.Text = Format(F(6, 3), "###,##0.000")
        If D(16) = 7 Then
            GoTo Label1
        End If
        TextBox1230.Text = Format(F(7, 0), "#0")
        TextBox1231.Text = Format(F(7, 1), "###,##0.000")
        TextBox1232.Text = Format(F(7, 2), "###,##0.000")
        TextBox1233.Text = Format(F(7, 3), "###,##0.000")
        If D(16) = 8 Then
            GoTo Label1
        End If
        TextBox1234.Text = Format(F(8, 0), "#0")
        TextBox1235.Text = Format(F(8, 1), "###,##0.000")
        TextBox1236.Text = Format(F(8, 2), "###,##0.000")
        TextBox1237.Text = Format(F(8, 3), "###,##0.000")
        If D(16) = 9 Then
            GoTo Label1
        End If
        TextBox1238.Text = Format(F(9, 0), "#0")
        TextBox1239.Text = Format(F(9, 1), "###,##0.000")
        TextBox1240.Text = Format(F(9, 2), "###,##0.000")
        TextBox1241.Text = Format(F(9, 3), "###,##0.000")
        If D(16) = 10 Then
            GoTo Label1
        End If
        TextBox1242.Text = Format(F(10, 0), "#0")
        TextBox1243.Text = Format(F(10, 1), "###,##0.000")
        TextBox1244.Text = Format(F(10, 2), "###,##0.000")
        TextBox1245.Text = Format(F(10, 3), "###,##0.000")
        If D(16) = 11 Then
            GoTo Label1
        End If
        TextBox1246.Text = Format(F(11, 0), "#0")
        TextBox1247.Text = Format(F(11, 1), "###,##0.000")
        TextBox1248.Text = Format(F(11, 2), "###,##0.000")
        TextBox1249.Text = Format(F(11, 3), "###,##0.000")

' Row I, column k lands at record 200 + 4I + k, so row 2 column 3 goes to 211. Twelve rows end at
' 247, just before U(14) at 248.
Label1:
        FilePut(filenum, C(34), 199)

        J = 200
        For I = 0 To D(16) - 1 Step 1
            For I1 = 0 To 3 Step 1
                FilePut(filenum, F(I, I1), J)
                J = J + 1
            Next
        Next

        ' The file stays open from the first read to the last write, and each call reopens it.
        FileClose(filenum)
    End Sub

    ''' <summary>
    ''' Uses the same load steps as FORM12TEIZYOU, except that C(12..29) and W are not read and
    ''' U(37), T(16) and T(17) are added. Results go to H and to records 331 onward.
    ''' </summary>
    Private Sub FORM12HITEIZYOU()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, TITLE, 1, False)
        FileGet(filenum, PONP, 2, False)
        For I = 0 To 10 Step 1
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        J = 14
        For I = 0 To 11 Step 1
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
        Next
        For I = 0 To 11 Step 1
            J = I + 38
            FileGet(filenum, C(I), J)
        Next
        For I = 0 To 13 Step 1
            J = I + 50
            FileGet(filenum, U(I), J)
        Next
        For I = 11 To 15 Step 1
            J = I + 53
            FileGet(filenum, D(I), J)
        Next
        J = 720
        For I = 0 To 39 Step 1
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
        Next
        FileGet(filenum, D(16), 93)
        J = 94
        For I = 0 To 11 Step 1
            FileGet(filenum, X(2, I), J)
            FileGet(filenum, Y(2, I), J + 1)
            J = J + 2
        Next
        For I = 14 To 36 Step 1
            J = I + 234
            FileGet(filenum, U(I), J)
        Next
        FileGet(filenum, U(37), 705)
        FileGet(filenum, T(16), 382)
        FileGet(filenum, T(17), 383)
        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)
        ' U(38) copies U(2) for display and for record 331.
        U(38) = U(2)
        ' H(I,3) is an accumulator, so each used row is reset first; otherwise values from an
        ' earlier call would be added to.
        For I = 0 To D(16) - 1 Step 1
            H(I, 3) = 0
        Next
        ' Q takes U(37), read from record 705, and scales every term of the sum.
        Q = U(37)

        ' Each set 1 point at distance r adds S = 0.0796·Q·ln(2.25/(4u))/T(19), where u =
        ' r²·U(8)/(4·T(19)·U(9)). For example, u = 0.1 gives ln 5.625 ≈ 1.727, and a term turns
        ' negative once u exceeds 0.5625. At r = 0, u is 0 and the log is infinite, so the L11 > 0
        ' test keeps that term out.
        For I = 0 To D(16) - 1 Step 1
            For I1 = 0 To D(13) - 1 Step 1
                L11 = Math.Sqrt((X(2, I) - X(1, I1)) ^ 2 + (Y(2, I) - Y(1, I1)) ^ 2)
                U1 = L11 ^ 2 * U(8) / (4 * T(19) * U(9))
                Q11 = Math.Log(2.25 / (4 * U1))
                S = 0.0796 * Q * Q11 / T(19)
                If L11 > 0 Then H(I, 3) = H(I, 3) + S
            Next
            H(I, 0) = I + 1
            H(I, 1) = X(2, I)
            H(I, 2) = Y(2, I)
        Next

        ' Display follows the same row-by-row pattern and stopping rule on D(16) as FORM12TEIZYOU,
        ' using the next block of text boxes.
        TextBox1250.Text = Format(U(38), "###,##0.000")
        TextBox1251.Text = Format(H(0, 0), "#0")
        TextBox1252.Text = Format(H(0, 1), "###,##0.000")
        TextBox1253.Text = Format(H(0, 2), "###,##0.000")
        TextBox1254.Text = Format(H(0, 3), "###,##0.000")
        If D(16) = 1 Then
            GoTo Label1
        End If
        TextBox1255.Text = Format(H(1, 0), "#0")
        TextBox1256.Text = Format(H(1, 1), "###,##0.000")
        TextBox1257.Text = Format(H(1, 2), "###,##0.000")
        TextBox1258.Text = Format(H(1, 3), "###,##0.000")
        If D(16) = 2 Then
            GoTo Label1
        End If
        TextBox1259.Text = Format(H(2, 0), "#0")
        TextBox1260.Text = Format(H(2, 1), "###,##0.000")
        TextBox1261.Text = Format(H(2, 2), "###,##0.000")
        TextBox1262.Text = Format(H(2, 3), "###,##0.000")
        If D(16) = 3 Then
            GoTo Label1
        End If
        TextBox1263.Text = Format(H(3, 0), "#0")
        TextBox1264.Text = Format(H(3, 1), "###,##0.000")
        TextBox1265.Text = Format(H(3, 2), "###,##0.000")
        TextBox1266.Text = Format(H(3, 3), "###,##0.000")
        If D(16) = 4 Then
            GoTo Label1
        End If
        TextBox1267.Text = Format(H(4, 0), "#0")
        TextBox1268.Text = Format(H(4, 1), "###,##0.000")
        TextBox1269.Text = Format(H(4, 2), "###,##0.000")
        TextBox1270.Text = Format(H(4, 3), "###,##0.000")
        If D(16) = 5 Then
            GoTo Label1
        End If
        TextBox1271.Text = Format(H(5, 0), "#0")
        TextBox1272.Text = Format(H(5, 1), "###,##0.000")
        TextBox1273.Text = Format(H(5, 2), "###,##0.000")
        TextBox1274.Text = Format(H(5, 3), "###,##0.000")
        If D(16) = 6 Then
            GoTo Label1
        End If
        TextBox1275.Text = Format(H(6, 0), "#0")
        TextBox1276.Text = Format(H(6, 1), "###,##0.000")
        TextBox1277.Text = Format(H(6, 2), "###,##0.000")
        TextBox1278.Text = Format(H(6, 3), "###,##0.000")
        If D(16) = 7 Then
            GoTo Label1
        End If
        TextBox1279.Text = Format(H(7, 0), "#0")
        TextBox1280.Text = Format(H(7, 1), "###,##0.000")
        TextBox1281.Text = Format(H(7, 2), "###,##0.000")
        TextBox1282.Text = Format(H(7, 3), "###,##0.000")
        If D(16) = 8 Then
            GoTo Label1
        End If
        TextBox1283.Text = Format(H(8, 0), "#0")
        TextBox1284.Text = Format(H(8, 1), "###,##0.000")
        TextBox1285.Text = Format(H(8, 2), "###,##0.000")
        TextBox1286.Text = Format(H(8, 3), "###,##0.000")
        If D(16) = 9 Then
            GoTo Label1
        End If
        TextBox1287.Text = Format(H(9, 0), "#0")
        TextBox1288.Text = Format(H(9, 1), "###,##0.000")
        TextBox1289.Text = Format(H(9, 2), "###,##0.000")
        TextBox1290.Text = Format(H(9, 3), "###,##0.000")
        If D(16) = 10 Then
            GoTo Label1
        End If
        TextBox1291.Text = Format(H(10, 0), "#0")
        TextBox1292.Text = Format(H(10, 1), "###,##0.000")
        TextBox1293.Text = Format(H(10, 2), "###,##0.000")
        TextBox1294.Text = Format(H(10, 3), "###,##0.000")
        If D(16) = 11 Then
            GoTo Label1
        End If
        TextBox1295.Text = Format(H(11, 0), "#0")
        TextBox1296.Text = Format(H(11, 1), "###,##0.000")
        TextBox1297.Text = Format(H(11, 2), "###,##0.000")
        TextBox1298.Text = Format(H(11, 3), "###,##0.000")

' U(38) goes to record 331, and H row I, column k to 332 + 4I + k. Row 11 column 3 ends at 379,
' below T(16) at 382.
Label1:
        FilePut(filenum, U(38), 331)
        J = 332
        For I = 0 To D(16) - 1 Step 1
            For I1 = 0 To 3 Step 1
                FilePut(filenum, H(I, I1), J)
                J = J + 1
            Next
        Next

        FileClose(filenum)
    End Sub


    ''' <summary>
    ''' Each click shows a new Form8 without waiting, so this form stays usable and several copies
    ''' can be open.
    ''' </summary>
    Private Sub Button1201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1201.Click
        Dim form As New Form8
        form.Show()

    End Sub

    Private Sub Button1202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1202.Click
        ' Yes closes file number filenum and this form. No clears the boxes through TextBoxCls and
        ' keeps the form open.
        Msg = MsgBox("入出力選択画面に戻りますか", MsgBoxStyle.YesNo, "選択画面に戻る")

        If Msg = vbYes Then
            FileClose(filenum)
            Me.Close()
        Else
            TextBoxCls()
        End If

    End Sub



End Class
