''' <summary>
''' Lets the user pick a reference point P for a site outline, plots it to scale, and saves it with
''' distances derived from it to a random-access record file. Load reads the outline vertices, two
''' preset points and the saved choice from fixed record numbers into the shared arrays D, X, Y and
''' Z. The radio buttons choose a preset point or typed coordinates, and GraphicsCALC computes the
''' scale before GraphicsRedraw paints. The OK button computes distances from P to the points in
''' X(1,·), Y(1,·) and asks for confirmation in a message box that a one-shot CBT hook repositions.
''' Only on Yes does it write the results back and set NEW7, which carries the completion state out
''' of the form.
''' </summary>
Public Class Form18

#Region "Declaration"
    ''' <summary>
    ''' Set by GraphicsCALC once a scale has been computed; until then the Paint handler draws
    ''' nothing.
    ''' </summary>
    Private drawflag As Boolean

#End Region

#Region "SetWindowsHookEx"
    Public Const GWL_HINSTANCE As Integer = (-6)
    Private Const WH_CBT As Integer = 5
    Private Const HCBT_ACTIVATE As Integer = 5

    ''' <summary>
    ''' SetWindowPos flags that keep the dialog's size and z-order and do not activate it, so only
    ''' its position changes.
    ''' </summary>
    Private Const SWP_NOSIZE As Integer = &H1
    Private Const SWP_NOZORDER As Integer = &H4
    Private Const SWP_NOACTIVATE As Integer = &H10

    ''' <summary>
    ''' Hook handle from SetWindowsHookEx; nonzero means the hook is installed, and CBTProc unhooks
    ''' with it.
    ''' </summary>
    Private intHookProcHandle As Integer
    ''' <summary>
    ''' Holds the delegate handed to native code in a field so it stays reachable, and is not
    ''' collected, while the hook is installed.
    ''' </summary>
    Private hookProc As tagCBTProc

    ' ハンドルを返す
    Declare Function GetWindowLong Lib "user32.dll" _
    Alias "GetWindowLongA" _
    (ByVal hWnd As IntPtr, _
    ByVal nIndex As Integer) As IntPtr ' ハンドル
    ''' <summary>
    ''' Used to scope the hook to the current thread only.
    ''' </summary>
    Declare Function GetCurrentThreadId Lib "kernel32.dll" _
    () As Integer

    Delegate Function tagCBTProc _
    (ByVal nCode As Integer, _
    ByVal wParam As IntPtr, _
    ByVal lParam As Integer) As Integer

    Public Declare Function SetWindowsHookEx Lib "user32.dll" _
    Alias "SetWindowsHookExA" _
    (ByVal idHook As Integer, _
    ByVal lpfn As tagCBTProc, _
    ByVal hMod As IntPtr, _
    ByVal dwThreadId As Integer) As Integer

    Declare Function SetWindowPos Lib "user32.dll" _
    (ByVal hWnd As IntPtr, _
    ByVal hWndInsertAfter As IntPtr, _
    ByVal X As Integer, _
    ByVal Y As Integer, _
    ByVal cx As Integer, _
    ByVal cy As Integer, _
    ByVal uFlags As Integer) As Integer

    Declare Function UnhookWindowsHookEx Lib "user32.dll" _
    (ByVal hhk As Integer) As Integer
#End Region

#Region "Form18 Load"
    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The file is opened in Random mode, so each FileGet below reads one whole record by its
        ' record number.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)

        Call TextBoxCls()
        Call PictureBoxCls()

        ' When NEW7 is 999 and NEW2 is not 9999, the basic data counts as missing: the file is
        ' closed and Form2 is shown modally instead of loading.
        If NEW7 = 999 And NEW2 <> 9999 Then
            Msg = MsgBox("基本データが未入力です", , "データ入力不足")
            If Msg = vbOK Then
                FileClose(filenum)
                Me.DialogResult = Windows.Forms.DialogResult.OK 'まず,DialogResultプロパティを設定して
                Dim Form2 As New Form2
                Form2.ShowDialog()

                Exit Sub
            End If
        End If

        ' NEWF of 999999 skips all loading and leaves the form empty.
        If NEWF = 999999 Then
            FileClose(filenum)
            Exit Sub
        End If

        ' Records 3 to 6 fill D(0)..D(3). The preset points come from records 67–68 (option 1) and
        ' 708–709 (option 2), and the saved choice and coordinates come from 70–72.
        For I = 0 To 3
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        FileGet(filenum, D(14), 67)
        FileGet(filenum, D(15), 68)
        FileGet(filenum, D(16), 93)
        FileGet(filenum, D(21), 708)
        FileGet(filenum, D(22), 709)

        FileGet(filenum, Z(0), 70)
        FileGet(filenum, Z(1), 71)
        FileGet(filenum, Z(2), 72)

        FileClose(filenum)

        ' With NEWF 999 only the first block is read, so the outline vertices and D(4)..D(10) keep
        ' their current values.
        If NEWF = 999 Then
            Exit Sub
        End If

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        ' Continues the same mapping: records 7 to 13 fill D(4)..D(10).
        For I = 4 To 10
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        ' Twelve vertices are stored as X,Y record pairs starting at 14: vertex 0 at 14/15, vertex
        ' 11 at 36/37.
        J = 14
        For I = 0 To 11
            FileGet(filenum, X(0, I), J)
            FileGet(filenum, Y(0, I), J + 1)
            J = J + 2
        Next
        FileClose(filenum)

        ' Restores the saved choice; only option 3 (typed coordinates) leaves the text boxes
        ' editable, and any other Z(0) leaves radios and boxes untouched.
        If Z(0) = 1 Then
            Radio1.Checked = True
            TextBox702.ReadOnly = True
            TextBox703.ReadOnly = True
        ElseIf Z(0) = 2 Then
            Radio2.Checked = True
            TextBox702.ReadOnly = True
            TextBox703.ReadOnly = True
        ElseIf Z(0) = 3 Then
            Radio3.Checked = True
            TextBox702.ReadOnly = False
            TextBox703.ReadOnly = False
        End If

        Call GraphicsCALC()

        TextBox702.Text = Format(Z(1), "###,##0.000")
        TextBox703.Text = Format(Z(2), "###,##0.000")

    End Sub
#End Region

#Region "OKボタン"

    Private Sub Button701_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button701.Click

        ' The file stays open across the confirmation and is closed on each exit path below.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        Call PictureBoxCls()

        If Radio1.Checked = True Then
            Z(0) = 1
            TextBox702.ReadOnly = True
            TextBox703.ReadOnly = True
        ElseIf Radio2.Checked = True Then
            Z(0) = 2
            TextBox702.ReadOnly = True
            TextBox703.ReadOnly = True
        ElseIf Radio3.Checked = True Then
            Z(0) = 3
            TextBox702.ReadOnly = False
            TextBox703.ReadOnly = False
        End If

        ' Resolves P from the choice: option 1 takes D(14),D(15), option 2 takes D(21),D(22), and
        ' option 3 takes the typed text after a numeric check, converted implicitly on assignment.
        If Z(0) = 1 Then
            Z(1) = D(14)
            Z(2) = D(15)
        ElseIf Z(0) = 2 Then
            Z(1) = D(21)
            Z(2) = D(22)
        Else
            If IsNumeric(TextBox702.Text) = False Then
                MsgBox("X座標は数値を入力してください")
                FileClose(filenum)
                Exit Sub
            End If
            If IsNumeric(TextBox703.Text) = False Then
                MsgBox("Y座標は数値を入力してください")
                FileClose(filenum)
                Exit Sub
            End If
            Z(1) = TextBox702.Text
            Z(2) = TextBox703.Text
        End If

        ' All 40 slots are cleared because all 40 are written to records 600–639, so distances
        ' from an earlier run with more points are not carried over.
        For I = 0 To 39
            W(1, I) = 0
        Next
        ' T(51) starts at 1 because it accumulates a product below; T(12) starts at 0 for a
        ' running maximum.
        T(51) = 1
        T(12) = 0
        '計画地下水位よりウエル中心軸までの距離を求める
        If D(13) = 1 Then
            ' With one point (D(13)=1), W(1,0) is its distance from P, and T(12) and T(51) both
            ' end as the largest distance from P to the D(5) outline vertices; with D(5) of 0 they
            ' stay 0 and 1.
            W(1, 0) = Math.Sqrt((Z(1) - X(1, 0)) ^ 2 + (Z(2) - Y(1, 0)) ^ 2)
            For I = 0 To D(5) - 1
                L11 = Math.Sqrt((Z(1) - X(0, I)) ^ 2 + (Z(2) - Y(0, I)) ^ 2)
                T(12) = Math.Max(T(12), L11)
                T(51) = T(12)
            Next
        Else
            ' With D(13) points, W(1,I) is each point's distance from P, T(12) the largest and
            ' T(51) their product: distances 3 and 4 give T(12)=4 and T(51)=12.
            For I = 0 To D(13) - 1
                W(1, I) = Math.Sqrt((Z(1) - X(1, I)) ^ 2 + (Z(2) - Y(1, I)) ^ 2)
                T(12) = Math.Max(T(12), W(1, I))
                T(51) = T(51) * W(1, I)
            Next
        End If

        Dim HWND As IntPtr
        Dim THREAD_ID As Integer

        ' GWL_HINSTANCE yields the module instance handle passed as the hook's hMod; the thread id
        ' limits the hook to this thread, where the message box is created.
        HWND = GetWindowLong(Handle, GWL_HINSTANCE)
        THREAD_ID = GetCurrentThreadId()

        hookProc = AddressOf CBTProc
        intHookProcHandle = SetWindowsHookEx(WH_CBT, hookProc, HWND, THREAD_ID)

        ' The hook is installed before MsgBox so the box's activation reaches CBTProc, which moves
        ' it beside the form.
        If intHookProcHandle Then

            Call GraphicsCALC()

            Msg = MsgBox("入力終了ＯＫ", vbYesNo)
        End If

        Call GraphicsCALC()

        ' No discards the input and keeps the form open; Yes writes P to 70–72, the distances to
        ' 600–639, T(12) to 396 and T(51) to 710.
        If Msg = vbNo Then
            FileClose(filenum)
            Call TextBoxCls()
            Call PictureBoxCls()

            Exit Sub
        Else
            FilePut(filenum, Z(0), 70)
            FilePut(filenum, Z(1), 71)
            FilePut(filenum, Z(2), 72)

            J = 600
            For I = 0 To 39
                FilePut(filenum, W(1, I), J)
                J = J + 1
            Next
            FilePut(filenum, T(12), 396)
            FilePut(filenum, T(51), 710)

            FileClose(filenum)

            ' 9999 marks the input as done; Load's missing-data check and the Cancel button's 999
            ' use the same flag.
            NEW7 = 9999

            Me.Close()
        End If

    End Sub
#End Region

#Region "キャンセルボタン"
    Private Sub Button702_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button702.Click

        ' Yes keeps the form open, clears the boxes and plot, and resets NEW7 to 999; No closes
        ' the file and the form.
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = vbNo Then
            FileClose(filenum)
            Me.Close()
        Else
            Call TextBoxCls()
            Call PictureBoxCls()
            NEW7 = 999

        End If

    End Sub
#End Region

#Region "Form7 Paint"
    Private Sub Form7_Paint(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.PaintEventArgs) _
   Handles Me.Paint

        ' Refresh clears the box first, then GraphicsRedraw replaces its image with a fresh
        ' bitmap.
        If drawflag = True Then
            Me.PictureBox701.Refresh()
            GraphicsRedraw()
        End If
    End Sub
#End Region

#Region "DrawGraphics"
    Private Sub GraphicsRedraw()
        ' The canvas grows with the zoom factor GSCALE; the origin sits at (18, 350*GSCALE) and Y
        ' is flipped so larger Y plots higher.
        Me.PictureBox701.Width = 476 * GSCALE
        Me.PictureBox701.Height = 371 * GSCALE
        Dim image As New Bitmap(PictureBox701.Width, PictureBox701.Height)
        Dim g As Graphics = Graphics.FromImage(image)
        X6 = 448 * GSCALE
        Y6 = 350 * GSCALE
        Dim sampleBrush As New SolidBrush(Color.Black)
        g.DrawLine(Pens.Red, 18, Y6, X6 + 2, Y6)
        g.DrawLine(Pens.Red, 18, Y6, 18, 0)
        g.DrawString("X", Me.Font, sampleBrush, X6, Y6 + 2)
        g.DrawString("Y", Me.Font, sampleBrush, 12, 12)
        ' Each vertex is joined to the next and the last back to vertex 0, closing the outline;
        ' each vertex is labelled with its 1-based number and coordinates.
        For I = 0 To D(5) - 1
            X1 = 18 + X(0, I) * SSCALE
            Y1 = 350 * GSCALE - Y(0, I) * SSCALE
            If I = D(5) - 1 Then
                X2 = 18 + X(0, 0) * SSCALE
                Y2 = 350 * GSCALE - Y(0, 0) * SSCALE
            Else
                X2 = 18 + X(0, I + 1) * SSCALE
                Y2 = 350 * GSCALE - Y(0, I + 1) * SSCALE
            End If
            TBNO = Str(I + 1) & "(" & X(0, I) & "," & Y(0, I) & ")"

            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
            g.DrawString(TBNO, Me.Font, sampleBrush, X1, Y1)
        Next

        ' P is drawn as an 8-pixel circle centred on its plotted position, with its label just
        ' above.
        X1 = 18 + Z(1) * SSCALE
        Y1 = 350 * GSCALE - Z(2) * SSCALE

        PR(71) = Format(Z(1), "###,##0.000")
        PR(72) = Format(Z(2), "###,##0.000")
        TBNO = "P" & ":(" & PR(71) & "," & PR(72) & ")"

        g.DrawEllipse(Pens.Black, X1 - 4, Y1 - 4, 8, 8)
        g.DrawString(TBNO, Me.Font, sampleBrush, X1 - 6, Y1 - 16)
        g.Dispose()
        sampleBrush.Dispose()

        ' The new bitmap is swapped in before the old one is disposed, so the box never holds a
        ' disposed image.
        Dim oldImage As System.Drawing.Image = PictureBox701.Image
        PictureBox701.Image = image
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

#End Region

#Region "DrawGraphics CALCULATION"

    ''' <summary>
    ''' Fits the larger of P and the outline's largest vertex into 200 units per axis, using the
    ''' tighter axis: P (50,30) with vertex maxima 100 and 80 gives XSCALE 2 and YSCALE 2.5, so
    ''' SSCALE = 2*GSCALE.
    ''' </summary>
    Private Sub GraphicsCALC()
        XMAX = Z(1)
        YMAX = Z(2)
        XMAX2 = 0
        YMAX2 = 0
        For I = 0 To D(5) - 1

            If XMAX2 < X(0, I) Then
                XMAX2 = X(0, I)
            End If
            If YMAX2 < Y(0, I) Then
                YMAX2 = Y(0, I)
            End If
        Next

        ' When all coordinates are zero or below, the scale stays at 1.
        SSCALE = 1
        If XMAX > 0 Or XMAX2 > 0 Or YMAX > 0 Or YMAX2 > 0 Then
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
        End If
        drawflag = True
        Call GraphicsRedraw()
    End Sub
