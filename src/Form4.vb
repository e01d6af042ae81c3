' Collects the groundwater condition, the well parameters and up to ten soil layers for a pumping
' calculation. From the layers it derives depths and a thickness-weighted average permeability,
' and it stores everything in records of the random-access file savefile. Form4_Load reads those
' records into the shared arrays and fills the boxes. Button401_Click reads the boxes back, checks
' them, computes HK, HS, HDW, C(2), C(3) and C(8), asks for confirmation and saves; a thread-local
' CBT hook, which CBTProc removes on the first window activation, positions the confirmation box.
' The figure in PictureBox401 is drawn with CreateGraphics and drawn again on Paint and whenever a
' mode radio button changes C(0), because C(0) selects the figure and the formulas.
Option Strict Off
Option Explicit On
Public Class Form4
    Inherits System.Windows.Forms.Form
    'ウインドウサイズの設定
    Public Declare Function GetWindowLong Lib "user32.dll" Alias _
      "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer) As IntPtr
    ''' <summary>
    ''' The thread ID limits the hook to windows created on this UI thread, which is the thread
    ''' MsgBox creates its box on.
    ''' </summary>
    Public Declare Function GetCurrentThreadId Lib "kernel32.dll" () As Integer

    ''' <summary>
    ''' Declared with the ANSI alias. The delegate is marshaled to a native function pointer, and
    ''' the returned handle is 0 when the hook cannot be installed; Button401_Click checks for that
    ''' before showing the confirmation box.
    ''' </summary>
    Public Declare Function SetWindowsHookEx Lib "user32.dll" Alias _
      "SetWindowsHookExA" (ByVal idHook As Integer, ByVal lpfn As tagCBTProc, _
      ByVal hMod As IntPtr, ByVal dwThreadId As Integer) As Integer
    ''' <summary>
    ''' CBTProc uses this only to move a window. With SWP_NOSIZE the cx and cy arguments of 0 are
    ''' ignored, and with SWP_NOZORDER the IntPtr.Zero passed as hWndInsertAfter is ignored too.
    ''' </summary>
    Public Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As Integer
    Public Declare Function UnhookWindowsHookEx Lib "user32.dll" (ByVal hhk As Integer) As Integer

    ''' <summary>
    ''' Win32 values: hook type 5 selects the CBT hook, and event code 5 inside the hook procedure
    ''' means a window is about to be activated. The two equal values are unrelated.
    ''' </summary>
    Private Const WH_CBT As Integer = 5
    Private Const HCBT_ACTIVATE As Integer = 5

    ''' <summary>
    ''' CBTProc combines these with Or so that the window keeps its size and stacking order and is
    ''' not activated, and only its position changes.
    ''' </summary>
    Private Const SWP_NOSIZE As Integer = &H1
    Private Const SWP_NOZORDER As Integer = &H4
    Private Const SWP_NOACTIVATE As Integer = &H10

    ''' <summary>
    ''' Signature of the CBT hook procedure: nCode is the event code and wParam the handle of the
    ''' window the event concerns.
    ''' </summary>
    Delegate Function tagCBTProc(ByVal nCode As Integer _
       , ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' Passed to GetWindowLong to get the instance handle that SetWindowsHookEx receives as hMod.
    ''' </summary>
    Public Const GWL_HINSTANCE As Integer = (-6)
    ''' <summary>
    ''' Handle returned by SetWindowsHookEx; CBTProc needs it to remove the hook from inside the
    ''' callback.
    ''' </summary>
    Private intHookProcHandle As Integer
    ''' <summary>
    ''' Kept in a field so the delegate stays reachable while native code holds its function
    ''' pointer. A local variable could be garbage-collected before the box is activated.
    ''' </summary>
    Private cbtProcDelegate As tagCBTProc
    ' フォームのインスタンスを取得
    Public Shared ReadOnly Property Instance As Form4
        Get
            ' A closed and disposed form cannot be shown again, so a new Form4 replaces it. Until
            ' then every caller gets the same instance and the same field values.
            If _instance Is Nothing OrElse _instance.IsDisposed = True Then
                _instance = New Form4
            End If
            Return _instance
        End Get
    End Property
    Private Shared _instance As Form4
    ''' <summary>
    ''' Loads the saved records into the shared arrays and shows them in the boxes. When the basic
    ''' data has not been entered yet, it opens Form2 instead.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets drawflag so that later Paint events draw the figure again; the direct call draws it
        ' once, with the C(0) held before the file is read.
        Call Graphics()
        Call GraphicsRedraw1()
        If (NEW4 = 999 AndAlso NEW2 <> 9999) Then
            ' Style 0 shows only an OK button, so Msg is always vbOK and this branch is always
            ' taken. Setting DialogResult asks a form opened with ShowDialog to close, and Form2
            ' runs modally before Load returns.
            Msg = MsgBox("基本データが未入力です", 0, "データ入力不足")
            If (Msg = vbOK) Then
                Me.DialogResult = DialogResult.OK
                Dim FORMDATA As Form
                FORMDATA = New Form2
                With FORMDATA
                    Call .ShowDialog()
                End With
                Exit Sub
            End If
        End If

        ' Clearing comes before the file read because unchecking the radio buttons in TextBoxCls
        ' can fire their CheckedChanged handlers, which overwrite C(0). The read below restores
        ' C(0) from record 38.
        Call PictureBoxCls()
        Call TextBoxCls()
        ' FreeFile returns an unused file number. In Random mode the third argument of FileGet is
        ' the 1-based record number, and each value is read from the record Button401_Click writes
        ' it to.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(0), 3)
        '入力時データ(ユーザーが入力する)
        '地下水状態
        For I = 0 To 11
            ' C(I) lives in record 38 + I, so C(0) to C(11) take records 38 to 49; e.g. C(4) is in
            ' record 42.
            J = I + 38
            FileGet(filenum, C(I), J)
        Next

        '被圧地下水
        FileGet(filenum, SANTEI, 80)
        ' SANTEI and EIKYO are in records 80 and 81, which Button401_Click reads again and writes
        ' back.
        FileGet(filenum, EIKYO, 81)

        '層別データ
        J = 1201
        ' DT(I, I1) is stored row by row in record 1201 + 2 × I + I1, so the ten rows fill records
        ' 1201 to 1220; e.g. DT(3, 1) is in record 1208.
        For I = 0 To 9
            For I1 = 0 To 1
                FileGet(filenum, DT(I, I1), J)
                J = J + 1
            Next
        Next
        'アプリケーション算出データ
        J = 1221
        ' HK(0) to HK(9) take records 1221 to 1230.
        For I = 0 To 9
            FileGet(filenum, HK(I), J)
            J = J + 1
        Next
        ' HDW has eleven entries, in records 1730 to 1740: index 0 holds the depth to the initial
        ' level and indices 1 to 10 follow the layer numbers.
        J = 1730
        For I = 0 To 10
            FileGet(filenum, HDW(I), J)
            J = J + 1
        Next
        FileClose(filenum)

        ' With NEWF at 999999 the arrays are loaded, but the boxes stay as TextBoxCls left them
        ' and neither radio button is checked.
        If (NEWF = 999999) Then
            Exit Sub
        End If
        ' D(0) comes from record 3; when it is 2, the controls in GroupBox402 cannot be used.
        If D(0) = 2 Then
            GroupBox402.Enabled = False
        End If
        ' Checking a radio button here fires its CheckedChanged handler, which sets the same C(0)
        ' and redraws the figure. C(0) = 1 zeroes SANTEI and EIKYO in memory, and C(0) = 2 copies
        ' SANTEI into SANTEIF4, which later selects the formulas for HK(3) and HK(1). Any other
        ' value leaves both buttons clear and SANTEIF4 and D4 unchanged.
        If C(0) = 1 Then
            Radio401.Checked = True
            SANTEIF4 = 0
            D4 = 0
            SANTEI = 0
            EIKYO = 0
        ElseIf C(0) = 2 Then
            Radio402.Checked = True
            TextBox403.ReadOnly = True
            SANTEIF4 = SANTEI
            D4 = DT(0, 1)
        End If

        ' "###,##0.000" groups thousands and keeps three decimals, so 1234.5 appears as 1,234.500;
        ' Button401_Click parses this same text back.
        TextBox401.Text = Format(C(1), "###,##0.000")
        TextBox402.Text = Format(C(2), "###,##0.000")
        TextBox403.Text = Format(C(3), "###,##0.000")
        TextBox404.Text = Format(C(4), "###,##0.000")
        TextBox405.Text = Format(C(5), "###,##0.000")
        TextBox406.Text = Format(C(6), "###,##0.000")
        TextBox407.Text = Format(C(7), "###,##0.000")
        ' TextBox408, TextBox409 and the permeability column get ten decimals so that small
        ' coefficients such as 0.0000123 keep their digits instead of showing 0.000.
        TextBox408.Text = Format(C(8), "###,##0.0000000000")
        TextBox409.Text = Format(C(9), "###,##0.0000000000")
        TextBox410.Text = Format(C(10), "###,##0.000")

        TextBox1.Text = Format(DT(0, 0), "###,##0.000")
        ' TextBox2 shows D4, not DT(0, 1). With C(0) = 1, D4 was just set to 0, so the box reads
        ' 0.0000000000 whatever the stored row holds.
        TextBox2.Text = Format(D4, "###,##0.0000000000")
        ' A row with thickness 0 stays blank, and Button401_Click treats a blank thickness box as
        ' no layer, so empty rows are saved again as zeros.
        If DT(1, 0) > 0 Then
            TextBox3.Text = Format(DT(1, 0), "###,##0.000")
            TextBox4.Text = Format(DT(1, 1), "###,##0.0000000000")
        End If
        If DT(2, 0) > 0 Then
            TextBox5.Text = Format(DT(2, 0), "###,##0.000")
            TextBox6.Text = Format(DT(2, 1), "###,##0.0000000000")
        End If
        If DT(3, 0) > 0 Then
            TextBox7.Text = Format(DT(3, 0), "###,##0.000")
            TextBox8.Text = Format(DT(3, 1), "###,##0.0000000000")
        End If
        If DT(4, 0) > 0 Then
            TextBox9.Text = Format(DT(4, 0), "###,##0.000")
            TextBox10.Text = Format(DT(4, 1), "###,##0.0000000000")
        End If
        If DT(5, 0) > 0 Then
            TextBox11.Text = Format(DT(5, 0), "###,##0.000")
            TextBox12.Text = Format(DT(5, 1), "###,##0.0000000000")
        End If
        If DT(6, 0) > 0 Then
            TextBox13.Text = Format(DT(6, 0), "###,##0.000")
            TextBox14.Text = Format(DT(6, 1), "###,##0.0000000000")
        End If
        If DT(7, 0) > 0 Then
            TextBox15.Text = Format(DT(7, 0), "###,##0.000")
            TextBox16.Text = Format(DT(7, 1), "###,##0.0000000000")
        End If
        If DT(8, 0) > 0 Then
            TextBox17.Text = Format(DT(8, 0), "###,##0.000")
            TextBox18.Text = Format(DT(8, 1), "###,##0.0000000000")
        End If
        If DT(9, 0) > 0 Then
            TextBox19.Text = Format(DT(9, 0), "###,##0.000")
            TextBox20.Text = Format(DT(9, 1), "###,##0.0000000000")
        End If
    End Sub
    ''' <summary>
    ''' Reads and checks the inputs, derives the layer quantities, asks for confirmation, then
    ''' writes every record Form4_Load reads, plus HS. A rejected value shows a message and returns
    ''' before anything is written, but by then C and DT may already hold some of the new values.
    ''' </summary>
    Private Sub Button401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button401.Click
        ' SANTEI and EIKYO are read again because Form4_Load zeroed them in memory when C(0) was
        ' 1. After a switch to the second radio button, SANTEIF4 must get the stored SANTEI.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, SANTEI, 80)
        FileGet(filenum, EIKYO, 81)
        FileClose(filenum)
        ' If neither button is checked, C(0) keeps the value last set by the radio handlers or
        ' read from the file.
        If (Radio401.Checked = True) Then
            C(0) = 1
            TextBox403.ReadOnly = True
            SANTEIF4 = 0
            SANTEI = 0
            EIKYO = 0
        ElseIf (Radio402.Checked = True) Then
            C(0) = 2
            TextBox403.ReadOnly = True
            SANTEIF4 = SANTEI
        End If
        ' TextBox402, TextBox403 and TextBox408 are not checked, because this method computes and
        ' fills them.
        If Not (IsNumeric(TextBox401.Text)) Then
            MsgBox("地表面から初期水位までの深さは数値を入力して下さい")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox404.Text)) Then
            MsgBox("計画水位低下量は数値を入力して下さい")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox405.Text)) Then
            MsgBox("井戸の半径は数値を入力して下さい")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox406.Text)) Then
            MsgBox("フィルター長は数値を入力して下さい")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox407.Text)) Then
            MsgBox("井戸効率は数値を入力して下さい")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox409.Text)) Then
            MsgBox("貯留係数は数値を入力して下さい")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox410.Text)) Then
            MsgBox("揚水安全率は数値を入力して下さい")
            Exit Sub
        End If
        ' With Option Strict Off the text is converted implicitly. IsNumeric and the conversion
        ' both accept the thousands separators that Format put in when the form loaded.
        C(1) = TextBox401.Text
        C(4) = TextBox404.Text
        C(5) = TextBox405.Text
        C(6) = TextBox406.Text
        C(7) = TextBox407.Text
        C(9) = TextBox409.Text
        C(10) = TextBox410.Text

        ' Msg starts at 10, a value no MsgBox returns. Each negative value shows an OK-only box,
        ' which returns vbOK, so every negative field is reported in one pass and the test below
        ' then stops the method. E.g. C(1) = -1 and C(5) = -0.2 give two boxes and one exit.
        Msg = 10
        If C(1) < 0 Then
            Msg = MsgBox("深さは+で入力です", 0, "地表面から初期水位までの深さ入力ミス")
        End If
        If C(4) < 0 Then
            Msg = MsgBox("水位低下量は0以上です", 0, "水位低下量入力ミス")
        End If
        If C(5) < 0 Then
            Msg = MsgBox("井戸の半径は0以上です", 0, "井戸の半径入力ミス")
        End If
        If C(6) < 0 Then
            Msg = MsgBox("フィルター長は0以上です", 0, "フィルター長入力ミス")
        End If
        If C(7) < 0 Then
            Msg = MsgBox("井戸効率は0以上です", 0, "井戸効率入力ミス")
        End If
        If C(9) < 0 Then
            Msg = MsgBox("貯留係数は0以上です", 0, "貯留係数入力ミス")
        End If
        If C(10) < 0 Then
            Msg = MsgBox("揚水安全率は0以上です", 0, "揚水安全率入力ミス")
        End If

        If (Msg = vbOK) Then
            Msg = 10
            Exit Sub
        End If
        ' Every row is zeroed first, so layers left blank or non-numeric below count as 0 instead
        ' of keeping the loaded values.
        For I = 0 To 9
            DT(I, 0) = 0
            DT(I, 1) = 0
        Next
        '地下水状態
        If C(4) <= 0 Then
            ' A drawdown of 0 passes the sign check above but is rejected here, so C(4) must be
            ' positive from this point on.
            Msg = MsgBox("水位低下量を入力して確定してください", 0, "水位低下量未入力")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox1.Text)) Then
            MsgBox("第1層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
            Exit Sub
        End If
        If Not (IsNumeric(TextBox2.Text)) Then
            MsgBox("第1層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
            Exit Sub
        End If
        ' Layer 1 is required: its thickness must be above 0 and its permeability at least 0.
        DT(0, 0) = TextBox1.Text
        DT(0, 1) = TextBox2.Text
        If DT(0, 0) <= 0 Then
            Msg = MsgBox("第1層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
            Exit Sub
        End If
        If DT(0, 1) < 0 Then
            Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
            Exit Sub
        End If

        ' With C(0) = 2 the thickness and permeability sums start at layer 1, so a zero
        ' coefficient there is refused.
        If C(0) = 2 Then
            If DT(0, 1) = 0 Then
                Msg = MsgBox("透水係数が0は不可です", 48, "透水係数入力ミス")
                Exit Sub
            End If
        End If

        '層別データ
        If TextBox3.Text = "" Then
            ' Rows 2 to 10 follow one pattern. A blank thickness box makes the row zero, and a
            ' non-numeric box keeps the zero set by the clearing loop; the stricter per-layer
            ' checks run later, only for rows counted as layers.
            DT(1, 0) = 0
            DT(1, 1) = 0
        Else
            If IsNumeric(TextBox3.Text) Then DT(1, 0) = TextBox3.Text
            If IsNumeric(TextBox4.Text) Then DT(1, 1) = TextBox4.Text
        End If
        If TextBox5.Text = "" Then
            DT(2, 0) = 0
            DT(2, 1) = 0
        Else
            If IsNumeric(TextBox5.Text) Then DT(2, 0) = TextBox5.Text
            If IsNumeric(TextBox6.Text) Then DT(2, 1) = TextBox6.Text
        End If
        If TextBox7.Text = "" Then
            DT(3, 0) = 0
            DT(3, 1) = 0
        Else
            If IsNumeric(TextBox7.Text) Then DT(3, 0) = TextBox7.Text
            If IsNumeric(TextBox8.Text) Then DT(3, 1) = TextBox8.Text
        End If
        If TextBox9.Text = "" Then
            DT(4, 0) = 0
            DT(4, 1) = 0
        Else
            If IsNumeric(TextBox9.Text) Then DT(4, 0) = TextBox9.Text
            If IsNumeric(TextBox10.Text) Then DT(4, 1) = TextBox10.Text
        End If
        If TextBox11.Text = "" Then
            DT(5, 0) = 0
            DT(5, 1) = 0
        Else
            If IsNumeric(TextBox11.Text) Then DT(5, 0) = TextBox11.Text
            If IsNumeric(TextBox12.Text) Then DT(5, 1) = TextBox12.Text
        End If
        If TextBox13.Text = "" Then
            DT(6, 0) = 0
            DT(6, 1) = 0
        Else
            If IsNumeric(TextBox13.Text) Then DT(6, 0) = TextBox13.Text
            If IsNumeric(TextBox14.Text) Then DT(6, 1) = TextBox14.Text
        End If
        If TextBox15.Text = "" Then
            DT(7, 0) = 0
            DT(7, 1) = 0
        Else
            If IsNumeric(TextBox15.Text) Then DT(7, 0) = TextBox15.Text
            If IsNumeric(TextBox16.Text) Then DT(7, 1) = TextBox16.Text
        End If
        If TextBox17.Text = "" Then
            DT(8, 0) = 0
            DT(8, 1) = 0
        Else
            If IsNumeric(TextBox17.Text) Then DT(8, 0) = TextBox17.Text
            If IsNumeric(TextBox18.Text) Then DT(8, 1) = TextBox18.Text
        End If
        If TextBox19.Text = "" Then
            DT(9, 0) = 0
            DT(9, 1) = 0
        Else
            If IsNumeric(TextBox19.Text) Then DT(9, 0) = TextBox19.Text
            If IsNumeric(TextBox20.Text) Then DT(9, 1) = TextBox20.Text
        End If

        ' The layers must reach at least down to the drawn-down level. E.g. with C(1) = 1 and C(4)
        ' = 5 the thicknesses must add up to 6 or more, so layers of 2 and 3 are refused.
        T1 = 0
        For I = 0 To 9
            T1 = T1 + DT(I, 0)
        Next
        If T1 < C(1) + C(4) Then
            Msg = MsgBox("地層の層厚の合計は地表面から計画水位低下量以上が必要です", 0, "層厚の厚さ等の入力ミス")
            Exit Sub
        End If
        'アプリケーション算出データ
        For I = 0 To 9
            ' The count stops at the first row whose thickness is not positive, so rows after a
            ' gap are ignored; e.g. thicknesses 2, 3, 4, 0 give I = 3. If all ten rows are
            ' positive, the loop ends with I = 10.
            If DT(I, 0) <= 0 Then
                Exit For
            End If
        Next
        ' HK(2) keeps the layer count, and I1 keeps the same number as the upper bound of the
        ' later loops.
        HK(2) = I
        I1 = I
        If HK(2) > 0 Then
            ' I2 is a 1-based layer number and checks row I2 - 1. Every counted layer must have
            ' numeric text in both boxes, a positive thickness and a permeability of at least 0.
            ' Layer 1 was checked above, so the loop starts at 2.
            For I2 = 2 To I1
                If (I2 = 2) Then
                    If Not (IsNumeric(TextBox3.Text)) Then
                        MsgBox("第2層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox4.Text)) Then
                        MsgBox("第2層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(1, 0) <= 0 Then
                        Msg = MsgBox("第2層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(1, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If

                ElseIf (I2 = 3) Then
                    If Not (IsNumeric(TextBox5.Text)) Then
                        MsgBox("第3層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox6.Text)) Then
                        MsgBox("第3層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(2, 0) <= 0 Then
                        Msg = MsgBox("第3層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(2, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 4) Then
                    If Not (IsNumeric(TextBox7.Text)) Then
                        MsgBox("第4層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox8.Text)) Then
                        MsgBox("第4層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(3, 0) <= 0 Then
                        Msg = MsgBox("第4層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(3, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 5) Then
                    If Not (IsNumeric(TextBox9.Text)) Then
                        MsgBox("第5層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox10.Text)) Then
                        MsgBox("第5層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(4, 0) <= 0 Then
                        Msg = MsgBox("第5層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(4, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 6) Then
                    If Not (IsNumeric(TextBox11.Text)) Then
                        MsgBox("第6層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox12.Text)) Then
                        MsgBox("第6層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(5, 0) <= 0 Then
                        Msg = MsgBox("第6層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(5, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 7) Then
                    If Not (IsNumeric(TextBox13.Text)) Then
                        MsgBox("第7層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox14.Text)) Then
                        MsgBox("第7層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(6, 0) <= 0 Then
                        Msg = MsgBox("第7層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(6, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 8) Then
                    If Not (IsNumeric(TextBox15.Text)) Then
                        MsgBox("第8層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox16.Text)) Then
                        MsgBox("第8層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(7, 0) <= 0 Then
                        Msg = MsgBox("第8層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(7, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 9) Then
                    If Not (IsNumeric(TextBox17.Text)) Then
                        MsgBox("第9層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox18.Text)) Then
                        MsgBox("第9層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(8, 0) <= 0 Then
                        Msg = MsgBox("第9層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(8, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                ElseIf (I2 = 10) Then
                    If Not (IsNumeric(TextBox19.Text)) Then
                        MsgBox("第10層の層厚は数値を入力してください", 0, "層厚の数値入力ミス")
                        Exit Sub
                    End If
                    If Not (IsNumeric(TextBox20.Text)) Then
                        MsgBox("第10層の透水係数は数値を入力してください", 0, "透水係数数値入力ミス")
                        Exit Sub
                    End If
                    If DT(9, 0) <= 0 Then
                        Msg = MsgBox("第10層の層厚は0以上です", 0, "層厚の厚さ入力ミス")
                        Exit Sub
                    End If
                    If DT(9, 1) < 0 Then
                        Msg = MsgBox("透水係数は0以上です", 0, "透水係数入力ミス")
                        Exit Sub
                    End If
                End If
            Next
        End If
        ' I3 and I5 stay 0 if no layer holds the initial or the drawn-down level; a zero I3 is
        ' rejected further down.
        HK(6) = 0
        I3 = 0
        I5 = 0
        '不圧地下水の場合と被圧地下水の場合で計算が異なる
        If C(0) = 1 Then
            ' With C(0) = 1, layer 1 is left out when the aquifer thickness is summed, so layer 2
            ' must have a non-zero permeability.
            If DT(1, 1) = 0 Then
                Msg = MsgBox("第２層(透水層)の透水係数は0以上です", 0, "透水係数入力ミス")
                Exit Sub
            End If
        End If
        ' D4 takes the layer 1 permeability that was checked above.
        D4 = DT(0, 1)
        ' HS(I) becomes the depth below ground of the bottom of layer I + 1; e.g. thicknesses 2,
        ' 3, 4 give HS = 2, 5, 9 and HK(6) = 9. The bound includes I1, which with fewer than ten
        ' layers is the first empty row and adds 0, so HS(I1) equals the total.
        For I = 0 To I1
            HK(6) = HK(6) + DT(I, 0)
            HS(I) = HK(6)
        Next
        ' HK(0) is the depth from the initial level to the bottom of the last layer; with the HS
        ' above and C(1) = 1, HK(0) = 9 - 1 = 8.
        HK(0) = HK(6) - C(1)
        ' Finds the layer that holds the initial level: the first whose bottom lies below C(1).
        ' HK(4) is the saturated part of that layer and I3 = HK(5) its 1-based number; e.g.
        ' thicknesses 2, 3, 4 and C(1) = 1 give HK(4) = 1 and I3 = 1. A level exactly on a bottom
        ' counts in the layer below.
        T1 = 0
        For I = 0 To I1
            T1 = T1 + DT(I, 0)
            If C(1) < T1 Then
                HK(4) = T1 - C(1)
                HK(5) = I + 1
                I3 = I + 1
                Exit For
            End If
        Next
        ' Same search for the drawn-down level C(1) + C(4), with T2 tracking the top of layer I.
        ' HK(9) is the depth of that level below the layer top and I5 = HK(8) the layer number.
        ' With thicknesses 2, 3, 4, C(1) = 1 and C(4) = 5 the level is 6, layer 3 spans 5 to 9, so
        ' HK(9) = 1 and I5 = 3.
        T1 = 0
        T2 = 0
        For I = 0 To I1

            If I = 0 Then
                T2 = 0
            Else
                T2 = T2 + DT(I - 1, 0)
            End If
            T1 = T1 + DT(I, 0)
            If C(1) + C(4) < T1 Then
                HK(9) = C(1) + C(4) - T2
                HK(8) = I + 1
                I5 = I + 1
                Exit For
            End If
        Next
        For I = 0 To 10
            HDW(I) = 0
        Next
        HDW(0) = C(1)
        ' HDW(i) is the part of layer i above the drawn-down level. It is counted from GL for
        ' the layer that holds GL and from the layer top for the ones below it. The loop stops at
        ' the layer that holds the drawn-down level. With HS = 2, 5, 9, GL = 1 and S = 5 this
        ' gives HDW = 1, 3, 1, which add up to S.
        For I = 1 To HK(2)
            If C(1) + C(4) < HS(I - 1) Then
                If I = 1 Or I = I3 Then
                    HDW(I) = C(4)
                    Exit For
                End If
                HDW(I) = C(1) + C(4) - HS(I - 2)
                Exit For
            Else
                If I = 1 Or I = I3 Then
                    HDW(I) = HS(I - 1) - C(1)
                Else
                    HDW(I) = HS(I - 1) - HS(I - 2)
                End If
            End If
        Next
        ' HK(3) accumulates permeability × thickness over the saturated part of the layers.
        HK(3) = 0
        D2 = 0
        ' With a single layer the product uses either the whole depth below the initial level,
        ' HK(0), or only the drawdown C(4), depending on SANTEIF4.
        If (HK(2)) = 1 Then
            If (SANTEIF4 = 0) Then
                HK(3) = DT(0, 1) * (HK(0))
            Else
                HK(3) = DT(0, 1) * C(4)
            End If
        Else
            ' I3 is 0 when no layer bottom lies below the initial level; the method reuses the
            ' message of the total-thickness check.
            If I3 = 0 Then
                Msg = MsgBox("地層の層厚の合計は地表面から計画水位低下量以上が必要です", 0, "層厚の厚さ等の入力ミス")
                Exit Sub
            End If
            ' The saturated part of layer I3 plus every full layer below it, down to the last
            ' counted one. E.g. thicknesses 2, 3, 4 with permeabilities k1, k2, k3 and C(1) = 1
            ' give HK(3) = k1 × 1 + k2 × 3 + k3 × 4.
            If (SANTEIF4 = 0) Then
                HK(3) = HK(3) + DT(I3 - 1, 1) * HK(4)

                For I = I3 + 1 To I1
                    HK(3) = HK(3) + DT(I - 1, 1) * DT(I - 1, 0)
                Next
            Else
                ' Otherwise only the parts between the initial and the drawn-down level count;
                ' with HDW = 1, 3, 1 for layers 1 to 3 this gives k1 × 1 + k2 × 3 + k3 × 1.
                For I = I3 To I5
                    HK(3) = HK(3) + HDW(I) * DT(I - 1, 1)
                Next
            End If
        End If
        If C(4) < 0 Then
            Msg = MsgBox("水位低下量が未入力か0以下です", 0, "水位低下量入力ミス")
            FileClose(filenum)
            Exit Sub
        End If
        ' C(2) takes HK(0) and is shown in TextBox402.
        C(2) = HK(0)
        C(3) = 0
        ' With C(0) = 1 the aquifer thickness starts at row 1 and leaves layer 1 out; otherwise it
        ' starts at row 0.
        If (C(0)) = 1 Then
            J = 1
        Else
            J = 0
        End If
        ' C(3) adds up the thicknesses of the counted layers whose permeability is positive, so
        ' zero-permeability layers do not count as aquifer.
        For I = J To HK(2) - 1

            If (DT(I, 1)) > 0 Then
                C(3) = C(3) + DT(I, 0)

            End If
        Next
        ' Then the depth of the initial level is subtracted. With C(0) = 1 and an impermeable
        ' layer 1, only the part of C(1) below that layer is removed; e.g. DT(0, 0) = 2 and C(1) =
        ' 3 remove 1. In every other case all of C(1) is removed.
        If (C(0) = 1 And DT(0, 1) = 0) Then
            If (C(1) > DT(0, 0)) Then
                C(3) = C(3) - (C(1) - DT(0, 0))
            Else
                C(3) = C(3)
            End If
        Else
            C(3) = (C(3) - C(1))
        End If
        ' HK(1) is the weighted average: HK(3) divided by the thickness it was summed over. With
        ' thicknesses 2, 3, 4, permeabilities 0.0001, 0.0002, 0.0003, C(1) = 1, C(0) = 2 and
        ' SANTEIF4 = 0: HK(3) = 0.0019, C(3) = 9 - 1 = 8, and HK(1) = 0.0002375.
        If (SANTEIF4 = 0) Then
            HK(1) = HK(3) / (C(3))
        Else
            HK(1) = HK(3) / C(4)
        End If

        C(8) = HK(1)
        ' The aquifer thickness C(3) may not be greater than the depth from the initial level to
        ' the last layer bottom, C(2); when it is, nothing is saved.
        If C(3) > C(2) Then
            Msg = MsgBox("帯水層の厚さが初期水位から帯水層下端までの深さ以上です", 0, "帯水層の厚さ入力ミス")
            Exit Sub
        End If
        TextBox402.Text = Format(C(2), "###,##0.000") '初期水位から帯水層下端までの深さ
        TextBox403.Text = Format(C(3), "###,##0.000") '帯水層の厚さ
        TextBox408.Text = Format(C(8), "###,##0.0000000000") '透水係数(加重平均値:層別データより)
        Dim idInst As IntPtr
        Dim idThread As Integer
        '呼び出し元のプロセスを取得
        idInst = GetWindowLong(Me.Handle, GWL_HINSTANCE)
        '呼び出し元のスレッドのIDを取得
        idThread = GetCurrentThreadId()
        'プロシージャをフックする
        cbtProcDelegate = New tagCBTProc(AddressOf CBTProc)
        ' The hook is installed just before the box, so CBTProc catches the box's activation and
        ' moves it. If SetWindowsHookEx returns 0, no box is shown and Msg still holds 10, so the
        ' data is saved without asking.
        intHookProcHandle = SetWindowsHookEx( _
          WH_CBT, cbtProcDelegate, idInst, idThread)
        If (intHookProcHandle <> 0) Then
            ' Style 36 combines Yes and No buttons with the question icon; the box asks whether
            ' the average permeability is acceptable.
            Msg = MsgBox("透水係数の平均値はOKですか", 36, "入力値の確認")
        End If
        ' No clears the computed boxes and the layer rows and saves nothing.
        ' Msg is set to 10, which no MsgBox returns, so it is not read as an answer later.
        If Msg = vbNo Then
            Call TextBoxCls1()
            Msg = 10
            FileClose(filenum)
            Exit Sub
        End If
        ' C(11) is computed only when D(2) is 1; otherwise it keeps the value read from record 49.
        ' E.g. C(4) = 5 and C(8) = 0.006 give 3000 × 5 × √0.0001 = 150.
        If D(2) = 1 Then
            C(11) = 3000 * C(4) * Math.Sqrt((C(8) / 60))
        End If
        ' The writes use the same record layout as Form4_Load, so a record number changed on one
        ' side must be changed on the other as well.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        '入力時データ(ユーザーが入力する)
        '地下水状態
        For I = 0 To 11
            J = I + 38
            FilePut(filenum, C(I), J)
        Next

        '被圧地下水
        FilePut(filenum, SANTEI, 80)
        FilePut(filenum, EIKYO, 81)
        '層別データ
        J = 1201
        For I = 0 To 9
            For I1 = 0 To 1
                FilePut(filenum, DT(I, I1), J)
                J = J + 1
            Next
        Next
        'アプリケーション算出データ
        J = 1221
        For I = 0 To 9
            FilePut(filenum, HK(I), J)
            J = J + 1
        Next
        ' HS goes to records 1231 to 1240, between HK and HDW; Form4_Load does not read them back.
        J = 1231
        For I = 0 To 9
            FilePut(filenum, HS(I), J)
            J = J + 1
        Next
        J = 1730
        For I = 0 To 10
            FilePut(filenum, HDW(I), J)
            J = J + 1
        Next
        FileClose(filenum)
        ' NEW4 = 9999 marks this form as completed; Form4_Load shows its warning only while NEW4
        ' is 999.
        NEW4 = 9999
        Me.Close()
    End Sub

    ''' <summary>
    ''' Yes clears the main input boxes for a new entry and sets NEW4 to 999; No closes the form
    ''' without saving.
    ''' </summary>
    Private Sub Button402_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button402.Click
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = vbNo Then
            FileClose(filenum)
            Me.Close()
            Exit Sub
        End If
        ' TextBoxCls leaves the layer rows and TextBox403 as they are; only Button401_Click reads
        ' them again.
        Call TextBoxCls()
        NEW4 = 999
    End Sub
    ''' <summary>
    ''' Only digits, the decimal point and Backspace reach the box. Chars are compared by code
    ''' point, so a minus sign, a comma or a letter is dropped. Enter is dropped too, because its
    ''' code is below "0", and it then moves focus along the input order.
    ''' </summary>
    Private Sub TextBox401_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox401.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        ' Both values of C(0) move focus to TextBox404, past the computed TextBox402 and
        ' TextBox403.
        If C(0) = 1 Then
            If e.KeyChar = ChrW(Keys.Enter) Then
                TextBox404.Focus()
            End If
        Else
            If e.KeyChar = ChrW(Keys.Enter) Then
                TextBox404.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter; Enter moves on to TextBox405.
    ''' </summary>
    Private Sub TextBox404_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox404.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox405.Focus()
        End If

    End Sub
    Private Sub TextBox405_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox405.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox406.Focus()
        End If

    End Sub
    Private Sub TextBox406_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox406.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox407.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Enter skips TextBox408, which holds the computed average permeability.
    ''' </summary>
    Private Sub TextBox407_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox407.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox409.Focus()
        End If

    End Sub
    Private Sub TextBox409_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox409.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox410.Focus()
        End If

    End Sub

    ''' <summary>
    ''' After the last well value, Enter moves to the first layer row.
    ''' </summary>
    Private Sub Textbox410_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox410.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The layer rows are visited thickness first, then permeability, from TextBox1 to TextBox20.
    ''' </summary>
    Private Sub Textbox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox2.Focus()
        End If

    End Sub

    Private Sub Textbox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox3.Focus()
        End If

    End Sub
    Private Sub Textbox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox4.Focus()
        End If

    End Sub
    Private Sub Textbox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox5.Focus()
        End If

    End Sub

    Private Sub Textbox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox6.Focus()
        End If

    End Sub


    Private Sub Textbox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox7.Focus()
        End If

    End Sub

    Private Sub Textbox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox8.Focus()
        End If

    End Sub

    Private Sub Textbox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox9.Focus()
        End If

    End Sub

    Private Sub Textbox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox10.Focus()
        End If

    End Sub

    Private Sub Textbox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox11.Focus()
        End If

    End Sub
    Private Sub Textbox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox12.Focus()
        End If

    End Sub


    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox13.Focus()
        End If

    End Sub
    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox14.Focus()
        End If

    End Sub
    Private Sub Textbox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox15.Focus()
        End If

    End Sub

    Private Sub Textbox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox16.Focus()
        End If

    End Sub

    Private Sub Textbox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox17.Focus()
        End If

    End Sub

    Private Sub TextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox18.Focus()
        End If

    End Sub

    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox19.Focus()
        End If

    End Sub
    Private Sub TextBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox20.Focus()
        End If

    End Sub
    ''' <summary>
    ''' The last permeability box wraps round to TextBox1, so Enter cycles through the layer rows.
    ''' </summary>
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            TextBox1.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Sets drawflag, which Form4_Paint checks before drawing.
    ''' </summary>
    Private Sub Graphics()
        drawflag = True
    End Sub
    ''' <summary>
    ''' Lines drawn with CreateGraphics are lost when the control repaints, so each form Paint
    ''' clears PictureBox401 with Refresh and draws the figure again. Nothing is drawn until
    ''' drawflag is set.
    ''' </summary>
    Private Sub Form4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If (drawflag) Then
            PictureBox401.Refresh()
            Call GraphicsRedraw1()
        End If
    End Sub

    ''' <summary>
    ''' Draws the figure onto PictureBox401 at fixed pixel coordinates: ground at y 40, a dash-dot
    ''' line at y 60, the lower boundary at y 150 and the well walls at x 140 and 160. C(0) selects
    ''' the variant, and the Pen, brush and Graphics created here are disposed at the end.
    ''' </summary>
    Private Sub GraphicsRedraw1()
        Dim dasheimer As Pen
        Dim gra As System.Drawing.Graphics
        Dim brs As SolidBrush
        gra = PictureBox401.CreateGraphics
        brs = New SolidBrush(Color.Black)
        dasheimer = New Pen(Color.Black)
        dasheimer.DashStyle = Drawing2D.DashStyle.DashDot
        'レポート作成用モード指定
        If (C(0) = 1) Then
            X1 = 4
            Y1 = 2
            '地表面レベル
            gra.DrawLine(Pens.Black, 30, 40, 290, 40)
            gra.DrawLine(dasheimer, 30, 60, 290, 60)
            '地下水位
            gra.DrawLine(Pens.Black, 30, 100, 140, 100)
            gra.DrawLine(Pens.Black, 160, 100, 290, 100)
            '被圧帯水層上面レベル
            gra.DrawLine(Pens.Black, 30, 150, 290, 150)
            'ストレーナー位置
            gra.DrawLine(Pens.Black, 160, 120, 200, 120)
            '原点
            gra.DrawLine(Pens.Black, 140, 170, 160, 170)
            ' X1 and Y1 set the arrowhead size here; these four short strokes make the
            ' double-headed arrow labelled 2Ro between the walls.
            gra.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 - Y1)
            gra.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 + Y1)
            gra.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 - Y1)
            gra.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 + Y1)
            gra.DrawLine(Pens.Black, 140, 40, 140, 170)
            gra.DrawLine(Pens.Black, 160, 40, 160, 170)
            ' X1 and Y1 are swapped for the vertical dimension arrows, which gives heads 2 wide
            ' and 4 tall.
            X1 = 2
            Y1 = 4
            '測定位置
            gra.DrawLine(Pens.Black, 260, 40, 260, 80)
            gra.DrawLine(Pens.Black, 260, 40, 260 - X1, 40 + Y1)
            gra.DrawLine(Pens.Black, 260, 40, 260 + X1, 40 + Y1)
            ' The two crossing strokes mark y 60 on the arrow labelled S.
            gra.DrawLine(Pens.Black, 260 - X1, 60 - Y1, 260 + X1, 60 + Y1)
            gra.DrawLine(Pens.Black, 260 - X1, 60 + Y1, 260 + X1, 60 - Y1)
            gra.DrawLine(Pens.Black, 260, 80, 260 - X1, 80 - Y1)
            gra.DrawLine(Pens.Black, 260, 80, 260 + X1, 80 - Y1)
            '井戸の半径
            gra.DrawLine(Pens.Black, 275, 60, 275, 150)
            gra.DrawLine(Pens.Black, 275, 60, 275 - X1, 60 + Y1)
            gra.DrawLine(Pens.Black, 275, 60, 275 + X1, 60 + Y1)
            gra.DrawLine(Pens.Black, 275, 150, 275 - X1, 150 - Y1)
            gra.DrawLine(Pens.Black, 275, 150, 275 + X1, 150 - Y1)
            'フィルター長
            gra.DrawLine(Pens.Black, 250, 100, 250, 150)
            gra.DrawLine(Pens.Black, 250, 100, 250 - X1, 100 + Y1)
            gra.DrawLine(Pens.Black, 250, 100, 250 + X1, 100 + Y1)
            gra.DrawLine(Pens.Black, 250, 150, 250 - X1, 150 - Y1)
            gra.DrawLine(Pens.Black, 250, 150, 250 + X1, 150 - Y1)
            ' 帯水層の厚さ
            gra.DrawLine(Pens.Black, 200, 120, 200, 150)
            gra.DrawLine(Pens.Black, 200, 120, 200 - X1, 120 + Y1)
            gra.DrawLine(Pens.Black, 200, 120, 200 + X1, 120 + Y1)
            gra.DrawLine(Pens.Black, 200, 150, 200 - X1, 150 - Y1)
            gra.DrawLine(Pens.Black, 200, 150, 200 + X1, 150 - Y1)
            '初期水位から帯水層までの深さ
            gra.DrawBezier(Pens.Black, 50, 60, 110, 70, 130, 100, 140, 120)
            ' The two Bezier curves run down from the outer levels at y 60 and y 80 to the well at
            ' y 120, one on each side.
            gra.DrawBezier(Pens.Black, 240, 80, 190, 85, 175, 100, 160, 120)
            gra.DrawLine(Pens.Black, 240, 80, 290, 80)
            X1 = 4
            ' Each small triangle with two shorter lines under it is a water-level mark, drawn at
            ' (100, 60), (250, 80) and (150, 125).
            gra.DrawLine(Pens.Black, 100, 60, 100 - X1, 60 - X1)
            gra.DrawLine(Pens.Black, 100 - X1, 60 - X1, 100 + X1, 60 - X1)
            gra.DrawLine(Pens.Black, 100 + X1, 60 - X1, 100, 60)
            gra.DrawLine(Pens.Black, 90, 65, 110, 65)
            gra.DrawLine(Pens.Black, 95, 70, 105, 70)
            gra.DrawLine(Pens.Black, 250, 80, 250 - X1, 80 - X1)
            gra.DrawLine(Pens.Black, 250 - X1, 80 - X1, 250 + X1, 80 - X1)
            gra.DrawLine(Pens.Black, 250 + X1, 80 - X1, 250, 80)
            gra.DrawLine(Pens.Black, 240, 85, 260, 85)
            gra.DrawLine(Pens.Black, 245, 90, 255, 90)
            '帯水層の上面から帯水層下端までの深さ
            gra.DrawLine(Pens.Black, 150, 125, 150 - X1, 125 - X1)
            gra.DrawLine(Pens.Black, 150 - X1, 125 - X1, 150 + X1, 125 - X1)
            gra.DrawLine(Pens.Black, 150 + X1, 125 - X1, 150, 125)
            gra.DrawLine(Pens.Black, 140, 125, 160, 125)
            gra.DrawLine(Pens.Black, 145, 130, 155, 130)
            ' Each label is placed next to the arrow it names, and the text is drawn with the
            ' form's font.
            Call gra.DrawString("被圧地下水", Me.Font, brs, 30, 20)
            Call gra.DrawString("被圧帯水層", Me.Font, brs, 40, 120)
            Call gra.DrawString("GL", Me.Font, brs, 240, 45)
            Call gra.DrawString("S", Me.Font, brs, 250, 65)
            Call gra.DrawString("H", Me.Font, brs, 265, 105)
            Call gra.DrawString("B", Me.Font, brs, 240, 120)
            Call gra.DrawString("FL", Me.Font, brs, 180, 130)
            Call gra.DrawString("2Ro", Me.Font, brs, 138, 156)

        Else
            ' This variant draws no water-level line at y 100, no arrow at x 250 and no B or
            ' confined-aquifer label, and it is labelled as unconfined groundwater.
            X1 = 4
            Y1 = 2
            '地表面レベル
            gra.DrawLine(Pens.Black, 30, 40, 290, 40)
            gra.DrawLine(dasheimer, 30, 60, 290, 60)
            '被圧帯水層上面レベル
            gra.DrawLine(Pens.Black, 30, 150, 290, 150)
            'ストレーナー位置
            gra.DrawLine(Pens.Black, 140, 170, 160, 170)
            gra.DrawLine(Pens.Black, 160, 120, 200, 120)
            '原点
            gra.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 - Y1)
            gra.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 + Y1)
            gra.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 - Y1)
            gra.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 + Y1)

            gra.DrawLine(Pens.Black, 140, 40, 140, 170)
            gra.DrawLine(Pens.Black, 160, 40, 160, 170)
            X1 = 2
            Y1 = 4
            '測定位置
            gra.DrawLine(Pens.Black, 260, 40, 260, 80)
            gra.DrawLine(Pens.Black, 260, 40, 260 - X1, 40 + Y1)
            gra.DrawLine(Pens.Black, 260, 40, 260 + X1, 40 + Y1)
            gra.DrawLine(Pens.Black, 260 - X1, 60 - Y1, 260 + X1, 60 + Y1)
            gra.DrawLine(Pens.Black, 260 - X1, 60 + Y1, 260 + X1, 60 - Y1)

            gra.DrawLine(Pens.Black, 260, 80, 260 - X1, 80 - Y1)
            gra.DrawLine(Pens.Black, 260, 80, 260 + X1, 80 - Y1)
            '井戸の半径
            gra.DrawLine(Pens.Black, 275, 60, 275, 150)
            gra.DrawLine(Pens.Black, 275, 60, 275 - X1, 60 + Y1)
            gra.DrawLine(Pens.Black, 275, 60, 275 + X1, 60 + Y1)
            gra.DrawLine(Pens.Black, 275, 150, 275 - X1, 150 - Y1)
            gra.DrawLine(Pens.Black, 275, 150, 275 + X1, 150 - Y1)
            ' 帯水層の厚さ
            gra.DrawLine(Pens.Black, 200, 120, 200, 150)
            gra.DrawLine(Pens.Black, 200, 120, 200 - X1, 120 + Y1)
            gra.DrawLine(Pens.Black, 200, 120, 200 + X1, 120 + Y1)
            gra.DrawLine(Pens.Black, 200, 150, 200 - X1, 150 - Y1)
            gra.DrawLine(Pens.Black, 200, 150, 200 + X1, 150 - Y1)
            '初期水位から帯水層までの深さ
            gra.DrawBezier(Pens.Black, 50, 60, 110, 70, 130, 100, 140, 120)
            gra.DrawBezier(Pens.Black, 240, 80, 190, 85, 175, 100, 160, 120)
            gra.DrawLine(Pens.Black, 240, 80, 290, 80)
            X1 = 4
            gra.DrawLine(Pens.Black, 100, 60, 100 - X1, 60 - X1)
            gra.DrawLine(Pens.Black, 100 - X1, 60 - X1, 100 + X1, 60 - X1)
            gra.DrawLine(Pens.Black, 100 + X1, 60 - X1, 100, 60)
            gra.DrawLine(Pens.Black, 90, 65, 110, 65)
            gra.DrawLine(Pens.Black, 95, 70, 105, 70)
            gra.DrawLine(Pens.Black, 250, 80, 250 - X1, 80 - X1)
            gra.DrawLine(Pens.Black, 250 - X1, 80 - X1, 250 + X1, 80 - X1)
            gra.DrawLine(Pens.Black, 250 + X1, 80 - X1, 250, 80)
            gra.DrawLine(Pens.Black, 240, 85, 260, 85)
            gra.DrawLine(Pens.Black, 245, 90, 255, 90)
            '帯水層の上面から帯水層下端までの深さ
            gra.DrawLine(Pens.Black, 150, 125, 150 - X1, 125 - X1)
            gra.DrawLine(Pens.Black, 150 - X1, 125 - X1, 150 + X1, 125 - X1)
            gra.DrawLine(Pens.Black, 150 + X1, 125 - X1, 150, 125)
            gra.DrawLine(Pens.Black, 140, 125, 160, 125)
            gra.DrawLine(Pens.Black, 145, 130, 155, 130)
            Call gra.DrawString("不圧地下水", Me.Font, brs, 30, 20)
            Call gra.DrawString("GL", Me.Font, brs, 240, 45)
            Call gra.DrawString("S", Me.Font, brs, 250, 65)
            Call gra.DrawString("H", Me.Font, brs, 265, 105)
            Call gra.DrawString("FL", Me.Font, brs, 180, 130)
            Call gra.DrawString("2Ro", Me.Font, brs, 138, 156)
        End If
        dasheimer.Dispose()
        brs.Dispose()
        gra.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the same figure as the second variant of GraphicsRedraw1, whatever C(0) holds.
    ''' </summary>
    Private Sub GraphicsRedraw2()
        Dim dasheimer As Pen
        Dim gra As System.Drawing.Graphics
        Dim brs As SolidBrush
        gra = PictureBox401.CreateGraphics
        brs = New SolidBrush(Color.Black)
        dasheimer = New Pen(Color.Black)
        dasheimer.DashStyle = Drawing2D.DashStyle.DashDot
        X1 = 4
        Y1 = 2
        '地表面レベル
        gra.DrawLine(Pens.Black, 30, 40, 290, 40)
        gra.DrawLine(dasheimer, 30, 60, 290, 60)
        '被圧帯水層上面レベル
        gra.DrawLine(Pens.Black, 30, 150, 290, 150)
        'ストレーナー位置
        gra.DrawLine(Pens.Black, 140, 170, 160, 170)
        gra.DrawLine(Pens.Black, 160, 120, 200, 120)
        '原点
        gra.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 - Y1)
        gra.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 + Y1)
        gra.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 - Y1)
        gra.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 + Y1)

        gra.DrawLine(Pens.Black, 140, 40, 140, 170)
        gra.DrawLine(Pens.Black, 160, 40, 160, 170)
        X1 = 2
        Y1 = 4
        '測定位置
        gra.DrawLine(Pens.Black, 260, 40, 260, 80)
        gra.DrawLine(Pens.Black, 260, 40, 260 - X1, 40 + Y1)
        gra.DrawLine(Pens.Black, 260, 40, 260 + X1, 40 + Y1)
        gra.DrawLine(Pens.Black, 260 - X1, 60 - Y1, 260 + X1, 60 + Y1)
        gra.DrawLine(Pens.Black, 260 - X1, 60 + Y1, 260 + X1, 60 - Y1)

        gra.DrawLine(Pens.Black, 260, 80, 260 - X1, 80 - Y1)
        gra.DrawLine(Pens.Black, 260, 80, 260 + X1, 80 - Y1)
        '井戸の半径
        gra.DrawLine(Pens.Black, 275, 60, 275, 150)
        gra.DrawLine(Pens.Black, 275, 60, 275 - X1, 60 + Y1)
        gra.DrawLine(Pens.Black, 275, 60, 275 + X1, 60 + Y1)
        gra.DrawLine(Pens.Black, 275, 150, 275 - X1, 150 - Y1)
        gra.DrawLine(Pens.Black, 275, 150, 275 + X1, 150 - Y1)
        ' 帯水層の厚さ
        gra.DrawLine(Pens.Black, 200, 120, 200, 150)
        gra.DrawLine(Pens.Black, 200, 120, 200 - X1, 120 + Y1)
        gra.DrawLine(Pens.Black, 200, 120, 200 + X1, 120 + Y1)
        gra.DrawLine(Pens.Black, 200, 150, 200 - X1, 150 - Y1)
        gra.DrawLine(Pens.Black, 200, 150, 200 + X1, 150 - Y1)
        '初期水位から帯水層までの深さ
        gra.DrawBezier(Pens.Black, 50, 60, 110, 70, 130, 100, 140, 120)
        gra.DrawBezier(Pens.Black, 240, 80, 190, 85, 175, 100, 160, 120)
        gra.DrawLine(Pens.Black, 240, 80, 290, 80)
        X1 = 4
        gra.DrawLine(Pens.Black, 100, 60, 100 - X1, 60 - X1)
        gra.DrawLine(Pens.Black, 100 - X1, 60 - X1, 100 + X1, 60 - X1)
        gra.DrawLine(Pens.Black, 100 + X1, 60 - X1, 100, 60)
        gra.DrawLine(Pens.Black, 90, 65, 110, 65)
        gra.DrawLine(Pens.Black, 95, 70, 105, 70)
        gra.DrawLine(Pens.Black, 250, 80, 250 - X1, 80 - X1)
        gra.DrawLine(Pens.Black, 250 - X1, 80 - X1, 250 + X1, 80 - X1)
        gra.DrawLine(Pens.Black, 250 + X1, 80 - X1, 250, 80)
        gra.DrawLine(Pens.Black, 240, 85, 260, 85)
        gra.DrawLine(Pens.Black, 245, 90, 255, 90)
        '帯水層の上面から帯水層下端までの深さ
        gra.DrawLine(Pens.Black, 150, 125, 150 - X1, 125 - X1)
        gra.DrawLine(Pens.Black, 150 - X1, 125 - X1, 150 + X1, 125 - X1)
        gra.DrawLine(Pens.Black, 150 + X1, 125 - X1, 150, 125)
        gra.DrawLine(Pens.Black, 140, 125, 160, 125)
        gra.DrawLine(Pens.Black, 145, 130, 155, 130)
        Call gra.DrawString("不圧地下水", Me.Font, brs, 30, 20)
        Call gra.DrawString("GL", Me.Font, brs, 240, 45)
        Call gra.DrawString("S", Me.Font, brs, 250, 65)
        Call gra.DrawString("H", Me.Font, brs, 265, 105)
        Call gra.DrawString("FL", Me.Font, brs, 180, 130)
        Call gra.DrawString("2Ro", Me.Font, brs, 138, 156)
        dasheimer.Dispose()
        brs.Dispose()
        gra.Dispose()
    End Sub
    ''' <summary>
    ''' Clears the main input boxes and both radio buttons, but not TextBox403 or the layer rows.
    ''' Unchecking a button can fire its CheckedChanged handler and so change C(0).
    ''' </summary>
    Private Sub TextBoxCls()
        TextBox401.Text = ""
        TextBox402.Text = ""
        TextBox404.Text = ""
        TextBox405.Text = ""
        TextBox406.Text = ""
        TextBox407.Text = ""
        TextBox408.Text = ""
        TextBox409.Text = ""
        TextBox410.Text = ""
        Radio401.Checked = False
        Radio402.Checked = False
    End Sub
    ''' <summary>
    ''' Clears the computed TextBox402 and TextBox408 and all twenty layer boxes; Button401_Click
    ''' calls it when the average is rejected. TextBox401 and TextBox404 to TextBox410 keep their
    ''' text.
    ''' </summary>
    Private Sub TextBoxCls1()
        '地下水状態
        TextBox402.Text = ""
        TextBox408.Text = ""
        '層別データ
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
        TextBox19.Text = ""
        TextBox20.Text = ""

    End Sub
    ''' <summary>
    ''' Refresh repaints PictureBox401 at once and erases anything drawn on it with CreateGraphics.
    ''' </summary>
    Private Sub PictureBoxCls()
        PictureBox401.Refresh()
    End Sub
    Private Sub PictureBox401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox401.Click

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is cleared, so unchecking sets C(0) just as
    ''' checking does, and the figure is redrawn each time.
    ''' </summary>
    Private Sub Radio401_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Radio401.CheckedChanged
        C(0) = 1
        PictureBox401.Refresh()
        Call GraphicsRedraw1()
    End Sub
    Private Sub Radio402_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Radio402.CheckedChanged
        C(0) = 2
        PictureBox401.Refresh()
        Call GraphicsRedraw1()
    End Sub
    ''' <summary>
    ''' Windows calls this for CBT events on this thread while the hook is in place. Each call
    ''' stores a target position in LINE19 and LINE20: 210 pixels left of the form and halfway down
    ''' it. The first activation moves that window there and removes the hook, so only the first
    ''' window activated after the hook is set is moved.
    ''' </summary>
    Private Function CBTProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer
        ' The form's position and height go to the console on every CBT event, not just on
        ' activation.
        Console.WriteLine(Me.Left)
        Console.WriteLine(Me.Top)
        Console.WriteLine(Me.Height)
        ' E.g. Left 500, Top 100 and Height 600 give LINE19 = 290 and LINE20 = 400, the position
        ' of the moved window's upper-left corner.
        LINE19 = (Me.Left - 210)
        LINE20 = (Me.Top + (Me.Height / 2))

        ' Errors from here on are skipped, so no exception is raised inside the native hook call.
        On Error Resume Next

        ' For this event wParam is the handle of the window being activated, here the message box.
        If nCode = HCBT_ACTIVATE Then
            Dim x As Integer = 700
            Dim y As Integer = 550
            SetWindowPos(wParam, IntPtr.Zero, LINE19, LINE20, 0, 0, SWP_NOSIZE Or SWP_NOZORDER Or SWP_NOACTIVATE)
            ' Removing the hook inside the callback leaves later activations, e.g. the form
            ' getting focus back, where Windows puts them.
            UnhookWindowsHookEx(intHookProcHandle)
        End If

        ' Returning 0 lets the activation go ahead.
        CBTProc = 0
        On Error GoTo 0

    End Function
End Class
