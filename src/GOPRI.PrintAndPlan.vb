' Prints and previews a multi-page calculation report, and draws the plan view, well and point
' markers, the planned drainage position, the section layout and a water-level table.
' PageDocuments builds the ordered page list from JRP and the SE flags. Button1_Click prints that
' same sequence, setting BPNON to each page's 1-based position before its Print. PageSet uses the
' list to choose the previewed page from NumericUpDown1, and it also prepares the shared page
' settings, string formats, fonts and frame. The plan routines share one transform: GraphicsCALC
' fixes SSCALE from the outline's largest coordinates, PLAN calls it, and WELL, CENTER and POINT
' map through PLANX, PLANY and SSCALE without recomputing it. GraphicsCALCSUII fills VIEWX and
' VIEWY with fixed and scaled positions from SVIEW, and SUIIHYOU draws a table grid from LINEX and
' LINEY.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form


#Region " Windows フォーム デザイナで生成されたコード "

    '****** 印刷 *****
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Under Mono the preview leaves its own controller on each document it has shown, so
        ' Print would go to the preview instead of the printer.
        For Each P As System.Drawing.Printing.PrintDocument In PageDocuments()
            ' Every document the report can print for the current JRP and SE is reset here,
            ' because PageDocuments returns exactly the sequence printed below.
            P.PrintController = New System.Drawing.Printing.StandardPrintController
        Next
        ' Only this first page sits in a Try; if it throws, the message about an unconnected
        ' printer is shown and Exit Sub stops the run, so none of the later pages is sent.
        Try
            ' BPNON receives each page's 1-based position in PageDocuments before its Print, the
            ' same number PageSet assigns when that page is previewed, so print and preview share
            ' one numbering.
            BPNON = 1
            PrintDocument1.Print()          '作図データプリント
        Catch
            MsgBox("ErrorNo=999" & vbCrLf & "プリンターの電源が入っていないか接続されていません", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Numbering continues without gaps, so every optional page shifts all later BPNON values
        ' by one.
        BPNON = 2
        PrintDocument23.Print()
        BPNON = 3
        PrintDocument2.Print()          '基本条件
        BPNON = 4
        PrintDocument3.Print()          'GR-1  計算結果
        ' JRP 3 and 6 add PrintDocument4 as page 5, pushing PrintDocument25, 5, 6 and 7 to pages 6
        ' to 9; the other layouts put them at 5 to 8.
        If JRP = 3 Or JRP = 6 Then      '非定常時の印刷
            BPNON = 5
            PrintDocument4.Print()      'GR-2  計算結果
            BPNON = 6
            PrintDocument25.Print()
            BPNON = 7
            PrintDocument5.Print()      'GR-3  計算結果
            BPNON = 8
            PrintDocument6.Print()      'GR-4  計算結果
            BPNON = 9
            PrintDocument7.Print()      'GR-5  計算結果
        Else                            '定常時の印刷
            BPNON = 5
            PrintDocument25.Print()
            BPNON = 6
            PrintDocument5.Print()      'GR-4  計算結果
            BPNON = 7
            PrintDocument6.Print()      'GR-5  計算結果
            BPNON = 8
            PrintDocument7.Print()      'GR-5  計算結果
        End If
        ' Each JRP branch prints the GS block with its own numbering. JRP 4 to 6 insert
        ' PrintDocument24 first, JRP 3 and 6 add PrintDocument20 and 21, and every layout except
        ' JRP 1 and 4 adds PrintDocument22. Example for JRP 1: the block starts at 9, after the
        ' eight opening pages, and ends with PrintDocument18 as page 20.
        If JRP = 1 Then
            BPNON = 9
            PrintDocument8.Print()      'GS-1  計算結果
            BPNON = 10
            PrintDocument19.Print()
            BPNON = 11
            PrintDocument9.Print()      'GS-2  計算結果
            BPNON = 12
            PrintDocument10.Print()     'GS-3  計算結果
            BPNON = 13
            PrintDocument11.Print()     'GS-4  計算結果
            BPNON = 14
            PrintDocument12.Print()     'GS-5  計算結果
            BPNON = 15
            PrintDocument13.Print()     'GS-6  計算結果
            BPNON = 16
            PrintDocument14.Print()     'GS-3  計算結果
            BPNON = 17
            PrintDocument15.Print()     'GS-8  計算結果
            BPNON = 18
            PrintDocument16.Print()     'GS-9  計算結果
            BPNON = 19
            PrintDocument17.Print()     'GS-10  計算結果
            BPNON = 20
            PrintDocument18.Print()     'GS-11  計算結果
            ' SE(0)=1 appends the screening pages; when SE(6)+SE(7) is zero, PrintDocument28 is
            ' skipped and the last five pages move up one, so JRP 1 ends at 28 instead of 29.
            If SE(0) = 1 Then           '対象物スクリーニング
                BPNON = 21
                PrintDocument26.Print()     '地盤条件データ
                BPNON = 22
                PrintDocument32.Print()     '地盤設定位置CHECK
                BPNON = 23
                PrintDocument27.Print()     'スクリレベルデータ
                If SE(6) + SE(7) = 0 Then   '影響半径と仮想井戸の半径
                    BPNON = 24
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 25
                    PrintDocument33.Print()
                    BPNON = 26
                    PrintDocument30.Print() '平面図
                    BPNON = 27
                    PrintDocument34.Print()
                    BPNON = 28
                    PrintDocument31.Print() '断面図
                Else
                    BPNON = 24
                    PrintDocument28.Print() '断面作図パラメーター
                    BPNON = 25
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 26
                    PrintDocument33.Print()
                    BPNON = 27
                    PrintDocument30.Print() '平面図
                    BPNON = 28
                    PrintDocument34.Print()
                    BPNON = 29
                    PrintDocument31.Print() '断面図
                End If
            End If
        ElseIf JRP = 2 Then
            BPNON = 9
            PrintDocument8.Print()      'GS-1  計算結果
            BPNON = 10
            PrintDocument19.Print()
            BPNON = 11
            PrintDocument9.Print()      'GS-2  計算結果
            BPNON = 12
            PrintDocument10.Print()     'GS-3  計算結果
            BPNON = 13
            PrintDocument11.Print()     'GS-4  計算結果
            BPNON = 14
            PrintDocument12.Print()     'GS-5  計算結果
            BPNON = 15
            PrintDocument13.Print()     'GS-6  計算結果
            BPNON = 16
            PrintDocument14.Print()     'GS-3  計算結果
            BPNON = 17
            PrintDocument15.Print()     'GS-8  計算結果
            BPNON = 18
            PrintDocument22.Print()
            BPNON = 19
            PrintDocument16.Print()     'GS-9  計算結果
            BPNON = 20
            PrintDocument17.Print()     'GS-10  計算結果
            BPNON = 21
            PrintDocument18.Print()     'GS-11  計算結果
            If SE(0) = 1 Then           '対象物スクリーニング
                BPNON = 22
                PrintDocument26.Print()     '地盤条件データ
                BPNON = 23
                PrintDocument32.Print()     '地盤設定位置CHECK
                BPNON = 24
                PrintDocument27.Print()     'スクリレベルデータ
                If SE(6) + SE(7) = 0 Then   '影響半径と仮想井戸の半径
                    BPNON = 25
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 26
                    PrintDocument33.Print()
                    BPNON = 27
                    PrintDocument30.Print() '平面図
                    BPNON = 28
                    PrintDocument34.Print()
                    BPNON = 29
                    PrintDocument31.Print() '断面図
                Else
                    BPNON = 25
                    PrintDocument28.Print() '断面作図パラメーター
                    BPNON = 26
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 27
                    PrintDocument33.Print()
                    BPNON = 28
                    PrintDocument30.Print() '平面図
                    BPNON = 29
                    PrintDocument34.Print()
                    BPNON = 30
                    PrintDocument31.Print() '断面図
                End If
            End If
        ElseIf JRP = 3 Then
            BPNON = 10
            PrintDocument8.Print()      'GS-1  計算結果
            BPNON = 11
            PrintDocument19.Print()
            BPNON = 12
            PrintDocument9.Print()      'GS-2  計算結果
            BPNON = 13
            PrintDocument10.Print()     'GS-3  計算結果
            BPNON = 14
            PrintDocument11.Print()     'GS-4  計算結果
            BPNON = 15
            PrintDocument12.Print()     'GS-5  計算結果
            BPNON = 16
            PrintDocument20.Print()
            BPNON = 17
            PrintDocument13.Print()     'GS-6  計算結果
            BPNON = 18
            PrintDocument21.Print()
            BPNON = 19
            PrintDocument14.Print()     'GS-3  計算結果
            BPNON = 20
            PrintDocument15.Print()     'GS-8  計算結果
            BPNON = 21
            PrintDocument22.Print()
            BPNON = 22
            PrintDocument16.Print()     'GS-9  計算結果
            BPNON = 23
            PrintDocument17.Print()     'GS-10  計算結果
            BPNON = 24
            PrintDocument18.Print()     'GS-11  計算結果
            If SE(0) = 1 Then           '対象物スクリーニング
                BPNON = 25
                PrintDocument26.Print()     '地盤条件データ
                BPNON = 26
                PrintDocument32.Print()     '地盤設定位置CHECK
                BPNON = 27
                PrintDocument27.Print()     'スクリレベルデータ
                If SE(6) + SE(7) = 0 Then   '影響半径と仮想井戸の半径
                    BPNON = 28
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 29
                    PrintDocument33.Print()
                    BPNON = 30
                    PrintDocument30.Print() '平面図
                    BPNON = 31
                    PrintDocument34.Print()
                    BPNON = 32
                    PrintDocument31.Print() '断面図
                Else
                    BPNON = 28
                    PrintDocument28.Print() '断面作図パラメーター
                    BPNON = 29
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 30
                    PrintDocument33.Print()
                    BPNON = 31
                    PrintDocument30.Print() '平面図
                    BPNON = 32
                    PrintDocument34.Print()
                    BPNON = 33
                    PrintDocument31.Print() '断面図
                End If
            End If
        ElseIf JRP = 4 Then
            BPNON = 9
            PrintDocument24.Print()     '基本作図データ
            BPNON = 10
            PrintDocument8.Print()      'GS-1  計算結果
            BPNON = 11
            PrintDocument19.Print()
            BPNON = 12
            PrintDocument9.Print()      'GS-2  計算結果
            BPNON = 13
            PrintDocument10.Print()     'GS-3  計算結果
            BPNON = 14
            PrintDocument11.Print()     'GS-4  計算結果
            BPNON = 15
            PrintDocument12.Print()     'GS-5  計算結果
            BPNON = 16
            PrintDocument13.Print()     'GS-6  計算結果
            BPNON = 17
            PrintDocument14.Print()     'GS-3  計算結果
            BPNON = 18
            PrintDocument15.Print()     'GS-8  計算結果
            BPNON = 19
            PrintDocument16.Print()     'GS-9  計算結果
            BPNON = 20
            PrintDocument17.Print()     'GS-10  計算結果
            BPNON = 21
            PrintDocument18.Print()     'GS-11  計算結果
            If SE(0) = 1 Then           '対象物スクリーニング
                BPNON = 22
                PrintDocument26.Print()     '地盤条件データ
                BPNON = 23
                PrintDocument32.Print()     '地盤設定位置CHECK
                BPNON = 24
                PrintDocument27.Print()     'スクリレベルデータ
                If SE(6) + SE(7) = 0 Then   '影響半径と仮想井戸の半径
                    BPNON = 25
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 26
                    PrintDocument33.Print()
                    BPNON = 27
                    PrintDocument30.Print() '平面図
                    BPNON = 28
                    PrintDocument34.Print()
                    BPNON = 29
                    PrintDocument31.Print() '断面図
                Else
                    BPNON = 25
                    PrintDocument28.Print() '断面作図パラメーター
                    BPNON = 26
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 27
                    PrintDocument33.Print()
                    BPNON = 28
                    PrintDocument30.Print() '平面図
                    BPNON = 29
                    PrintDocument34.Print()
                    BPNON = 30
                    PrintDocument31.Print() '断面図
                End If
            End If
        ElseIf JRP = 5 Then
            BPNON = 9
            PrintDocument24.Print()     '基本作図データ
            BPNON = 10
            PrintDocument8.Print()      'GS-1  計算結果
            BPNON = 11
            PrintDocument19.Print()
            BPNON = 12
            PrintDocument9.Print()      'GS-2  計算結果
            BPNON = 13
            PrintDocument10.Print()     'GS-3  計算結果
            BPNON = 14
            PrintDocument11.Print()     'GS-4  計算結果
            BPNON = 15
            PrintDocument12.Print()     'GS-5  計算結果
            BPNON = 16
            PrintDocument13.Print()     'GS-6  計算結果
            BPNON = 17
            PrintDocument14.Print()     'GS-3  計算結果
            BPNON = 18
            PrintDocument15.Print()     'GS-8  計算結果
            BPNON = 19
            PrintDocument22.Print()
            BPNON = 20
            PrintDocument16.Print()     'GS-9  計算結果
            BPNON = 21
            PrintDocument17.Print()     'GS-10  計算結果
            BPNON = 22
            PrintDocument18.Print()     'GS-11  計算結果
            If SE(0) = 1 Then           '対象物スクリーニング
                BPNON = 23
                PrintDocument26.Print()     '地盤条件データ
                BPNON = 24
                PrintDocument32.Print()     '地盤設定位置CHECK
                BPNON = 25
                PrintDocument27.Print()     'スクリレベルデータ
                If SE(6) + SE(7) = 0 Then   '影響半径と仮想井戸の半径
                    BPNON = 26
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 27
                    PrintDocument33.Print()
                    BPNON = 28
                    PrintDocument30.Print() '平面図
                    BPNON = 29
                    PrintDocument34.Print()
                    BPNON = 30
                    PrintDocument31.Print() '断面図
                Else
                    BPNON = 26
                    PrintDocument28.Print() '断面作図パラメーター
                    BPNON = 27
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 28
                    PrintDocument33.Print()
                    BPNON = 29
                    PrintDocument30.Print() '平面図
                    BPNON = 30
                    PrintDocument34.Print()
                    BPNON = 31
                    PrintDocument31.Print() '断面図
                End If
            End If
        ElseIf JRP = 6 Then
            BPNON = 10
            PrintDocument24.Print()     '基本作図データ
            BPNON = 11
            PrintDocument8.Print()      'GS-1  計算結果
            BPNON = 12
            PrintDocument19.Print()
            BPNON = 13
            PrintDocument9.Print()      'GS-2  計算結果
            BPNON = 14
            PrintDocument10.Print()     'GS-3  計算結果
            BPNON = 15
            PrintDocument11.Print()     'GS-4  計算結果
            BPNON = 16
            PrintDocument12.Print()     'GS-5  計算結果
            BPNON = 17
            PrintDocument20.Print()
            BPNON = 18
            PrintDocument13.Print()     'GS-6  計算結果
            BPNON = 19
            PrintDocument21.Print()
            BPNON = 20
            PrintDocument14.Print()     'GS-3  計算結果
            BPNON = 21
            PrintDocument15.Print()     'GS-8  計算結果
            BPNON = 22
            PrintDocument22.Print()
            BPNON = 23
            PrintDocument16.Print()     'GS-9  計算結果
            BPNON = 24
            PrintDocument17.Print()     'GS-10  計算結果
            BPNON = 25
            PrintDocument18.Print()     'GS-11  計算結果
            If SE(0) = 1 Then           '対象物スクリーニング
                BPNON = 26
                PrintDocument26.Print()     '地盤条件データ
                BPNON = 27
                PrintDocument32.Print()     '地盤設定位置CHECK
                BPNON = 28
                PrintDocument27.Print()     'スクリレベルデータ
                If SE(6) + SE(7) = 0 Then   '影響半径と仮想井戸の半径
                    BPNON = 29
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 30
                    PrintDocument33.Print()
                    BPNON = 31
                    PrintDocument30.Print() '平面図
                    BPNON = 32
                    PrintDocument34.Print()
                    BPNON = 33
                    PrintDocument31.Print() '断面図
                Else
                    BPNON = 29
                    PrintDocument28.Print() '断面作図パラメーター
                    BPNON = 30
                    PrintDocument29.Print() '水位低下結果
                    BPNON = 31
                    PrintDocument33.Print()
                    BPNON = 32
                    PrintDocument30.Print() '平面図
                    BPNON = 33
                    PrintDocument34.Print()
                    BPNON = 34
                    PrintDocument31.Print() '断面図
                End If
            End If
        End If
    End Sub

    '****** プレビューページの印刷 *****
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' PageSet runs first so that the previewed document, BPNON, fonts and frame reflect the
        ' current NumericUpDown1 page before printing.
        PageSet()
        Try
            ' Only the document shown in the preview is printed; if NumericUpDown1 was out of
            ' range, PageSet kept the earlier document and that one prints. As in Button1_Click, a
            ' StandardPrintController replaces whatever controller the preview installed.
            PrintPreviewControl1.Document.PrintController = New System.Drawing.Printing.StandardPrintController
            PrintPreviewControl1.Document.Print()
        Catch
            MsgBox("ErrorNo=999" & vbCrLf & "プリンターの電源が入っていないか接続されていません", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The pages of the report in the order Button1_Click prints them for the layout JRP.
    ''' </summary>
    Private Function PageDocuments() As List(Of System.Drawing.Printing.PrintDocument)
        ' Builds the list in print order; an item's index plus one is the BPNON value
        ' Button1_Click uses for it. Example: JRP=1 with SE(0)=0 gives 4+4+6+1+2+3 = 20 documents,
        ' matching the last BPNON of 20 there.
        Dim P As New List(Of System.Drawing.Printing.PrintDocument)
        P.AddRange({PrintDocument1, PrintDocument23, PrintDocument2, PrintDocument3})
        ' PrintDocument4 joins only for JRP 3 and 6, matching the first branch of Button1_Click.
        If JRP = 3 Or JRP = 6 Then P.Add(PrintDocument4)
        P.AddRange({PrintDocument25, PrintDocument5, PrintDocument6, PrintDocument7})
        ' JRP 4, 5 and 6 put PrintDocument24 before the GS block.
        If JRP >= 4 Then P.Add(PrintDocument24)
        P.AddRange({PrintDocument8, PrintDocument19, PrintDocument9, PrintDocument10, PrintDocument11, PrintDocument12})
        If JRP = 3 Or JRP = 6 Then P.Add(PrintDocument20)
        P.Add(PrintDocument13)
        If JRP = 3 Or JRP = 6 Then P.Add(PrintDocument21)
        P.AddRange({PrintDocument14, PrintDocument15})
        ' PrintDocument22 is left out for JRP 1 and 4 only.
        If JRP <> 1 And JRP <> 4 Then P.Add(PrintDocument22)
        P.AddRange({PrintDocument16, PrintDocument17, PrintDocument18})
        ' Screening pages are three fixed ones, then PrintDocument28 only when SE(6)+SE(7) is
        ' nonzero, then five more. With JRP=6 and both conditions met the list reaches
        ' 4+1+4+1+6+1+1+1+2+1+3+3+1+5 = 34.
        If SE(0) = 1 Then
            P.AddRange({PrintDocument26, PrintDocument32, PrintDocument27})
            If SE(6) + SE(7) <> 0 Then P.Add(PrintDocument28)
            P.AddRange({PrintDocument29, PrintDocument33, PrintDocument30, PrintDocument34, PrintDocument31})
        End If
        Return P
    End Function

    ''' <summary>
    ''' Sets up what every page draws with (page settings, string formats, fonts, the frame from
    ''' the margins) and shows page NumericUpDown1 of the report. Page 0 or a page past the end
    ''' leaves the preview on its page.
    ''' </summary>
    Private Sub PageSet()
        ' The list is rebuilt on each call, so a change to JRP or SE is picked up and page N means
        ' the document Button1_Click prints with BPNON=N.
        Dim P As List(Of System.Drawing.Printing.PrintDocument) = PageDocuments()
        Dim N, PW, PH As Integer
        ' PPrintSetting is taken from PrintDocument1 only on the first call; later calls keep the
        ' settings already held.
        If PPrintSetting Is Nothing Then PPrintSetting = PrintDocument1.DefaultPageSettings
        ' The three formats are created together on first use; only stringFormat01 is tested, so
        ' the other two depend on being created alongside it.
        If stringFormat01 Is Nothing Then
            stringFormat01 = New StringFormat
            stringFormat02 = New StringFormat
            stringFormat03 = New StringFormat
        End If
        ' Alignments are reapplied every call: 01 centres, 02 aligns to the far edge and 03 to the
        ' near edge; SUIIHYOU centres its headings with 01.
        stringFormat01.Alignment = StringAlignment.Center
        stringFormat02.Alignment = StringAlignment.Far
        stringFormat03.Alignment = StringAlignment.Near
        ' Fonts are reread from the dialogs on every call, so a font chosen since the last preview
        ' takes effect.
        FONTST = FontDialog1.Font
        FONTA = FontDialogA.Font
        FONTB = FontDialogB.Font
        FONTC = FontDialogC.Font
        ' The three fixed fonts are disposed and recreated each call, so no code may keep a
        ' reference to an earlier FONTAP, FONTSP or FONTMP object.
        If FONTAP IsNot Nothing Then FONTAP.Dispose()
        If FONTSP IsNot Nothing Then FONTSP.Dispose()
        If FONTMP IsNot Nothing Then FONTMP.Dispose()
        FONTAP = New Font("MS UI Gothic", 11, FontStyle.Regular)
        FONTSP = New Font("MS UI Gothic", 14, FontStyle.Regular)
        FONTMP = New Font("MS UI Gothic", 9, FontStyle.Regular)
        ' The frame as PrintDocument1_PrintPage takes it from the margin bounds.
        With PPrintSetting
            ' PW and PH are the page's width and height as laid out; in landscape the paper's
            ' dimensions swap.
            PW = .PaperSize.Width
            PH = .PaperSize.Height
            If .Landscape Then PW = .PaperSize.Height : PH = .PaperSize.Width
            ' The frame sits 20 units outside each margin. Example: 850 by 1100 paper with margins
            ' of 100 in portrait gives XXTOP=80, YYTOP=80, XXWIDTH=850-200+40=690 and
            ' YYHEIGHT=1100-200+40=940.
            XXTOP = .Margins.Left - 20
            YYTOP = .Margins.Top - 20
            XXWIDTH = PW - .Margins.Left - .Margins.Right + 40
            YYHEIGHT = PH - .Margins.Top - .Margins.Bottom + 40
            ' The paper size is stored unswapped, whatever the orientation.
            PAPERSIZEWIDTH = .PaperSize.Width
            PAPERSIZEHEIGHT = .PaperSize.Height
            ' In portrait, XXBOTTOM and YYBOTTOM equal the right and bottom margins; in landscape
            ' they add the difference between the paper's axes. With the paper above, that gives
            ' XXBOTTOM=850-1100+100=-150 and YYBOTTOM=1100-850+100=350.
            XXBOTTOM = .PaperSize.Width - PW + .Margins.Right
            YYBOTTOM = .PaperSize.Height - PH + .Margins.Bottom
        End With
        ' N is the 1-based page number; for 0, or for a number past P.Count, the preview keeps its
        ' current document and BPNON.
        N = NumericUpDown1.Value
        If N >= 1 And N <= P.Count Then
            BPNON = N
            PrintPreviewControl1.Document = P(N - 1)
        End If
        ' The preview is redrawn even when the page did not change, so new fonts and frame values
        ' appear.
        PrintPreviewControl1.InvalidatePreview()
    End Sub

    '*************** 作図 ***************
    '********************     コート'   平面図     **********************
    Private Sub PLAN(ByVal PL As System.Drawing.Graphics)
        ' Sets SSCALE before any vertex is mapped; WELL, CENTER and POINT reuse this value without
        ' recomputing it, so PLAN has to run before them on a page.
        GraphicsCALC()
        Dim PENN As New Pen(Color.Black)
        PENN.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        ' The axes cross at PLANX,PLANY and extend PLANX1 to the right and PLANY1 upward, with 4
        ' units beyond the origin on the other side.
        PL.DrawLine(PENN, PLANX - 4, PLANY, PLANX + PLANX1, PLANY)
        PL.DrawLine(PENN, PLANX, PLANY - PLANY1, PLANX, PLANY + 4)
        PENN.Dispose()
        PL.DrawString("X", FONTAP, Brushes.Black, PLANX + PLANX1 - 8, PLANY + 8)
        PL.DrawString("Y", FONTAP, Brushes.Black, PLANX - 12, PLANY - PLANY1 + 8)
        ' Each outline vertex maps to screen X = PLANX + x*SSCALE and Y = PLANY - y*SSCALE; Y is
        ' subtracted because screen coordinates grow downward. Example: with SSCALE=5, vertex
        ' (10,20) lands at PLANX+50, PLANY-100.
        For I = 0 To D(5) - 1
            X1 = PLANX + X(0, I) * SSCALE
            Y1 = PLANY - Y(0, I) * SSCALE
            ' The last vertex connects back to the first, closing the outline; with D(5)=0 nothing
            ' is drawn.
            If I = D(5) - 1 Then
                X2 = PLANX + X(0, 0) * SSCALE
                Y2 = PLANY - Y(0, 0) * SSCALE
            Else
                X2 = PLANX + X(0, I + 1) * SSCALE
                Y2 = PLANY - Y(0, I + 1) * SSCALE
            End If
            TBNO = (I + 1) & "(" & X(0, I) & "," & Y(0, I) & ")"
            PL.DrawEllipse(Pens.Black, X1 - 3, Y1 - 3, 6, 6)
            PL.DrawLine(Pens.Black, X1, Y1, X2, Y2)
            PL.DrawString(TBNO, FONTAP, Brushes.Black, X1, Y1)
        Next I
    End Sub


    Private Sub GraphicsCALC()
        ' Both maxima start at 0, so only positive coordinates raise them. Negative coordinates do
        ' not affect the fit, and the divisions below need at least one positive X and one
        ' positive Y.
        XMAX = 0
        YMAX = 0
        For I = 0 To D(5) - 1
            If XMAX < X(0, I) Then
                XMAX = X(0, I)
            End If
            If YMAX < Y(0, I) Then
                YMAX = Y(0, I)
            End If
        Next I
        SSCALE = 1
        ' Both axes are fitted to the same PLANSIZEX span, and the smaller factor wins so that the
        ' whole outline fits. Example: PLANSIZEX=300, XMAX=60 and YMAX=30 give XSCALE=5, YSCALE=10
        ' and SSCALE=5.
        XSCALE = PLANSIZEX / XMAX
        YSCALE = PLANSIZEX / YMAX
        If XSCALE > YSCALE Then
            SSCALE = YSCALE
        Else
            SSCALE = XSCALE
        End If
    End Sub


    '                   作図準備               
    Private Sub GraphicsCALCSUII()
        ' XMAX and YMAX here are spans taken from SVIEW and become divisors, so they must be
        ' nonzero; this overwrites the values GraphicsCALC left.
        XMAX = SVIEW(6)
        YMAX = SVIEW(1) + SVIEW(2)
        XSSCALE = 1
        YSSCALE = 1
        ' SVIEW(6) maps onto 260 units and SVIEW(1)+SVIEW(2) onto 300. As a result VIEWX(2) and
        ' VIEWX(7) always land at 380-260=120 and 380+260=640, and VIEWY(1) at 900-300=600.
        XSCALE = 260 / XMAX
        YSCALE = 300 / YMAX
        VIEWX(0) = 380
        VIEWY(0) = 900
        VIEWX(1) = 100
        VIEWX(2) = VIEWX(0) - SVIEW(6) * XSCALE
        VIEWX(3) = 220
        VIEWX(4) = VIEWX(0) - SVIEW(5) * XSCALE
        ' VIEWX(4) and VIEWX(5) are kept at least 5 units either side of the centre 380. Example:
        ' SVIEW(6)=100 gives XSCALE=2.6, and SVIEW(5)=1 then gives 377.4 and 382.6, which are
        ' clamped to 375 and 385.
        If VIEWX(4) > VIEWX(0) - 5 Then VIEWX(4) = VIEWX(0) - 5
        VIEWX(5) = VIEWX(0) + SVIEW(5) * XSCALE
        If VIEWX(5) < VIEWX(0) + 5 Then VIEWX(5) = VIEWX(0) + 5
        VIEWX(6) = 500
        VIEWX(7) = VIEWX(0) + SVIEW(6) * XSCALE
        VIEWX(8) = 640
        VIEWX(9) = 680
        VIEWX(10) = 660
        VIEWX(11) = 700
        VIEWX(12) = 720
        ' Vertical positions count down from the top, VIEWY(1). Example: SVIEW(1)=10 and
        ' SVIEW(2)=20 give YSCALE=10, VIEWY(1)=600, VIEWY(2)=700, with the base at VIEWY(0)=900.
        VIEWY(1) = VIEWY(0) - (SVIEW(1) + SVIEW(2)) * YSCALE
        VIEWY(2) = VIEWY(1) + SVIEW(1) * YSCALE
        VIEWY(3) = VIEWY(1) + (SVIEW(1) + SVIEW(3)) * YSCALE
        ' VIEWY(4) sits 40 above the top and VIEWY(7) 40 below the base; VIEWY(6) repeats
        ' VIEWY(5).
        VIEWY(4) = VIEWY(1) - 40
        VIEWY(5) = VIEWY(1) + (SVIEW(1) + SVIEW(4)) * YSCALE
        VIEWY(6) = VIEWY(5)
        VIEWY(7) = VIEWY(0) + 40
    End Sub


    Private Sub WELL(ByVal WL As System.Drawing.Graphics)
        With WL
            For I = 0 To D(13) - 1
                ' Uses the plan transform and the SSCALE set by GraphicsCALC, so the wells line up
                ' with the outline PLAN drew.
                X1 = PLANX + X(1, I) * SSCALE
                Y1 = PLANY - Y(1, I) * SSCALE
                WL.DrawEllipse(Pens.Black, X1 - 6, Y1 - 6, 12, 12)      'ウエル
                ' A well with Y=0 lies on the X axis PLANY line, so its label is lifted 16 instead
                ' of 8 to keep it off the axis.
                If Y(1, I) = 0 Then
                    Y2 = Y1 - 16                                        'NOの位置を上げる
                Else
                    Y2 = Y1 - 8
                End If
                ' Str puts a leading space before non-negative numbers, so a first well at (3,4)
                ' reads No. 1 ( 3, 4).
                TBNO = "No." & Str(I + 1) & " (" & Str(X(1, I)) & "," & Str(Y(1, I)) & ")"          'ウエルの位置の表示
                .DrawString(TBNO, FONTAP, Brushes.Black, X1 + 4, Y2)
            Next I
            ' The legend is drawn once per call, 150 units left of the X axis end and 28 below it.
            WL.DrawString("○No.XX:ウエル位置", FONTAP, Brushes.Black, PLANX + PLANX1 - 150, PLANY + 28) 'コメントの表示
        End With
    End Sub


    Private Sub CENTER(ByVal CE As System.Drawing.Graphics)
        With CE                                                         '排水施設の中心
            ' The position comes from Z(1) and Z(2), while the label prints PR(71) and PR(72); the
            ' mark is two 16-unit diagonals crossing at the point.
            X1 = PLANX + Z(1) * SSCALE
            Y1 = PLANY - Z(2) * SSCALE
            CE.DrawLine(Pens.Black, X1 - 8, Y1 + 8, X1 + 8, Y1 - 8)     '排水施設中心
            CE.DrawLine(Pens.Black, X1 - 8, Y1 - 8, X1 + 8, Y1 + 8)     '排水施設中心
            TBNO = "Ｐ：排水計画位置 (" & PR(71) & "," & PR(72) & ")"   '排水位置表示
            .DrawString(TBNO, FONTAP, Brushes.Black, X1, Y1 - 24)
        End With
    End Sub


    Private Sub POINT(ByVal PT As System.Drawing.Graphics)
        With PT
            ' Uses the same mapping, circle and label lift as WELL for the D(16) points held in
            ' row 2 of X and Y; no legend is drawn.
            For I = 0 To D(16) - 1
                X1 = PLANX + X(2, I) * SSCALE
                Y1 = PLANY - Y(2, I) * SSCALE
                PT.DrawEllipse(Pens.Black, X1 - 6, Y1 - 6, 12, 12)      'ポイント
                If Y(2, I) = 0 Then
                    Y2 = Y1 - 16
                Else
                    Y2 = Y1 - 8
                End If
                TBNO = "No." & Str(I + 1) & " (" & Str(X(2, I)) & "," & Str(Y(2, I)) & ")"          'ポイントの位置の表示
                .DrawString(TBNO, FONTAP, Brushes.Black, X1 + 4, Y2)
            Next I
        End With
    End Sub


    Private Sub SUIIHYOU(ByVal SH As System.Drawing.Graphics)
        With SH
            ' Horizontal rules fall every 32 units from LINEY(1) to LINEY(2); the row labels below
            ' use the same 32 pitch, so changing only one of the two spacings misaligns the rows.
            For I = LINEY(1) To LINEY(2) Step 32
                SH.DrawLine(Pens.Black, LINEX(1), I, LINEX(5), I)
            Next I
            ' Vertical rules at LINEX(1) to LINEX(5) bound four columns: item, symbol, unit and
            ' result.
            For I = 1 To 5
                SH.DrawLine(Pens.Black, LINEX(I), LINEY(1), LINEX(I), LINEY(2))
            Next I
            ' Headings are centred on each column's midpoint with stringFormat01, which PageSet
            ' creates.
            SH.DrawString("項　　　　　　　　 目", FONTAP, Brushes.Black, (LINEX(1) + LINEX(2)) / 2, LINEY(3), stringFormat01)
            SH.DrawString("記号", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, LINEY(3), stringFormat01)
            SH.DrawString("単位", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, LINEY(3), stringFormat01)
            SH.DrawString("結　 　 果", FONTAP, Brushes.Black, (LINEX(4) + LINEX(5)) / 2, LINEY(3), stringFormat01)
            ' Five rows start at LINEY(4), 32 apart, with item names indented 8 units from the
            ' left rule; only labels are drawn here, not the result values.
            J1 = LINEY(4)
            SH.DrawString("影響半径", FONTAP, Brushes.Black, LINEX(1) + 8, J1)
            SH.DrawString("仮想井戸半径", FONTAP, Brushes.Black, LINEX(1) + 8, J1 + 32)
            SH.DrawString("初期水位から帯水層下端までの深さ", FONTAP, Brushes.Black, LINEX(1) + 8, J1 + 64)
            SH.DrawString("計画水位低下量", FONTAP, Brushes.Black, LINEX(1) + 8, J1 + 96)
            SH.DrawString("計算水位低下量", FONTAP, Brushes.Black, LINEX(1) + 8, J1 + 128)
            SH.DrawString("Ｒ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, LINEY(4), stringFormat01)
            SH.DrawString("ｒ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, LINEY(4) + 32, stringFormat01)
            SH.DrawString("Ｈ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, LINEY(4) + 64, stringFormat01)
            SH.DrawString("Ｓ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, LINEY(4) + 96, stringFormat01)
            SH.DrawString("ＳＤ", FONTAP, Brushes.Black, (LINEX(2) + LINEX(3)) / 2, LINEY(4) + 128, stringFormat01)
            ' Draws one m per row from LINEY(4) to LINEY(5); LINEY(5)=LINEY(4)+128 matches the
            ' five rows above.
            For I = LINEY(4) To LINEY(5) Step 32
                SH.DrawString("ｍ", FONTAP, Brushes.Black, (LINEX(3) + LINEX(4)) / 2, I, stringFormat01)
            Next I
        End With
    End Sub


#End Region

End Class
