' Collects the reach distance and the well coordinates, checks them, derives distances and
' distance products per well, and writes the results into the random-access save file. Load reads
' stored records into the shared arrays and fills the text boxes and the grid. Button601 checks
' the input, places wells on a circle or takes them from the grid, and shows a confirmation box
' that a CBT hook moves beside the form. It writes the results only after that confirmation.
' GraphicsCALC turns the largest well and boundary coordinates into one scale and calls
' GraphicsRedraw, which paints axes, the boundary polygon and the wells into a bitmap. The file
' number and the arrays are shared state, so each handler opens and closes the file itself.
Imports System.Math
Imports System.Runtime.InteropServices

Public Class Form6
    ''' <summary>
    ''' Set True by GraphicsCALC, so the Paint handler redraws only once a scale has been computed.
    ''' </summary>
    Private drawflag As Boolean

    ''' <summary>
    ''' Win32 values: index -6 makes GetWindowLong return the module instance handle, and WH_CBT
    ''' with HCBT_ACTIVATE select the CBT hook and its window-activation notification.
    ''' </summary>
    Public Const GWL_HINSTANCE = (-6)
    Const WH_CBT = 5
    Const HCBT_ACTIVATE = 5
    ''' <summary>
    ''' Combined in CBTProc so SetWindowPos changes only the position and leaves size, Z-order and
    ''' activation as they are.
    ''' </summary>
    Const SWP_NOSIZE = &H1
    Const SWP_NOZORDER = &H4
    Const SWP_NOACTIVATE = &H10
    ''' <summary>
    ''' Hook handle from SetWindowsHookEx; CBTProc passes it to UnhookWindowsHookEx after the first
    ''' activation.
    ''' </summary>
    Dim intHookProcHandle As Integer
    ''' <summary>
    ''' Held in a field so the garbage collector cannot reclaim the delegate while native code still
    ''' holds it as the hook callback.
    ''' </summary>
    Dim cbtProcDelegate As tagCBTProc
    Delegate Function tagCBTProc(ByVal nCode As Integer, ByVal wParam As System.IntPtr, ByVal lParam As Integer) As Integer

    Public Declare Function GetWindowLong Lib "user32.dll" _
      Alias "GetWindowLongA" _
      (ByVal hWnd As System.IntPtr, _
      ByVal nIndex As Integer) As IntPtr
    Public Declare Function GetCurrentThreadId Lib "kernel32.dll" () As Integer

    ''' <summary>
    ''' Returns 0 when the hook cannot be installed, which Button601 checks before showing its
    ''' confirmation box.
    ''' </summary>
    Public Declare Function SetWindowsHookEx Lib "user32.dll" _
      Alias "SetWindowsHookExA" _
      (ByVal idHook As Integer, _
      ByVal lpfn As tagCBTProc, _
      ByVal hMod As IntPtr, _
      ByVal dwThreadId As Integer) As Integer
    Public Declare Function SetWindowPos Lib "user32.dll" _
      (ByVal hWnd As System.IntPtr, _
      ByVal hWndInsertAfter As System.IntPtr, _
      ByVal X As Integer, _
      ByVal Y As Integer, _
      ByVal cx As Integer, _
      ByVal cy As Integer, _
      ByVal uFlags As Integer) As Integer
    Public Declare Function UnhookWindowsHookEx Lib "user32.dll" _
      (ByVal hhk As Integer) As Integer


    'フォームについて
    '操作台２から、到達距離及び任意位置座標を入力
    '座標は第Ⅰ象限に＋座標時計回り入力 単位（ｍ）
    '座標の完了で座標図表示
    'データを操作台２に戻す
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Datagridload()                              '各配列ロード セル色設定
        ' FreeFile gives an unused file number, kept in the shared filenum so the handlers below
        ' open and close the same kind of handle.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random) 'ファイルをオープン
        TextBoxCls()                                'テキストボックスクリアー
        PictureBoxCls()                             '座標図クリアー
        '基本データ入力済みの確認
        If NEW6 = 999 And NEW2 <> 9999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
            If Msg = DialogResult.OK Then
                FileClose(filenum)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Dim FRM As New Form2
                FRM.ShowDialog()
                Exit Sub
            End If
        End If

        ' Record number is index + 3, so D(0)..D(3) come from records 3..6.
        For I = 0 To 3 'D(0)～D(3)
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        ' Record number is index + 53, so D(11)..D(15) come from records 64..68, the same range
        ' Button601 writes back.
        For I = 11 To 15  'D(11)～D(15)
            J = I + 53
            FileGet(filenum, D(I), J)
        Next
        FileGet(filenum, D(21), 708) '観測ボーリング位置X
        FileGet(filenum, D(22), 709) '観測ボーリング位置Y
        ' Records 49 and 61 are also the ones Button601 overwrites with D(11) when the range is
        ' typed by hand.
        FileGet(filenum, C(11), 49) '代表影響範囲計算値
        FileGet(filenum, U(11), 61)
        '　　任意形状範囲が入力済のチェック
        If D(1) = 1 Then
            If D(5) = 0 Then
                Msg = MsgBox("任意形状範囲データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
                If Msg = DialogResult.OK Then
                    FileClose(filenum)
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Dim FRM As New Form2
                    FRM.ShowDialog()
                    Exit Sub
                End If
            End If
            FileGet(filenum, D(4), 7)
            FileGet(filenum, D(5), 8)
            J = 14
            For I = 0 To 11
                FileGet(filenum, X(0, I), J)
                FileGet(filenum, Y(0, I), J + 1)
                J = J + 2
            Next
        End If
        FileClose(filenum)

        If D(2) = 2 Then
            TextBox601.Text = "影響範囲を入力"
            TextBox603.Text = "任意位置の座標を入力"
            TextBox602.Focus()
        Else
            TextBox601.Text = "プログラム内で自動計算"
            TextBox602.ReadOnly = True
        End If
        ' Unless NEWF is 999999, the range is prefilled with D(11) when D(2) is 2, otherwise with
        ' C(11) or U(11) chosen by D(0), otherwise with the larger of the two; C(11)=12.5 and
        ' U(11)=9 show 12.500.
        If NEWF <> 999999 Then
            If D(2) = 2 Then
                TextBox602.Text = Format(D(11), "###,##0.000")
            ElseIf D(0) = 1 Then
                TextBox602.Text = Format(C(11), "###,##0.000")
            ElseIf D(0) = 2 Then
                TextBox602.Text = Format(U(11), "###,##0.000")
            Else
                TextBox602.ReadOnly = True
                If C(11) > U(11) Then
                    TextBox602.Text = Format(C(11), "###,##0.000")
                Else
                    TextBox602.Text = Format(U(11), "###,##0.000")
                End If
            End If
        End If

        ' With D(3)=1 the radius box is locked and coordinates come from the grid; otherwise the
        ' radius box is editable for the circular layout.
        If D(3) = 1 Then
            TextBox603.Text = "任意位置の座標を入力"
            TextBox604.ReadOnly = True
        Else
            TextBox603.Text = "円形に設置（座標は自動計算）"
            TextBox604.ReadOnly = False
            If NEWF <> 9999 Then
                TextBox605.Text = Format(D(13), "###,##0")
            End If

        End If
        TextBox605.Focus()
        ' NEWF = 999999 skips loading stored wells, so the grid keeps the empty rows from
        ' Datagridload.
        If NEWF = 999999 Then GoTo 9000

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random) 'ファイルをオープン

        ' Records 7..13 fill D(4)..D(10), including D(5), the loop count for the boundary
        ' vertices.
        For I = 4 To 10  'D(4)～D(10)
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        FileGet(filenum, D(21), 708) '観測ボーリング位置X
        FileGet(filenum, D(22), 709) '観測ボーリング位置Y

        J = 14
        For I = 0 To 11
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
        Next
        ' Forty well points are interleaved from record 720 through 799, the layout Button601
        ' writes.
        J = 720
        For I = 0 To 39
            FileGet(filenum, X(1, I), J)
            FileGet(filenum, Y(1, I), J + 1)
            J = J + 2
        Next
        FileClose(filenum)
        ' Scaling and drawing run before the grid is refilled, so the picture shows the loaded
        ' coordinates.
        GraphicsCALC()
        TextBox605.Text = Format(D(13), "###,##0")
        Datagridload1()
        GoTo 9000

9000:
    End Sub
    'データグリッドの設置
    Private Sub Datagridload()
        ' Clearing first stops a reload from appending a second set of 40 rows.
        DataSet1.Clear() 'DataSet1のデータテーブルを全部クリア

        ' The row-number column is read-only; both coordinate columns are editable strings that
        ' Button601 checks with IsNumeric.
        Dim col1 As DataColumn = DataColumn1
        col1.DataType = System.Type.GetType("System.String")
        col1.ReadOnly = True
        Dim col2 As DataColumn = DataColumn2
        col2.DataType = System.Type.GetType("System.String")
        col2.ReadOnly = False
        Dim col3 As DataColumn = DataColumn3
        col3.DataType = System.Type.GetType("System.String")
        col3.ReadOnly = False

        ' Always 40 rows, the largest well count Button601 accepts.
        For I As Integer = 0 To 39
            Dim dr As DataRow = DataTable1.NewRow
            dr("番号") = I + 1
            Tx = ""
            dr("X座標") = Tx
            Ty = ""
            dr("Y座標") = Ty
            DataTable1.Rows.Add(dr) '行追加
        Next

        DataGrid1.CurrentRowIndex = 0
    End Sub
    'データグリッドの設置
    Private Sub Datagridload1()
        DataSet1.Clear() 'DataSet1のデータテーブルを全部クリア

        Dim col1 As DataColumn = DataColumn1
        col1.DataType = System.Type.GetType("System.String")
        col1.ReadOnly = True
        Dim col2 As DataColumn = DataColumn2
        col2.DataType = System.Type.GetType("System.String")
        col2.ReadOnly = False
        Dim col3 As DataColumn = DataColumn3
        col3.DataType = System.Type.GetType("System.String")
        col3.ReadOnly = False

        ' Only the first D(13) rows show stored coordinates with three decimals; D(13)=3 fills
        ' rows 1 to 3 and leaves rows 4 to 40 blank.
        For I = 0 To 39
            If I < D(13) Then
                Tx = Format(X(1, I), "###,##0.000")
                Ty = Format(Y(1, I), "###,##0.000")
            Else
                Tx = ""
                Ty = ""
            End If
            Dim dr As DataRow = DataTable1.NewRow
            dr("番号") = I + 1
            dr("X座標") = Tx
            dr("Y座標") = Ty
            DataTable1.Rows.Add(dr) '行追加
        Next

        DataGrid1.CurrentRowIndex = 0
    End Sub

    Private Sub Button601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button601.Click
        Dim hInstance As System.IntPtr
        Dim intThisThread As Integer

        ' The file is opened first, so every early exit below closes it before jumping to 9210.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random) 'ファイルをオープン
        PictureBoxCls()
        '影響範囲数値エラーチェック
        If D(2) = 2 Then
            If IsNumeric(TextBox602.Text) = False Then
                MsgBox("影響範囲は数値を入力して下さい")
                FileClose(filenum)
                GoTo 9210
            End If
            If TextBox602.Text = "" Then
                Msg = MsgBox("影響範囲が未入力です", vbOKOnly, "データ入力ミス")
                FileClose(filenum)
                GoTo 9210
            End If
            D(11) = CDbl(TextBox602.Text)
        End If
        ' Counts above 40 are rejected because the grid and the record blocks hold 40 wells.
        If IsNumeric(TextBox605.Text) AndAlso CDbl(TextBox605.Text) > 40 Then
            MsgBox("ウエル本数は40本以下で入力して下さい")
            FileClose(filenum)
            GoTo 9210
        End If
        'ウエル設置－円形の場合　配列番号[12][13][14][15]  32 33 34 35
        If D(3) = 2 Then
            If IsNumeric(TextBox604.Text) = False Then
                MsgBox("設置半径は数値を入力して下さい")
                FileClose(filenum)
                GoTo 9210
            End If
            If IsNumeric(TextBox605.Text) = False Then
                MsgBox("ウエル本数は数値を入力して下さい")
                FileClose(filenum)
                GoTo 9210
            End If

            ' Wells go on a circle of radius D(12) centred at (D(12), D(12)), starting at (0,
            ' D(12)) and stepping 2π/n; radius 10 with 4 wells gives (0,10), (10,20), (20,10) and
            ' (10,0).
            D(12) = CDbl(TextBox604.Text)
            D(13) = CDbl(TextBox605.Text)
            X(1, 0) = 0
            Y(1, 0) = D(12)
            A = 2 * PI / D(13)
            ' Each well lies one radius from the centre, so W(1,*), the centre D(14), D(15) and
            ' T(12) all take the value D(12).
            W(1, 0) = D(12)
            For I = 1 To D(13) - 1
                D1 = A * I
                X(1, I) = D(12) * (1 - Cos(D1))
                Y(1, I) = D(12) * (1 + Sin(D1))
                W(1, I) = D(12)
            Next
            D(14) = D(12)
            D(15) = D(12)
            T(12) = D(12)
        Else
            If TextBox605.Text = "" Then
                Msg = MsgBox("ウエル本数が未入力です", vbOKOnly, "データ入力ミス")
                FileClose(filenum)
                GoTo 9210
            End If

            D(13) = CDbl(TextBox605.Text)

            ' All 40 entries are reset so positions past the entered count hold zeros.
            For I = 0 To 39
                X(1, I) = 0
                Y(1, I) = 0
                W(1, I) = 0
            Next
            For I = 0 To D(13) - 1
                ' DataGrid1.Item(row, column) reads column 1 as X and column 2 as Y; an empty or
                ' non-numeric cell stops the input.
                If IsNumeric(DataGrid1.Item(I, 1)) = False Or IsNumeric(DataGrid1.Item(I, 2)) = False Then
                    MsgBox("座標は数値を入力して下さい")
                    FileClose(filenum)
                    GoTo 9210
                End If
                X(1, I) = DataGrid1.Item(I, 1) 'X座標
                Y(1, I) = DataGrid1.Item(I, 2) 'Y座標
            Next

            ' Centroid of the entered wells: (0,0), (10,0), (10,10) and (0,10) give D(14)=5 and
            ' D(15)=5.
            D1 = 0
            C1 = 0
            For I = 0 To D(13) - 1
                D1 = D1 + X(1, I)
                C1 = C1 + Y(1, I)
            Next
            D(14) = D1 / D(13)
            D(15) = C1 / D(13)

            For I = 0 To 39
                W(1, I) = 0
            Next
            ' T(51) starts at 1 because it accumulates a product, and T(12) starts at 0 because it
            ' keeps a maximum.
            T(51) = 1
            T(12) = 0
            ' With one well, W(1,0) is its distance to (D(21), D(22)), and T(12) and T(51) both
            ' end as the largest distance from the well to a boundary vertex; with D(5)=0 they
            ' stay 0 and 1.
            If D(13) = 1 Then
                W(1, 0) = Sqrt((D(21) - X(1, 0)) ^ 2 + (D(22) - Y(1, 0)) ^ 2)
                For I = 0 To D(5) - 1
                    L11 = Sqrt((D(14) - X(0, I)) ^ 2 + (D(15) - Y(0, I)) ^ 2)
                    T(12) = Max(T(12), L11)
                    T(51) = T(12)
                Next
            Else
                ' With several wells, W(1,I) is the distance to the centroid, T(12) the largest
                ' and T(51) their product; for the square above each is √50≈7.071, so T(51)=2500.
                For I = 0 To D(13) - 1
                    W(1, I) = Sqrt((D(14) - X(1, I)) ^ 2 + (D(15) - Y(1, I)) ^ 2)
                    T(12) = Max(T(12), W(1, I))
                    T(51) = T(51) * W(1, I)
                Next
            End If
        End If
        '位置工法　距離積
        For I = 0 To D(13) - 1
            W(0, I) = 1
        Next
        For I = 0 To D(13) - 1
            For I1 = 0 To D(13) - 1
                L11 = Sqrt((X(1, I) - X(1, I1)) ^ 2 + (Y(1, I) - Y(1, I1)) ^ 2)
                If L11 > 0 Then
                    W(0, I) = W(0, I) * L11
                End If
            Next
        Next
        ' A CBT hook on this thread is installed right before the message box, so CBTProc can move
        ' the box when it activates.
        hInstance = GetWindowLong(Me.Handle, GWL_HINSTANCE)  'フォームのインスタンス取得（フォームのFShow）
        intThisThread = GetCurrentThreadId()                '現在のスレッドID取得
        cbtProcDelegate = New tagCBTProc(AddressOf CBTProc)
        intHookProcHandle = SetWindowsHookEx(WH_CBT, _
            cbtProcDelegate, _
            hInstance, _
            intThisThread)
        ' The confirmation box appears only when the hook was installed; otherwise Msg keeps its
        ' earlier value.
        If intHookProcHandle <> 0 Then
            GraphicsCALC()
            Msg = MsgBox("入力終了ＯＫ", MsgBoxStyle.YesNo)
        End If
        GraphicsCALC()
        '入力終了ＯＫの是非 是の場合
        If Msg = DialogResult.No Then
            FileClose(filenum)
            TextBoxCls()
            PictureBoxCls()
            GoTo 9210
        End If

        ' A typed range overwrites records 49, 61 and 64, which Load reads into C(11), U(11) and
        ' D(11).
        If D(2) = 2 Then
            '影響範囲を書出し D(11) = >  C(11) / U(11) / C(14)
            FilePut(filenum, D(11), 49)
            FilePut(filenum, D(11), 61)
            FilePut(filenum, D(11), 64)
        End If

        J = 64 '64～　ディープウエル数～代表影響範囲
        For I = 11 To 15  'D(11)～D(15)
            FilePut(filenum, D(I), J)
            J = J + 1
        Next
        J = 720
        For I = 0 To 39
            FilePut(filenum, X(1, I), J)
            FilePut(filenum, Y(1, I), J + 1)
            J = J + 2
        Next
        ' All 40 entries of W(1,*) go to records 600..639, and W(0,*) goes to 560..599.
        J = 600
        For I = 0 To 39
            FilePut(filenum, W(1, I), J)
            J = J + 1
        Next
        J = 560
        For I = 0 To 39
            FilePut(filenum, W(0, I), J)
            J = J + 1
        Next
        FilePut(filenum, T(12), 396)    '代表影響範囲
        FilePut(filenum, T(51), 710)
        FileClose(filenum)

        ' NEW6 = 9999 marks the input as finished; Button602 sets 999 instead.
        NEW6 = 9999
        Close()
        GoTo 9210

9210:
    End Sub
    '入力やり直し
    Private Sub Button602_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button602.Click
        ' No closes the form without writing; Yes clears the count box and the picture and sets
        ' NEW6 back to 999.
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = DialogResult.No Then
            FileClose(filenum)
            Close()
            GoTo 9220
        End If
        TextBoxCls()    '画面クリアー
        PictureBoxCls()
        NEW6 = 999
        GoTo 9220

9220:
    End Sub
    '座標図を描くＳＵＢー
    Private Sub Form6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Skipped until GraphicsCALC has set SSCALE and drawflag.
        If drawflag = True Then
            PictureBox601.Refresh()
            GraphicsRedraw()
        End If
    End Sub
    'ウエルの座標図を描く
    Private Sub GraphicsRedraw()
        '散布図表示エリア
        PictureBox601.Width = CInt(350 * GSCALE)
        PictureBox601.Height = CInt(343 * GSCALE)
        '描画先とするImageオブジェクトを作成する
        Dim canvas As New Bitmap(PictureBox601.Width, PictureBox601.Height)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim g As Graphics = Graphics.FromImage(canvas)

        ' The origin is at (18, 322·GSCALE) pixels; Y is subtracted from that baseline, so larger
        ' coordinates plot higher.
        X6 = CInt(322 * GSCALE)
        Y6 = CInt(322 * GSCALE)
        Dim myBrush As New SolidBrush(Color.Black)

        '座標軸を描画
        g.DrawLine(System.Drawing.Pens.Red, 18, Y6, X6 + 2, Y6)
        g.DrawLine(System.Drawing.Pens.Red, 18, Y6, 18, 0)
        g.DrawString("X", Font, myBrush, X6, Y6 + 2)
        g.DrawString("Y", Font, myBrush, 12, 12)

        '工区境界を描画
        For I = 0 To D(5) - 1
            X1 = CInt(18 + X(0, I) * SSCALE)
            Y1 = CInt(322 * GSCALE - Y(0, I) * SSCALE)
            If I = D(5) - 1 Then
                X2 = CInt(18 + X(0, 0) * SSCALE)
                Y2 = CInt(322 * GSCALE - Y(0, 0) * SSCALE)
            Else
                X2 = CInt(18 + X(0, I + 1) * SSCALE)
                Y2 = CInt(322 * GSCALE - Y(0, I + 1) * SSCALE)
            End If
            TBNO = Str(I + 1) & "(" & X(0, I) & "," & Y(0, I) & ")"
            g.DrawLine(System.Drawing.Pens.Black, X1, Y1, X2, Y2)
            g.DrawString(TBNO, Font, myBrush, X1, Y1)
        Next
        'ウエル位置を描画
        For I = 0 To D(13) - 1
            X1 = CInt(18 + X(1, I) * SSCALE)
            Y1 = CInt(322 * GSCALE - Y(1, I) * SSCALE)
            TBNO = "No." & I + 1 & "(" & X(1, I) & "," & Y(1, I) & ")"
            g.DrawEllipse(System.Drawing.Pens.Black, X1 - 4, Y1 - 4, 8, 8)
            g.DrawString(TBNO, Font, myBrush, X1 - 6, Y1 - 16)
        Next
        ' The new bitmap is assigned before the old image is disposed, so the box never shows a
        ' disposed image.
        g.Dispose()
        myBrush.Dispose()
        Dim oldImage As Image = PictureBox601.Image
        PictureBox601.Image = canvas
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub
    'ウエルの座標図の縮尺計算
    Private Sub GraphicsCALC()
        ' Maxima start at 0, so negative coordinates never raise them.
        XMAX = 0
        YMAX = 0
        For I = 0 To D(13) - 1
            If XMAX < X(1, I) Then
                XMAX = X(1, I)
            End If
            If YMAX < Y(1, I) Then
                YMAX = Y(1, I)
            End If
        Next
        XMAX2 = 0
        YMAX2 = 0
        '工区境界の座標
        For I = 0 To D(5) - 1
            If XMAX2 < X(0, I) Then
                XMAX2 = X(0, I)
            End If
            If YMAX2 < Y(0, I) Then
                YMAX2 = Y(0, I)
            End If
        Next
        ' Each axis maps its largest coordinate to 200 units, the smaller factor is kept so both
        ' fit, and GSCALE enlarges it; maxima of 50 and 100 give factors 4 and 2, so SSCALE =
        ' 2·GSCALE.
        SSCALE = 1
        If XMAX > XMAX2 Then
            XSCALE = 200 / XMAX
        Else
            XSCALE = 200 / XMAX2
        End If
        If YMAX > YMAX2 Then
            YSCALE = 200 / YMAX
        Else
            YSCALE = 200 / YMAX2
        End If
        If XSCALE > YSCALE Then
            SSCALE = YSCALE * GSCALE
        Else
            SSCALE = XSCALE * GSCALE
        End If
        drawflag = True
        GraphicsRedraw()
    End Sub

    Private Sub TextBox602_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox602.KeyPress
        ' Only digits, the period and Backspace get through; Enter is cancelled as input yet still
        ' moves focus, skipping the radius box when D(3) is 1.
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And _
            CStr(e.KeyChar) <> "." And e.KeyChar <> ControlChars.Back) Then
            '押されたキーが 0～9でない場合は、イベントをキャンセルする
            e.Handled = True
        End If
        If D(3) = 1 Then
            If e.KeyChar = Chr(13) Then
                TextBox605.Focus()
            End If
        Else
            If e.KeyChar = Chr(13) Then
                TextBox604.Focus()
            End If
        End If
    End Sub

    Private Sub TextBox604_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox604.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And _
           CStr(e.KeyChar) <> "." And e.KeyChar <> ControlChars.Back) Then
            '押されたキーが 0～9でない場合は、イベントをキャンセルする
            e.Handled = True
        End If
        ' Enter moves on to the well count box.
        If e.KeyChar = Chr(13) Then
            TextBox605.Focus()
        End If
    End Sub

    Private Sub TextBox605_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox605.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And _
           CStr(e.KeyChar) <> "." And e.KeyChar <> ControlChars.Back) Then
            '押されたキーが 0～9でない場合は、イベントをキャンセルする
            e.Handled = True
        End If
        ' Enter moves into the coordinate grid.
        If e.KeyChar = Chr(13) Then
            DataGrid1.Focus()
        End If
    End Sub
    'テキストボックスをクリアー
    Private Sub TextBoxCls()
        ' Clears only the well count box.
        TextBox605.Text = ""
    End Sub
    'グラフィックをクリアー
    Private Sub PictureBoxCls()
        ' Forces an immediate repaint of the picture box.
        PictureBox601.Refresh()
    End Sub
    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub DataGrid1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.CurrentCellChanged

    End Sub
    Private Sub DataGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid1.KeyDown

    End Sub
    Private Sub DataGrid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGrid1.KeyPress
    End Sub

    ''' <summary>
    ''' On the first window activation in this thread, moves that window 210 pixels left of the form
    ''' and halfway down it, keeping its size, then removes the hook so later windows stay put.
    ''' Returning 0 lets the activation go ahead.
    ''' </summary>
    Private Function CBTProc(ByVal nCode As Integer, _
        ByVal wParam As IntPtr, _
        ByVal lParam As Integer) As Integer
        Console.WriteLine(Left)
        Console.WriteLine(Top)
        Console.WriteLine(Height)
        ' A form at Left 400, Top 100 and Height 600 puts the window at (190, 400).
        LINE19 = Left - 210
        LINE20 = Top + (Height / 2)
        On Error Resume Next
        If (nCode = HCBT_ACTIVATE) Then
            '位置, サイズ
            Dim intWidth As Integer = 700
            Dim intHeight As Integer = 550

            'フォーム表示位置の指定
            SetWindowPos(wParam, IntPtr.Zero, LINE19, LINE20, 0, 0, SWP_NOZORDER Or SWP_NOSIZE Or SWP_NOACTIVATE)
            UnhookWindowsHookEx(intHookProcHandle)
        End If
        CBTProc = 0     '常に０を返す
        On Error GoTo 0
    End Function

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        'パネルを配置する
        Dim pn As New Panel()
        pn.Name = "panel1"
        pn.Location = New Point(306, 222)
        pn.Size = New Size(352, 338)
        pn.AutoScroll = True
    End Sub
    ''' <summary>
    ''' Maps the zoom choice to GSCALE, with 自動 as 1.0; other text leaves GSCALE unchanged. The
    ''' scale is then recomputed because SSCALE includes GSCALE.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Dim p1 As String = ComboBox6.Text
        Select Case p1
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
                GSCALE = 10
        End Select
        PictureBoxCls()
        GraphicsCALC()
        GraphicsRedraw()
    End Sub

    Private Sub ComboBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.Enter
        ' Opens the list as soon as the box gets focus.
        ComboBox6.DroppedDown = True

    End Sub
End Class
