' Loads a saved case from the random-access file named by savefile into shared arrays, reading
' each value from a fixed record number, and then fills the form's text boxes from those arrays.
' The load handler finishes every read and closes the file before it touches any control. D(0)
' decides which tab page stays usable and which text-box blocks are filled: one block comes from
' C(34) and F, the other from U(38) and H. D(16) limits how many rows of each block appear. The
' recalculate button clears the boxes and refreshes the picture, calls GraphicsCALC, and then
' calls FORM12TEIZYOU, FORM12HITEIZYOU or both under the same D(0) tests.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When NEWF is 999 the handler returns at once, so no file is opened, PictureBoxCls is not
        ' called and the controls keep whatever they held.
        If NEWF = 999 Then
            Exit Sub
        End If


        PictureBoxCls()

        ' FreeFile returns a file number that is not in use, and the same number must be passed to
        ' every FileGet and to FileClose below.
        filenum = FreeFile()
        ' Random mode lets each FileGet fetch a record directly by its 1-based record number, so
        ' the reads below need not follow the file's order.
        FileOpen(filenum, savefile, OpenMode.Random)

        FileGet(filenum, TITLE, 1)
        FileGet(filenum, PONP, 2)

        ' D(0) to D(10) sit in consecutive records 3 to 13, since J = I + 3.
        For I = 0 To 10
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I

        ' X(0, I) and Y(0, I) are stored as interleaved pairs starting at record 14, so for I = 2
        ' the pair comes from records 18 and 19, and the last pair, I = 11, ends at record 37.
        J = 14
        For I = 0 To 11
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
        Next I

        ' C(0) to C(11) occupy records 38 to 49, directly after the last X/Y pair.
        For I = 0 To 11
            J = I + 38
            FileGet(filenum, C(I), J)
        Next I

        ' U(0) to U(13) occupy records 50 to 63.
        For I = 0 To 13
            J = I + 50
            FileGet(filenum, U(I), J)
        Next I


        ' D(11) to D(15) come from records 64 to 68, because J = I + 53 starts at I = 11.
        For I = 11 To 15
            J = I + 53
            FileGet(filenum, D(I), J)
        Next I


        ' The second X/Y set holds 40 interleaved pairs starting at record 720, ending with X(1,
        ' 39) and Y(1, 39) at records 798 and 799.
        J = 720
        For I = 0 To 39
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
        Next I


        ' D(16) is read on its own from record 93, and the display code below uses it to cut off
        ' the rows of both text-box blocks.
        FileGet(filenum, D(16), 93)


        ' C(12) to C(32) come from records 118 to 138. C(34) is read separately from record 199.
        For I = 12 To 32
            J = I + 106
            FileGet(filenum, C(I), J)
        Next I


        FileGet(filenum, C(34), 199)


        ' F is read row by row, four columns per row, starting at record 200, so F(I, I1) is
        ' record 200 + 4 * I + I1. For example, F(2, 3) is record 211 and F(11, 3) is record 247.
        J = 200
        For I = 0 To 11
            For I1 = 0 To 3
                FileGet(filenum, F(I, I1), J)
                J = J + 1
            Next I1
        Next I

        ' U(14) to U(36) come from records 248 to 270, directly after the last F record.
        For I = 14 To 36
            J = I + 234
            FileGet(filenum, U(I), J)
        Next I


        FileGet(filenum, U(38), 331)


        ' H uses the same row-major layout as F but starts at record 332, so H(I, I1) is record
        ' 332 + 4 * I + I1, and H(11, 3) lands on record 379.
        J = 332
        For I = 0 To 11
            For I1 = 0 To 3
                FileGet(filenum, H(I, I1), J)
                J = J + 1
            Next I1
        Next I


        ' W(1, 0) to W(1, 39) take records 600 to 639 in order.
        J = 600
        For I = 0 To 39
            FileGet(filenum, W(1, I), J)
            J = J + 1
        Next I


        ' The T values come from two separate runs of records, 380 to 382 and 396 to 399, and are
        ' not stored in index order.
        FileGet(filenum, T(14), 380)
        FileGet(filenum, T(15), 381)
        FileGet(filenum, T(16), 382)
        FileGet(filenum, T(12), 396)
        FileGet(filenum, T(17), 397)
        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)

        ' Every read must come before this close, because FileGet needs the open file number.
        FileClose(filenum)

        ' Only D(0) = 1 keeps the first tab page usable; any other value, including 3, disables
        ' the first page and selects the second.
        If D(0) = 1 Then
            TabPage1202.Enabled = False
            TabControl11201.SelectedIndex = 0
        Else
            TabPage1201.Enabled = False
            TabControl11201.SelectedIndex = 1
        End If

        TextBoxCls()

        ' This block runs when D(0) is 1 or 3 and fills four boxes per row of F. The first column
        ' uses format #0, so it shows as a whole number. The other columns show thousands
        ' separators and three decimals, so 1234.5 appears as 1,234.500.
        If D(0) = 1 Or D(0) = 3 Then

            TextBox1201.Text = Format(C(34), "###,##0.000")

            TextBox1202.Text = Format(F(0, 0), "#0")
            TextBox1203.Text = Format(F(0, 1), "###,##0.000")
            TextBox1204.Text = Format(F(0, 2), "###,##0.000")
            TextBox1205.Text = Format(F(0, 3), "###,##0.000")
            ' Each GoTo 30 stops the block after row D(16): D(16) = 1 shows only row 0, and D(16)
            ' = 3 shows rows 0 to 2. A value of 0, 12 or any other unmatched number falls through
            ' and fills all twelve rows.
            If D(16) = 1 Then GoTo 30
            TextBox1206.Text = Format(F(1, 0), "#0")
            TextBox1207.Text = Format(F(1, 1), "###,##0.000")
            TextBox1208.Text = Format(F(1, 2), "###,##0.000")
            TextBox1209.Text = Format(F(1, 3), "###,##0.000")
            If D(16) = 2 Then GoTo 30
            TextBox1210.Text = Format(F(2, 0), "#0")
            TextBox1211.Text = Format(F(2, 1), "###,##0.000")
            TextBox1212.Text = Format(F(2, 2), "###,##0.000")
            TextBox1213.Text = Format(F(2, 3), "###,##0.000")
            If D(16) = 3 Then GoTo 30
            TextBox1214.Text = Format(F(3, 0), "#0")
            TextBox1215.Text = Format(F(3, 1), "###,##0.000")
            TextBox1216.Text = Format(F(3, 2), "###,##0.000")
            TextBox1217.Text = Format(F(3, 3), "###,##0.000")
            If D(16) = 4 Then GoTo 30
            TextBox1218.Text = Format(F(4, 0), "#0")
            TextBox1219.Text = Format(F(4, 1), "###,##0.000")
            TextBox1220.Text = Format(F(4, 2), "###,##0.000")
            TextBox1221.Text = Format(F(4, 3), "###,##0.000")
            If D(16) = 5 Then GoTo 30
            TextBox1222.Text = Format(F(5, 0), "#0")
            TextBox1223.Text = Format(F(5, 1), "###,##0.000")
            TextBox1224.Text = Format(F(5, 2), "###,##0.000")
            TextBox1225.Text = Format(F(5, 3), "###,##0.000")
            If D(16) = 6 Then GoTo 30
            TextBox1226.Text = Format(F(6, 0), "#0")
            TextBox1227.Text = Format(F(6, 1), "###,##0.000")
            TextBox1228.Text = Format(F(6, 2), "###,##0.000")
            TextBox1229.Text = Format(F(6, 3), "###,##0.000")
            If D(16) = 7 Then GoTo 30
            TextBox1230.Text = Format(F(7, 0), "#0")
            TextBox1231.Text = Format(F(7, 1), "###,##0.000")
            TextBox1232.Text = Format(F(7, 2), "###,##0.000")
            TextBox1233.Text = Format(F(7, 3), "###,##0.000")
            If D(16) = 8 Then GoTo 30
            TextBox1234.Text = Format(F(8, 0), "#0")
            TextBox1235.Text = Format(F(8, 1), "###,##0.000")
            TextBox1236.Text = Format(F(8, 2), "###,##0.000")
            TextBox1237.Text = Format(F(8, 3), "###,##0.000")
            If D(16) = 9 Then GoTo 30
            TextBox1238.Text = Format(F(9, 0), "#0")
            TextBox1239.Text = Format(F(9, 1), "###,##0.000")
            TextBox1240.Text = Format(F(9, 2), "###,##0.000")
            TextBox1241.Text = Format(F(9, 3), "###,##0.000")
            If D(16) = 10 Then GoTo 30
            TextBox1242.Text = Format(F(10, 0), "#0")
            TextBox1243.Text = Format(F(10, 1), "###,##0.000")
            TextBox1244.Text = Format(F(10, 2), "###,##0.000")
            TextBox1245.Text = Format(F(10, 3), "###,##0.000")
            If D(16) = 11 Then GoTo 30
            TextBox1246.Text = Format(F(11, 0), "#0")
            TextBox1247.Text = Format(F(11, 1), "###,##0.000")
            TextBox1248.Text = Format(F(11, 2), "###,##0.000")
            TextBox1249.Text = Format(F(11, 3), "###,##0.000")

        End If
