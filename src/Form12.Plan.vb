' Clears one of two banks of input text boxes and draws a scaled plan in PictureBox1201: a closed
' outline through the first D(5) points of row 0 of X and Y, plus labelled circles at the first
' D(16) points of row 2. GraphicsCALC derives SSCALE from the largest coordinates and GSCALE, sets
' drawflag, then calls GraphicsRedraw, which paints a fresh bitmap and swaps it in. A zoom choice
' in ComboBox6 sets GSCALE and reruns that sequence, and form repaints redraw only while drawflag
' is True.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' D(0) selects the bank: 1 clears TextBox1201 to TextBox1249, 2 clears TextBox1250 to
    ''' TextBox1298, and any other value leaves every box unchanged.
    ''' </summary>
    Private Sub TextBoxCls()

        If D(0) = 1 Then
            TextBox1201.Text = ""
            TextBox1202.Text = ""
            TextBox1203.Text = ""
            TextBox1204.Text = ""
            TextBox1205.Text = ""
            TextBox1206.Text = ""
            TextBox1207.Text = ""
            TextBox1208.Text = ""
            TextBox1209.Text = ""
            TextBox1210.Text = ""
            TextBox1210.Text = ""
            TextBox1211.Text = ""
            TextBox1212.Text = ""
            TextBox1213.Text = ""
            TextBox1214.Text = ""
            TextBox1215.Text = ""
            TextBox1216.Text = ""
            TextBox1217.Text = ""
            TextBox1218.Text = ""
            TextBox1219.Text = ""
            TextBox1220.Text = ""
            TextBox1221.Text = ""
            TextBox1222.Text = ""
            TextBox1223.Text = ""
            TextBox1224.Text = ""
            TextBox1225.Text = ""
            TextBox1226.Text = ""
            TextBox1227.Text = ""
            TextBox1228.Text = ""
            TextBox1229.Text = ""
            TextBox1230.Text = ""
            TextBox1231.Text = ""
            TextBox1232.Text = ""
            TextBox1233.Text = ""
            TextBox1234.Text = ""
            TextBox1235.Text = ""
            TextBox1236.Text = ""
            TextBox1237.Text = ""
            TextBox1238.Text = ""
            TextBox1239.Text = ""
            TextBox1240.Text = ""
            TextBox1241.Text = ""
            TextBox1242.Text = ""
            TextBox1243.Text = ""
            TextBox1244.Text = ""
            TextBox1245.Text = ""
            TextBox1246.Text = ""
            TextBox1247.Text = ""
            TextBox1248.Text = ""
            TextBox1249.Text = ""

        ElseIf D(0) = 2 Then

            TextBox1250.Text = ""
            TextBox1251.Text = ""
            TextBox1252.Text = ""
            TextBox1253.Text = ""
            TextBox1254.Text = ""
            TextBox1255.Text = ""
            TextBox1256.Text = ""
            TextBox1257.Text = ""
            TextBox1258.Text = ""
            TextBox1259.Text = ""
            TextBox1260.Text = ""
            TextBox1261.Text = ""
            TextBox1262.Text = ""
            TextBox1263.Text = ""
            TextBox1264.Text = ""
            TextBox1265.Text = ""
            TextBox1266.Text = ""
            TextBox1267.Text = ""
            TextBox1268.Text = ""
            TextBox1269.Text = ""
            TextBox1270.Text = ""
            TextBox1271.Text = ""
            TextBox1272.Text = ""
            TextBox1273.Text = ""
            TextBox1274.Text = ""
            TextBox1275.Text = ""
            TextBox1276.Text = ""
            TextBox1277.Text = ""
            TextBox1278.Text = ""
            TextBox1279.Text = ""
            TextBox1280.Text = ""
            TextBox1281.Text = ""
            TextBox1282.Text = ""
            TextBox1283.Text = ""
            TextBox1284.Text = ""
            TextBox1285.Text = ""
            TextBox1286.Text = ""
            TextBox1287.Text = ""
            TextBox1288.Text = ""
            TextBox1289.Text = ""
            TextBox1290.Text = ""
            TextBox1291.Text = ""
            TextBox1292.Text = ""
            TextBox1293.Text = ""
            TextBox1294.Text = ""
            TextBox1295.Text = ""
            TextBox1296.Text = ""
            TextBox1297.Text = ""
            TextBox1298.Text = ""

        End If

    End Sub

    Private Sub Form12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' drawflag is set by GraphicsCALC after it computes SSCALE, so a repaint before that draws
        ' nothing.
        If drawflag = True Then
            PictureBox1201.Refresh()
            GraphicsRedraw()
        End If
    End Sub

    Private Sub GraphicsRedraw()

        Dim bmp As Bitmap
        '再描画

        PictureBox1201.Width = 295 * GSCALE
        PictureBox1201.Height = 370 * GSCALE

        bmp = New Bitmap(PictureBox1201.Width, PictureBox1201.Height)

        Dim G5 As Graphics = Graphics.FromImage(bmp)

        X6 = 267 * GSCALE
        Y6 = 349 * GSCALE

        Dim SB6 As New SolidBrush(Color.Black)
        ' The origin sits 18 pixels from the left edge, unscaled, while the baseline Y6 scales
        ' with GSCALE; Y values are flipped by subtracting from it.
        G5.DrawLine(Pens.Red, 18, Y6, X6 + 2, Y6)
        G5.DrawLine(Pens.Red, 18, Y6, 18, 0)

        G5.DrawString("X", Font, SB6, X6, Y6 + 2)
        G5.DrawString("Y", Font, SB6, 12, 12)


        ''点間の線分を引く
        For I = 0 To D(5) - 1

            ' Pixel position is 18 + x·SSCALE across and 349·GSCALE − y·SSCALE down; with GSCALE 2
            ' and SSCALE 5, point (10, 20) lands at (68, 598).
            X1 = 18 + X(0, I) * SSCALE
            Y1 = 349 * GSCALE - Y(0, I) * SSCALE

            ' The last point joins back to point 0, closing the outline.
            If I = D(5) - 1 Then
                X2 = 18 + X(0, 0) * SSCALE
                Y2 = 349 * GSCALE - Y(0, 0) * SSCALE
            Else
                X2 = 18 + X(0, I + 1) * SSCALE
                Y2 = 349 * GSCALE - Y(0, I + 1) * SSCALE
            End If

            ' Labels are 1-based and show the raw, unscaled coordinates.
            TBNO = (I + 1) & "(" & X(0, I) & "," & Y(0, I) & ")"

            '図の描画
            G5.DrawLine(Pens.Black, X1, Y1, X2, Y2)

            G5.DrawString(TBNO, Font, SB6, X1, Y1)

        Next I


        ''削孔中心間の円を引く
        For I = 0 To D(16) - 1
            X1 = 18 + X(2, I) * SSCALE
            Y1 = 349 * GSCALE - Y(2, I) * SSCALE

            TBNO = "No" & I + 1 & "(" & X(2, I) & "," & Y(2, I) & ")"

            '図の描画
            G5.DrawEllipse(Pens.Black, X1 - 3, Y1 - 3, 6, 6) '楕円の描画
            ' The −3 offsets centre the 6-pixel circle on the point, and the label sits 16 pixels
            ' above and 6 left of it.
            G5.DrawString(TBNO, Font, SB6, X1 - 6, Y1 - 16)

        Next I


        G5.Dispose()
        SB6.Dispose()

        ' The new image is assigned before the old one is disposed, so the picture box never holds
        ' a disposed bitmap.
        Dim oldImage As Image = PictureBox1201.Image
        PictureBox1201.Image = bmp
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub

    Private Sub GraphicsCALC()

        ' Maxima start at 0, so negative coordinates never raise them and an empty set leaves 0.
        XMAX = 0 : YMAX = 0

        For I = 0 To D(16) - 1
            If XMAX < X(2, I) Then XMAX = X(2, I)
            If YMAX < Y(2, I) Then YMAX = Y(2, I)
        Next I


        XMAX2 = 0 : YMAX2 = 0

        For I = 0 To D(5) - 1
            If XMAX2 < X(0, I) Then XMAX2 = X(0, I)
            If YMAX2 < Y(0, I) Then YMAX2 = Y(0, I)
        Next I


        SSCALE = 1.0
        ' Each axis fits the larger extent of the two point sets into 200 units: circle maxima 50
        ' and 40 with outline maxima 100 and 80 give XSCALE 2 and YSCALE 2.5.
        If XMAX > XMAX2 Then XSCALE = 200 / XMAX Else XSCALE = 200 / XMAX2
        If YMAX > YMAX2 Then YSCALE = 200 / YMAX Else YSCALE = 200 / YMAX2


        ' The smaller axis scale wins so both axes fit; in that example SSCALE becomes 2·GSCALE.
        If XSCALE > YSCALE Then SSCALE = YSCALE * GSCALE Else SSCALE = XSCALE * GSCALE

        drawflag = True

        GraphicsRedraw()

    End Sub


    Private Sub TabControl11201_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl11201.SelectedIndexChanged

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        'スクロールバーつきのパネル作成
        Dim P As New Panel
        P.Name = "panel1"
        P.Location = New Point(358, 87)
        P.Size = New Size(303, 377)

        P.AutoScroll = True
    End Sub

    Private Sub PictureBoxCls()

        PictureBox1201.Refresh()

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

        Select Case ComboBox6.Text

            ' "自動" means the base scale 1.0; text matching no case leaves GSCALE unchanged.
            Case "自動"
                GSCALE = 1.0
            Case "500%"
                GSCALE = 5.0
            Case "400%"
                GSCALE = 4.0
            Case "300%"
                GSCALE = 3.0
            Case "250%"
                GSCALE = 2.5
            Case "200%"
                GSCALE = 2.0
            Case "150%"
                GSCALE = 1.5
            Case "125%"
                GSCALE = 1.25
            Case "1000%"
                GSCALE = 10.0
        End Select

        PictureBoxCls()
        ' SSCALE folds GSCALE in, so it must be recomputed after every zoom change.
        GraphicsCALC()
        GraphicsRedraw()

    End Sub


    Private Sub ComboBox6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.Enter

        ' Opening the list on focus lets a zoom be picked without another click.
        ComboBox6.DroppedDown = True

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
