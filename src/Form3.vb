' Lets the user enter a closed polygon of 3 to 12 points, draws it, and derives its area,
' perimeter, equivalent radii and centroid, saving them with the points in the random-access file
' named by savefile. Load reads the mode in D(1) and any saved values into the shared arrays D, X
' and Y, fills the boxes and draws the shape. Button301 validates and parses the boxes, asks for
' confirmation in a message box that a one-shot CBT hook moves beside the form, then computes and
' writes back to the records Load reads. Drawing goes through GraphicsCALC, which fixes the scale,
' before GraphicsRedraw.
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class Form3
    ''' <summary>
    ''' Set by GraphicsCALC once a scale exists, so Paint only redraws after the first scale
    ''' calculation; nothing here clears it again.
    ''' </summary>
    Dim drawflag As Boolean
    ''' <summary>
    ''' Index for GetWindowLong that returns the module instance handle, which Button301 passes as
    ''' the hook's module.
    ''' </summary>
    Public Const GWL_HINSTANCE As Integer = (-6)
    ''' <summary>
    ''' WH_CBT selects the hook type, and HCBT_ACTIVATE is the code it sends when a window is about
    ''' to be activated; CBTProc acts on that code alone.
    ''' </summary>
    Private Const WH_CBT = 5
    Private Const HCBT_ACTIVATE = 5
    ''' <summary>
    ''' Combined in CBTProc so SetWindowPos only moves the message box: its size and Z order are
    ''' kept and the call does not activate it.
    ''' </summary>
    Private Const SWP_NOSIZE = &H1
    Private Const SWP_NOZORDER = &H4
    Private Const SWP_NOACTIVATE = &H10
    ''' <summary>
    ''' Handle returned by SetWindowsHookEx; 0 means installation failed, and CBTProc passes it to
    ''' UnhookWindowsHookEx after the first activation.
    ''' </summary>
    Private intHookProcHandle As Integer
    ''' <summary>
    ''' Holds the delegate handed to native code so it is not garbage-collected while the hook is
    ''' installed.
    ''' </summary>
    Private hookProc As tagCBTProc
    Public Declare Function GetWindowLong Lib "user32.dll" _
   Alias "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer) As IntPtr
    Public Declare Function GetCurrentThreadId Lib "kernel32.dll" () As Integer
    ''' <summary>
    ''' Callback shape for the CBT hook: nCode is the hook code and wParam the handle of the window
    ''' being activated.
    ''' </summary>
    Public Delegate Function tagCBTProc(ByVal nCode As Integer,
           ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer
    Public Declare Function SetWindowsHookEx Lib "user32.dll" Alias "SetWindowsHookExA" _
           (ByVal idHook As Integer, ByVal lpfn As tagCBTProc,
           ByVal hMod As IntPtr, ByVal dwThreadId As Integer) As Integer
    Public Declare Function SetWindowPos Lib "user32.dll" (
        ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr,
        ByVal X As Integer, ByVal Y As Integer,
        ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) _
        As Integer
    Public Declare Function UnhookWindowsHookEx Lib "user32.dll" _
           (ByVal hhk As Integer) As Integer


    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        ' NEW3 becomes 999 when Button302 asks for re-entry and 9999 after a successful save; NEW2
        ' is compared with that same 9999. When basic data is missing, the file is closed, this
        ' form closes and Form2 opens modally in its place. OkOnly means the answer is always OK,
        ' so the inner test always passes.
        If NEW3 = 999 And NEW2 <> 9999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
            If Msg = vbOK Then
                FileClose(filenum)
                Me.Close()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Dim B As New Form2
                B.ShowDialog()
                Exit Sub
            End If
        End If
        '一旦、シートをクリアをする
        Call TextBoxCls()
        Call PictureBoxCls()
        '
        For I = 0 To 3
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        FileClose(filenum)
        ' D(1) picks how the final radius is found: 1 means it is typed in, 2 and 3 derive it from
        ' area or perimeter, and 4 takes the larger of those two; any other value shows no text.
        Select Case D(1)
            Case 1
                TextBox301.Text = "形状と仮想井戸半径を入力"
            Case 2
                TextBox301.Text = "形状入力（面積から計算）"
            Case 3
                TextBox301.Text = "形状入力（周長から計算）"
            Case 4
                TextBox301.Text = "面積と周長の大きい方を採用"
        End Select
        ' Only mode 1 lets the radius box be edited; in the other modes Button301 computes the
        ' radius and overwrites D(4) with it.
        If D(1) = 1 Then
            TextBox302.ReadOnly = False
            TextBox302.Focus()
        Else
            TextBox302.ReadOnly = True
        End If
        ' The file is reopened here because it was closed right after the mode was read.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        'D(4)は仮想井戸半径
        For I = 4 To 10
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        'X(0, I)はX座標
        J = 14
        For I = 0 To 11
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
        Next I
        'D(21)は、X図心座標、D(22)は、Y図心座標
        FileGet(filenum, D(21), 708)
        FileGet(filenum, D(22), 709)
        FileClose(filenum)
        'グラフの描画
        Call GraphicsCALC()
        '
        '  入力済みのデータがある場合に表示する。
        '
        TextBox302.Text = Format(D(4), "###,##0.000")
        TextBox303.Text = Format(D(5), "###,##0")
        TextBox304.Text = Format(X(0, 0), "###,##0.000")
        TextBox305.Text = Format(Y(0, 0), "###,##0.000")
        TextBox306.Text = Format(X(0, 1), "###,##0.000")
        TextBox307.Text = Format(Y(0, 1), "###,##0.000")
        TextBox308.Text = Format(X(0, 2), "###,##0.000")
        TextBox309.Text = Format(Y(0, 2), "###,##0.000")
        If D(5) = 3 Then
            Exit Sub
        Else
            TextBox310.Text = Format(X(0, 3), "###,##0.000")
            TextBox311.Text = Format(Y(0, 3), "###,##0.000")
        End If
        If D(5) = 4 Then
            Exit Sub
        Else
            TextBox312.Text = Format(X(0, 4), "###,##0.000")
            TextBox313.Text = Format(Y(0, 4), "###,##0.000")
        End If
        If D(5) = 5 Then
            Exit Sub
        Else
            TextBox314.Text = Format(X(0, 5), "###,##0.000")
            TextBox315.Text = Format(Y(0, 5), "###,##0.000")
        End If
        If D(5) = 6 Then
            Exit Sub
        Else
            TextBox316.Text = Format(X(0, 6), "###,##0.000")
            TextBox317.Text = Format(Y(0, 6), "###,##0.000")
        End If
        If D(5) = 7 Then
            Exit Sub
        Else
            TextBox318.Text = Format(X(0, 7), "###,##0.000")
            TextBox319.Text = Format(Y(0, 7), "###,##0.000")
        End If
        If D(5) = 8 Then
            Exit Sub
        Else
            TextBox320.Text = Format(X(0, 8), "###,##0.000")
            TextBox321.Text = Format(Y(0, 8), "###,##0.000")
        End If
        If D(5) = 9 Then
            Exit Sub
        Else
            TextBox322.Text = Format(X(0, 9), "###,##0.000")
            TextBox323.Text = Format(Y(0, 9), "###,##0.000")
        End If
        If D(5) = 10 Then
            Exit Sub
        Else
            TextBox324.Text = Format(X(0, 10), "###,##0.000")
            TextBox325.Text = Format(Y(0, 10), "###,##0.000")
        End If
        If D(5) = 11 Then
            Exit Sub
        Else
            TextBox326.Text = Format(X(0, 11), "###,##0.000")
            TextBox327.Text = Format(Y(0, 11), "###,##0.000")
        End If
    End Sub

    '決定ボタン処理
    '
    Private Sub Button301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button301.Click
        ' The file stays open through validation; each early exit closes it before leaving, and
        ' the final writes happen while it is still open.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        Call PictureBoxCls()
        '
        '   入力キー判定
        '
        For I = 4 To 10
            D(I) = 0
        Next I
        ' Only mode 1 reads and checks the radius box; an empty box and non-numeric text get
        ' different messages.
        If D(1) = 1 Then
            If TextBox302.Text = "" Then
                Msg = MsgBox("データが未入力です", MsgBoxStyle.OkOnly, "データ入力ミス")
                FileClose(filenum)
                Exit Sub
            Else
                If IsNumeric(TextBox302.Text) = False Then
                    MsgBox("仮想井戸半径は数値を入力して下さい")
                    FileClose(filenum)
                    Exit Sub
                End If
                'D(4)は仮想井戸半径
                D(4) = CDbl(TextBox302.Text)
            End If
        End If
        '
        If IsNumeric(TextBox303.Text) = False Then
            MsgBox("変化点数は数値を入力して下さい")
            FileClose(filenum)
            Exit Sub
        End If
        ' Resetting Msg keeps an earlier answer from triggering the exit below, and a 0 left here
        ' also lets the save continue when the hook fails and no confirmation is asked.
        Msg = 0
        'D(5)は、Ｘ、Ｙ座標値入力点（変化点）数
        D(5) = CDbl(TextBox303.Text)
        ' Fewer than three points cannot enclose an area, and there are boxes for twelve whole
        ' points. This box's only answer is OK (1), which the next test relies on.
        If D(5) < 3 Or D(5) > 12 Or D(5) <> Int(D(5)) Then
            Msg = MsgBox("変化点数は3以上12以下の整数です", MsgBoxStyle.OkOnly, "変化点数入力ミス")
        End If
        If Msg = vbOK Then
            ' A bad count clears every box, so the whole form has to be entered again.
            Call TextBoxCls()
            FileClose(filenum)
            Exit Sub
        End If
        '
        ' 変化点No(1~12)に対するX、Y座標のエラーチェック
        '
        For I = 1 To D(5)
            Select Case I
                Case 1
                    If IsNumeric(TextBox304.Text) = False Then
                        MsgBox("X1座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox305.Text) = False Then
                        MsgBox("Y1座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 2
                    If IsNumeric(TextBox306.Text) = False Then
                        MsgBox("X2座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox307.Text) = False Then
                        MsgBox("Y2座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 3
                    If IsNumeric(TextBox308.Text) = False Then
                        MsgBox("X3座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox309.Text) = False Then
                        MsgBox("Y3座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 4
                    If IsNumeric(TextBox310.Text) = False Then
                        MsgBox("X4座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox311.Text) = False Then
                        MsgBox("Y4座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 5
                    If IsNumeric(TextBox312.Text) = False Then
                        MsgBox("X5座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox313.Text) = False Then
                        MsgBox("Y5座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 6
                    If IsNumeric(TextBox314.Text) = False Then
                        MsgBox("X6座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox315.Text) = False Then
                        MsgBox("Y6座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 7
                    If IsNumeric(TextBox316.Text) = False Then
                        MsgBox("X7座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox317.Text) = False Then
                        MsgBox("Y7座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 8
                    If IsNumeric(TextBox318.Text) = False Then
                        MsgBox("X8座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox319.Text) = False Then
                        MsgBox("Y8座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 9
                    If IsNumeric(TextBox320.Text) = False Then
                        MsgBox("X9座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox321.Text) = False Then
                        MsgBox("Y9座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 10
                    If IsNumeric(TextBox322.Text) = False Then
                        MsgBox("X10座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox323.Text) = False Then
                        MsgBox("Y10座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 11
                    If IsNumeric(TextBox324.Text) = False Then
                        MsgBox("X11座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox325.Text) = False Then
                        MsgBox("Y11座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                Case 12
                    If IsNumeric(TextBox326.Text) = False Then
                        MsgBox("X12座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
                    If IsNumeric(TextBox327.Text) = False Then
                        MsgBox("Y12座標は数値を入力して下さい")
                        FileClose(filenum)
                        Exit Sub
                    End If
            End Select
        Next I
        '
        '   入力OKならグラフ図を表示する。
        '
        For I = 0 To 11
            X(0, I) = 0
            Y(0, I) = 0
        Next I
        X(0, 0) = CDbl(TextBox304.Text)
        Y(0, 0) = CDbl(TextBox305.Text)
        X(0, 1) = CDbl(TextBox306.Text)
        Y(0, 1) = CDbl(TextBox307.Text)
        X(0, 2) = CDbl(TextBox308.Text)
        Y(0, 2) = CDbl(TextBox309.Text)
        ' Each GoTo stops parsing once D(5) points are read; D(5) = 5 reads points 1 to 5 into
        ' indices 0 to 4 and jumps at the third check.
        If D(5) = 3 Then GoTo L0
        X(0, 3) = CDbl(TextBox310.Text)
        Y(0, 3) = CDbl(TextBox311.Text)
        If D(5) = 4 Then GoTo L0
        X(0, 4) = CDbl(TextBox312.Text)
        Y(0, 4) = CDbl(TextBox313.Text)
        If D(5) = 5 Then GoTo L0
        X(0, 5) = CDbl(TextBox314.Text)
        Y(0, 5) = CDbl(TextBox315.Text)
        If D(5) = 6 Then GoTo L0
        X(0, 6) = CDbl(TextBox316.Text)
        Y(0, 6) = CDbl(TextBox317.Text)
        If D(5) = 7 Then GoTo L0
        X(0, 7) = CDbl(TextBox318.Text)
        Y(0, 7) = CDbl(TextBox319.Text)
        If D(5) = 8 Then GoTo L0
        X(0, 8) = CDbl(TextBox320.Text)
        Y(0, 8) = CDbl(TextBox321.Text)
        If D(5) = 9 Then GoTo L0
        X(0, 9) = CDbl(TextBox322.Text)
        Y(0, 9) = CDbl(TextBox323.Text)
        If D(5) = 10 Then GoTo L0
        X(0, 10) = CDbl(TextBox324.Text)
        Y(0, 10) = CDbl(TextBox325.Text)
        If D(5) = 11 Then GoTo L0
        X(0, 11) = CDbl(TextBox326.Text)
        Y(0, 11) = CDbl(TextBox327.Text)
L0:
        ' ＣＢＴをフックする
        '
        Dim intInstance As IntPtr
        Dim intThreadId As Integer
        '
        intInstance = GetWindowLong(Me.Handle, GWL_HINSTANCE)
        intThreadId = GetCurrentThreadId()
        ' Assigned to the field, not a local, so the delegate outlives this method while the hook
        ' can still call it.
        hookProc = AddressOf CBTProc
        intHookProcHandle = SetWindowsHookEx(WH_CBT, hookProc, intInstance, intThreadId)
        ' If the hook cannot be installed the confirmation box is skipped; Msg is still 0, so the
        ' calculation and save go ahead as if Yes had been chosen.
        If intHookProcHandle = 0 Then GoTo CBT_Over
        Call GraphicsCALC()
        ' Creating this box fires the hook's activation code, so CBTProc moves it next to the form
        ' and removes the hook before the user answers.
        Msg = MsgBox("入力終了ＯＫ", MsgBoxStyle.YesNo) ' Define message.
CBT_Over:
        ' Runs on both paths, so after a successful hook the scale and drawing are calculated
        ' twice.
        Call GraphicsCALC()
        ' On "No" the fields and drawing are cleared and nothing below is written.
        If Msg = vbNo Then
            FileClose(filenum)
            Call TextBoxCls()
            Call PictureBoxCls()
            Exit Sub
        End If
        ' 面積計算
        A = 0
        ' 周長計算
        D(7) = 0
        '
        ' 図心座標計算
        '
        GX = 0
        GY = 0
        ' Walks the polygon edges with wrap-around: J is the next point and J1 the previous one,
        ' so with D(5) = 4, I = 3 gives J = 0 and I = 0 gives J1 = 3.
        For I = 0 To D(5) - 1
            If I = D(5) - 1 Then
                J = 0
            Else
                J = I + 1
            End If
            If I = 0 Then
                J1 = D(5) - 1
            Else
                J1 = I - 1
            End If
            ' Shoelace sum in its Y form, so A ends as minus twice the signed area. For the square
            ' (0,0),(2,0),(2,2),(0,2) listed anticlockwise, only I = 2 and I = 3 add (0 - 2) * 2 =
            ' -4 each, so A = -8 and the area D(6) is 4.
            A = A + (X(0, J) - X(0, J1)) * Y(0, I)
            ' Each edge term reduces to (Xj - Xi)(Yi² + Yi·Yj + Yj²)/3, the integral of y² along
            ' that edge, so GY is minus twice the first moment about the X axis; the square gives
            ' -8.
            GY = GY + (X(0, J) - X(0, I)) * (Y(0, I) ^ 2 + (Y(0, J) - Y(0, I)) * (Y(0, J) + 2 * Y(0, I)) / 3)
            ' Same form with the axes swapped, the integral of x² along each edge, giving twice
            ' the moment about the Y axis; for the square only the edge (2,0)-(2,2) adds, so GX =
            ' 8.
            GX = GX + (Y(0, J) - Y(0, I)) * (X(0, I) ^ 2 + (X(0, J) - X(0, I)) * (X(0, J) + 2 * X(0, I)) / 3)
            ' Adds each edge length, including the closing edge back to the first point; the
            ' square gives 8.
            D(7) = D(7) + Math.Sqrt((X(0, I) - X(0, J)) ^ 2 + (Y(0, I) - Y(0, J)) ^ 2)
        Next I
        'D(6)は面積 D(8)は等価半径
        D(6) = System.Math.Abs(A / 2)
        ' Radius of the circle with the same area: for area 4, Sqrt(4/π) ≈ 1.128.
        D(8) = System.Math.Sqrt(D(6) / System.Math.PI)
        ' D(9)は周長からの等価半径、D(7)は周長
        D(9) = D(7) / (2 * System.Math.PI)
        'D(21)は、X図心座標、D(22)は、Y図心座標
        D(21) = GX / (-A)
        D(22) = GY / A
        ' D(10)は最終的に採用する等価半径
        If D(1) = 2 Then
            D(10) = D(8)
        ElseIf D(1) = 3 Then
            D(10) = D(9)
        End If
        If D(1) = 4 Then
            If D(8) > D(9) Then
                D(10) = D(8)
            Else
                D(10) = D(9)
            End If
        End If
        ' In mode 1 the typed radius becomes the final one; otherwise the chosen radius replaces
        ' D(4) so both records carry it.
        If D(1) = 1 Then
            D(10) = D(4)
        Else
            D(4) = D(10)
        End If
        ' Writes back in the layout Load reads: D(4) to D(10) into records 7 to 13, the twelve
        ' point pairs from record 14, and the centroid at 708 and 709.
        J = 7
        ' D(4)は仮想井戸半径D(6)は面積、D(7)は、周長、D(8)は面積から計算した等価半径、
        ' D(9)は周長から計算した等価半径、D(10)は最終的な採用等価半径
        '
        ' D(21)は、X図心座標、D(22)は、Y図心座標
        '
        For I = 4 To 10
            FilePut(1, D(I), J)
            J = J + 1
        Next I
        'X(0, I)はX座標
        J = 14
        For I = 0 To 11
            FilePut(1, X(0, I), J)
            FilePut(1, Y(0, I), J + 1)
            J = J + 2
        Next I
        FilePut(1, D(21), 708)
        FilePut(1, D(22), 709)
        FileClose(filenum)
        ' Any value other than 999 keeps Load from showing the missing-data message; 9999 marks
        ' the shape data as entered.
        NEW3 = 9999
        Me.Close()
    End Sub
    Private Sub Button302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button302.Click
        ' "No" closes the form and leaves the fields alone; "Yes" clears inputs and drawing and
        ' sets NEW3 back to 999, the state Load tests together with NEW2.
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = vbNo Then
            FileClose(filenum)
            Me.Close()
            Exit Sub
        End If
        Call TextBoxCls()
        Call PictureBoxCls()
        NEW3 = 999
    End Sub
    Private Sub Form3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Paints before GraphicsCALC has run draw nothing, since no scale exists yet.
        If drawflag = True Then
            Me.PictureBox301.Refresh()
            Call GraphicsRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Draws onto a fresh bitmap sized 353 by 346 times GSCALE and swaps it into the picture box.
    ''' The origin is pixel (18, 325·GSCALE) and Y is flipped for the screen, so a point maps to (18
    ''' + X·SSCALE, 325·GSCALE - Y·SSCALE); with SSCALE 20 and GSCALE 1, point (10,5) lands at
    ''' (218,225). Each point gets a small circle, a line to the next point closing back to the
    ''' first, and a label with its number and coordinates.
    ''' </summary>
    Private Sub GraphicsRedraw()
        PictureBox301.Width = 353 * GSCALE
        PictureBox301.Height = 346 * GSCALE
        Dim clipping As New Bitmap(PictureBox301.Width, PictureBox301.Height)
        Dim g As Graphics = Graphics.FromImage(clipping)
        X6 = 325 * GSCALE
        Y6 = 325 * GSCALE
        Dim brushBlack As New SolidBrush(Color.Black)
        ' XY軸の描画
        g.DrawLine(Pens.Red, 18, Y6, X6 + 2, Y6)        'X軸
        g.DrawLine(Pens.Red, 18, Y6, 18, 0)             'Y軸
        g.DrawString("X", Me.Font, brushBlack, X6, Y6 + 2)      'X軸印字
        g.DrawString("Y", Me.Font, brushBlack, 12, 12)           ' Y軸印字
        For I = 0 To D(5) - 1
            ' 座標点をXYグラフに
            X1 = 18 + X(0, I) * SSCALE
            Y1 = 325 * GSCALE - Y(0, I) * SSCALE
            If I = D(5) - 1 Then
                X2 = 18 + X(0, 0) * SSCALE
                Y2 = 325 * GSCALE - Y(0, 0) * SSCALE
            Else
                X2 = 18 + X(0, I + 1) * SSCALE
                Y2 = 325 * GSCALE - Y(0, I + 1) * SSCALE
            End If
            ' Coordinates go into the label as stored, without the number format the text boxes
            ' use.
            TBNO = "No." & CStr(I + 1) & "(" & X(0, I) & "," & Y(0, I) & ")"
            '  画面転送
            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
            g.DrawEllipse(Pens.Black, X1 - 2, Y1 - 2, 4, 4)
            g.DrawString(TBNO, Me.Font, brushBlack, X1, Y1)
        Next I
        g.Dispose()
        brushBlack.Dispose()
        ' The old bitmap is disposed only after the new one is assigned, so the box never holds a
        ' disposed image.
        Dim oldImage As Image = PictureBox301.Image
        PictureBox301.Image = clipping
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub
    ''' <summary>
    ''' Fits the shape into about 200 units: XMAX and YMAX start at 0 and take the largest positive
    ''' coordinates, and the smaller of 200/XMAX and 200/YMAX, times GSCALE, becomes SSCALE so both
    ''' axes share one scale. For points up to X = 10 and Y = 5 that is min(20, 40) = 20. It then
    ''' sets drawflag and draws.
    ''' </summary>
    Private Sub GraphicsCALC()
        XMAX = 0
        YMAX = 0
        For I = 0 To D(5) - 1
            If XMAX < X(0, I) Then XMAX = X(0, I)
            If YMAX < Y(0, I) Then YMAX = Y(0, I)
        Next I
        SSCALE = 1
        XSCALE = 200 / XMAX
        YSCALE = 200 / YMAX
        If XSCALE > YSCALE Then
            SSCALE = YSCALE * GSCALE
        Else
            SSCALE = XSCALE * GSCALE
        End If
        '
        ' 画面転送
        '
        drawflag = True
        Call GraphicsRedraw()
    End Sub
    Private Sub TextBox302_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox302.KeyPress
        ' Only digits, "." and Backspace get through, so negative coordinates cannot be typed, in line with
        ' entry in the first quadrant. Enter (code 13) is below "0", so it is also swallowed
        ' before the focus moves on.
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If

        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox303.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same filter as the radius box: digits, "." and Backspace pass, so a "." can be typed here
    ''' even though Button301 rejects a non-integer count. Enter moves to the first X box.
    ''' </summary>
    Private Sub TextBox303_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox303.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox304.Focus()
        End If
    End Sub
    ''' <summary>
    ''' From here each coordinate box hands Enter to the next one, X then Y of the same point, then
    ''' on to the next point.
    ''' </summary>
    Private Sub TextBox304_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox304.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox305.Focus()
        End If
    End Sub
    Private Sub TextBox305_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox305.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox306.Focus()
        End If
    End Sub
    Private Sub TextBox306_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox306.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox307.Focus()
        End If
    End Sub
    Private Sub TextBox307_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox307.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox308.Focus()
        End If
    End Sub
    Private Sub TextBox308_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox308.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox309.Focus()
        End If
    End Sub
    Private Sub TextBox309_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox309.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox310.Focus()
        End If
    End Sub
    Private Sub TextBox310_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox310.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox311.Focus()
        End If
    End Sub
    Private Sub TextBox311_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox311.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox312.Focus()
        End If
    End Sub
    Private Sub TextBox312_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox312.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox313.Focus()
        End If
    End Sub
    Private Sub TextBox313_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox313.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox314.Focus()
        End If
    End Sub
    Private Sub TextBox314_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox314.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox315.Focus()
        End If
    End Sub
    Private Sub TextBox315_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox315.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox316.Focus()
        End If
    End Sub
    Private Sub TextBox316_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox316.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox317.Focus()
        End If
    End Sub
    Private Sub TextBox317_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox317.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox318.Focus()
        End If
    End Sub
    Private Sub TextBox318_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox318.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox319.Focus()
        End If
    End Sub
    Private Sub TextBox319_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox319.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox320.Focus()
        End If
    End Sub
    Private Sub TextBox320_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox320.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox321.Focus()
        End If
    End Sub
    Private Sub TextBox321_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox321.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox322.Focus()
        End If
    End Sub
    Private Sub TextBox322_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox322.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox323.Focus()
        End If
    End Sub
    Private Sub TextBox323_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox323.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox324.Focus()
        End If
    End Sub
    Private Sub TextBox324_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox324.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox325.Focus()
        End If
    End Sub
    Private Sub TextBox325_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox325.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox326.Focus()
        End If
    End Sub
    Private Sub TextBox326_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox326.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox327.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The last Y box sends Enter back to the first X box, so the chain loops over the coordinates
    ''' and never returns to the radius or count boxes.
    ''' </summary>
    Private Sub TextBox327_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox327.KeyPress
        If (e.KeyChar < Chr(48) Or Chr(57) < e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then   ' 0 ~ 9 以外だったら
            e.Handled = True                                ' イベントをキャンセル
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox304.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Clears each input box from TextBox302 to TextBox327; TextBox301, the mode text set by Load,
    ''' keeps its text.
    ''' </summary>
    Private Sub TextBoxCls()
        TextBox302.Text = ""
        TextBox303.Text = ""
        TextBox304.Text = ""
        TextBox305.Text = ""
        TextBox306.Text = ""
        TextBox307.Text = ""
        TextBox308.Text = ""
        TextBox309.Text = ""
        TextBox310.Text = ""
        TextBox311.Text = ""
        TextBox312.Text = ""
        TextBox313.Text = ""
        TextBox314.Text = ""
        TextBox315.Text = ""
        TextBox316.Text = ""
        TextBox317.Text = ""
        TextBox318.Text = ""
        TextBox319.Text = ""
        TextBox320.Text = ""
        TextBox321.Text = ""
        TextBox322.Text = ""
        TextBox323.Text = ""
        TextBox324.Text = ""
        TextBox325.Text = ""
        TextBox326.Text = ""
        TextBox327.Text = ""
    End Sub
    ''' <summary>
    ''' Only forces an immediate repaint of the picture box; the bitmap GraphicsRedraw assigned
    ''' stays as its Image.
    ''' </summary>
    Private Sub PictureBoxCls()
        PictureBox301.Refresh()
    End Sub
    ''' <summary>
    ''' CBT hook callback. On each call it prints the form's position to the console and computes a
    ''' spot 210 pixels left of the form and halfway down its height into LINE19 and LINE20. When a
    ''' window of this thread is about to be activated, it moves that window there without resizing,
    ''' reordering or activating it, then removes the hook so only the first activation is moved.
    ''' Returning 0 lets the activation proceed, and On Error Resume Next makes errors inside pass
    ''' silently.
    ''' </summary>
    Private Function CBTProc(ByVal nCode As Integer,
             ByVal wParam As IntPtr, ByVal lParam As Integer) _
             As Integer
        Dim Button_Width, Button_Height, Left_Alighn As Integer
        Console.WriteLine(Me.Left)
        Console.WriteLine(Me.Top)
        Console.WriteLine(Me.Height)
        LINE19 = Me.Left - 210
        LINE20 = Me.Top + Me.Height / 2
        On Error Resume Next
        If nCode = HCBT_ACTIVATE Then
            Button_Width = 700
            Button_Height = 550
            SetWindowPos(wParam, IntPtr.Zero,
                 LINE19, LINE20, 0, 0,
                 SWP_NOACTIVATE Or SWP_NOSIZE Or SWP_NOZORDER)

            UnhookWindowsHookEx(intHookProcHandle)
        End If
        CBTProc = 0
        On Error GoTo 0
    End Function

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim MyPanel As New Panel
        MyPanel.Name = "panel1"
        MyPanel.Location = New Point(310, 216)
        MyPanel.Size = New Size(352, 338)
        MyPanel.AutoScroll = True
    End Sub

    Private Sub ComboBox6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.Enter
        ' Opens the zoom list as soon as the combo box receives focus.
        Me.ComboBox6.DroppedDown = True
    End Sub

    'ズーム設定
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' Maps the chosen zoom label to GSCALE, with "自動" giving 1; any other text leaves GSCALE
        ' unchanged. GraphicsCALC already draws once, so the direct GraphicsRedraw afterwards
        ' draws the same picture a second time.
        Dim zoom As String = Me.ComboBox6.Text
        Select Case zoom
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
        Call Me.PictureBoxCls()
        Call GraphicsCALC()
        Call GraphicsRedraw()
    End Sub
End Class