30:
        ' Label 30 is reached both by falling out of the F block and by its early jumps, so when
        ' D(0) = 3 both blocks are filled. This block shows U(38) and the rows of H with the same
        ' formats as F.
        If D(0) = 2 Or D(0) = 3 Then


            TextBox1250.Text = Format(U(38), "###,##0.000")

            TextBox1251.Text = Format(H(0, 0), "#0")
            TextBox1252.Text = Format(H(0, 1), "###,##0.000")
            TextBox1253.Text = Format(H(0, 2), "###,##0.000")
            TextBox1254.Text = Format(H(0, 3), "###,##0.000")
            ' Each GoTo 31 jumps to the end of the handler, cutting off the H rows at D(16) in the
            ' same way as the F rows.
            If D(16) = 1 Then GoTo 31
            TextBox1255.Text = Format(H(1, 0), "#0")
            TextBox1256.Text = Format(H(1, 1), "###,##0.000")
            TextBox1257.Text = Format(H(1, 2), "###,##0.000")
            TextBox1258.Text = Format(H(1, 3), "###,##0.000")
            If D(16) = 2 Then GoTo 31
            TextBox1259.Text = Format(H(2, 0), "#0")
            TextBox1260.Text = Format(H(2, 1), "###,##0.000")
            TextBox1261.Text = Format(H(2, 2), "###,##0.000")
            TextBox1262.Text = Format(H(2, 3), "###,##0.000")
            If D(16) = 3 Then GoTo 31
            TextBox1263.Text = Format(H(3, 0), "#0")
            TextBox1264.Text = Format(H(3, 1), "###,##0.000")
            TextBox1265.Text = Format(H(3, 2), "###,##0.000")
            TextBox1266.Text = Format(H(3, 3), "###,##0.000")
            If D(16) = 4 Then GoTo 31
            TextBox1267.Text = Format(H(4, 0), "#0")
            TextBox1268.Text = Format(H(4, 1), "###,##0.000")
            TextBox1269.Text = Format(H(4, 2), "###,##0.000")
            TextBox1270.Text = Format(H(4, 3), "###,##0.000")
            If D(16) = 5 Then GoTo 31
            TextBox1271.Text = Format(H(5, 0), "#0")
            TextBox1272.Text = Format(H(5, 1), "###,##0.000")
            TextBox1273.Text = Format(H(5, 2), "###,##0.000")
            TextBox1274.Text = Format(H(5, 3), "###,##0.000")
            If D(16) = 6 Then GoTo 31
            TextBox1275.Text = Format(H(6, 0), "#0")
            TextBox1276.Text = Format(H(6, 1), "###,##0.000")
            TextBox1277.Text = Format(H(6, 2), "###,##0.000")
            TextBox1278.Text = Format(H(6, 3), "###,##0.000")
            If D(16) = 7 Then GoTo 31
            TextBox1279.Text = Format(H(7, 0), "#0")
            TextBox1280.Text = Format(H(7, 1), "###,##0.000")
            TextBox1281.Text = Format(H(7, 2), "###,##0.000")
            TextBox1282.Text = Format(H(7, 3), "###,##0.000")
            If D(16) = 8 Then GoTo 31
            TextBox1283.Text = Format(H(8, 0), "#0")
            TextBox1284.Text = Format(H(8, 1), "###,##0.000")
            TextBox1285.Text = Format(H(8, 2), "###,##0.000")
            TextBox1286.Text = Format(H(8, 3), "###,##0.000")
            If D(16) = 9 Then GoTo 31
            TextBox1287.Text = Format(H(9, 0), "#0")
            TextBox1288.Text = Format(H(9, 1), "###,##0.000")
            TextBox1289.Text = Format(H(9, 2), "###,##0.000")
            TextBox1290.Text = Format(H(9, 3), "###,##0.000")
            If D(16) = 10 Then GoTo 31
            TextBox1291.Text = Format(H(10, 0), "#0")
            TextBox1292.Text = Format(H(10, 1), "###,##0.000")
            TextBox1293.Text = Format(H(10, 2), "###,##0.000")
            TextBox1294.Text = Format(H(10, 3), "###,##0.000")
            If D(16) = 11 Then GoTo 31
            TextBox1295.Text = Format(H(11, 0), "#0")
            TextBox1296.Text = Format(H(11, 1), "###,##0.000")
            TextBox1297.Text = Format(H(11, 2), "###,##0.000")
            TextBox1298.Text = Format(H(11, 3), "###,##0.000")

        End If
31:
    End Sub

    Private Sub Button1203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1203.Click
        '再計算

        TextBoxCls()

        ' Refresh makes the picture box repaint immediately, before GraphicsCALC runs.
        PictureBox1201.Refresh()

        ' GraphicsCALC runs for every D(0), before the calls that depend on D(0).
        GraphicsCALC()

        ' The two tests are independent, so D(0) = 3 calls FORM12TEIZYOU and then FORM12HITEIZYOU,
        ' under the same conditions the load handler uses to fill the two text-box blocks.
        If D(0) = 1 Or D(0) = 3 Then
            FORM12TEIZYOU()
        End If

        If D(0) = 2 Or D(0) = 3 Then
            FORM12HITEIZYOU()
        End If

    End Sub

End Class
