' Edits pumping-well conditions and up to ten soil layers, each row holding a thickness and a
' permeability coefficient, stored at fixed record numbers in the random-access file named by
' savefile. Form5_Load reads those records into U, D, DT, HK and HDW and fills the boxes.
' Button501_Click validates and parses the boxes, derives depths, layer numbers, an averaged
' coefficient and pumping results, writes them back, sets NEW5 to 9999 and closes. U(39) picks
' mode 1 (drawn as confined groundwater) or mode 2 (unconfined) and steers both the arithmetic and
' the diagram in PictureBox501. A thread-local CBT hook lets CBTProc place the final confirmation
' box beside the form.
Imports VB = Microsoft.VisualBasic '2010/10/20
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.Drawing.Drawing2D '2012/02/22

''' <summary>
''' Modal data-entry form whose results reach the rest of the program through the arrays and flags
''' it assigns without declaring them (U, DT, HK, HS, HDW, NEW5 and others) and through the file
''' records it writes.
''' </summary>
Public Class Form5
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Index for GetWindowLong that returns the module instance handle of a window; Button501
    ''' passes that handle to SetWindowsHookEx.
    ''' </summary>
    Public Const GWL_HINSTANCE As Int32 = -6
    ''' <summary>
    ''' WH_CBT selects the hook type, while HCBT_ACTIVATE is the nCode value CBTProc receives when a
    ''' window is about to be activated; both equal 5 but are used in different places.
    ''' </summary>
    Const WH_CBT As Int32 = 5
    Const HCBT_ACTIVATE As Int32 = 5
    ''' <summary>
    ''' SetWindowPos flags, OR'd together in CBTProc so that only the position changes: the size
    ''' arguments, the z-order argument and activation are all ignored.
    ''' </summary>
    Const SWP_NOSIZE As Int32 = &H1
    Const SWP_NOZORDER As Int32 = &H4
    Const SWP_NOACTIVATE As Int32 = &H10

    ''' <summary>
    ''' ANSI entry point; called with GWL_HINSTANCE it returns the instance handle as an IntPtr.
    ''' </summary>
    Public Declare Function GetWindowLong _
        Lib "user32" Alias "GetWindowLongA" _
        (ByVal hWnd As IntPtr, _
         ByVal nIndex As Int32) _
        As IntPtr

    ''' <summary>
    ''' The thread id passed to SetWindowsHookEx limits the hook to windows of the UI thread, the
    ''' thread that shows the message box.
    ''' </summary>
    Public Declare Function GetCurrentThreadId _
        Lib "kernel32" () _
        As Int32

    ''' <summary>
    ''' Returns a hook handle, or 0 when installation fails; Button501 tests the result as a
    ''' Boolean, so any nonzero handle counts as success.
    ''' </summary>
    Public Declare Function SetWindowsHookEx _
        Lib "user32" Alias "SetWindowsHookExA" _
        (ByVal idHook As Int32, _
         ByVal lpfn As tagCBTProc, _
         ByVal hMod As IntPtr, _
         ByVal dwThreadId As Int32) _
        As Int32

    ''' <summary>
    ''' Moves or sizes a window; CBTProc calls it with flags that leave only the move.
    ''' </summary>
    Public Declare Function SetWindowPos _
        Lib "user32" _
        (ByVal hWnd As IntPtr, _
         ByVal hWndInsertAfter As IntPtr, _
         ByVal X As Int32, _
         ByVal Y As Int32, _
         ByVal cx As Int32, _
         ByVal cy As Int32, _
         ByVal uFlags As Int32) _
        As Int32

    ''' <summary>
    ''' Takes the handle that SetWindowsHookEx returned; CBTProc calls it after the first activation
    ''' it sees.
    ''' </summary>
    Public Declare Function UnhookWindowsHookEx _
        Lib "user32" _
        (ByVal hhk As Int32) _
        As Int32

    ''' <summary>
    ''' Callback shape for the CBT hook; an instance is marshalled to native code as a function
    ''' pointer.
    ''' </summary>
    Delegate Function tagCBTProc(ByVal nCode As Int32, _
                                 ByVal wParam As IntPtr, _
                                 ByVal lParam As Int32) _
                   As Int32

    ''' <summary>
    ''' Nonzero only between installing the hook in Button501 and the first activation seen by
    ''' CBTProc, which unhooks and resets it to 0.
    ''' </summary>
    Private intHookProcHandle As Int32
    ''' <summary>
    ''' Holds the delegate for as long as the form lives, so it stays reachable while native code
    ''' may call it; a delegate held only in a local variable could be collected while the hook
    ''' still points at it.
    ''' </summary>
    Private hookProc As tagCBTProc

    ''' <summary>
    ''' Draws the diagram and loads D(10), then either hands over to Form2 when base data are
    ''' missing or reloads every field this form edits and shows it. The record numbers used here
    ''' match those Button501 writes, so a change on one side needs the same change on the other.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The diagram is drawn from U(39) as it stands before the file is read; setting the radio
        ' buttons later redraws it for the loaded mode.
        Graphics()
        GraphicsRedraw1()
        ' Record 13 holds D(10), which Button501 later tests and uses in the pumping formula.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, D(10), 13)
        FileClose(filenum)

        ' Shown only when NEW5 is 999 and NEW2 is not 9999; after OK the form sets its
        ' DialogResult, opens Form2 modally from inside this Load and returns without filling any
        ' box.
        If NEW5 = 999 Then
            If NEW2 <> 9999 Then
                Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
                If Msg = MsgBoxResult.Ok Then
                    FileClose(filenum)
                    Me.DialogResult = DialogResult.OK
                    Dim Form2 As New Form2() '削除使用中
                    Form2.ShowDialog()
                    Exit Sub
                End If
            End If
        End If
        ' Refreshing the picture box erases the diagram drawn just above; because Graphics set
        ' drawflag, the form's Paint handler draws it again. TextBoxCls clears the upper boxes and
        ' radios but not the layer boxes TextBox1 to TextBox20.
        PictureBoxCls()
        TextBoxCls()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        ' Record 3 holds D(0), which decides below whether GroupBox503 can be edited.
        FileGet(filenum, D(0), 3)
        ' U(0) to U(13) sit in consecutive records 50 to 63, so U(I) is at record I + 50;
        ' Button501 writes the same range back.
        For I = 0 To 13
            J = I + 50
            FileGet(filenum, U(I), J)
        Next I
        ' SANTEI and EIKYO come from records 80 and 81, T(18) and T(19) from 398 and 399, and the
        ' mode U(39) from 707.
        FileGet(filenum, SANTEI, 80)
        FileGet(filenum, EIKYO, 81)
        FileGet(filenum, T(18), 398)
        FileGet(filenum, T(19), 399)
        FileGet(filenum, U(39), 707)
        J = 1201
        For I = 0 To 9
            For I1 = 0 To 1
                FileGet(filenum, DT(I, I1), J)
                J = J + 1
            Next I1
        Next I
        ' HK(0) to HK(9) follow at records 1221 to 1230.
        J = 1221
        For I = 0 To 9
            FileGet(filenum, HK(I), J)
            J = J + 1
        Next I
        ' HDW(0) to HDW(10) use records 1730 to 1740. HS, which Button501 writes at 1231 to 1240,
        ' is not read back here.
        J = 1730
        For I = 0 To 10
            FileGet(filenum, HDW(I), J)
            J = J + 1
        Next I
        FileClose(filenum)

        ' With NEWF at 999999 the form opens with the loaded values in the arrays but with empty
        ' boxes and no radio selected.
        If NEWF = 999999 Then
            Exit Sub
        End If

        ' When D(0) is 1 the controls inside GroupBox503 can't be edited.
        If D(0) = 1 Then
            GroupBox503.Enabled = False
        End If

        ' Setting Checked raises the CheckedChanged handler, which assigns U(39) again and redraws
        ' the diagram for the loaded mode. Mode 1 sets SANTEIF4 and D4 to 0, and mode 2 copies
        ' SANTEI and the first layer's coefficient into them. Any other U(39) leaves both radios
        ' unchecked and SANTEIF4 and D4 unchanged.
        If U(39) = 1 Then
            Radio501.Checked = True
            SANTEIF4 = 0
            D4 = 0
        Else
            If U(39) = 2 Then
                Radio502.Checked = True
                TextBox512.ReadOnly = True
                SANTEIF4 = SANTEI
                D4 = DT(0, 1)
            End If
        End If
        ' Lengths use three decimals with thousands separators, so 1234.5 shows as 1,234.500; U(7)
        ' and U(8) use ten decimals so that small values such as 0.0001 stay visible.
        TextBox501.Text = Format$(U(0), "###,##0.000")
        TextBox502.Text = Format$(U(1), "###,##0.000")
        TextBox512.Text = Format$(T(18), "###,##0.000")
        TextBox503.Text = Format$(U(2), "###,##0.000")
        TextBox504.Text = Format$(U(3), "###,##0.000")
        TextBox505.Text = Format$(U(4), "###,##0.000")
        TextBox506.Text = Format$(U(5), "###,##0.000")
        TextBox507.Text = Format$(U(6), "###,##0.000")
        TextBox508.Text = Format$(U(7), "###,##0.0000000000")
        TextBox509.Text = Format$(U(8), "###,##0.0000000000")
        TextBox510.Text = Format$(U(9), "###,###,##0.000")
        TextBox511.Text = Format$(U(10), "###,##0.000")
        TextBox1.Text = Format$(DT(0, 0), "###,##0.000")
        ' TextBox2 shows D4 rather than DT(0, 1), so in mode 1 the first layer's coefficient
        ' appears as 0.0000000000 even when the file holds another value.
        TextBox2.Text = Format$(D4, "###,##0.0000000000")
        ' Rows 2 to 10 are filled only when their thickness is positive, so unused rows stay blank
        ' and Button501 reads them as zero rows.
        If DT(1, 0) > 0 Then
            TextBox3.Text = Format$(DT(1, 0), "###,##0.000")
            TextBox4.Text = Format$(DT(1, 1), "###,##0.0000000000")
        End If
        If DT(2, 0) > 0 Then
            TextBox5.Text = Format$(DT(2, 0), "###,##0.000")
            TextBox6.Text = Format$(DT(2, 1), "###,##0.0000000000")
        End If
        If DT(3, 0) > 0 Then
            TextBox7.Text = Format$(DT(3, 0), "###,##0.000")
            TextBox8.Text = Format$(DT(3, 1), "###,##0.0000000000")
        End If
        If DT(4, 0) > 0 Then
            TextBox9.Text = Format$(DT(4, 0), "###,##0.000")
            TextBox10.Text = Format$(DT(4, 1), "###,##0.0000000000")
        End If
        If DT(5, 0) > 0 Then
            TextBox11.Text = Format$(DT(5, 0), "###,##0.000")
            TextBox12.Text = Format$(DT(5, 1), "###,##0.0000000000")
        End If
        If DT(6, 0) > 0 Then
            TextBox13.Text = Format$(DT(6, 0), "###,##0.000")
            TextBox14.Text = Format$(DT(6, 1), "###,##0.0000000000")
        End If
        If DT(7, 0) > 0 Then
            TextBox15.Text = Format$(DT(7, 0), "###,##0.000")
            TextBox16.Text = Format$(DT(7, 1), "###,##0.0000000000")
        End If
        If DT(8, 0) > 0 Then
            TextBox17.Text = Format$(DT(8, 0), "###,##0.000")
            TextBox18.Text = Format$(DT(8, 1), "###,##0.0000000000")
        End If
        If DT(9, 0) > 0 Then
            TextBox19.Text = Format$(DT(9, 0), "###,##0.000")
            TextBox20.Text = Format$(DT(9, 1), "###,##0.0000000000")
        End If
    End Sub

    ''' <summary>
    ''' Validates the inputs, rebuilds the layer table, derives depths and an averaged coefficient,
    ''' asks for confirmation, computes the pumping values and saves everything. Every rejection
    ''' shows a message and exits before any record is written; only the final path writes the file,
    ''' sets NEW5 and closes the form. Some arrays have already changed in memory when a later check
    ''' fails.
    ''' </summary>
    Private Sub Button501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button501.Click
        Dim hInst As IntPtr
        Dim DLGTHDID As Int32

        ' SANTEI is re-read here because mode 2 copies it into SANTEIF4, which then decides how
        ' HK(3) and HK(1) are computed.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, SANTEI, 80)
        FileGet(filenum, EIKYO, 81)
        FileClose(filenum)
        ' With neither radio checked, U(39) and SANTEIF4 keep the values they already had, for
        ' example from Load.
        If Radio501.Checked = True Then
            U(39) = 1
            TextBox512.ReadOnly = True
            SANTEIF4 = 0
        Else
            If Radio502.Checked = True Then
                U(39) = 2
                TextBox512.ReadOnly = True
                SANTEIF4 = SANTEI
            End If
        End If
        ' TextBox502, TextBox508 and TextBox512 hold computed results and are not checked.
        ' IsNumeric and CDbl accept the group separators that Format wrote on load, so reloaded
        ' text that was not edited passes.
        If IsNumeric(TextBox501.Text) = False Then
            MsgBox("地表面から初期水位までの深さは数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox503.Text) = False Then
            MsgBox("計画水位低下量は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox504.Text) = False Then
            MsgBox("井戸の半径は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox505.Text) = False Then
            MsgBox("DW内の水位降下量は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox506.Text) = False Then
            MsgBox("フィルター長は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox507.Text) = False Then
            MsgBox("井戸効率は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox509.Text) = False Then
            MsgBox("貯留係数は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox510.Text) = False Then
            MsgBox("揚水継続時間は数値を入力して下さい")
            Exit Sub
        End If
        If IsNumeric(TextBox511.Text) = False Then
            MsgBox("揚水安全率は数値を入力して下さい")
            Exit Sub
        End If
        U(0) = CDbl(TextBox501.Text)
        U(2) = CDbl(TextBox503.Text)
        U(3) = CDbl(TextBox504.Text)
        U(4) = CDbl(TextBox505.Text)
        U(5) = CDbl(TextBox506.Text)
        U(6) = CDbl(TextBox507.Text)
        U(8) = CDbl(TextBox509.Text)
        U(9) = CDbl(TextBox510.Text)
        U(10) = CDbl(TextBox511.Text)

        ' Msg starts at 0 and every failing check below overwrites it with the OK result, so all
        ' negative fields are reported one after another before the single test afterwards ends
        ' the click. Zero passes these checks.
        Msg = 0
        '入力ミスチェック'
        If U(0) < 0 Then
            Msg = MsgBox("深さは+で入力です", MsgBoxStyle.OkOnly, "地表面から初期水位までの深さ入力ミス")
        End If
        If U(2) < 0 Then
            Msg = MsgBox("水位低下量は0以上です", MsgBoxStyle.OkOnly, "水位低下量入力ミス")
        End If
        If U(3) < 0 Then
            Msg = MsgBox("井戸の半径は0以上です", MsgBoxStyle.OkOnly, "井戸の半径入力ミス")
        End If
        If U(4) < 0 Then
            Msg = MsgBox("DW内の水位降下量は0以上です", MsgBoxStyle.OkOnly, "DW内の水位降下量入力ミス")
        End If
        If U(5) < 0 Then
            Msg = MsgBox("フィルター長は0以上です", MsgBoxStyle.OkOnly, "フィルター長入力ミス")
        End If
        If U(6) < 0 Then
            Msg = MsgBox("井戸効率は0以上です", MsgBoxStyle.OkOnly, "井戸効率入力ミス")
        End If
        If U(8) < 0 Then
            Msg = MsgBox("貯留係数は0以上です", MsgBoxStyle.OkOnly, "貯留係数入力ミス")
        End If
        If U(9) < 0 Then
            Msg = MsgBox("揚水継続時間は0以上です", MsgBoxStyle.OkOnly, "揚水継続時間入力ミス")
        End If
        If U(10) < 0 Then
            Msg = MsgBox("揚水安全率は0以上です", MsgBoxStyle.OkOnly, "揚水安全率入力ミス")
        End If
        If Msg = MsgBoxResult.Ok Then
            Msg = 10
            Exit Sub
        End If

        ' All rows are zeroed before being re-read, so a blank or non-numeric cell in rows 2 to 10
        ' leaves that value at 0.
        For I = 0 To 9
            DT(I, 0) = 0
            DT(I, 1) = 0
        Next I
        ' Answering Yes sets D(10) to 50 in memory only; record 13 is not among the records this
        ' method writes. Answering No closes the form without saving.
        If D(10) <= 0 Then
            Msg = MsgBox("仮想井戸半径のデータが未入力です" & "" & vbCr & _
                      " *　仮値としてRo=50mとします?　*", MsgBoxStyle.YesNo, "データ未入力")
            If Msg = vbNo Then
                FileClose(filenum)
                Me.Close()
                Exit Sub
            Else
                D(10) = 50
            End If
        End If

        ' Zero drawdown passed the earlier check but is rejected here, so U(2) is strictly
        ' positive from this point on.
        If U(2) <= 0 Then
            Msg = MsgBox("水位低下量を入力して確定してください", MsgBoxStyle.OkOnly, "水位低下量未入力")
            Exit Sub
        End If

        '第1層データの  層厚　（m）　透水係数  K   (m/min)'
        If IsNumeric(TextBox1.Text) = False Then
            MsgBox("第1層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
            Exit Sub
        End If
        If IsNumeric(TextBox2.Text) = False Then
            MsgBox("第1層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
            Exit Sub
        End If
        DT(0, 0) = CDbl(TextBox1.Text)
        DT(0, 1) = CDbl(TextBox2.Text)
        ' Layer 1 must have a positive thickness; its coefficient may be 0 in mode 1, a case T(18)
        ' handles separately below, but must be positive in mode 2.
        If DT(0, 0) <= 0 Then
            Msg = MsgBox("第1層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
            Exit Sub
        End If
        If DT(0, 1) < 0 Then
            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
            Exit Sub
        End If
        If U(39) = 2 Then
            If DT(0, 1) = 0 Then
                Msg = MsgBox("透水係数が0は不可です", MsgBoxStyle.Exclamation, "透水係数入力ミス")
                Exit Sub
            End If
        End If
        ' A blank thickness box zeroes the whole row even if its coefficient box has text; a
        ' non-numeric entry is skipped here and stays 0 from the reset.
        If TextBox3.Text = "" Then
            DT(1, 0) = 0
            DT(1, 1) = 0
        Else
            If IsNumeric(TextBox3.Text) Then DT(1, 0) = CDbl(TextBox3.Text)
            If IsNumeric(TextBox4.Text) Then DT(1, 1) = CDbl(TextBox4.Text)
        End If
        If TextBox5.Text = "" Then
            DT(2, 0) = 0
            DT(2, 1) = 0
        Else
            If IsNumeric(TextBox5.Text) Then DT(2, 0) = CDbl(TextBox5.Text)
            If IsNumeric(TextBox6.Text) Then DT(2, 1) = CDbl(TextBox6.Text)
        End If
        If TextBox7.Text = "" Then
            DT(3, 0) = 0
            DT(3, 1) = 0
        Else
            If IsNumeric(TextBox7.Text) Then DT(3, 0) = CDbl(TextBox7.Text)
            If IsNumeric(TextBox8.Text) Then DT(3, 1) = CDbl(TextBox8.Text)
        End If
        If TextBox9.Text = "" Then
            DT(4, 0) = 0
            DT(4, 1) = 0
        Else
            If IsNumeric(TextBox9.Text) Then DT(4, 0) = CDbl(TextBox9.Text)
            If IsNumeric(TextBox10.Text) Then DT(4, 1) = CDbl(TextBox10.Text)
        End If
        If TextBox11.Text = "" Then
            DT(5, 0) = 0
            DT(5, 1) = 0
        Else
            If IsNumeric(TextBox11.Text) Then DT(5, 0) = CDbl(TextBox11.Text)
            If IsNumeric(TextBox12.Text) Then DT(5, 1) = CDbl(TextBox12.Text)
        End If
        If TextBox13.Text = "" Then
            DT(6, 0) = 0
            DT(6, 1) = 0
        Else
            If IsNumeric(TextBox13.Text) Then DT(6, 0) = CDbl(TextBox13.Text)
            If IsNumeric(TextBox14.Text) Then DT(6, 1) = CDbl(TextBox14.Text)
        End If
        If TextBox15.Text = "" Then
            DT(7, 0) = 0
            DT(7, 1) = 0
        Else
            If IsNumeric(TextBox15.Text) Then DT(7, 0) = CDbl(TextBox15.Text)
            If IsNumeric(TextBox16.Text) Then DT(7, 1) = CDbl(TextBox16.Text)
        End If
        If TextBox17.Text = "" Then
            DT(8, 0) = 0
            DT(8, 1) = 0
        Else
            If IsNumeric(TextBox17.Text) Then DT(8, 0) = CDbl(TextBox17.Text)
            If IsNumeric(TextBox18.Text) Then DT(8, 1) = CDbl(TextBox18.Text)
        End If
        If TextBox19.Text = "" Then
            DT(9, 0) = 0
            DT(9, 1) = 0
        Else
            If IsNumeric(TextBox19.Text) Then DT(9, 0) = CDbl(TextBox19.Text)
            If IsNumeric(TextBox20.Text) Then DT(9, 1) = CDbl(TextBox20.Text)
        End If
        ' The sum covers all ten rows, including rows after a blank one, and must reach the
        ' planned level U(0) + U(2); with GL 2 and a drawdown of 4 the layers need at least 6 in
        ' total.
        T1 = 0
        For I = 0 To 9
            T1 = T1 + DT(I, 0)
        Next I
        If T1 < U(0) + U(2) Then
            Msg = MsgBox("地層の層厚の合計は地表面から計画水位低下量以上が必要です", MsgBoxStyle.OkOnly, "層厚の厚さ等の入力ミス")
            Exit Sub
        End If
        For I = 0 To 9
            If DT(I, 0) <= 0 Then
                Exit For
            End If
        Next I
        HK(2) = I
        I1 = I

        ' Case n checks row n - 1, the nth layer, for layers 2 up to the count, since layer 1 was
        ' checked above. Unlike layer 1, these layers need a strictly positive coefficient.
        If HK(2) > 0 Then
            For I2 = 2 To I1
                Select Case I2
                    Case 2
                        If IsNumeric(TextBox3.Text) = False Then
                            MsgBox("第2層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox4.Text) = False Then
                            MsgBox("第2層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(1, 0) <= 0 Then
                            Msg = MsgBox("第2層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(1, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 3
                        If IsNumeric(TextBox5.Text) = False Then
                            MsgBox("第3層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox6.Text) = False Then
                            MsgBox("第3層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(2, 0) <= 0 Then
                            Msg = MsgBox("第3層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(2, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 4
                        If IsNumeric(TextBox7.Text) = False Then
                            MsgBox("第4層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox8.Text) = False Then
                            MsgBox("第4層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(3, 0) <= 0 Then
                            Msg = MsgBox("第4層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(3, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 5
                        If IsNumeric(TextBox9.Text) = False Then
                            MsgBox("第5層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox10.Text) = False Then
                            MsgBox("第5層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(4, 0) <= 0 Then
                            Msg = MsgBox("第5層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(4, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 6
                        If IsNumeric(TextBox11.Text) = False Then
                            MsgBox("第6層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox12.Text) = False Then
                            MsgBox("第6層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(5, 0) <= 0 Then
                            Msg = MsgBox("第6層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(5, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 7
                        If IsNumeric(TextBox13.Text) = False Then
                            MsgBox("第7層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox14.Text) = False Then
                            MsgBox("第7層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(6, 0) <= 0 Then
                            Msg = MsgBox("第7層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(6, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 8
                        If IsNumeric(TextBox15.Text) = False Then
                            MsgBox("第8層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox16.Text) = False Then
                            MsgBox("第8層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(7, 0) <= 0 Then
                            Msg = MsgBox("第8層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(7, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 9
                        If IsNumeric(TextBox17.Text) = False Then
                            MsgBox("第9層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox18.Text) = False Then
                            MsgBox("第9層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(8, 0) <= 0 Then
                            Msg = MsgBox("第9層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(8, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                    Case 10
                        If IsNumeric(TextBox19.Text) = False Then
                            MsgBox("第10層の層厚は数値を入力してください", MsgBoxStyle.OkOnly, "層厚の数値入力ミス")
                            Exit Sub
                        End If
                        If IsNumeric(TextBox20.Text) = False Then
                            MsgBox("第10層の透水係数は数値を入力してください", MsgBoxStyle.OkOnly, "透水係数数値入力ミス")
                            Exit Sub
                        End If
                        If DT(9, 0) <= 0 Then
                            Msg = MsgBox("第10層の層厚は0以上です", MsgBoxStyle.OkOnly, "層厚の厚さ入力ミス")
                            Exit Sub
                        End If
                        If DT(9, 1) <= 0 Then
                            Msg = MsgBox("透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
                            Exit Sub
                        End If
                End Select
            Next I2
        End If
        ' HK(6) accumulates the total depth, and I3 and I5 stay 0 unless the searches below find
        ' the layers holding the initial and planned levels.
        HK(6) = 0
        D3 = 0
        I3 = 0
        I5 = 0
        ' With only one layer filled, row 2 is normally all zero, so mode 1 stops here.
        If U(39) = 1 AndAlso DT(1, 1) = 0 Then
            Msg = MsgBox("第２層(透水層)の透水係数は0以上です", MsgBoxStyle.OkOnly, "透水係数入力ミス")
            Exit Sub
        End If
        ' D4 takes the first layer's coefficient whatever the mode, unlike Load, which sets it to
        ' 0 in mode 1.
        D4 = DT(0, 1)

        ' HS(I) is the depth from ground level to the bottom of row I. With thicknesses 3 and 5
        ' and a count of 2, HS(0) = 3, HS(1) = 8, and HS(2) = 8 again because the loop also takes
        ' in the first empty row. HK(0) is then the total minus U(0): 8 - 2 = 6.
        For I = 0 To I1
            HK(6) = HK(6) + DT(I, 0)
            HS(I) = HK(6)
        Next I
        HK(0) = HK(6) - U(0)

        ' Finds the first layer whose bottom lies below the initial level U(0): HK(4) is the part
        ' of that layer below the level, and HK(5) and I3 are its 1-based number. With GL 2 and
        ' layers 3 and 5 this is the first layer, with HK(4) = 1 and I3 = 1. The test is strict,
        ' so a level exactly on a boundary falls into the lower layer.
        T1 = 0
        For I = 0 To I1
            T1 = T1 + DT(I, 0)
            If U(0) < T1 Then
                HK(4) = T1 - U(0)
                HK(5) = I + 1
                I3 = I + 1
                Exit For
            End If
        Next I

        ' The same search for the planned level U(0) + U(2), with T2 as the top of the current
        ' layer: HK(9) is how far the planned level lies inside its layer, and HK(8) and I5 are
        ' that layer's number. With level 6 and layers 3 and 5: T2 = 3, HK(9) = 3, I5 = 2. If no
        ' layer bottom lies strictly below the level, I5 stays 0 and HK(8) and HK(9) keep their
        ' loaded values.
        T1 = 0
        T2 = 0
        For I = 0 To I1
            If I = 0 Then
                T2 = 0
            Else
                T2 = T2 + DT(I - 1, 0)
            End If
            T1 = T1 + DT(I, 0)
            If U(0) + U(2) < T1 Then
                HK(9) = U(0) + U(2) - T2
                HK(8) = I + 1
                I5 = I + 1
                Exit For
            End If
        Next I
        ' HDW(1) onward are refilled by the loop below; HDW(0) takes C(1).
        For I = 0 To 10
            HDW(I) = 0
        Next I
        HDW(0) = C(1)
        ' The layer holding the initial level counts from that level and the following layers count at full thickness.
        ' The loop stops at the layer holding the planned level, which counts only down to that
        ' level. Example: GL 2, S 4 and HS = 3, 8 give HDW(1) = 1 and HDW(2) = 3, adding up to S.
        For I = 1 To HK(2)
            If U(0) + U(2) < HS(I - 1) Then
                If I = 1 Or I = I3 Then
                    HDW(I) = U(2)
                Else
                    HDW(I) = U(0) + U(2) - HS(I - 2)
                End If
                Exit For
            Else
                If I = 1 Or I = I3 Then
                    HDW(I) = HS(I - 1) - U(0)
                Else
                    HDW(I) = HS(I - 1) - HS(I - 2)
                End If
            End If
        Next I

        ' HK(3) sums coefficient times thickness over the layers that the chosen branch counts.
        HK(3) = 0
        D2 = 0

        ' With one layer, the coefficient is multiplied by HK(0), the depth from the initial level
        ' to the bottom, when SANTEIF4 is 0 (mode 1 sets it so); otherwise it is multiplied by the
        ' drawdown U(2).
        If HK(2) = 1 Then
            If SANTEIF4 = 0 Then
                HK(3) = DT(0, 1) * HK(0)
            Else
                HK(3) = DT(0, 1) * U(2)
            End If
        Else
            ' I3 = 0 means the initial level is at or below the bottom of the counted layers.
            If I3 = 0 Then
                Msg = MsgBox("地層の層厚の合計は地表面から計画水位低下量以上が必要です", MsgBoxStyle.OkOnly, "層厚の厚さ等の入力ミス")
                Exit Sub
            End If
            ' Counts from the initial level down to the bottom of the last counted layer. With
            ' layers 3 and 5, coefficients 0.01 and 0.02 and GL 2: 0.01 * HK(4) of 1 + 0.02 * 5 =
            ' 0.11.
            If SANTEIF4 = 0 Then
                HK(3) = HK(3) + DT(I3 - 1, 1) * HK(4)
                For I = I3 + 1 To I1
                    HK(3) = HK(3) + DT(I - 1, 1) * DT(I - 1, 0)
                Next I
            Else
                ' Otherwise only the span from the initial to the planned level counts, weighted
                ' by HDW: with HDW(1) = 1 and HDW(2) = 3 the same layers give 0.01 + 0.06 = 0.07.
                For I = I3 To I5
                    HK(3) = HK(3) + HDW(I) * DT(I - 1, 1)
                Next I
            End If
        End If

        If U(2) < 0 Then
            Msg = MsgBox("水位低下量が未入力か0以下です", MsgBoxStyle.OkOnly, "水位低下量入力ミス")
            FileClose(filenum)
            Exit Sub
        End If
        ' U(1) is shown in TextBox502 below and is the upper bound that T(18) is checked against.
        U(1) = HK(0)

        ' T(18) adds the thickness of every counted layer with a positive coefficient; mode 1
        ' starts at the second row, mode 2 at the first.
        T(18) = 0
        If U(39) = 1 Then
            J = 1
        Else
            J = 0
        End If
        For I = J To HK(2) - 1
            If DT(I, 1) > 0 Then
                T(18) = T(18) + DT(I, 0)
            End If
        Next I
        ' In mode 1 with a zero first-layer coefficient, only the part of U(0) reaching below the
        ' first layer is subtracted; otherwise all of U(0) is subtracted. In mode 1 with layers 3
        ' (coefficient 0) and 5 (0.02) and GL 2, T(18) stays 5 because 2 lies within the first
        ' layer. The earlier layers in mode 2 with coefficients 0.01 and 0.02 give 8 - 2 = 6.
        If U(39) = 1 And DT(0, 1) = 0 Then
            If U(0) > DT(0, 0) Then
                T(18) = T(18) - (U(0) - DT(0, 0))
            Else
                T(18) = T(18)
            End If
        Else
            T(18) = T(18) - U(0)
        End If
        ' HK(1) divides the sum by T(18), or by the drawdown when SANTEIF4 is set. For the mode 1
        ' example, HK(3) = 0 * 1 + 0.02 * 5 = 0.1 and HK(1) = 0.1 / 5 = 0.02. Both are Double
        ' divisions, so a zero divisor gives Infinity or NaN rather than an exception.
        If SANTEIF4 = 0 Then
            HK(1) = HK(3) / T(18)
        Else
            HK(1) = HK(3) / U(2)
        End If

        U(7) = HK(1)
        U(1) = HK(0)
        ' T(18) may not exceed the depth from the initial level to the bottom; the example's 5
        ' against 6 passes.
        If T(18) > U(1) Then
            Msg = MsgBox("帯水層の厚さが初期水位から帯水層下端までの深さ以上です", MsgBoxStyle.OkOnly, "帯水層の厚さ入力ミス")
            FileClose(filenum)
            Exit Sub
        End If
        ' The three computed boxes are updated before the confirmation, so the user sees them
        ' while deciding.
        TextBox502.Text = Format$(U(1), "###,##0.000")
        TextBox512.Text = Format$(T(18), "###,##0.000")
        TextBox508.Text = Format$(U(7), "###,##0.0000000000")

        ' The CBT hook is installed for the current thread just before MsgBox, so the message box
        ' is the next window activated and CBTProc moves it beside the form.
        hInst = GetWindowLong(Me.Handle, GWL_HINSTANCE)
        DLGTHDID = GetCurrentThreadId()
        hookProc = New tagCBTProc(AddressOf CBTProc)
        intHookProcHandle = SetWindowsHookEx(WH_CBT, _
                                hookProc, _
                                hInst, DLGTHDID)
        ' The question appears only when the hook was installed; otherwise Msg still holds 0 or
        ' the Yes from the D(10) prompt, and the code goes on to save.
        If intHookProcHandle Then
            Msg = MsgBox("透水係数の平均値はOKですか", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "入力値の確認")
        End If
        ' On No the layer rows and computed boxes are cleared and nothing is written, but U(1),
        ' U(7), T(18), HK, HS and HDW already hold the new values in memory.
        If Msg = vbNo Then
            TextBoxCls1()
            FileClose(filenum)
            Exit Sub
        End If

        ' With T(18) = 5 and U(7) = 0.02, T(19) = 0.1.
        T(19) = T(18) * U(7)
        ' Continuing with D(10) = 50, U(8) = 0.001 and U(9) = 1000: U1 = 2500 * 0.001 / (4 * 0.1 *
        ' 1000) = 0.00625. A zero T(19) or U(9) gives a Double infinity here.
        U1 = D(10) ^ 2 * U(8) / (4 * T(19) * U(9))
        ' Log is the natural logarithm from System.Math: ln(2.25 / 0.025) = ln 90 ≈ 4.4998. When 4
        ' * U1 reaches 2.25 the result is 0 or negative, and Q below becomes infinite or negative.
        Q11 = Log(2.25 / (4 * U1))
        ' With a drawdown U(2) of 4: Q = 0.1 * 4 / (0.0796 * 4.4998) ≈ 1.117. Q is not written to
        ' the file here.
        Q = T(19) * U(2) / (0.0796 * Q11)
        ' U(13) = 0.1 * 0.001 / (0.0796 * 1.117) ≈ 0.001125, and then U(12) = Exp(-0.001125 -
        ' 0.5772) ≈ 0.5608.
        U(13) = T(19) * 0.001 / (0.0796 * Q)
        U(12) = Exp(-U(13) - 0.5772)
        ' U(11) is recomputed only when D(2) is 1, here as Sqrt(4 * 0.1 * 1000 * 0.5608 / 0.001) ≈
        ' 473.6; otherwise it keeps the value loaded from record 61.
        If D(2) = 1 Then
            U(11) = Sqrt(4 * T(19) * U(9) * U(12) / U(8))
        End If
        ' Writes the same layout Load reads, plus HS at records 1231 to 1240; SANTEI, EIKYO and
        ' D(10) are not written.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 0 To 13
            J = I + 50
            FilePut(filenum, U(I), J)
        Next I
        FilePut(filenum, T(18), 398)
        FilePut(filenum, T(19), 399)
        FilePut(filenum, U(39), 707)
        J = 1201
        For I = 0 To 9
            For I1 = 0 To 1
                FilePut(filenum, DT(I, I1), J)
                J = J + 1
            Next I1
        Next I
        J = 1221
        For I = 0 To 9
            FilePut(filenum, HK(I), J)
            J = J + 1
        Next I
        J = 1231
        For I = 0 To 9
            FilePut(filenum, HS(I), J)
            J = J + 1
        Next I
        J = 1730
        For I = 0 To 10
            FilePut(filenum, HDW(I), J)
            J = J + 1
        Next I
        FileClose(filenum) '修正追加'
        ' NEW5 = 9999 replaces the 999 that Load tests and Button502 sets, so the next Load skips
        ' its missing-data check.
        NEW5 = 9999
        Me.Close()

    End Sub

    ''' <summary>
    ''' Asks whether to re-enter the data: No closes the form without saving, and Yes clears the
    ''' upper boxes and radios, keeps the layer rows and sets NEW5 to 999.
    ''' </summary>
    Private Sub Button502_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button502.Click

        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = vbNo Then
            FileClose(filenum)
            Me.Close()
        Else
            ' Unchecking the radios raises CheckedChanged on the one that was checked, which
            ' assigns U(39) and redraws.
            TextBoxCls()
            NEW5 = 999
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Return moves focus through TextBox501, 503 to 507 and 509 to 511, then the layer rows,
    ''' skipping TextBox502, TextBox508 and TextBox512, which show computed values. A '.' can be
    ''' typed more than once; such text fails IsNumeric in Button501.
    ''' </summary>
    Private Sub TextBox501_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox501.KeyPress
        ' Only digits, '.' and Backspace get through. Everything else is discarded, including '-',
        ' ',' and Return, so negatives cannot be typed and Return never adds a line to these
        ' multiline boxes. Return still moves focus below.
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        ' Both branches move focus to TextBox503.
        If U(39) = 1 Then
            If e.KeyChar = ChrW(Keys.Return) Then
                TextBox503.Focus()
            End If
        Else
            If e.KeyChar = ChrW(Keys.Return) Then
                TextBox503.Focus()
            End If
        End If

    End Sub

    Private Sub TextBox503_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox503.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox504.Focus()
        End If
    End Sub

    Private Sub TextBox504_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox504.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox505.Focus()
        End If
    End Sub
    Private Sub TextBox505_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox505.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox506.Focus()
        End If
    End Sub

    Private Sub TextBox506_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox506.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox507.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Return skips TextBox508, the computed average, and goes to TextBox509.
    ''' </summary>
    Private Sub TextBox507_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox507.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox509.Focus()
        End If
    End Sub
    Private Sub TextBox509_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox509.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox510.Focus()
        End If
    End Sub

    Private Sub TextBox510_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox510.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox511.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The last upper box passes Return on to the first layer's thickness.
    ''' </summary>
    Private Sub TextBox511_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox511.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Layer boxes alternate between thickness (odd numbers) and coefficient (even numbers), so
    ''' Return walks the table row by row.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox2.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox4.Focus()
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox5.Focus()
        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox6.Focus()
        End If
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox7.Focus()
        End If
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox8.Focus()
        End If
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox9.Focus()
        End If
    End Sub

    Private Sub TextBox9_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox10.Focus()
        End If
    End Sub

    Private Sub TextBox10_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox11.Focus()
        End If
    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox12.Focus()
        End If
    End Sub

    Private Sub TextBox12_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox13.Focus()
        End If
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox14.Focus()
        End If
    End Sub

    Private Sub TextBox14_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox15.Focus()
        End If
    End Sub

    Private Sub TextBox15_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox16.Focus()
        End If
    End Sub

    Private Sub TextBox16_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox17.Focus()
        End If
    End Sub

    Private Sub TextBox17_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox18.Focus()
        End If
    End Sub

    Private Sub TextBox18_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox19.Focus()
        End If
    End Sub

    Private Sub TextBox19_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox20.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The last coefficient box wraps Return back to TextBox1.
    ''' </summary>
    Private Sub TextBox20_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        If (e.KeyChar < "0" _
        Or e.KeyChar > "9") _
        And e.KeyChar <> "." And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            TextBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets drawflag so that Form5_Paint redraws the diagram on every paint of the form; Load calls
    ''' it before the first drawing.
    ''' </summary>
    Private Sub Graphics()
        drawflag = True
    End Sub

    ''' <summary>
    ''' The picture box does not keep what was drawn through CreateGraphics, so each form paint
    ''' refreshes the box, which erases the drawing, and then draws it again.
    ''' </summary>
    Private Sub Form5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If drawflag = True Then
            PictureBox501.Refresh()
            GraphicsRedraw1()
        End If
    End Sub

    ''' <summary>
    ''' Draws the cross-section into PictureBox501 at fixed pixel coordinates: ground at y 40, water
    ''' table at 60, aquifer bottom at 150, and the well walls at x 140 and 160. U(39) = 1 selects
    ''' the confined version; every other value, including 0 when nothing is loaded, draws the
    ''' unconfined one.
    ''' </summary>
    Private Sub GraphicsRedraw1()

        Dim pG As System.Drawing.Graphics

        ' The Graphics object is created on each call and disposed at the end.
        pG = PictureBox501.CreateGraphics

        Dim ForeBrush As New SolidBrush(Color.Black) '色を指定
        Dim FetDraw As New Pen(Color.Black)
        If U(39) = 1 Then ' 被圧地下水＝１'

            ' X1 and Y1 serve as arrowhead offsets, first 4 across and 2 up or down for the
            ' horizontal arrow below the well.
            X1 = 4
            Y1 = 2
            '地表線'
            pG.DrawLine(Pens.Black, 30, 40, 290, 40)
            '地下水面線'
            pG.DrawLine(FetDraw, 30, 60, 290, 60)
            '被圧帯水層上端線'
            pG.DrawLine(Pens.Black, 30, 100, 140, 100)
            ' Together with the segment above, the aquifer top at y 100 leaves a gap between x 140
            ' and 160 where the well walls run.
            pG.DrawLine(Pens.Black, 160, 100, 290, 100)
            '被圧帯水層下端線'
            pG.DrawLine(Pens.Black, 30, 150, 290, 150)
            '被圧帯水層水位線'
            pG.DrawLine(Pens.Black, 160, 120, 200, 120)
            '上部付加線群'
            pG.DrawLine(Pens.Black, 140, 170, 160, 170)
            ' Four short strokes turn the line at y 170 into a double arrow spanning the well,
            ' labelled 2Ro below.
            pG.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 - Y1)
            pG.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 + Y1)
            pG.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 - Y1)
            pG.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 + Y1)

            pG.DrawLine(Pens.Black, 140, 40, 140, 170)
            pG.DrawLine(Pens.Black, 160, 40, 160, 170)

            ''地表面から初期水位短破線''
            '透水係数入力矢印'
            X1 = 2
            ' The offsets change to 2 across and 4 along for vertical dimension arrows; at x 260
            ' two crossed strokes at y 60 mark the water table on the arrow running from 40 to 80.
            Y1 = 4
            pG.DrawLine(Pens.Black, 260, 40, 260, 80)
            pG.DrawLine(Pens.Black, 260, 40, 260 - X1, 40 + Y1)
            pG.DrawLine(Pens.Black, 260, 40, 260 + X1, 40 + Y1)
            pG.DrawLine(Pens.Black, 260 - X1, 60 - Y1, 260 + X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 260 - X1, 60 + Y1, 260 + X1, 60 - Y1)
            pG.DrawLine(Pens.Black, 260, 80, 260 - X1, 80 - Y1)
            pG.DrawLine(Pens.Black, 260, 80, 260 + X1, 80 - Y1)

            '初期水位移動量入力'
            pG.DrawLine(Pens.Black, 275, 60, 275, 150)
            pG.DrawLine(Pens.Black, 275, 60, 275 - X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 275, 60, 275 + X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 275, 150, 275 - X1, 150 - Y1)
            pG.DrawLine(Pens.Black, 275, 150, 275 + X1, 150 - Y1)
            '計画水位入力'
            pG.DrawLine(Pens.Black, 120, 125, 140, 125)
            pG.DrawLine(Pens.Black, 120, 60, 120, 125)
            pG.DrawLine(Pens.Black, 120, 60, 120 - X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 120, 60, 120 + X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 120, 125, 120 - X1, 125 - Y1)
            pG.DrawLine(Pens.Black, 120, 125, 120 + X1, 125 - Y1)
            '帯水層の厚さ'
            pG.DrawLine(Pens.Black, 250, 100, 250, 150)
            pG.DrawLine(Pens.Black, 250, 100, 250 - X1, 100 + Y1)
            pG.DrawLine(Pens.Black, 250, 100, 250 + X1, 100 + Y1)
            pG.DrawLine(Pens.Black, 250, 150, 250 - X1, 150 - Y1)
            pG.DrawLine(Pens.Black, 250, 150, 250 + X1, 150 - Y1)
            '初期水位より下にある帯水層の層厚'
            pG.DrawLine(Pens.Black, 200, 120, 200, 150)
            pG.DrawLine(Pens.Black, 200, 120, 200 - X1, 120 + Y1)
            pG.DrawLine(Pens.Black, 200, 120, 200 + X1, 120 + Y1)
            pG.DrawLine(Pens.Black, 200, 150, 200 - X1, 150 - Y1)
            pG.DrawLine(Pens.Black, 200, 150, 200 + X1, 150 - Y1)
            'GL寸法線'
            pG.DrawBezier(Pens.Black, 50, 60, 110, 70, 130, 100, 140, 120)
            ' The two Bezier curves run from y 60 on the left and from y 80 on the right down to y
            ' 120 at the well walls, and a horizontal line continues the right curve at y 80.
            pG.DrawBezier(Pens.Black, 240, 80, 190, 85, 175, 100, 160, 120)
            pG.DrawLine(Pens.Black, 240, 80, 290, 80)
            ' From here X1 = 4 sizes the water-level symbols: an inverted triangle with its tip on
            ' the level and two shorter lines beneath it.
            X1 = 4

            'SW短破線補助'
            pG.DrawLine(Pens.Black, 100, 60, 100 - X1, 60 - X1)
            pG.DrawLine(Pens.Black, 100 - X1, 60 - X1, 100 + X1, 60 - X1)
            pG.DrawLine(Pens.Black, 100 + X1, 60 - X1, 100, 60)
            pG.DrawLine(Pens.Black, 90, 65, 110, 65)
            pG.DrawLine(Pens.Black, 95, 70, 105, 70)
            '初期水位寸法線'
            pG.DrawLine(Pens.Black, 250, 80, 250 - X1, 80 - X1)
            pG.DrawLine(Pens.Black, 250 - X1, 80 - X1, 250 + X1, 80 - X1)
            pG.DrawLine(Pens.Black, 250 + X1, 80 - X1, 250, 80)
            pG.DrawLine(Pens.Black, 240, 85, 260, 85)
            pG.DrawLine(Pens.Black, 245, 90, 255, 90)
            '計画水位寸法線'
            pG.DrawLine(Pens.Black, 150, 125, 150 - X1, 125 - X1)
            pG.DrawLine(Pens.Black, 150 - X1, 125 - X1, 150 + X1, 125 - X1)
            pG.DrawLine(Pens.Black, 150 + X1, 125 - X1, 150, 125)
            pG.DrawLine(Pens.Black, 140, 125, 160, 125)
            pG.DrawLine(Pens.Black, 145, 130, 155, 130)
            ''文字列の表示''
            pG.DrawString("被圧地下水", Me.Font, ForeBrush, 30, 20)
            ' Labels use the form's font at fixed points next to the lines they name.
            pG.DrawString("被圧帯水層", Me.Font, ForeBrush, 40, 120)
            pG.DrawString("GL", Me.Font, ForeBrush, 240, 45)
            pG.DrawString("S", Me.Font, ForeBrush, 250, 65)
            pG.DrawString("H", Me.Font, ForeBrush, 265, 105)
            pG.DrawString("B", Me.Font, ForeBrush, 240, 120)
            pG.DrawString("FL", Me.Font, ForeBrush, 180, 130)
            pG.DrawString("SW", Me.Font, ForeBrush, 100, 90)
            pG.DrawString("2Ro", Me.Font, ForeBrush, 138, 156)

        Else  'U(39)=2 　2012/01/30' 
            ' 不被圧地下水＝２　　２０１２／０１／２８

            FetDraw.DashStyle = Drawing2D.DashStyle.DashDot

            ' Mode 2 repeats the mode 1 layout but draws the water-table line dash-dot, and it
            ' leaves out the aquifer top line, the arrow at x 250 with its B label, and the
            ' aquifer label.
            X1 = 4
            Y1 = 2
            '地表線'
            pG.DrawLine(Pens.Black, 30, 40, 290, 40)
            '地下水面線'
            pG.DrawLine(FetDraw, 30, 60, 290, 60)
            '被圧帯水層下端線'
            pG.DrawLine(Pens.Black, 30, 150, 290, 150)
            '被圧帯水層水位線'
            pG.DrawLine(Pens.Black, 140, 170, 160, 170)
            pG.DrawLine(Pens.Black, 160, 120, 200, 120)
            ''上部付加線群''
            pG.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 - Y1)
            pG.DrawLine(Pens.Black, 140, 170, 140 + X1, 170 + Y1)
            pG.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 - Y1)
            pG.DrawLine(Pens.Black, 160, 170, 160 - X1, 170 + Y1)
            pG.DrawLine(Pens.Black, 140, 40, 140, 170)
            pG.DrawLine(Pens.Black, 160, 40, 160, 170)

            ''地表面から初期水位短破線''
            '透水係数入力矢印'
            X1 = 2
            Y1 = 4
            pG.DrawLine(Pens.Black, 260, 40, 260, 80)
            pG.DrawLine(Pens.Black, 260, 40, 260 - X1, 40 + Y1)
            pG.DrawLine(Pens.Black, 260, 40, 260 + X1, 40 + Y1)
            pG.DrawLine(Pens.Black, 260 - X1, 60 - Y1, 260 + X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 260 - X1, 60 + Y1, 260 + X1, 60 - Y1)
            pG.DrawLine(Pens.Black, 260, 80, 260 - X1, 80 - Y1)
            pG.DrawLine(Pens.Black, 260, 80, 260 + X1, 80 - Y1)

            '初期水位移動量入力'
            pG.DrawLine(Pens.Black, 275, 60, 275, 150)
            pG.DrawLine(Pens.Black, 275, 60, 275 - X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 275, 60, 275 + X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 275, 150, 275 - X1, 150 - Y1)
            pG.DrawLine(Pens.Black, 275, 150, 275 + X1, 150 - Y1)
            '計画水位入力'
            pG.DrawLine(Pens.Black, 120, 125, 140, 125)
            pG.DrawLine(Pens.Black, 120, 60, 120, 125)
            pG.DrawLine(Pens.Black, 120, 60, 120 - X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 120, 60, 120 + X1, 60 + Y1)
            pG.DrawLine(Pens.Black, 120, 125, 120 - X1, 125 - Y1)
            pG.DrawLine(Pens.Black, 120, 125, 120 + X1, 125 - Y1)

            'GL寸法線'
            pG.DrawBezier(Pens.Black, 50, 60, 110, 70, 130, 100, 140, 120)
            pG.DrawBezier(Pens.Black, 240, 80, 190, 85, 175, 100, 160, 120)
            pG.DrawLine(Pens.Black, 240, 80, 290, 80)
            X1 = 4

            'SW短破線補助'
            pG.DrawLine(Pens.Black, 100, 60, 100 - X1, 60 - X1)
            pG.DrawLine(Pens.Black, 100 - X1, 60 - X1, 100 + X1, 60 - X1)
            pG.DrawLine(Pens.Black, 100 + X1, 60 - X1, 100, 60)
            pG.DrawLine(Pens.Black, 90, 65, 110, 65)
            pG.DrawLine(Pens.Black, 95, 70, 105, 70)
            '初期水位寸法線'
            pG.DrawLine(Pens.Black, 250, 80, 250 - X1, 80 - X1)
            pG.DrawLine(Pens.Black, 250 - X1, 80 - X1, 250 + X1, 80 - X1)
            pG.DrawLine(Pens.Black, 250 + X1, 80 - X1, 250, 80)
            pG.DrawLine(Pens.Black, 240, 85, 260, 85)
            pG.DrawLine(Pens.Black, 245, 90, 255, 90)

            '初期水位より下にある帯水層の層厚'
            pG.DrawLine(Pens.Black, 200, 120, 200, 150)
            pG.DrawLine(Pens.Black, 200, 120, 200 - X1, 120 + Y1)
            pG.DrawLine(Pens.Black, 200, 120, 200 + X1, 120 + Y1)
            pG.DrawLine(Pens.Black, 200, 150, 200 - X1, 150 - Y1)
            pG.DrawLine(Pens.Black, 200, 150, 200 + X1, 150 - Y1)

            '計画水位寸法線'
            pG.DrawLine(Pens.Black, 150, 125, 150 - X1, 125 - X1)
            pG.DrawLine(Pens.Black, 150 - X1, 125 - X1, 150 + X1, 125 - X1)
            pG.DrawLine(Pens.Black, 150 + X1, 125 - X1, 150, 125)
            pG.DrawLine(Pens.Black, 140, 125, 160, 125)
            pG.DrawLine(Pens.Black, 145, 130, 155, 130)
            ''文字列の表示''
            pG.DrawString("不圧地下水", Me.Font, ForeBrush, 30, 20)
            pG.DrawString("GL", Me.Font, ForeBrush, 240, 45)
            pG.DrawString("S", Me.Font, ForeBrush, 250, 65)
            pG.DrawString("H", Me.Font, ForeBrush, 265, 105)
            pG.DrawString("FL", Me.Font, ForeBrush, 180, 130)
            pG.DrawString("SW", Me.Font, ForeBrush, 100, 90)
            pG.DrawString("2Ro", Me.Font, ForeBrush, 138, 156)

        End If

        ' Only the brush, pen and Graphics created here are disposed; Pens.Black is a shared
        ' system pen.
        ForeBrush.Dispose()
        FetDraw.Dispose()
        pG.Dispose()
    End Sub
    ''' <summary>
    ''' Clears the upper boxes except TextBox511 and unchecks both radios; the layer boxes keep
    ''' their text.
    ''' </summary>
    Private Sub TextBoxCls()
        'テキストボックスの消去'

        TextBox501.Text = ""
        TextBox502.Text = ""
        TextBox512.Text = ""
        TextBox503.Text = ""
        TextBox504.Text = ""
        TextBox505.Text = ""
        TextBox506.Text = ""
        TextBox507.Text = ""
        TextBox508.Text = ""
        TextBox509.Text = ""
        TextBox510.Text = ""
        Radio501.Checked = False
        Radio502.Checked = False

    End Sub

    ''' <summary>
    ''' Called after a No at the confirmation; it clears the computed boxes TextBox502 and
    ''' TextBox508 and every layer box, while TextBox512 keeps the new T(18).
    ''' </summary>
    Private Sub TextBoxCls1()
        TextBox502.Text = ""
        TextBox508.Text = ""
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
    ''' Refresh repaints PictureBox501 at once, which erases anything drawn on it through
    ''' CreateGraphics.
    ''' </summary>
    Private Sub PictureBoxCls()
        PictureBox501.Refresh()
    End Sub

    Private Sub GroupBox503_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unchecking as well as on checking, so each handler assigns its mode
    ''' whichever way its button changed, and the last handler to run decides U(39).
    ''' </summary>
    Private Sub Radio501_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio501.CheckedChanged
        U(39) = 1
        PictureBox501.Refresh()
        GraphicsRedraw1()
    End Sub

    Private Sub Radio502_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio502.CheckedChanged
        U(39) = 2
        PictureBox501.Refresh()
        GraphicsRedraw1()

    End Sub
    ''' <summary>
    ''' Hook callback that Windows calls for CBT events on the UI thread while the hook is
    ''' installed. Every call recomputes LINE19 and LINE20, but only the first activation moves a
    ''' window and removes the hook, so windows opened later keep their default positions.
    ''' </summary>
    Private Function CBTProc(ByVal nCode As Int32, _
                         ByVal wParam As IntPtr, _
                         ByVal lParam As Int32) _
                      As Int32

        ' Writes the form's left, top and height to the console output on every call.
        Console.WriteLine(Me.Left)
        Console.WriteLine(Me.Top)
        Console.WriteLine(Me.Height)

        ' Target point in screen coordinates for the box's top-left corner: 210 pixels left of the
        ' form and halfway down it. A form at left 400, top 100 and height 600 places the box at
        ' 190, 400.
        LINE19 = Me.Left - 210
        LINE20 = Me.Top + Me.Height / 2

        'ダイアログの表示及びその2行下にある【いいえ】のボタン、用紙の左上の座標 
        On Error Resume Next
        ' For HCBT_ACTIVATE, wParam is the handle of the window about to be activated, here the
        ' message box.
        If nCode = HCBT_ACTIVATE Then
            Dim intWidth As Int32 = 700
            Dim intHeight As Int32 = 550
            ' With SWP_NOSIZE and SWP_NOZORDER, the 0, 0 size and the zero insert-after handle are
            ' ignored, and SWP_NOACTIVATE keeps SetWindowPos from activating the window itself.
            Dim lngResult As Int32 = SetWindowPos(wParam, _
                                    IntPtr.Zero, _
                                    LINE19, LINE20, _
                                    0, 0, _
                                    SWP_NOACTIVATE Or _
                                    SWP_NOSIZE Or _
                                    SWP_NOZORDER)

            ' Unhooking inside the callback means only this first activation is handled; resetting
            ' the field keeps it at 0 whenever no hook is installed.
            UnhookWindowsHookEx(intHookProcHandle)
            intHookProcHandle = 0
        End If
        ' Returning 0 lets the activation go ahead; On Error Resume Next skips any error raised
        ' above, so this return is still reached.
        CBTProc = 0
        On Error GoTo 0

    End Function


End Class
