' Draws a page number and a line of footer text onto a print page's Graphics, placing each from
' the paper width and layout fields plus optional user offsets. PageNomber and PageFootor follow
' the same path: read the offset checkbox and spinners into fields, build the text, pick an anchor
' point from a position combo box, and draw with a StringFormat whose alignment matches that
' anchor. Each then optionally underlines or boxes the measured text. BPNON, BPNOM, FONTB, FONTC
' and the StringFormat objects are read here but not assigned here, so they must be set before
' either method runs.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offsets added to the page-number anchor. They are reset to zero on each call when the offset
    ''' checkbox is cleared.
    ''' </summary>
    Dim BXXX As Integer
    Dim BYYY As Integer
    ''' <summary>
    ''' BPNOM is the total shown in the XX/TT form and BPNON the number being drawn; neither is
    ''' changed in this file.
    ''' </summary>
    Dim BPNOM As Integer
    Dim BPNON As Integer

    ''' <summary>
    ''' Footer offsets, handled like BXXX and BYYY but driven by the CheckBoxCS controls.
    ''' </summary>
    Dim CXXX As Integer
    Dim CYYY As Integer

    ''' <summary>
    ''' Used for the centered footer anchor, where the underline and box reach half the measured
    ''' width to each side of the anchor.
    ''' </summary>
    Dim stringFormat01 As StringFormat

    ''' <summary>
    ''' Every underline and box is sized by measuring the text in the same font used to draw it,
    ''' FONTB for page numbers and FONTC for the footer.
    ''' </summary>
    Dim FONTB As Font
    Dim FONTC As Font


    ''' <summary>
    ''' Nothing is drawn unless CheckBoxB is checked, and nothing is drawn when ComboBoxB2 holds a
    ''' position not listed below.
    ''' </summary>
    Private Sub PageNomber(ByVal PN As Graphics)
        With PN
            Dim ss(9) As Integer

            If CheckBoxBS.Checked = True Then
                ' The spinner text is converted implicitly to Integer, so a fractional value is
                ' rounded half to even; for example 2.5 becomes 2.
                BXXX = NumericUpDownBX.Text
                BYYY = NumericUpDownBY.Text
            Else
                BXXX = 0
                BYYY = 0
            End If

            ' This stays empty if ComboBoxB1 holds a format not handled below, and an empty string
            ' is then drawn.
            Dim ssPageNo = ""
            If CheckBoxB.Checked = True Then
                Select Case ComboBoxB2.Text
                    Case ""
                        ' Each position writes its own pair of ss slots. Because ss is Integer,
                        ' the results of the layout arithmetic are rounded when stored.
                        ss(0) = PAPERSIZEWIDTH - XXBOTTOM + BXXX
                        ' The vertical position is YYTOP, minus twice the height of the bare
                        ' number, plus 10. With YYTOP 100 and a height of 20, this gives 100 - 40
                        ' + 10 = 70 before BYYY.
                        ss(1) = YYTOP - (.MeasureString(BPNON, FONTB).Height) * 2 + 10 + BYYY
                        Select Case ComboBoxB1.Text
                            Case ""
                                ssPageNo = "No. " & BPNON
                            Case "No.  XX"
                                ssPageNo = "No. " & BPNON
                            ' Unlike the named positions, this default puts spaces around the
                            ' slash.
                            Case "XX/TT"
                                ssPageNo = BPNON & " / " & BPNOM
                        End Select
                        ' stringFormat02 is used for every right-side anchor. The underline and
                        ' box span from the anchor minus the measured width up to the anchor,
                        ' which matches text that ends at ss(0).
                        .DrawString(ssPageNo, FONTB, Brushes.Black, ss(0), ss(1), stringFormat02)

                        ' The underline sits at the bottom edge of the measured text, at ss(1)
                        ' plus its height.
                        If CheckBoxBU.Checked = True Then
                            .DrawLine(Pens.Black, ss(0) - .MeasureString(ssPageNo, FONTB).Width, ss(1) + .MeasureString(ssPageNo, FONTB).Height, ss(0), ss(1) + .MeasureString(ssPageNo, FONTB).Height)
                        End If
                        If CheckBoxBB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(0) - .MeasureString(ssPageNo, FONTB).Width, ss(1), .MeasureString(ssPageNo, FONTB).Width, .MeasureString(ssPageNo, FONTB).Height)
                        End If

                    ' This uses the same anchor and arithmetic as the empty-position case; only
                    ' the slash spacing in the total form differs.
                    Case "右上"
                        ss(2) = PAPERSIZEWIDTH - XXBOTTOM + BXXX
                        ss(3) = YYTOP - (.MeasureString(BPNON, FONTB).Height) * 2 + 10 + BYYY
                        Select Case ComboBoxB1.Text
                            Case ""
                                ssPageNo = "No. " & BPNON
                            Case "No.  XX"
                                ssPageNo = "No. " & BPNON
                            Case "XX/TT"
                                ssPageNo = BPNON & "/" & BPNOM
                        End Select
                        .DrawString(ssPageNo, FONTB, Brushes.Black, ss(2), ss(3), stringFormat02)

                        If CheckBoxBU.Checked = True Then
                            .DrawLine(Pens.Black, ss(2) - .MeasureString(ssPageNo, FONTB).Width, ss(3) + .MeasureString(ssPageNo, FONTB).Height, ss(2), ss(3) + .MeasureString(ssPageNo, FONTB).Height)
                        End If
                        If CheckBoxBB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(2) - .MeasureString(ssPageNo, FONTB).Width, ss(3), .MeasureString(ssPageNo, FONTB).Width, .MeasureString(ssPageNo, FONTB).Height)
                        End If

                    ' Left positions anchor at XXTOP and use stringFormat03, so the underline and
                    ' box run rightward from the anchor by the measured width.
                    Case "左上"
                        ss(4) = XXTOP + BXXX
                        ss(5) = YYTOP - (.MeasureString(BPNON, FONTB).Height) * 2 + 10 + BYYY
                        Select Case ComboBoxB1.Text
                            Case ""
                                ssPageNo = "No. " & BPNON
                            Case "No.  XX"
                                ssPageNo = "No. " & BPNON
                            Case "XX/TT"
                                ssPageNo = BPNON & "/" & BPNOM
                        End Select
                        .DrawString(ssPageNo, FONTB, Brushes.Black, ss(4), ss(5), stringFormat03)

                        If CheckBoxBU.Checked = True Then
                            .DrawLine(Pens.Black, ss(4), ss(5) + .MeasureString(ssPageNo, FONTB).Height, ss(4) + .MeasureString(ssPageNo, FONTB).Width, ss(5) + .MeasureString(ssPageNo, FONTB).Height)
                        End If
                        If CheckBoxBB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(4), ss(5), .MeasureString(ssPageNo, FONTB).Width, .MeasureString(ssPageNo, FONTB).Height)
                        End If

                    Case "右下"
                        ss(6) = PAPERSIZEWIDTH - XXBOTTOM + BXXX
                        ' Bottom positions go below YYTOP + YYHEIGHT by twice the number height,
                        ' minus 10. With YYTOP 100, YYHEIGHT 900 and a height of 20, this is 1000
                        ' + 40 - 10 = 1030 before BYYY.
                        ss(7) = YYTOP + YYHEIGHT + (.MeasureString(BPNON, FONTB).Height * 2) - 10 + BYYY
                        Select Case ComboBoxB1.Text
                            Case ""
                                ssPageNo = "No. " & BPNON
                            Case "No.  XX"
                                ssPageNo = "No. " & BPNON
                            Case "XX/TT"
                                ssPageNo = BPNON & "/" & BPNOM
                        End Select
                        .DrawString(ssPageNo, FONTB, Brushes.Black, ss(6), ss(7), stringFormat02)

                        If CheckBoxBU.Checked = True Then
                            .DrawLine(Pens.Black, ss(6) - .MeasureString(ssPageNo, FONTB).Width, ss(7) + .MeasureString(ssPageNo, FONTB).Height, ss(6), ss(7) + .MeasureString(ssPageNo, FONTB).Height)
                        End If
                        If CheckBoxBB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(6) - .MeasureString(ssPageNo, FONTB).Width, ss(7), .MeasureString(ssPageNo, FONTB).Width, .MeasureString(ssPageNo, FONTB).Height)
                        End If

                    ' This uses the same vertical arithmetic as the bottom-right case, with the
                    ' same XXTOP anchor as the top-left case.
                    Case "左下"
                        ss(8) = XXTOP + BXXX
                        ss(9) = YYTOP + YYHEIGHT + (.MeasureString(BPNON, FONTB).Height * 2) - 10 + BYYY
                        Select Case ComboBoxB1.Text
                            Case ""
                                ssPageNo = "No. " & BPNON
                            Case "No.  XX"
                                ssPageNo = "No. " & BPNON
                            Case "XX/TT"
                                ssPageNo = BPNON & "/" & BPNOM
                        End Select
                        .DrawString(ssPageNo, FONTB, Brushes.Black, ss(8), ss(9), stringFormat03)

                        If CheckBoxBU.Checked = True Then
                            .DrawLine(Pens.Black, ss(8), ss(9) + .MeasureString(ssPageNo, FONTB).Height, ss(8) + .MeasureString(ssPageNo, FONTB).Width, ss(9) + .MeasureString(ssPageNo, FONTB).Height)
                        End If
                        If CheckBoxBB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(8), ss(9), .MeasureString(ssPageNo, FONTB).Width, .MeasureString(ssPageNo, FONTB).Height)
                        End If
                End Select
            End If
        End With
    End Sub

    ''' <summary>
    ''' Draws the text from TextBoxC when CheckBoxC is checked. It sits 10 units below YYTOP +
    ''' YYHEIGHT, plus CYYY, and the position combo only changes the horizontal anchor.
    ''' </summary>
    Private Sub PageFootor(ByVal PF As Graphics)
        With PF
            Dim ss(9) As Integer

            If CheckBoxCS.Checked = True Then
                ' These are converted from the spinner text in the same way as the page-number
                ' offsets.
                CXXX = NumericUpDownCX.Text
                CYYY = NumericUpDownCY.Text
            Else
                CXXX = 0
                CYYY = 0
            End If

            Dim ssPageNo = TextBoxC.Text
            If CheckBoxC.Checked = True Then
                ' An empty selection behaves like 中央 (center). A value not listed leaves the
                ' footer undrawn.
                Select Case ComboBoxC.Text
                    Case ""
                        ' The division is floating, so an odd paper width is rounded when stored.
                        ' For example, 827 / 2 with no offset is 413.5, which becomes 414.
                        ss(0) = PAPERSIZEWIDTH / 2 + CXXX
                        ss(1) = YYTOP + YYHEIGHT + 10 + CYYY
                        .DrawString(ssPageNo, FONTC, Brushes.Black, ss(0), ss(1), stringFormat01)
                        If CheckBoxCU.Checked = True Then
                            ' For centered text, the underline starts half the measured width left
                            ' of the anchor and ends half that width right of it.
                            .DrawLine(Pens.Black, ss(0) - .MeasureString(ssPageNo, FONTC).Width / 2, ss(1) + .MeasureString(ssPageNo, FONTC).Height, ss(0) + .MeasureString(ssPageNo, FONTC).Width / 2, ss(1) + .MeasureString(ssPageNo, FONTC).Height)
                        End If
                        If CheckBoxCB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(0) - .MeasureString(ssPageNo, FONTC).Width / 2, ss(1), .MeasureString(ssPageNo, FONTC).Width, .MeasureString(ssPageNo, FONTC).Height)
                        End If

                    ' The right end shares the page number's right anchor, PAPERSIZEWIDTH -
                    ' XXBOTTOM, and its stringFormat02 alignment.
                    Case "右端"
                        ss(2) = PAPERSIZEWIDTH - XXBOTTOM + CXXX
                        ss(3) = YYTOP + YYHEIGHT + 10 + CYYY
                        .DrawString(ssPageNo, FONTC, Brushes.Black, ss(2), ss(3), stringFormat02)
                        If CheckBoxCU.Checked = True Then
                            .DrawLine(Pens.Black, ss(2) - .MeasureString(ssPageNo, FONTC).Width, ss(3) + .MeasureString(ssPageNo, FONTC).Height, ss(2), ss(3) + .MeasureString(ssPageNo, FONTC).Height)
                        End If
                        If CheckBoxCB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(2) - .MeasureString(ssPageNo, FONTC).Width, ss(3), .MeasureString(ssPageNo, FONTC).Width, .MeasureString(ssPageNo, FONTC).Height)
                        End If

                    Case "中央"
                        ss(4) = PAPERSIZEWIDTH / 2 + CXXX
                        ss(5) = YYTOP + YYHEIGHT + 10 + CYYY
                        .DrawString(ssPageNo, FONTC, Brushes.Black, ss(4), ss(5), stringFormat01)
                        If CheckBoxCU.Checked = True Then
                            .DrawLine(Pens.Black, ss(4) - .MeasureString(ssPageNo, FONTC).Width / 2, ss(5) + .MeasureString(ssPageNo, FONTC).Height, ss(4) + .MeasureString(ssPageNo, FONTC).Width / 2, ss(5) + .MeasureString(ssPageNo, FONTC).Height)
                        End If
                        If CheckBoxCB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(4) - .MeasureString(ssPageNo, FONTC).Width / 2, ss(5), .MeasureString(ssPageNo, FONTC).Width, .MeasureString(ssPageNo, FONTC).Height)
                        End If

                    ' The left end anchors at XXTOP with stringFormat03, as the left page-number
                    ' positions do.
                    Case "左端"
                        ss(6) = XXTOP + CXXX
                        ss(7) = YYTOP + YYHEIGHT + 10 + CYYY
                        .DrawString(ssPageNo, FONTC, Brushes.Black, ss(6), ss(7), stringFormat03)
                        If CheckBoxCU.Checked = True Then
                            .DrawLine(Pens.Black, ss(6), ss(7) + .MeasureString(ssPageNo, FONTC).Height, ss(6) + .MeasureString(ssPageNo, FONTC).Width, ss(7) + .MeasureString(ssPageNo, FONTC).Height)
                        End If
                        If CheckBoxCB.Checked = True Then
                            .DrawRectangle(Pens.Black, ss(6), ss(7), .MeasureString(ssPageNo, FONTC).Width, .MeasureString(ssPageNo, FONTC).Height)
                        End If

                End Select
            End If

        End With
    End Sub
End Class
