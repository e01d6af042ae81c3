' Draws the explanatory figures for a well drawdown diagram onto a supplied Graphics surface: a
' vertical section with the drawdown cone, hatched strata, dimension arrows and rotated labels; a
' plan view of the well circle with its centre and radius text; and the label and thickness
' dimension for an unconfined or confined aquifer. Section routines take every pixel position from
' the VIEWX and VIEWY arrays, so those must be filled before any of them runs, while the plan view
' scales entries of D by SSCALE around PLANX and PLANY. X1, Y1, X2, Y2 and LINE1 are shared class
' fields used as scratch, so each routine sets them before use and leaves them changed.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    Private Sub SUII(ByVal SU As Graphics)
        With SU
            Dim PN0 As New Pen(Color.Black)
            Dim BR1 As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.Black)
            ' The dash-dot pen is used only for the horizontal line at VIEWY(2), which the first
            ' Bezier curve and the first water-level mark start from.
            PN0.DashStyle = Drawing2D.DashStyle.DashDot
            .DrawLine(Pens.Black, VIEWX(1), VIEWY(1), VIEWX(12), VIEWY(1))
            .DrawLine(PN0, VIEWX(1), VIEWY(2), VIEWX(12), VIEWY(2))
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(3), VIEWX(12), VIEWY(3))
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(5), VIEWX(11), VIEWY(5))
            .DrawLine(Pens.Black, VIEWX(1), VIEWY(0), VIEWX(12), VIEWY(0))
            .DrawLine(Pens.Black, VIEWX(4), VIEWY(1), VIEWX(4), VIEWY(0))
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(1), VIEWX(5), VIEWY(0))
            ' The two curves mirror each other. The first runs from (VIEWX(2), VIEWY(2)) down to
            ' (VIEWX(4), VIEWY(5)), with control points at 70% and 90% of the horizontal span and
            ' 16% and 70% of the vertical span. For example, VIEWX(2)=100 and VIEWX(4)=300 give a
            ' first control x of 100+200*0.7=240. The second curve comes inward from VIEWX(7) to
            ' VIEWX(5), so together they form a symmetric cone between the vertical lines at
            ' VIEWX(4) and VIEWX(5).
            .DrawBezier(Pens.Black, CSng(VIEWX(2)), _
            CSng(VIEWY(2)), _
            CSng(VIEWX(2) + (VIEWX(4) - VIEWX(2)) * 0.7), _
            CSng(VIEWY(2) + (VIEWY(5) - VIEWY(2)) * 0.16), _
            CSng(VIEWX(2) + (VIEWX(4) - VIEWX(2)) * 0.9), _
             CSng(VIEWY(2) + (VIEWY(5) - VIEWY(2)) * 0.7), CSng(VIEWX(4)), _
             CSng(VIEWY(5)))
            .DrawBezier(Pens.Black, CSng(VIEWX(7)), _
            CSng(VIEWY(2)), _
            CSng(VIEWX(7) - (VIEWX(7) - VIEWX(5)) * 0.7), _
            CSng(VIEWY(2) + (VIEWY(5) - VIEWY(2)) * 0.16), _
            CSng(VIEWX(7) - (VIEWX(7) - VIEWX(5)) * 0.9), _
             CSng(VIEWY(2) + (VIEWY(5) - VIEWY(2)) * 0.7), CSng(VIEWX(5)), _
             CSng(VIEWY(5)))
            ' Each stroke goes 4 px right and 8 px up, so these 16 strokes hatch a 64 px strip
            ' starting at VIEWX(6) just below VIEWY(1).
            For I = 0 To 15
                .DrawLine(Pens.Black, VIEWX(6) + (I * 4), VIEWY(1) + 8, VIEWX(6) + ((I + 1) * 4), VIEWY(1))
            Next I
            ' 141 strokes cover a fixed 564 px from VIEWX(2). The length does not follow
            ' VIEWX(12), so the hatch can fall short of or overrun that line.
            For I = 0 To 140
                .DrawLine(Pens.Black, VIEWX(2) + (I * 4), VIEWY(0) + 8, VIEWX(2) + ((I + 1) * 4), VIEWY(0))
            Next I
            ' X1 is the arrowhead half-width and Y1 its length. On vertical arrows the top head
            ' opens downward (+Y1) and the bottom head opens upward (-Y1).
            X1 = 2
            Y1 = 4
            .DrawLine(Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10), VIEWY(3))
            .DrawLine(Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) - X1, VIEWY(2) + Y1)
            .DrawLine(Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) + X1, VIEWY(2) + Y1)
            .DrawLine(Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) - X1, VIEWY(3) - Y1)
            .DrawLine(Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) + X1, VIEWY(3) - Y1)

            .DrawLine(Pens.Black, VIEWX(11), VIEWY(2), VIEWX(11), VIEWY(0))
            .DrawLine(Pens.Black, VIEWX(11), VIEWY(2), VIEWX(11) - X1, VIEWY(2) + Y1)
            .DrawLine(Pens.Black, VIEWX(11), VIEWY(2), VIEWX(11) + X1, VIEWY(2) + Y1)
            .DrawLine(Pens.Black, VIEWX(11), VIEWY(0), VIEWX(11) - X1, VIEWY(0) - Y1)
            .DrawLine(Pens.Black, VIEWX(11), VIEWY(0), VIEWX(11) + X1, VIEWY(0) - Y1)
            'SOIL WATER LAYER
            .DrawLine(Pens.Black, VIEWX(4), VIEWY(7), VIEWX(5), VIEWY(7))
            .DrawLine(Pens.Black, VIEWX(4), VIEWY(0), VIEWX(4), VIEWY(7))
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(0), VIEWX(5), VIEWY(7))
            ' For horizontal arrows X1 and Y1 swap roles, so each head is 4 px long and 2 px to
            ' each side.
            .DrawLine(Pens.Black, VIEWX(4), VIEWY(7), VIEWX(4) + Y1, VIEWY(7) - X1)
            .DrawLine(Pens.Black, VIEWX(4), VIEWY(7), VIEWX(4) + Y1, VIEWY(7) + X1)
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(7), VIEWX(5) - Y1, VIEWY(7) - X1)
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(7), VIEWX(5) - Y1, VIEWY(7) + X1)

            .DrawLine(Pens.Black, VIEWX(9), VIEWY(2), VIEWX(9), VIEWY(5))
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(2), VIEWX(9) - X1, VIEWY(2) + Y1)
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(2), VIEWX(9) + X1, VIEWY(2) + Y1)
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(5), VIEWX(9) - X1, VIEWY(5) - Y1)
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(5), VIEWX(9) + X1, VIEWY(5) - Y1)
            'GROUND SURFACE
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(1), VIEWX(0), VIEWY(4))
            .DrawLine(Pens.Black, VIEWX(7), VIEWY(1), VIEWX(7), VIEWY(4))
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(4), VIEWX(7), VIEWY(4))
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(4), VIEWX(0) + Y1, VIEWY(4) - X1)
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(4), VIEWX(0) + Y1, VIEWY(4) + X1)
            .DrawLine(Pens.Black, VIEWX(7), VIEWY(4), VIEWX(7) - Y1, VIEWY(4) - X1)
            .DrawLine(Pens.Black, VIEWX(7), VIEWY(4), VIEWX(7) - Y1, VIEWY(4) + X1)
            'TEXT OF GROUND SURFACE
            .DrawString(PTEXT(17), FONTAP, Brushes.Black, CSng((VIEWX(0) + VIEWX(7)) / 2), _
            CSng(VIEWY(4) - 16), stringFormat01)
            .DrawString(PTEXT(21), FONTAP, Brushes.Black, CSng(VIEWX(0)), _
            CSng(VIEWY(7) - 16), stringFormat01)
            ' Clearing any earlier transform makes the translate and rotate below start from
            ' device coordinates. Each label resets again afterwards so that rotations do not
            ' accumulate.
            .ResetTransform()
            'axis rx description
            LINE1 = Len(PTEXT(18)) * 4
            .TranslateTransform(VIEWX(10) - 16, CSng((VIEWY(2) + VIEWY(3)) / 2 + LINE1))
            .RotateTransform(-90)
            .DrawString(PTEXT(18), FONTAP, Brushes.Black, 0, 0)
            .ResetTransform()
            'axis ry description
            LINE1 = Len(PTEXT(20)) * 4
            .TranslateTransform(VIEWX(11) - 16, CSng((VIEWY(2) + VIEWY(0)) / 2 + LINE1))
            .RotateTransform(-90)
            .DrawString(PTEXT(20), FONTAP, Brushes.Black, 0, 0)
            .ResetTransform()
            'axis rb description
            LINE1 = Len(PTEXT(19)) * 4
            .TranslateTransform(VIEWX(9) - 16, CSng((VIEWY(5) + VIEWY(1)) / 2 + LINE1))
            .RotateTransform(-90)
            .DrawString(PTEXT(19), FONTAP, Brushes.Black, 0, 0)
            .ResetTransform()
            'title of figure
            .DrawString("図－2.4.1　単一井戸とみなした場合の水位低下分布", FONTAP, Brushes.Black, CSng(VIEWX(0)), CSng(VIEWY(7) + 48), stringFormat01)
            'BONDING
            X2 = 4
            Y2 = 8
            .DrawLine(Pens.Black, VIEWX(3) - X2, VIEWY(2) - Y2, VIEWX(3) + X2, VIEWY(2) - Y2)
            .DrawLine(Pens.Black, VIEWX(3), VIEWY(2), VIEWX(3) - X2, VIEWY(2) - Y2)
            .DrawLine(Pens.Black, VIEWX(3), VIEWY(2), VIEWX(3) + X2, VIEWY(2) - Y2)
            .DrawLine(Pens.Black, VIEWX(3) - 15, VIEWY(2) + 3, VIEWX(3) + 15, VIEWY(2) + 3)
            .DrawLine(Pens.Black, VIEWX(3) - 10, VIEWY(2) + 6, VIEWX(3) + 10, VIEWY(2) + 6)
            .DrawLine(Pens.Black, VIEWX(3) - 5, VIEWY(2) + 9, VIEWX(3) + 5, VIEWY(2) + 9)

            .DrawLine(Pens.Black, VIEWX(0) - X2, VIEWY(6) - Y2, VIEWX(0) + X2, VIEWY(6) - Y2)
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(6), VIEWX(0) - X2, VIEWY(6) - Y2)
            .DrawLine(Pens.Black, VIEWX(0), VIEWY(6), VIEWX(0) + X2, VIEWY(6) - Y2)
            ' No other line runs through VIEWY(6), so this mark draws its own 40 px level bar.
            .DrawLine(Pens.Black, VIEWX(0) - 20, VIEWY(6), VIEWX(0) + 20, VIEWY(6))
            .DrawLine(Pens.Black, VIEWX(0) - 15, VIEWY(6) + 3, VIEWX(0) + 15, VIEWY(6) + 3)
            .DrawLine(Pens.Black, VIEWX(0) - 10, VIEWY(6) + 6, VIEWX(0) + 10, VIEWY(6) + 6)
            .DrawLine(Pens.Black, VIEWX(0) - 5, VIEWY(6) + 9, VIEWX(0) + 5, VIEWY(6) + 9)
            PN0.Dispose()
            BR1.Dispose()

        End With
    End Sub

    ''' <summary>
    ''' Plan-view coordinates: D(21) grows rightward from PLANX and D(22) grows upward from PLANY.
    ''' The y value is subtracted because screen y increases downward. CInt rounds to the nearest
    ''' integer pixel.
    ''' </summary>
    Private Sub WELLRADIUS(ByVal WR As Graphics)
        With WR
            X1 = CInt(PLANX + D(21) * SSCALE)
            Y1 = CInt(PLANY - D(22) * SSCALE)
            WELLR = CInt(D(10) * SSCALE)
            X2 = X1 - WELLR
            Y2 = Y1 - WELLR
            X3 = X1 + WELLR
            Y3 = Y1
            ' DrawEllipse takes a bounding box, so its corner is the centre minus WELLR. For
            ' example, D(10)=0.5 and SSCALE=10 give a 10 px wide circle.
            .DrawEllipse(Pens.Black, X2, Y2, WELLR * 2, WELLR * 2)
            .DrawEllipse(Pens.Black, X1 - 3, Y1 - 3, 6, 6)
            .DrawLine(Pens.Black, X1, Y1, X3, Y3)
            .DrawLine(Pens.Black, X1, Y1, X1 + 4, Y1 - 2)
            .DrawLine(Pens.Black, X1, Y1, X1 + 4, Y1 + 2)
            .DrawLine(Pens.Black, X3, Y3, X3 - 4, Y3 - 2)
            .DrawLine(Pens.Black, X3, Y3, X3 - 4, Y3 + 2)
            ' The measured width of the centre text places the radius text 4 px after it. For
            ' example, D(10)=1234.5 formats as "ｒ＝1,234.500 m".
            TBNO = "中心(" & PR(708) & "," & PR(709) & ")"
            LINE1 = CInt(.MeasureString(TBNO, FONTAP).Width)
            DAT1 = Format(D(10), "ｒ＝###,##0.000 m")
            .DrawString(TBNO, FONTAP, Brushes.Black, CSng(X1 + 4), CSng(Y1 - 16))
            .DrawString(DAT1, FONTAP, Brushes.Black, CSng(X1 + 8 + LINE1), CSng(Y1 - 16))
        End With
    End Sub

    ''' <summary>
    ''' Writes the unconfined-aquifer label at the same point HIATU uses, so drawing both on one
    ''' surface would overlap them.
    ''' </summary>
    Private Sub FUATU(ByVal FU As Graphics)
        With FU
            .DrawString("自由帯水層", FONTAP, Brushes.Black, CSng(VIEWX(2)), CSng(((VIEWY(4) + VIEWY(0)) / 2) - 16))
        End With
    End Sub

    Private Sub HIATU(ByVal HI As Graphics)
        With HI
            Dim PN0 As New Pen(Color.Black)
            Dim BR1 As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.Black)
            PN0.DashStyle = Drawing2D.DashStyle.DashDot
            ' The base line at VIEWY(4) is left open between VIEWX(4) and VIEWX(5), where the
            ' vertical lines of the section pass.
            .DrawLine(Pens.Black, VIEWX(1), VIEWY(4), VIEWX(4), VIEWY(4))
            .DrawLine(Pens.Black, VIEWX(5), VIEWY(4), VIEWX(12), VIEWY(4))
            ' WELLRADIUS overwrites X1 and Y1 with pixel coordinates, so the arrowhead sizes are
            ' set again here before use.
            X1 = 2
            Y1 = 4
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(4), VIEWX(9), VIEWY(0))
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(4), VIEWX(9) - X1, VIEWY(4) + Y1)
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(4), VIEWX(9) + X1, VIEWY(4) + Y1)
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(0), VIEWX(9) - X1, VIEWY(0) - Y1)
            .DrawLine(Pens.Black, VIEWX(9), VIEWY(0), VIEWX(9) + X1, VIEWY(0) - Y1)
            .DrawString("被圧帯水層", FONTAP, Brushes.Black, CSng(VIEWX(2)), CSng(((VIEWY(4) + VIEWY(0)) / 2) - 16))
            ' "B" marks the thickness arrow at VIEWX(9), placed at mid-height between VIEWY(4) and
            ' VIEWY(0) with stringFormat02's layout.
            .DrawString("B", FONTAP, Brushes.Black, CSng(VIEWX(9)), CSng(((VIEWY(4) + VIEWY(0)) / 2) - 8), _
            stringFormat02)
            PN0.Dispose()
            BR1.Dispose()
        End With
    End Sub

End Class