#End Region

#Region "KeyPress"
    Private Sub TextBox702_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox702.KeyPress

        ' Only digits, '.' and Backspace reach the box; '-' is refused, which keeps typed coordinates
        ' non-negative.
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        ' Enter moves focus to the Y box, and the Y box's Enter moves it back, so Enter alternates
        ' between the two.
        If e.KeyChar = ControlChars.Cr Then TextBox703.Focus()

    End Sub

    Private Sub TextBox703_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox703.KeyPress

        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

        If e.KeyChar = ControlChars.Cr Then TextBox702.Focus()

    End Sub
#End Region

#Region "TextBoxCls"
    Private Sub TextBoxCls()
        Me.TextBox702.Text = ""
        Me.TextBox703.Text = ""
    End Sub
#End Region

#Region "PictureboxCls"
    Private Sub PictureBoxCls()
        Me.PictureBox701.Refresh()
    End Sub
#End Region

#Region "CBTProc callback function"

    ''' <summary>
    ''' Runs for CBT events on this thread. On an activation it moves the activated window to 210
    ''' pixels left of the form and to the form's vertical middle, keeping its size and z-order,
    ''' then removes the hook so later windows are untouched. Returning 0 lets the activation
    ''' proceed, and the Console lines print the form's position.
    ''' </summary>
    Private Function CBTProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer
        Console.WriteLine(Left)
        Console.WriteLine(Top)
        Console.WriteLine(Height)

        LINE19 = Left - 210
        LINE20 = Top + Height / 2
        On Error Resume Next

        ' ダイアログの位置
        If nCode = HCBT_ACTIVATE Then
            ' フックの位置を設定
            SetWindowPos(wParam, IntPtr.Zero, LINE19, LINE20, 0, 0, SWP_NOSIZE Or SWP_NOZORDER Or SWP_NOACTIVATE)

            Call UnhookWindowsHookEx(intHookProcHandle)

        End If

        CBTProc = 0
        On Error GoTo 0
    End Function
