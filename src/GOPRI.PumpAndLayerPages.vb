' Prints two report pages and handles several of the form's controls. Each PrintPage handler adds
' one to the shared page counter PNO and draws the common page frame through PrintArea, DateTime,
' PageNomber and PageFootor. It then draws its own content from class-wide arrays and fonts that
' are filled elsewhere. The pump page chooses its required flow from C or U according to D(0), and
' the layer page draws a table and a scaled strata drawing from HK and DT. Font buttons and the
' list box redo the layout through PageSet.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set from the leading digits of the item chosen in ListBox1.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown

    '*******************************************
    '　　　　揚水ポンプのヘッダー　PrintDocument18
    '*******************************************
    Private Sub PrintDocument18_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument18.PrintPage
        ' PNO is shared by every PrintPage handler, so the page number drawn by PageNomber keeps
        ' counting across documents.
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)
        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            .DrawString("§3.　揚水ポンプ", FONTAP, Brushes.Black, _
                        116, 100)
            .DrawString("       ディープウエル１本当りの必要揚水量は、「5.　計画地下水位まで低下させるのに必要な揚", FONTAP, Brushes.Black, 116, 132)
            .DrawString("    水量の算定」より", FONTAP, Brushes.Black, 116, 152)


            ' When D(0) is 1 or 3 the required flow comes from C(32), otherwise from U(36). The
            ' pump capacity is D(17) on both paths.
            If D(0) = 1 Or D(0) = 3 Then
                PTEXT(33) = Format(C(32), " ###,##0.000 m  /min")
                PTEXT(34) = Format(D(17), " ###,##0.000 m  /min")
            Else
                PTEXT(33) = Format(U(36), " ###,##0.000 m  /min")
                PTEXT(34) = Format(D(17), " ###,##0.000 m  /min")
            End If

            ' The superscript "3" for cubic metres is placed 4 units per character of the value
            ' plus one character to its right. For example, a 20-character value gives LINE1 = 84
            ' and x = 384, drawn 2 units higher in FONTMP.
            LINE1 = (Len(PTEXT(33)) + 1) * 4
            X5 = 300
            ' The label uses stringFormat02 and the value uses the default format, both anchored
            ' at X5.
            .DrawString("必要揚水量　　ｑｂ ＝ ", FONTAP, Brushes.Black, X5, 184, stringFormat02)
            .DrawString(PTEXT(33), FONTAP, Brushes.Black, X5, 184)
            .DrawString("3", FONTMP, Brushes.Black, X5 + LINE1, 182)

            .DrawString("       以上の必要揚水量に対して下記に示す揚水ポンプを使用する。", FONTAP, Brushes.Black, _
                       116, 216)
            PTEXT(35) = "使用揚水ポンプ名称： " & PR(2)
            .DrawString(PTEXT(35), FONTAP, Brushes.Black, _
                       157, 248)

            ' This uses the same width rule as the required flow, but anchored at 412 for the
            ' longer label.
            LINE1 = (Len(PTEXT(34)) + 1) * 4
            X5 = 412
            .DrawString("使用揚水ポンプの可能揚水量　　ｑｐ ＝ ", FONTAP, Brushes.Black, X5, 280, stringFormat02)
            .DrawString(PTEXT(34), FONTAP, Brushes.Black, X5, 280)
            .DrawString("3", FONTMP, Brushes.Black, X5 + LINE1, 278)

        End With
    End Sub

    '*******************************************
    '　　　　　各地層別地質データ　PrintDocument23
    '*******************************************
    Private Sub PrintDocument23_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument23.PrintPage
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call DateTime(e.Graphics)
        Call PageNomber(e.Graphics)
        Call PageFootor(e.Graphics)

        With e.Graphics
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            .DrawString("    　各地層別地質データ", FONTAP, Brushes.Black, 116, 100)
            .DrawLine(Pens.Black, 244, 181, 580, 181)

        ' HK(2) layers give HK(2)+1 table rules 32 units apart from y = 221. J4 ends on the last
        ' rule, so the four column lines run from the header top (181) down to it. For example, 3
        ' layers put rules at 221, 253, 285 and 317.
        J2 = HK(2) + 0
        J3 = 221
        For I = 0 To J2
            J4 = J3 + I * 32
            .DrawLine(Pens.Black, 244, J4, 580, J4)
        Next I
        .DrawLine(Pens.Black, 244, J3 - 40, 244, J4)
        .DrawLine(Pens.Black, 324, J3 - 40, 324, J4)
        .DrawLine(Pens.Black, 452, J3 - 40, 452, J4)
        .DrawLine(Pens.Black, 580, J3 - 40, 580, J4)

        .DrawString("各地層別地質データ", FONTAP, Brushes.Black, 412, 164, stringFormat01)
        .DrawString("層番号", FONTAP, Brushes.Black, 284, 194, stringFormat01)
        .DrawString("層厚", FONTAP, Brushes.Black, 388, 184, stringFormat01)
        .DrawString("ｈ(ｍ)", FONTAP, Brushes.Black, 388, 204, stringFormat01)
        .DrawString("透水係数", FONTAP, Brushes.Black, 516, 184, stringFormat01)
        .DrawString("ｋ(ｍ/min)", FONTAP, Brushes.Black, 516, 204, stringFormat01)
        ' J5 starts each layer's text 8 units below its rule and moves down the same 32 units as
        ' the rules.
        J5 = 229
        J6 = 384
        J7 = 400
        For I = 1 To HK(2)
            .DrawString("第" & CStr(I) & "層", FONTAP, Brushes.Black, 284, J5, stringFormat01)
            DAT1 = Format(DT(I - 1, 0), "###,##0.000")
            DAT2 = Format(DT(I - 1, 1), "###,##0.0000000000")
            .DrawString(DAT1, FONTAP, Brushes.Black, 444, J5, stringFormat02)
            .DrawString(DAT2, FONTAP, Brushes.Black, 572, J5, stringFormat02)
            J6 = J6 + 1
            J7 = J7 + 1
            J5 = J5 + 32
        Next
