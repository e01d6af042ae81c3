' Sets up and previews printed pages that carry an optional frame, a numbered dotted grid and a
' date stamp. Event handlers turn option groups on and off, choose the preview zoom, and copy the
' shared page settings in PPrintSetting into the print documents. After each settings change they
' call PageSet and Show, so the preview is rebuilt from the new values. PrintArea, GridLine and
' DateTime each draw onto a Graphics they are given. They read layout fields (frame origin and
' size, paper width, fonts, string formats) that they never assign themselves, so those fields
' must be filled before a page is drawn.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    '■共通
    Dim PPrintSetting As System.Drawing.Printing.PageSettings
    '■データ１
    Dim AXXX As Integer
    ''' <summary>
    ''' Together with AXXX, this holds the user's date offset in page units. DateTime reloads both
    ''' on every call from NumericUpDownAX/AY, or sets them to 0 when CheckBoxAS is off.
    ''' </summary>
    Dim AYYY As Integer
    ''' <summary>
    ''' XXTOP and YYTOP are the left and top of the printed frame, and XXWIDTH and YYHEIGHT are its
    ''' size. PrintArea, GridLine and DateTime all position their output from these four values.
    ''' </summary>
    Dim XXTOP As Integer
    Dim YYTOP As Integer
    Dim XXWIDTH As Integer
    Dim YYHEIGHT As Integer
    ''' <summary>
    ''' The right-hand date anchor is PAPERSIZEWIDTH minus XXBOTTOM. For example, a width of 827 and
    ''' XXBOTTOM of 40 put the anchor at x = 787 before the user offset is added.
    ''' </summary>
    Dim XXBOTTOM As Integer
    Dim PAPERSIZEWIDTH As Integer
    ''' <summary>
    ''' stringFormat02 is used for the right-side date positions and stringFormat03 for the
    ''' left-side ones. The underline and box geometry in DateTime is laid out to match each of
    ''' them.
    ''' </summary>
    Dim stringFormat02 As System.Drawing.StringFormat
    Dim stringFormat03 As System.Drawing.StringFormat
    ''' <summary>
    ''' FONTST draws the grid numbers, FONTAP sets the grid row height through a measured sample
    ''' line, and FONTA draws the date.
    ''' </summary>
    Dim FONTST As Font
    Dim FONTAP As Font
    Dim FONTA As Font
    ''' <summary>
    ''' NYYB and NXXB are the grid column width and row height. NYYA and NXXA first hold the line
    ''' count and are then reused as the loop counters in GridLine.
    ''' </summary>
    Dim NYYA As Integer
    Dim NYYB As Integer
    Dim NXXA As Integer
    Dim NXXB As Integer

    ''' <summary>
    ''' The preview control renders whichever print document is attached to it. The numbered
    ''' PrintDocument fields all receive the same PPrintSetting so that every output shares one
    ''' paper setup.
    ''' </summary>
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument5 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument6 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument7 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument8 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument9 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument10 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument11 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument12 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument13 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument14 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument15 As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Each of these checkboxes enables or disables the two group boxes holding its section's
    ''' options, so disabled sections cannot be edited.
    ''' </summary>
    Private Sub CheckBoxA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxA.CheckedChanged
        GroupBoxA.Enabled = CheckBoxA.Checked
        GroupBoxA2.Enabled = CheckBoxA.Checked
    End Sub
    Private Sub CheckBoxB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxB.CheckedChanged
        GroupBoxB.Enabled = CheckBoxB.Checked
        GroupBoxB2.Enabled = CheckBoxB.Checked
    End Sub
    Private Sub CheckBoxC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxC.CheckedChanged
        GroupBoxC.Enabled = CheckBoxC.Checked
        GroupBoxC2.Enabled = CheckBoxC.Checked
    End Sub
    ''' <summary>
    ''' The X/Y offset spinners for a section can be used only while its offset checkbox is ticked.
    ''' DateTime also treats the offset as 0 when the box is off.
    ''' </summary>
    Private Sub CheckBoxAS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAS.CheckedChanged
        NumericUpDownAX.Enabled = CheckBoxAS.Checked
        NumericUpDownAY.Enabled = CheckBoxAS.Checked
    End Sub
    Private Sub CheckBoxBS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBS.CheckedChanged
        NumericUpDownBX.Enabled = CheckBoxBS.Checked
        NumericUpDownBY.Enabled = CheckBoxBS.Checked
    End Sub
    Private Sub CheckBoxCS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCS.CheckedChanged
        NumericUpDownCX.Enabled = CheckBoxCS.Checked
        NumericUpDownCY.Enabled = CheckBoxCS.Checked
    End Sub
    ''' <summary>
    ''' Opening the list as soon as the combo box gets focus lets the user pick a value without
    ''' clicking the arrow.
    ''' </summary>
    Private Sub ComboBoxA1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxA1.Enter
        ComboBoxA1.DroppedDown = True
    End Sub
    Private Sub ComboBoxA2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxA2.Enter
        ComboBoxA2.DroppedDown = True
    End Sub
    Private Sub ComboBoxB1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxB1.Enter
        ComboBoxB1.DroppedDown = True
    End Sub
    Private Sub ComboBoxB2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxB2.Enter
        ComboBoxB2.DroppedDown = True
    End Sub
    Private Sub ComboBoxC_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxC.Enter
        ComboBoxC.DroppedDown = True
    End Sub
    Private Sub ComboBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.Enter
        ComboBox6.DroppedDown = True
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
    ''' <summary>
    ''' PageSet has to run before InvalidatePreview, so the regenerated preview is drawn with the
    ''' recalculated layout rather than the old one.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        PageSet()
        PrintPreviewControl1.InvalidatePreview()
    End Sub

    ''' <summary>
    ''' The dialog is given PPrintSetting so that it opens on the current paper setup and edits that
    ''' settings object.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            PageSetupDialog1.PageSettings = PPrintSetting '現在の用紙の設定をダイアログ表示前に反映する
            ' The dialog result is not checked, so the second block below runs whether the user
            ' confirms or cancels.
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' This step sits in its own Try, so an error from the dialog still lets the documents take
        ' the settings and the layout be rebuilt.
        Try
            PrintDocument1.DefaultPageSettings = PPrintSetting
            PrintDocument23.DefaultPageSettings = PPrintSetting
            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the form itself reapplies the page settings to the first documents and rebuilds the
    ''' layout in the same way as ButtonA.
    ''' </summary>
    Private Sub GOPRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Try
            PrintDocument1.DefaultPageSettings = PPrintSetting
            PrintDocument23.DefaultPageSettings = PPrintSetting
            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        Try
            PrintDocument1.DefaultPageSettings = PPrintSetting
            PrintDocument23.DefaultPageSettings = PPrintSetting
            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every print document gets PPrintSetting before PageSet runs, so all of them print with one
    ''' paper size and orientation.
    ''' </summary>
    Private Sub ButtonB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB.Click
        Try
            PrintDocument1.DefaultPageSettings = PPrintSetting
            PrintDocument23.DefaultPageSettings = PPrintSetting
            PrintDocument2.DefaultPageSettings = PPrintSetting
            PrintDocument3.DefaultPageSettings = PPrintSetting
            PrintDocument4.DefaultPageSettings = PPrintSetting
            PrintDocument25.DefaultPageSettings = PPrintSetting
            PrintDocument5.DefaultPageSettings = PPrintSetting
            PrintDocument6.DefaultPageSettings = PPrintSetting
            PrintDocument7.DefaultPageSettings = PPrintSetting
            PrintDocument24.DefaultPageSettings = PPrintSetting
            PrintDocument8.DefaultPageSettings = PPrintSetting
            PrintDocument9.DefaultPageSettings = PPrintSetting
            PrintDocument10.DefaultPageSettings = PPrintSetting
            PrintDocument11.DefaultPageSettings = PPrintSetting
            PrintDocument12.DefaultPageSettings = PPrintSetting
            PrintDocument13.DefaultPageSettings = PPrintSetting
            PrintDocument14.DefaultPageSettings = PPrintSetting
            PrintDocument15.DefaultPageSettings = PPrintSetting
            PrintDocument16.DefaultPageSettings = PPrintSetting
            PrintDocument17.DefaultPageSettings = PPrintSetting
            PrintDocument18.DefaultPageSettings = PPrintSetting
            PrintDocument19.DefaultPageSettings = PPrintSetting
            PrintDocument20.DefaultPageSettings = PPrintSetting
            PrintDocument21.DefaultPageSettings = PPrintSetting
            PrintDocument22.DefaultPageSettings = PPrintSetting
            PrintDocument26.DefaultPageSettings = PPrintSetting
            PrintDocument32.DefaultPageSettings = PPrintSetting
            PrintDocument27.DefaultPageSettings = PPrintSetting
            PrintDocument28.DefaultPageSettings = PPrintSetting
            PrintDocument29.DefaultPageSettings = PPrintSetting
            PrintDocument33.DefaultPageSettings = PPrintSetting
            PrintDocument30.DefaultPageSettings = PPrintSetting
            PrintDocument34.DefaultPageSettings = PPrintSetting
            PrintDocument31.DefaultPageSettings = PPrintSetting
            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click

        ' This file write has its own Try, so an error here shows a message box and the page
        ' settings below still run.
        filenum = FreeFile()
        'ファイルオープン
        FileOpen(filenum, savefile, OpenMode.Random)
        ' The company name is written as record number 800 of the random-access save file. The
        ' Finally closes the file handle whether or not the write succeeds.
        Try
            ComName = TextBoxC.Text
            FilePut(filenum, ComName, 800)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            'ファイルクローズ
            FileClose(filenum)
        End Try

        ' This propagation matches ButtonB. It runs after the file is closed, so a save error does
        ' not stop the preview from refreshing.
        Try
            PrintDocument1.DefaultPageSettings = PPrintSetting
            PrintDocument23.DefaultPageSettings = PPrintSetting
            PrintDocument2.DefaultPageSettings = PPrintSetting
            PrintDocument3.DefaultPageSettings = PPrintSetting
            PrintDocument4.DefaultPageSettings = PPrintSetting
            PrintDocument25.DefaultPageSettings = PPrintSetting
            PrintDocument5.DefaultPageSettings = PPrintSetting
            PrintDocument6.DefaultPageSettings = PPrintSetting
            PrintDocument7.DefaultPageSettings = PPrintSetting
            PrintDocument24.DefaultPageSettings = PPrintSetting
            PrintDocument8.DefaultPageSettings = PPrintSetting
            PrintDocument9.DefaultPageSettings = PPrintSetting
            PrintDocument10.DefaultPageSettings = PPrintSetting
            PrintDocument11.DefaultPageSettings = PPrintSetting
            PrintDocument12.DefaultPageSettings = PPrintSetting
            PrintDocument13.DefaultPageSettings = PPrintSetting
            PrintDocument14.DefaultPageSettings = PPrintSetting
            PrintDocument15.DefaultPageSettings = PPrintSetting
            PrintDocument16.DefaultPageSettings = PPrintSetting
            PrintDocument17.DefaultPageSettings = PPrintSetting
            PrintDocument18.DefaultPageSettings = PPrintSetting
            PrintDocument19.DefaultPageSettings = PPrintSetting
            PrintDocument20.DefaultPageSettings = PPrintSetting
            PrintDocument21.DefaultPageSettings = PPrintSetting
            PrintDocument22.DefaultPageSettings = PPrintSetting
            PrintDocument26.DefaultPageSettings = PPrintSetting
            PrintDocument32.DefaultPageSettings = PPrintSetting
            PrintDocument27.DefaultPageSettings = PPrintSetting
            PrintDocument28.DefaultPageSettings = PPrintSetting
            PrintDocument29.DefaultPageSettings = PPrintSetting
            PrintDocument33.DefaultPageSettings = PPrintSetting
            PrintDocument30.DefaultPageSettings = PPrintSetting
            PrintDocument34.DefaultPageSettings = PPrintSetting
            PrintDocument31.DefaultPageSettings = PPrintSetting
            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The cases compare the exact combo text, including the leading space on two-digit
    ''' percentages. For example, " 75%" gives Zoom 0.75, while "75%" without the space matches no
    ''' case and leaves the zoom unchanged. "自動" switches back to automatic fitting.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Select Case ComboBox6.Text
            Case "自動"
                PrintPreviewControl1.AutoZoom = True
            Case "500%"
                ' AutoZoom has to be turned off first, otherwise the fixed Zoom value would not
                ' stay in effect.
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 5
            Case "200%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 2
            Case "150%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 1.5
            Case "100%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 1.0
            Case " 75%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 0.75
            Case " 50%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 0.5
            Case " 25%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 0.25
            Case " 10%"
                PrintPreviewControl1.AutoZoom = False
                PrintPreviewControl1.Zoom = 0.1
        End Select
    End Sub

    ''' <summary>
    ''' The font dialog and the rebuild are in separate Try blocks, so a dialog failure still lets
    ''' PageSet and Show run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            FontDialog1.ShowEffects = True
            FontDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The frame is drawn only when WAKUSEN equals 1, using the same origin and size that the grid
    ''' and date positions are based on.
    ''' </summary>
    Private Sub PrintArea(ByVal PA As System.Drawing.Graphics)
        With PA
            If WAKUSEN = 1 Then
                .DrawRectangle(Pens.Black, XXTOP, YYTOP, XXWIDTH, YYHEIGHT)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Vertical lines are placed every 20 units across the frame width, and horizontal lines every
    ''' measured text-line height down the frame. Each line gets its index as a small label outside
    ''' the frame.
    ''' </summary>
    Private Sub GridLine(ByVal GL As System.Drawing.Graphics)

        With GL
            Dim drawPEN As Pen = New Pen(Color.Black)
            drawPEN.Width = 0.2F                             '線幅
            ' A 0.2-wide dotted pen keeps the grid faint next to the printed content. It is
            ' disposed at the end because it is created on every call.
            drawPEN.DashStyle = Drawing2D.DashStyle.Dot

            NYYB = 20
            '横罫線
            NYYA = Format(XXWIDTH / NYYB, "##0")
            ' VB evaluates the To bound once before the loop starts, so reusing NYYA as both the
            ' bound and the counter still runs from 0 to the computed count.
            For NYYA = 0 To NYYA
                .DrawLine(drawPEN, NYYA * NYYB + XXTOP, YYTOP, NYYA * NYYB + XXTOP, YYTOP + YYHEIGHT)
                ' Column labels sit one text height above the frame top, offset from each line by
                ' about half a column.
                .DrawString(NYYA, FONTST, Brushes.Black, NYYA * NYYB + XXTOP + (NYYB / 2) - (.MeasureString(NYYA, FONTST).Height / 2), YYTOP - (.MeasureString(NYYA, FONTST).Height))
            Next

            '縦罫線
            NXXB = Format(.MeasureString("対数らせんの計算", FONTAP).Height, "##0")
            ' For example, YYHEIGHT 1000 with a measured row height of 20 gives 50 rows, so
            ' horizontal lines are drawn at YYTOP + 0 through YYTOP + 1000.
            NXXA = Format(YYHEIGHT / NXXB, "##0")
            For NXXA = 0 To NXXA
                .DrawLine(drawPEN, XXTOP, NXXA * NXXB + YYTOP, XXTOP + XXWIDTH, NXXA * NXXB + YYTOP)
                ' Row labels are placed so that they end at the frame's left edge, by subtracting
                ' their measured width from XXTOP.
                .DrawString(NXXA, FONTST, Brushes.Black, XXTOP - .MeasureString(NXXA, FONTST).Width,
                            NXXA * NXXB + YYTOP + (NXXB / 2) - (.MeasureString(NXXA, FONTST).Height / 2))
            Next
            drawPEN.Dispose()
        End With

    End Sub
    ''' <summary>
    ''' The date stamp is positioned from the frame and the optional user offset, formatted, and
    ''' then drawn with an optional underline and box. Nothing is drawn unless CheckBoxA is ticked.
    ''' </summary>
    Private Sub DateTime(ByVal DT As System.Drawing.Graphics)
        With DT
            Dim DateStr As String
            ' Each position case writes its own pair of slots in this array. Only one case runs
            ' per call, so the slots never conflict.
            Dim AHYOKIJI(9) As Integer
            If CheckBoxAS.Checked Then
                ' Assigning the spinner text to an Integer converts it implicitly, so fractional
                ' spinner values are rounded.
                AXXX = NumericUpDownAX.Text
                AYYY = NumericUpDownAY.Text
            Else
                AXXX = 0
                AYYY = 0
            End If

            If CheckBoxA.Checked Then
                ' An empty position selection is handled exactly like "右上": both anchor at the
                ' right-hand position above the frame.
                Select Case ComboBoxA2.Text
                    Case ""
                        AHYOKIJI(0) = PAPERSIZEWIDTH - XXBOTTOM + AXXX
                        ' The date is raised three measured text heights above the frame top. With
                        ' a text height of 15 and YYTOP 100 that gives y = 55, before AYYY is
                        ' added.
                        AHYOKIJI(1) = YYTOP - (.MeasureString(DateTimePickerA.Value, FONTA).Height * 3) + AYYY
                        ' If the format combo is empty, a fixed year-month-day pattern is used.
                        ' Otherwise the combo text itself is used as the format pattern.
                        If ComboBoxA1.Text = "" Then
                            DateStr = Format(DateTimePickerA.Value, "yyyy年M月d日")
                        Else
                            DateStr = Format(DateTimePickerA.Value, ComboBoxA1.Text)
                        End If
                        .DrawString(DateStr, FONTA, Brushes.Black, AHYOKIJI(0), AHYOKIJI(1), stringFormat02)
                        If CheckBoxAU.Checked Then
                            ' The underline runs from the anchor minus the text width to the
                            ' anchor, one text height below the top. This places it as if the text
                            ' ends at the anchor.
                            .DrawLine(Pens.Black, AHYOKIJI(0) - .MeasureString(DateStr, FONTA).Width, AHYOKIJI(1) + .MeasureString(DateStr, FONTA).Height, AHYOKIJI(0), AHYOKIJI(1) + .MeasureString(DateStr, FONTA).Height)
                        End If
                        If CheckBoxAB.Checked Then
                            ' The box uses the same left edge and the measured text size, so it
                            ' encloses the date as laid out for a right-anchored string.
                            .DrawRectangle(Pens.Black, AHYOKIJI(0) - .MeasureString(DateStr, FONTA).Width, AHYOKIJI(1), .MeasureString(DateStr, FONTA).Width, .MeasureString(DateStr, FONTA).Height)
                        End If

                    Case "右上"
                        AHYOKIJI(2) = PAPERSIZEWIDTH - XXBOTTOM + AXXX
                        AHYOKIJI(3) = YYTOP - (.MeasureString(DateTimePickerA.Value, FONTA).Height * 3) + AYYY
                        If ComboBoxA1.Text = "" Then
                            DateStr = Format(DateTimePickerA.Value, "yyyy年M月d日")
                        Else
                            DateStr = Format(DateTimePickerA.Value, ComboBoxA1.Text)
                        End If
                        .DrawString(DateStr, FONTA, Brushes.Black, AHYOKIJI(2), AHYOKIJI(3), stringFormat02)
                        If CheckBoxAU.Checked Then
                            .DrawLine(Pens.Black, AHYOKIJI(2) - .MeasureString(DateStr, FONTA).Width, AHYOKIJI(3) + .MeasureString(DateStr, FONTA).Height, AHYOKIJI(2), AHYOKIJI(3) + .MeasureString(DateStr, FONTA).Height)
                        End If
                        If CheckBoxAB.Checked Then
                            .DrawRectangle(Pens.Black, AHYOKIJI(2) - .MeasureString(DateStr, FONTA).Width, AHYOKIJI(3), .MeasureString(DateStr, FONTA).Width, .MeasureString(DateStr, FONTA).Height)
                        End If

                    Case "左上"
                        ' Left positions anchor at the frame's left edge and use stringFormat03.
                        ' Their underline and box therefore extend rightward from the anchor
                        ' instead of leftward.
                        AHYOKIJI(4) = XXTOP + AXXX
                        AHYOKIJI(5) = YYTOP - (.MeasureString(DateTimePickerA.Value, FONTA).Height * 3) + AYYY
                        If ComboBoxA1.Text = "" Then
                            DateStr = Format(DateTimePickerA.Value, "yyyy年M月d日")
                        Else
                            DateStr = Format(DateTimePickerA.Value, ComboBoxA1.Text)
                        End If
                        .DrawString(DateStr, FONTA, Brushes.Black, AHYOKIJI(4), AHYOKIJI(5), stringFormat03)
                        If CheckBoxAU.Checked Then
                            .DrawLine(Pens.Black, AHYOKIJI(4), AHYOKIJI(5) + .MeasureString(DateStr, FONTA).Height, AHYOKIJI(4) + .MeasureString(DateStr, FONTA).Width, AHYOKIJI(5) + .MeasureString(DateStr, FONTA).Height)
                        End If
                        If CheckBoxAB.Checked Then
                            .DrawRectangle(Pens.Black, AHYOKIJI(4), AHYOKIJI(5), .MeasureString(DateStr, FONTA).Width, .MeasureString(DateStr, FONTA).Height)
                        End If

                    Case "右下"
                        AHYOKIJI(6) = PAPERSIZEWIDTH - XXBOTTOM + AXXX
                        ' The bottom positions sit three text heights below the frame bottom,
                        ' which is YYTOP + YYHEIGHT. For example, with YYTOP 100, height 1000 and
                        ' a text height of 15, y = 1145.
                        AHYOKIJI(7) = YYTOP + YYHEIGHT + (.MeasureString(DateTimePickerA.Value, FONTA).Height * 3) + AYYY
                        If ComboBoxA1.Text = "" Then
                            DateStr = Format(DateTimePickerA.Value, "yyyy年M月d日")
                        Else
                            DateStr = Format(DateTimePickerA.Value, ComboBoxA1.Text)
                        End If
                        .DrawString(DateStr, FONTA, Brushes.Black, AHYOKIJI(6), AHYOKIJI(7), stringFormat02)
                        If CheckBoxAU.Checked Then
                            .DrawLine(Pens.Black, AHYOKIJI(6) - .MeasureString(DateStr, FONTA).Width, AHYOKIJI(7) + .MeasureString(DateStr, FONTA).Height, AHYOKIJI(6), AHYOKIJI(7) + .MeasureString(DateStr, FONTA).Height)
                        End If
                        If CheckBoxAB.Checked Then
                            .DrawRectangle(Pens.Black, AHYOKIJI(6) - .MeasureString(DateStr, FONTA).Width, AHYOKIJI(7), .MeasureString(DateStr, FONTA).Width, .MeasureString(DateStr, FONTA).Height)
                        End If

                    Case "左下"
                        ' This is the left anchor at the frame's left edge, combined with the
                        ' lower vertical placement used by "右下".
                        AHYOKIJI(8) = XXTOP + AXXX
                        AHYOKIJI(9) = YYTOP + YYHEIGHT + (.MeasureString(DateTimePickerA.Value, FONTA).Height * 3) + AYYY
                        If ComboBoxA1.Text = "" Then
                            DateStr = Format(DateTimePickerA.Value, "yyyy年M月d日")
                        Else
                            DateStr = Format(DateTimePickerA.Value, ComboBoxA1.Text)
                        End If
                        .DrawString(DateStr, FONTA, Brushes.Black, AHYOKIJI(8), AHYOKIJI(9), stringFormat03)
                        If CheckBoxAU.Checked Then
                            .DrawLine(Pens.Black, AHYOKIJI(8), AHYOKIJI(9) + .MeasureString(DateStr, FONTA).Height, AHYOKIJI(8) + .MeasureString(DateStr, FONTA).Width, AHYOKIJI(9) + .MeasureString(DateStr, FONTA).Height)
                        End If
                        If CheckBoxAB.Checked Then
                            .DrawRectangle(Pens.Black, AHYOKIJI(8), AHYOKIJI(9), .MeasureString(DateStr, FONTA).Width, .MeasureString(DateStr, FONTA).Height)
                        End If
                End Select
            End If
        End With
    End Sub

End Class