#End Region

    ''' <summary>
    ''' Applies the radio choice at once as a preview without writing the file; option 3 resets P to
    ''' (0,0) and clears the boxes for typing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call PictureBoxCls()
        If Radio1.Checked = True Then
            Z(0) = 1
            Z(1) = D(14)
            Z(2) = D(15)
            TextBox702.Text = Format(Z(1), "###,##0.000")
            TextBox703.Text = Format(Z(2), "###,##0.000")
            TextBox702.ReadOnly = True
            TextBox703.ReadOnly = True
        ElseIf Radio2.Checked Then
            Z(0) = 2
            Z(1) = D(21)
            Z(2) = D(22)
            TextBox702.Text = Format(Z(1), "###,##0.000")
            TextBox703.Text = Format(Z(2), "###,##0.000")
            TextBox702.ReadOnly = True
            TextBox703.ReadOnly = True
        Else
            If Radio3.Checked = True Then
                Z(0) = 3
                Call TextBoxCls()
                Z(1) = 0
                Z(2) = 0
                TextBox702.ReadOnly = False
                TextBox703.ReadOnly = False
            End If
        End If
        Call GraphicsCALC()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim Panel As Panel =
New Panel
        Panel.Name = "panel1"
        Panel.Location = New System.Drawing.Point(26, 337)
        Panel.Size = New System.Drawing.Size(478, 366)
        Panel.AutoScroll = True
    End Sub

    ''' <summary>
    ''' Maps the zoom text to GSCALE, with "自動" giving 1; unlisted text keeps the current GSCALE.
    ''' Rescaling follows because SSCALE includes GSCALE.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Dim strComboBoxText = ComboBox6.Text
        Select Case strComboBoxText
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
        Call PictureBoxCls()
        Call GraphicsCALC()
        Call GraphicsRedraw()
    End Sub

    ''' <summary>
    ''' Opens the list as soon as the box gets focus.
    ''' </summary>
    Private Sub ComboBox6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.Enter
        With ComboBox6
            .DroppedDown = True
        End With
    End Sub

End Class
