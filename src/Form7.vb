''' <summary>
''' Edits up to twelve check positions (X/Y pairs) kept in a random-access save file, and plots them
''' against an outline read from the same file. On load, counts and coordinates are read from fixed
''' record numbers into the shared D, X and Y arrays and the text boxes are filled. GraphicsCALC
''' then sets the shared scale and calls GraphicsRedraw to paint PictureBox701. Button701 validates
''' the boxes, copies them into row 2 of X and Y, and asks for confirmation in a message box. A
''' thread-local CBT hook (CBTProc) moves that box beside the form, and on Yes the count and all
''' twelve pairs are written back. The key handlers limit entry and step focus along the boxes, the
''' zoom combo changes GSCALE and redraws, and Form7_Load and Button701 open the shared file number
''' themselves and close it before each return.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' Set to True only by GraphicsCALC; until then Form7_Paint draws nothing, so a paint that
    ''' arrives before any coordinates are loaded or entered leaves the picture box untouched.
    ''' </summary>
    Private drawflag As Boolean

    ''' <summary>
    ''' Index passed to GetWindowLong to fetch the module instance handle that Button701 hands to
    ''' SetWindowsHookEx.
    ''' </summary>
    Public Const GWL_HINSTANCE As Integer = -6
    ''' <summary>
    ''' Hook type 5 (CBT) together with activation code 5 lets CBTProc see the confirmation message
    ''' box at the moment it is being activated.
    ''' </summary>
    Private Const WH_CBT As Integer = 5
    Private Const HCBT_ACTIVATE As Integer = 5
    ''' <summary>
    ''' Combined in CBTProc as 1 Or 4 Or 16 = 21, so only the position changes; size, Z order and
    ''' activation state are left as they are.
    ''' </summary>
    Private Const SWP_NOSIZE As Integer = 1
    Private Const SWP_NOZORDER As Integer = 4
    Private Const SWP_NOACTIVATE As Integer = 16

    ''' <summary>
    ''' Handle returned by SetWindowsHookEx; 0 means no hook was installed. CBTProc passes it to
    ''' UnhookWindowsHookEx so the hook removes itself after its first activation.
    ''' </summary>
    Private intHookProcHandle As Integer

    ''' <summary>
    ''' This holds the delegate passed to SetWindowsHookEx for as long as the hook may call it.
    ''' </summary>
    Private objHookProc As tagCBTProc

    Public Declare Function GetWindowLong Lib "user32.dll" Alias "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer) As IntPtr
    Public Declare Function GetCurrentThreadId Lib "kernel32.dll" () As Integer
    ''' <summary>
    ''' Passing the id from GetCurrentThreadId limits the hook to windows created on this UI thread,
    ''' so the box opened by MsgBox is seen while windows of other threads are not.
    ''' </summary>
    Public Declare Function SetWindowsHookEx Lib "user32.dll" Alias "SetWindowsHookExA" (ByVal idHook As Integer, ByVal lpfn As tagCBTProc, ByVal hMod As IntPtr, ByVal dwThreadId As Integer) As Integer
    ''' <summary>
    ''' Called with cx and cy of 0 together with SWP_NOSIZE, so only the X and Y arguments take
    ''' effect.
    ''' </summary>
    Public Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As Integer
    Public Declare Function UnhookWindowsHookEx Lib "user32.dll" (ByVal hhk As Integer) As Integer

    ''' <summary>
    ''' Records read: 3–6 into D(0)–D(3), 93 into D(16), 7–13 into D(4)–D(10), 14–37 as outline
    ''' pairs X(0,i)/Y(0,i), and 94–117 as check pairs X(2,i)/Y(2,i). NEWF 999999 stops before any
    ''' read, and NEWF 999 stops after D(0)–D(3) and D(16).
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' filenum is shared, so the same number is later closed by Button702 when it closes the
        ' form.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)

        '' Initialize form controls
        Call TextBoxCls()
        Call PictureBoxCls()

        ' NEW7 999 together with NEW2 other than 9999 stops the load: the file is closed,
        ' DialogResult is set to OK, and Form2 is shown modally.
        If NEW7 = 999 Then
            If NEW2 <> 9999 Then
                Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
                If Msg = vbOK Then
                    FileClose(filenum)

                    DialogResult = System.Windows.Forms.DialogResult.OK

                    Dim F2 As New Form2
                    F2.ShowDialog()
                    Exit Sub
                End If
            End If
        End If

        '******** 新規ファイルか? *************************************************

        If NEWF = 999999 Then
            ' Only the file is closed here, so the text boxes stay empty from TextBoxCls and
            ' nothing is drawn.
            FileClose(filenum)
            Exit Sub
        End If

        '***********************************************************************
        '**
        '** 基本データの読み込み
        '**
        '***********************************************************************

        For I = 0 To 3
            ' The record number is the index plus 3, so D(0)–D(3) come from records 3–6; the loop
            ' for D(4)–D(10) further down uses the same offset and reads records 7–13.
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I

        ' D(16) is the number of check positions, stored alone in record 93 by Button701; it
        ' bounds the text-box fill below and the loops in GraphicsCALC and GraphicsRedraw.
        FileGet(filenum, D(16), 93)

        FileClose(filenum)

        ' With NEWF 999 the outline and check coordinates stay unread, so only D(0)–D(3) and D(16)
        ' are refreshed from the file.
        If NEWF = 999 Then
            Exit Sub
        End If

        ' The file was closed above and is reopened under a fresh FreeFile number for the
        ' remaining reads.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)

        '' Read common form data (from disk)
        For I = 4 To 10
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I

        ' Outline pairs are interleaved as X then Y, two records per point: point 0 uses records
        ' 14 and 15, and point 11 uses records 36 and 37.
        J = 14

        For I = 0 To 11

            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2

        Next I


        ' Check positions use the same interleaving from record 94: point 0 in 94/95 and point 11
        ' in 116/117, the range Button701 writes.
        J = 94

        For I = 0 To 11

            FileGet(filenum, X(2, I), J)
            FileGet(filenum, Y(2, I), J + 1)

            J = J + 2

        Next I

        ' GraphicsCALC, called next, needs D(5), D(16) and both coordinate rows in memory, so it
        ' runs only after every read is done.
        FileClose(filenum)

        '' Initialize form controls (from disk)

        Call GraphicsCALC()

        ' Only the first D(16) pairs are shown, because each If exits once pair n is filled and
        ' D(16) equals n. With D(16) = 3, boxes 702–707 are filled and 708–725 stay empty from
        ' TextBoxCls. Coordinates show three decimals and the count none.
        TextBox701.Text = Format(D(16), "###,##0")
        TextBox702.Text = Format(X(2, 0), "###,##0.000")
        TextBox703.Text = Format(Y(2, 0), "###,##0.000")
        If D(16) = 1 Then Exit Sub
        TextBox704.Text = Format(X(2, 1), "###,##0.000")
        TextBox705.Text = Format(Y(2, 1), "###,##0.000")
        If D(16) = 2 Then Exit Sub
        TextBox706.Text = Format(X(2, 2), "###,##0.000")
        TextBox707.Text = Format(Y(2, 2), "###,##0.000")
        If D(16) = 3 Then Exit Sub
        TextBox708.Text = Format(X(2, 3), "###,##0.000")
        TextBox709.Text = Format(Y(2, 3), "###,##0.000")
        If D(16) = 4 Then Exit Sub
        TextBox710.Text = Format(X(2, 4), "###,##0.000")
        TextBox711.Text = Format(Y(2, 4), "###,##0.000")
        If D(16) = 5 Then Exit Sub
        TextBox712.Text = Format(X(2, 5), "###,##0.000")
        TextBox713.Text = Format(Y(2, 5), "###,##0.000")
        If D(16) = 6 Then Exit Sub
        TextBox714.Text = Format(X(2, 6), "###,##0.000")
        TextBox715.Text = Format(Y(2, 6), "###,##0.000")
        If D(16) = 7 Then Exit Sub
        TextBox716.Text = Format(X(2, 7), "###,##0.000")
        TextBox717.Text = Format(Y(2, 7), "###,##0.000")
        If D(16) = 8 Then Exit Sub
        TextBox718.Text = Format(X(2, 8), "###,##0.000")
        TextBox719.Text = Format(Y(2, 8), "###,##0.000")
        If D(16) = 9 Then Exit Sub
        TextBox720.Text = Format(X(2, 9), "###,##0.000")
        TextBox721.Text = Format(Y(2, 9), "###,##0.000")
        If D(16) = 10 Then Exit Sub
        TextBox722.Text = Format(X(2, 10), "###,##0.000")
        TextBox723.Text = Format(Y(2, 10), "###,##0.000")
        If D(16) = 11 Then Exit Sub
        TextBox724.Text = Format(X(2, 11), "###,##0.000")
        TextBox725.Text = Format(Y(2, 11), "###,##0.000")

    End Sub

    ''' <summary>
    ''' Validates the count and the coordinate boxes, copies them into X(2,·)/Y(2,·) and asks for
    ''' confirmation. On Yes it writes record 93 and records 94–117, sets NEW7 to 9999 and closes
    ''' the form. Each early return first closes the file opened here.
    ''' </summary>
    Private Sub Button701_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button701.Click

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)

        Call PictureBoxCls()

        '' Check form control values

        If Not IsNumeric(TextBox701.Text) Then
            MsgBox("確認位置数は数値を入力して下さい")
            FileClose(filenum)
            Exit Sub
        End If
        ' The count must be a whole number from 1 to 12: "0" and "13" fail the range tests, and
        ' "2.5" fails because Int gives 2. Passing this also means the Select Case below only
        ' meets cases 1–12.
        If CDbl(TextBox701.Text) < 1 Or CDbl(TextBox701.Text) > 12 Or CDbl(TextBox701.Text) <> Int(CDbl(TextBox701.Text)) Then
            MsgBox("確認位置数は1～12の整数を入力して下さい")
            FileClose(filenum)
            Exit Sub
        End If

        ' Record 93 is written only after the coordinates are checked and confirmed.
        D(16) = 1
        D(16) = TextBox701.Text

        ' Only the first D(16) pairs are validated; boxes past that count are neither read nor
        ' saved, so their contents do not matter.
        For I = 1 To D(16)

            Select Case I

                ' Each case checks the X box and then the Y box of one pair. The first non-numeric
                ' box stops the save with its own message, before anything in X(2,·) or Y(2,·) has
                ' been changed.
                Case 1

                    ' IsNumeric also rejects an empty box or text such as "1.2.3", both of which
                    ' the key filters let through.
                    If Not IsNumeric(TextBox702.Text) Then
                        MsgBox("X1座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox703.Text) Then
                        MsgBox("Y1座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 2

                    If Not IsNumeric(TextBox704.Text) Then
                        MsgBox("X2座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox705.Text) Then
                        MsgBox("Y2座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 3

                    If Not IsNumeric(TextBox706.Text) Then
                        MsgBox("X3座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox707.Text) Then
                        MsgBox("Y3座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 4

                    If Not IsNumeric(TextBox708.Text) Then
                        MsgBox("X4座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox709.Text) Then
                        MsgBox("Y4座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 5

                    If Not IsNumeric(TextBox710.Text) Then
                        MsgBox("X5座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox711.Text) Then
                        MsgBox("Y5座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 6

                    If Not IsNumeric(TextBox712.Text) Then
                        MsgBox("X6座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox713.Text) Then
                        MsgBox("Y6座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 7

                    If Not IsNumeric(TextBox714.Text) Then
                        MsgBox("X7座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox715.Text) Then
                        MsgBox("Y7座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 8

                    If Not IsNumeric(TextBox716.Text) Then
                        MsgBox("X8座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox717.Text) Then
                        MsgBox("Y8座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 9

                    If Not IsNumeric(TextBox718.Text) Then
                        MsgBox("X9座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox719.Text) Then
                        MsgBox("Y9座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 10

                    If Not IsNumeric(TextBox720.Text) Then
                        MsgBox("X10座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox721.Text) Then
                        MsgBox("Y10座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 11

                    If Not IsNumeric(TextBox722.Text) Then
                        MsgBox("X11座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox723.Text) Then
                        MsgBox("Y11座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

                Case 12

                    If Not IsNumeric(TextBox724.Text) Then
                        MsgBox("X12座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If Not IsNumeric(TextBox725.Text) Then
                        MsgBox("Y12座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If

            End Select

        Next

        ' Clear
        For I = 0 To 11
            ' All twelve slots are zeroed before the copy, so slots beyond the count are saved as
            ' 0 instead of keeping values from an earlier load. For example, a count of 3 fills
            ' slots 0–2, and records 100–117 are written as 0.
            X(2, I) = 0
            Y(2, I) = 0
        Next I

        '' Read form control values
        X(2, 0) = TextBox702.Text
        Y(2, 0) = TextBox703.Text
        ' Each test jumps to endloop once D(16) pairs have been copied; with a count of 12 all
        ' pairs are copied and the label is reached by falling through. Text is converted to the
        ' array's numeric type on assignment.
        If D(16) = 1 Then GoTo endloop
        X(2, 1) = TextBox704.Text
        Y(2, 1) = TextBox705.Text
        If D(16) = 2 Then GoTo endloop
        X(2, 2) = TextBox706.Text
        Y(2, 2) = TextBox707.Text
        If D(16) = 3 Then GoTo endloop
        X(2, 3) = TextBox708.Text
        Y(2, 3) = TextBox709.Text
        If D(16) = 4 Then GoTo endloop
        X(2, 4) = TextBox710.Text
        Y(2, 4) = TextBox711.Text
        If D(16) = 5 Then GoTo endloop
        X(2, 5) = TextBox712.Text
        Y(2, 5) = TextBox713.Text
        If D(16) = 6 Then GoTo endloop
        X(2, 6) = TextBox714.Text
        Y(2, 6) = TextBox715.Text
        If D(16) = 7 Then GoTo endloop
        X(2, 7) = TextBox716.Text
        Y(2, 7) = TextBox717.Text
        If D(16) = 8 Then GoTo endloop
        X(2, 8) = TextBox718.Text
        Y(2, 8) = TextBox719.Text
        If D(16) = 9 Then GoTo endloop
        X(2, 9) = TextBox720.Text
        Y(2, 9) = TextBox721.Text
        If D(16) = 10 Then GoTo endloop
        X(2, 10) = TextBox722.Text
        Y(2, 10) = TextBox723.Text
        If D(16) = 11 Then GoTo endloop
        X(2, 11) = TextBox724.Text
        Y(2, 11) = TextBox725.Text
endloop:
        ' The instance handle and thread id tie the hook to this form's module and UI thread.
        Dim lhInst As IntPtr                       'handle of the application instance.
        Dim lThreadID As Integer                    'thread id of this application.
        lhInst = GetWindowLong(Me.Handle, GWL_HINSTANCE)
        lThreadID = GetCurrentThreadId()

        '¨ set the hook
        objHookProc = AddressOf CBTProc
        ' The delegate is stored in objHookProc before installing it. The hook has to be in place
        ' before MsgBox is called, because the box is created and activated inside that call.
        intHookProcHandle = SetWindowsHookEx(WH_CBT, objHookProc, lhInst, lThreadID)
        If intHookProcHandle <> 0 Then

            '¨ hook is active, show the MsgBox()
            Call GraphicsCALC()
            ' The plot has just been redrawn with the new values, so the user confirms while
            ' seeing them; CBTProc moves this box as it activates.
            Msg = MsgBox("入力終了ＯＫ", vbYesNo)
        End If
        Call GraphicsCALC()

        ' No discards the entry: the file is closed without writing, the boxes and plot are
        ' cleared, and the form stays open, while X(2,·)/Y(2,·) keep the unconfirmed values in
        ' memory.
        If Msg = vbNo Then
            FileClose(filenum)
            TextBoxCls()
            PictureBoxCls()
            Exit Sub
        End If


        ' Form7_Load reads the count back from this same record into D(16).
        FilePut(filenum, D(16), 93)

        '***********************************************************************
        '**
        '** 確認位置の座標ファイル保存
        '**
        '***********************************************************************
        J = 94
        ' All twelve pairs are written whatever the count, so records 94–117 are completely
        ' rewritten on each confirmed save.
        For I = 0 To 11
            FilePut(filenum, X(2, I), J)
            FilePut(filenum, Y(2, I), J + 1)
            J = J + 2
        Next I

        FileClose(filenum)

        ' NEW7 becomes 9999 here and 999 in Button702's re-entry path; Form7_Load treats the value
        ' 999 specially.
        NEW7 = 9999
        Me.Close()

    End Sub

    ''' <summary>
    ''' Yes clears the boxes and the plot and sets NEW7 to 999 with the form still open. No closes
    ''' filenum and then the form. Neither path writes to the file.
    ''' </summary>
    Private Sub Button702_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button702.Click

        Msg = MsgBox("データ再入力", vbYesNo, "データ入力")

        If Msg = vbNo Then
            FileClose(filenum)
            Me.Close()
        Else
            TextBoxCls()
            PictureBoxCls()
            NEW7 = 999
        End If

    End Sub

    ''' <summary>
    ''' Once drawflag is set, each form paint forces the picture box to repaint and then rebuilds
    ''' its bitmap.
    ''' </summary>
    Private Sub Form7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        If drawflag = True Then
            PictureBox701.Refresh()
            Call GraphicsRedraw()
        End If

    End Sub

    ''' <summary>
    ''' Draws into a new bitmap of 350×353 scaled by GSCALE, then swaps it into PictureBox701. The
    ''' origin is at pixel (18, 332×GSCALE), with X growing right and Y growing up: screen x = 18 +
    ''' x×SSCALE and screen y = 332×GSCALE − y×SSCALE. Example: GSCALE 1 and SSCALE 2 put point (50,
    ''' 40) at (118, 252).
    ''' </summary>
    Private Sub GraphicsRedraw()

        ' The box grows with GSCALE so the axes, which are placed using GSCALE, stay inside it; at
        ' GSCALE 2 it is 700×706.
        PictureBox701.Width = CInt(350 * GSCALE)
        PictureBox701.Height = CInt(353 * GSCALE)
        Dim objBitmap As New System.Drawing.Bitmap(PictureBox701.Width, PictureBox701.Height)


        Dim objGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(objBitmap)

        ' X6 and Y6 give the axis ends: the X axis runs along y = Y6 from x 18 to X6 + 2, and the
        ' Y axis runs from the origin up to the top edge.
        X6 = CInt(322 * GSCALE)
        Y6 = CInt(332 * GSCALE)
        Dim objBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)

        objGraphics.DrawLine(System.Drawing.Pens.Red, 18, Y6, X6 + 2, Y6)
        objGraphics.DrawLine(System.Drawing.Pens.Red, 18, Y6, 18, 0)

        ' The axis letters sit just past the end of the X axis and near the top of the Y axis.
        objGraphics.DrawString("X", Me.Font, objBrush, X6, Y6 + 2)
        objGraphics.DrawString("Y", Me.Font, objBrush, 12, 12)

        ' The outline of D(5) points is drawn as a closed polygon, with the last point joined back
        ' to point 0. With D(5) = 4 the edges are 1–2, 2–3, 3–4 and 4–1.
        For I = 0 To D(5) - 1

            X1 = 18 + X(0, I) * SSCALE
            Y1 = CInt(332 * GSCALE - Y(0, I) * SSCALE)

            If I = D(5) - 1 Then
                X2 = 18 + X(0, 0) * SSCALE
                Y2 = CInt(332 * GSCALE - Y(0, 0) * SSCALE)
            Else
                X2 = 18 + X(0, I + 1) * SSCALE
                Y2 = CInt(332 * GSCALE - Y(0, I + 1) * SSCALE)
            End If

            ' Str adds a leading space for non-negative numbers, so a label reads like " 1(x,y)"
            ' and is drawn at the vertex itself.
            TBNO = Str(I + 1) & "(" & X(0, I) & "," & Y(0, I) & ")"

            objGraphics.DrawLine(System.Drawing.Pens.Black, X1, Y1, X2, Y2)
            objGraphics.DrawString(TBNO, Me.Font, objBrush, X1, Y1)
        Next I


        '*************************************************************************
        '**
        '** 確認位置を円で描く
        '**
        '*************************************************************************

        For I = 0 To D(16) - 1

            ' Each check position is an 8-pixel circle centred on its point, labelled "No.n(x,y)"
            ' 16 pixels above and 6 to the left so the text clears the circle. A count of 0 draws
            ' no circles.
            X1 = 18 + X(2, I) * SSCALE
            Y1 = CInt(332 * GSCALE - Y(2, I) * SSCALE)
            TBNO = "No." & I + 1 & "(" & X(2, I) & "," & Y(2, I) & ")"
            objGraphics.DrawEllipse(System.Drawing.Pens.Black, X1 - 4, Y1 - 4, 8, 8)
            objGraphics.DrawString(TBNO, Me.Font, objBrush, X1 - 6, Y1 - 16)

        Next I

        ' The Graphics and the brush are released once drawing is finished; the bitmap is kept
        ' because it becomes the picture box image.
        objGraphics.Dispose()
        objBrush.Dispose()

        ' The old image is disposed only after the new one is assigned, so the box never refers to
        ' a disposed bitmap.
        Dim objOldImage As System.Drawing.Image = PictureBox701.Image
        PictureBox701.Image = objBitmap
        If objOldImage IsNot Nothing Then objOldImage.Dispose()


    End Sub

    ''' <summary>
    ''' Computes SSCALE so the larger of the check positions and the outline fits in 200 pixels on
    ''' each axis before GSCALE is applied, then sets drawflag and redraws. Both maxima start at 0,
    ''' so negative coordinates never raise them.
    ''' </summary>
    Private Sub GraphicsCALC()
        '*******************************************************************
        '**
        '** 図面作成の準備
        '**
        '*******************************************************************

        '*******************************************************************
        '**
        '** 確認位置の最大座標検索
        '**
        '*******************************************************************

        XMAX = 0
        YMAX = 0

        For I = 0 To D(16) - 1

            If XMAX < X(2, I) Then
                XMAX = X(2, I)
            End If
            If YMAX < Y(2, I) Then
                YMAX = Y(2, I)
            End If

        Next I

        XMAX2 = 0
        YMAX2 = 0

        For I = 0 To D(5) - 1

            If XMAX2 < X(0, I) Then
                XMAX2 = X(0, I)
            End If
            If YMAX2 < Y(0, I) Then
                YMAX2 = Y(0, I)
            End If

        Next I

        SSCALE = 1

        ' Each axis scale divides 200 by the larger maximum of the two sets. Example: check max X
        ' 50 and outline max X 100 give XSCALE 2; check max Y 40 and outline max Y 80 give YSCALE
        ' 2.5.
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

        ' The smaller axis scale is kept so both axes share one ratio and neither runs past 200
        ' pixels. In the example SSCALE is 2 × GSCALE, which at GSCALE 1 puts x 100 at pixel 218
        ' and y 80 at pixel 172.
        If XSCALE > YSCALE Then
            SSCALE = YSCALE * GSCALE
        Else
            SSCALE = XSCALE * GSCALE
        End If

        ' drawflag is set only here, so form paints redraw the plot only after the first scale
        ' calculation.
        drawflag = True
        Call GraphicsRedraw()

    End Sub

    Private Sub TextBox701_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox701.KeyPress

        ' Only digits, "." and Backspace pass, so a minus sign cannot be typed. This matches the red label
        ' asking for positive first-quadrant values.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            ' Enter (character 13) is below "0" and is not Backspace, so it is also marked
            ' handled, and the focus jump below takes its place.
            e.Handled = True
        End If
        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox702.Focus()

    End Sub

    ''' <summary>
    ''' Uses the same filter as TextBox701; several decimal points can be typed here and are caught
    ''' later by IsNumeric in Button701.
    ''' </summary>
    Private Sub TextBox702_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox702.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数字以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox703.Focus()

    End Sub

    ''' <summary>
    ''' Boxes 702–725 alternate X and Y for pairs 1–12, and Enter always advances to the next box in
    ''' that order.
    ''' </summary>
    Private Sub TextBox703_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox703.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox704.Focus()

    End Sub

    Private Sub TextBox704_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox704.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox705.Focus()

    End Sub

    Private Sub TextBox705_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox705.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox706.Focus()

    End Sub

    Private Sub TextBox706_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox706.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox707.Focus()
    End Sub

    Private Sub TextBox707_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox707.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox708.Focus()

    End Sub

    Private Sub TextBox708_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox708.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox709.Focus()

    End Sub

    ''' <summary>
    ''' Enter in a Y box moves to the X box of the next pair, here from pair 4 to pair 5.
    ''' </summary>
    Private Sub TextBox709_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox709.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox710.Focus()

    End Sub

    Private Sub TextBox710_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox710.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox711.Focus()

    End Sub

    Private Sub TextBox711_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox711.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox712.Focus()

    End Sub

    Private Sub TextBox712_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox712.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox713.Focus()

    End Sub

    Private Sub TextBox713_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox713.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox714.Focus()

    End Sub

    Private Sub TextBox714_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox714.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox715.Focus()

    End Sub

    Private Sub TextBox715_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox715.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox716.Focus()

    End Sub

    Private Sub TextBox716_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox716.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox717.Focus()

    End Sub

    Private Sub TextBox717_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox717.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox718.Focus()

    End Sub

    Private Sub TextBox718_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox718.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox719.Focus()

    End Sub

    Private Sub TextBox719_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox719.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox720.Focus()

    End Sub

    Private Sub TextBox720_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox720.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox721.Focus()

    End Sub

    Private Sub TextBox721_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox721.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox722.Focus()

    End Sub

    Private Sub TextBox722_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox722.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox723.Focus()

    End Sub

    Private Sub TextBox723_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox723.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox724.Focus()

    End Sub

    ''' <summary>
    ''' Pair 12 is the last pair; its boxes are read only when the count is 12.
    ''' </summary>
    Private Sub TextBox724_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox724.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox725.Focus()

    End Sub

    ''' <summary>
    ''' Enter in the last Y box wraps to TextBox702, not to the count box TextBox701.
    ''' </summary>
    Private Sub TextBox725_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox725.KeyPress

        '   ５　入力文字制限　（全テキストフィールドＣｏｍmon)
        '   ＊　２ケタぶん
        '   ＊　小数点以下３位

        '―　小数点、数値（０～９）、ピリオド以外の入力を無効とする

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' If Enter key, cursor move
        If e.KeyChar = Chr(13) Then TextBox702.Focus()

    End Sub

    ''' <summary>
    ''' Empties the count box and all 24 coordinate boxes; the arrays and the file are left
    ''' unchanged.
    ''' </summary>
    Private Sub TextBoxCls()

        TextBox701.Text = ""
        TextBox702.Text = ""
        TextBox703.Text = ""
        TextBox704.Text = ""
        TextBox705.Text = ""
        TextBox706.Text = ""
        TextBox707.Text = ""
        TextBox708.Text = ""
        TextBox709.Text = ""
        TextBox710.Text = ""
        TextBox711.Text = ""
        TextBox712.Text = ""
        TextBox713.Text = ""
        TextBox714.Text = ""
        TextBox715.Text = ""
        TextBox716.Text = ""
        TextBox717.Text = ""
        TextBox718.Text = ""
        TextBox719.Text = ""
        TextBox720.Text = ""
        TextBox721.Text = ""
        TextBox722.Text = ""
        TextBox723.Text = ""
        TextBox724.Text = ""
        TextBox725.Text = ""

    End Sub

    ''' <summary>
    ''' Refresh invalidates PictureBox701 and repaints it at once; its Image property is neither
    ''' reassigned nor removed here.
    ''' </summary>
    Private Sub PictureBoxCls()

        PictureBox701.Refresh()
    End Sub

    ''' <summary>
    ''' Hook callback that Windows runs on this thread for CBT events while the hook is installed.
    ''' The target position is computed from the form on every call: 210 pixels left of the form and
    ''' at its vertical middle. Example: Left 400, Top 100 and Height 600 give (190, 400).
    ''' </summary>
    Private Function CBTProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer

        Console.WriteLine(Me.Left)
        Console.WriteLine(Me.Top)
        Console.WriteLine(Me.Height)
        LINE19 = Me.Left - 210
        LINE20 = CInt(Me.Top + Me.Height / 2)

        ' Errors in the steps below are skipped so the callback still reaches its return value.
        On Error Resume Next
        ' On activation, wParam is the handle of the window being activated, here the confirmation
        ' box. It is moved without resizing, and the hook is then removed so later windows are
        ' left alone.
        If nCode = HCBT_ACTIVATE Then                         '5

            Dim lngButton As Integer

            lngButton = 700

            Dim lngNewLeft As Integer
            lngNewLeft = 550

            SetWindowPos(wParam, System.IntPtr.Zero, LINE19, LINE20, 0, 0, SWP_NOSIZE Or _
                                                                        SWP_NOZORDER Or _
                                                                        SWP_NOACTIVATE)

            UnhookWindowsHookEx(intHookProcHandle)
        End If

        ' False converts to 0, which lets Windows carry on with the event.
        CBTProc = False          'process further

        '¨ reset possible error
        On Error GoTo 0

    End Function

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim Panel1 As New System.Windows.Forms.Panel()

        Panel1.Name = "panel1"
        Panel1.Location = New System.Drawing.Point(295, 153)
        Panel1.Size = New System.Drawing.Size(352, 348)
        Panel1.AutoScroll = True

    End Sub

    ''' <summary>
    ''' A percentage entry sets GSCALE to that value divided by 100 (for example "250%" gives 2.5),
    ''' and the non-percentage entry sets 1. Text that matches no case leaves GSCALE unchanged.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

        Dim KAKU As String

        KAKU = ComboBox6.Text

        Select Case KAKU

            Case "自動"
                GSCALE = 1
            Case "500%"
                GSCALE = 5
            Case "400%"
                GSCALE = 4
            Case "300%"
                GSCALE = 3
            Case "250%"
                GSCALE = 2.5
            Case "200%"
                GSCALE = 2
            Case "150%"
                GSCALE = 1.5
            Case "125%"
                GSCALE = 1.25
            Case "1000%"
                GSCALE = 10


        End Select

        ' GraphicsCALC has to run after GSCALE changes because SSCALE includes GSCALE; the picture
        ' box size set in GraphicsRedraw follows GSCALE as well.
        Call PictureBoxCls()
        Call GraphicsCALC()
        Call GraphicsRedraw()

    End Sub

    ''' <summary>
    ''' Opening the list as soon as the combo gets focus lets a zoom be picked without a second
    ''' click.
    ''' </summary>
    Private Sub ComboBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.Enter
        ComboBox6.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Callback signature given to SetWindowsHookEx and matched by CBTProc; its return value is
    ''' handed back to Windows from the hook.
    ''' </summary>
    Public Delegate Function tagCBTProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer
End Class