'    図－1.1.2　地層図

'地層図を作図する
        VIEWX(0) = 120
        VIEWX(1) = 720
        VIEWX(2) = 480
        VIEWX(3) = 300
        VIEWX(4) = 240
        VIEWX(5) = 500

        ' Each layer fewer than ten moves the drawing up 32 units, keeping it under the table. For
        ' example, 4 layers give a top of 600 - 6*32 = 408.
        VIEWY(0) = 600 - (10 - HK(2)) * 32
        ' HK(6) must be non-zero. For example, HK(6) = 20 gives Y2 = 20 units per metre.
        Y2 = 400 / HK(6)       '実長400mmにするための縮尺計算
        I1 = HK(2)             '地層数=整数に変換
        I2 = HK(2) + 1         '地層の下端
        VIEWY(1) = VIEWY(0)
        For I = 1 To I1
            ' Boundaries add up downward, so a 5 m layer with Y2 = 20 ends 100 units below its
            ' top.
            VIEWY(I) = VIEWY(I - 1) + Y2 * DT(I - 1, 0)
        Next I
        For I = 0 To I1
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(I), VIEWX(1), VIEWY(I))

        Next I

        ' 31 slanted strokes, each 4 wide and 8 tall, mark the ground surface starting 10 units
        ' right of VIEWX(3).
        For I = 0 To 30 '地層上端の傾斜線
            .DrawLine(Pens.Black, VIEWX(3) + 10 + I * 4, VIEWY(0) + 8, VIEWX(3) + 10 + (I + 1) * 4, VIEWY(0))
        Next
        ' 141 strokes across 564 units mark the bottom boundary.
        For I = 0 To 140 '地層下端の傾斜線
            .DrawLine(Pens.Black, VIEWX(0) + 10 + I * 4, VIEWY(I1) + 8, VIEWX(0) + 10 + (I + 1) * 4, VIEWY(I1))
        Next

        .DrawString("図－1.1.2　地層図", FONTAP, Brushes.Black, 420, VIEWY(I1) + 28, stringFormat01)


        ' X1 and Y1 set the half-width and length of the dimension arrowheads.
        X1 = 2
        Y1 = 4
        For I = 0 To I1 - 1
            ' Each layer gets a vertical dimension line with arrowheads at both boundaries. Its
            ' three labels sit on the layer's mid-height, raised 8 units.
            .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2), VIEWY(I + 1))
            .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2) - X1, VIEWY(I) + Y1)
            .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2) + X1, VIEWY(I) + Y1)
            .DrawLine(Pens.Black, VIEWX(2), VIEWY(I + 1), VIEWX(2) - X1, VIEWY(I + 1) - Y1)
            .DrawLine(Pens.Black, VIEWX(2), VIEWY(I + 1), VIEWX(2) + X1, VIEWY(I + 1) - Y1)
            DAT1 = Format(DT(I, 0), "###,##0.000")
            DAT2 = Format(DT(I, 1), "###,##0.0000000000")
            .DrawString("層厚：h=" & DAT1 & "m", FONTAP, Brushes.Black, VIEWX(2), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8, stringFormat02)
            .DrawString("K=" & DAT2 & "m/min", FONTAP, Brushes.Black, VIEWX(5), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8)
            .DrawString("第" & CStr(I + 1) & "層", FONTAP, Brushes.Black, VIEWX(4), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8, stringFormat02)
        Next

        End With

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
       ' Each tick resets the picker to today's date.
       DateTimePickerA.Value = Today()

    End Sub
    Private Sub ButtonFA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFA.Click
        ' Errors from the dialog are shown and do not stop the relayout below. The dialog result
        ' is not checked, so PageSet also runs after Cancel.
        Try
            FontDialogA.ShowEffects = True
            FontDialogA.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
     Call PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonFB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFB.Click

        Try
            ' This follows the same pattern as ButtonFA, with FontDialogB.
            FontDialogB.ShowEffects = True
            FontDialogB.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
   Call PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFC.Click
        Try
            ' This follows the same pattern as ButtonFA, with FontDialogC.
            FontDialogC.ShowEffects = True
            FontDialogC.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
      Call PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CheckBoxA_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxA.CheckedChanged

    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim objGOK1 As Object
        objGOK1 = ListBox1.SelectedItem
        ' Val of the first two characters gives 0 when they are not digits. A value outside the
        ' control's Minimum to Maximum range makes NumericUpDown throw, and then PageSet is not
        ' reached.
        NumericUpDown1.Value = Val(Microsoft.VisualBasic.Left(objGOK1, 2))

        Call PageSet()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

    End Sub
End Class
