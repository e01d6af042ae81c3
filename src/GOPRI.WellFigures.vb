' Draws fixed-layout well diagrams onto a Graphics surface supplied by the caller, using pixel
' coordinates held in the VIEWX and VIEWY tables. VIEW and WELLVIEW each refill every table entry
' they read before drawing, so either may run first and neither relies on values left by the
' other. They also reset the arrowhead sizes X1/Y1 and the marker sizes X2/Y2 they use. VIEW draws
' a cross-section with two curves and level dimensions, adding an SW dimension only when D(0) is
' 2. WELLVIEW draws a closer outline shifted down by Y5, and VIEW1 paints a bitmap read from
' GRAPPATH at PLANX, PLANY.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the cross-section at absolute pixel positions. GDI+ y grows downward, so VIEWY(1) =
    ''' 720 is the upper line and VIEWY(0) = 1000 is the base line below it. Text uses FONTAP and
    ''' the stringFormat01/02 layouts, which must already exist when this is called.
    ''' </summary>
    Private Sub VIEW(ByVal VI As System.Drawing.Graphics)
        ' Column positions: the pair of verticals sits at 360 and 400 with 380 midway between
        ' them. The right-hand dimensions use 680 and 700, and the optional SW dimension uses 300
        ' (index 13).
        VIEWX(0) = 380
        VIEWX(1) = 100
        VIEWX(2) = 120
        VIEWX(3) = 220
        VIEWX(4) = 360
        VIEWX(5) = 400
        VIEWX(6) = 500
        VIEWX(7) = 540
        VIEWX(8) = 560
        VIEWX(9) = 660
        VIEWX(10) = 680
        VIEWX(11) = 700
        VIEWX(12) = 720

        VIEWX(13) = 300

        ' Row positions in pixels: 720 is the top line, 770 the dash-dot level and 810 the lowered
        ' level. 930 is where both curves end, 950 a level marker, 1000 the base line and 1040 the
        ' width dimension below it.
        VIEWY(0) = 1000
        VIEWY(1) = 720
        VIEWY(2) = 770
        VIEWY(3) = 810
        VIEWY(4) = 890
        VIEWY(5) = 930
        VIEWY(6) = 950
        VIEWY(7) = 1040

        With VI
            Dim myPen As New System.Drawing.Pen(System.Drawing.Color.Black)
            Dim hatchBrush2 As New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, System.Drawing.Color.Black)

            myPen.DashStyle = Drawing.Drawing2D.DashStyle.DashDot

            ' The top line and the dash-dot level at 770 both span x 100 to 720. The solid line at
            ' 810 starts at 540, so it only appears to the right of the curve that meets it.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(1), VIEWY(1), VIEWX(12), VIEWY(1))
            .DrawLine(myPen, VIEWX(1), VIEWY(2), VIEWX(12), VIEWY(2))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(7), VIEWY(3), VIEWX(12), VIEWY(3))

            ' Extension line at y 930 from the right vertical out to x 500, where the FL dimension
            ' starts.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5), VIEWY(5), VIEWX(6), VIEWY(5))

            .DrawLine(System.Drawing.Pens.Black, VIEWX(1), VIEWY(0), VIEWX(12), VIEWY(0))

            ' The two verticals are 40 px apart and run from the top line to the base; the width
            ' dimension at 1040 measures this gap.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(1), VIEWX(4), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5), VIEWY(1), VIEWX(5), VIEWY(0))

            ' Curve from the start of the dash-dot level (120, 770) down to the left vertical at
            ' (360, 930). The control points sit at 70% and 90% of the run and 16% and 70% of the
            ' drop, i.e. (288, 795.6) and (336, 882), so the curve stays flat near the level and
            ' steepens near the vertical.
            .DrawBezier(System.Drawing.Pens.Black, _
                        VIEWX(2), VIEWY(2), _
                        VIEWX(2) + (VIEWX(4) - VIEWX(2)) * 0.7, VIEWY(2) + (VIEWY(5) - VIEWY(2)) * 0.16, _
                        VIEWX(2) + (VIEWX(4) - VIEWX(2)) * 0.9, VIEWY(2) + (VIEWY(5) - VIEWY(2)) * 0.7, _
                        VIEWX(4), VIEWY(5))
            ' Mirror curve from (540, 810), where the lowered level line starts, down to the right
            ' vertical at (400, 930). Its control points work out to (456, 829.2) and (414, 894).
            .DrawBezier(System.Drawing.Pens.Black, _
                        VIEWX(7), VIEWY(3), _
                        VIEWX(7) - (VIEWX(7) - VIEWX(5)) * 0.6, VIEWY(3) + (VIEWY(5) - VIEWY(3)) * 0.16, _
                        VIEWX(7) - (VIEWX(7) - VIEWX(5)) * 0.9, VIEWY(3) + (VIEWY(5) - VIEWY(3)) * 0.7, _
                        VIEWX(5), VIEWY(5))

            ' Sixteen 4 px diagonal ticks, each rising from y 728 to 720, hatch x 500 to 564 just
            ' under the top line.
            For I = 0 To 15 Step +1
                .DrawLine(System.Drawing.Pens.Black, VIEWX(6) + I * 4, VIEWY(1) + 8, _
                                                     VIEWX(6) + (I + 1) * 4, VIEWY(1))
            Next I

            ' 141 ticks of the same shape hatch x 120 to 684 in the band from 1000 to 1008 below
            ' the base line.
            For I = 0 To 140 Step +1
                .DrawLine(System.Drawing.Pens.Black, VIEWX(2) + I * 4, VIEWY(0) + 8, _
                                                     VIEWX(2) + (I + 1) * 4, VIEWY(0))
            Next I

            ' Arrowhead size: each tip gets two strokes, 2 px to the side and 4 px back along the
            ' dimension line. This gives a ^ at the upper end and a v at the lower end.
            X1 = 2
            Y1 = 4

            ' FL dimension at x 500, from the extension line at 930 down to the base at 1000.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(6), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(6) - X1, VIEWY(5) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(6) + X1, VIEWY(5) + Y1)

            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(0), VIEWX(6) - X1, VIEWY(0) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(0), VIEWX(6) + X1, VIEWY(0) - Y1)

            ' GL and S are stacked on x 680 and share the end point at 770, so two tips are drawn
            ' on that row, one pointing each way.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(1), VIEWX(10), VIEWY(2))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(1), VIEWX(10) - X1, VIEWY(1) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(1), VIEWX(10) + X1, VIEWY(1) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) - X1, VIEWY(2) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) + X1, VIEWY(2) - Y1)

            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10), VIEWY(3))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) - X1, VIEWY(2) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) + X1, VIEWY(2) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) - X1, VIEWY(3) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) + X1, VIEWY(3) - Y1)

            ' H runs at x 700 from the dash-dot level at 770 down to the base at 1000.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(11), VIEWY(2), VIEWX(11), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(11), VIEWY(2), VIEWX(11) - X1, VIEWY(2) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(11), VIEWY(2), VIEWX(11) + X1, VIEWY(2) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(11), VIEWY(0), VIEWX(11) - X1, VIEWY(0) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(11), VIEWY(0), VIEWX(11) + X1, VIEWY(0) - Y1)

            ' Width dimension at y 1040 between the two verticals, which are extended from the
            ' base down to it. For this horizontal arrow X1 and Y1 swap roles, so the tips are 4
            ' px long, spread 2 px each side, and point outward to 360 and 400.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(7), VIEWX(5), VIEWY(7))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(0), VIEWX(4), VIEWY(7))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5), VIEWY(0), VIEWX(5), VIEWY(7))

            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(7), VIEWX(4) + Y1, VIEWY(7) - X1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(7), VIEWX(4) + Y1, VIEWY(7) + X1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5), VIEWY(7), VIEWX(5) - Y1, VIEWY(7) - X1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5), VIEWY(7), VIEWX(5) - Y1, VIEWY(7) + X1)

            ' Each label is placed at the midpoint of its dimension's ends less 8, e.g. GL at
            ' (680, 737) and H at (700, 877).
            .DrawString("GL", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(10), (VIEWY(1) + VIEWY(2)) / 2 - 8, stringFormat02)
            .DrawString("S", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(10), (VIEWY(2) + VIEWY(3)) / 2 - 8, stringFormat02)
            .DrawString("H", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(11), (VIEWY(2) + VIEWY(0)) / 2 - 8, stringFormat02)

            .DrawString("FL", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(6), (VIEWY(5) + VIEWY(0)) / 2 - 8, stringFormat02)

            ' 2Ro is placed over the width dimension at (380, 1024).
            .DrawString("2Ro", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(0), VIEWY(7) - 16, stringFormat01)

            ' Level marker: an inverted triangle 8 px wide and 8 px tall with its tip on the level
            ' row. Below it are bars 30, 20 and 10 px wide at 3, 6 and 9 px under that row.
            X2 = 4
            Y2 = 8
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - X2, VIEWY(2) - Y2, VIEWX(3) + X2, VIEWY(2) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3), VIEWY(2), VIEWX(3) - X2, VIEWY(2) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3), VIEWY(2), VIEWX(3) + X2, VIEWY(2) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - 15, VIEWY(2) + 3, VIEWX(3) + 15, VIEWY(2) + 3)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - 10, VIEWY(2) + 6, VIEWX(3) + 10, VIEWY(2) + 6)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - 5, VIEWY(2) + 9, VIEWX(3) + 5, VIEWY(2) + 9)

            ' The marker at (380, 950) also draws a 40 px bar on the level row itself, which the
            ' markers at 220 and 560 leave out.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - X2, VIEWY(6) - Y2, VIEWX(0) + X2, VIEWY(6) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0), VIEWY(6), VIEWX(0) - X2, VIEWY(6) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0), VIEWY(6), VIEWX(0) + X2, VIEWY(6) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 20, VIEWY(6), VIEWX(0) + 20, VIEWY(6))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 15, VIEWY(6) + 3, VIEWX(0) + 15, VIEWY(6) + 3)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 10, VIEWY(6) + 6, VIEWX(0) + 10, VIEWY(6) + 6)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 5, VIEWY(6) + 9, VIEWX(0) + 5, VIEWY(6) + 9)

            .DrawLine(System.Drawing.Pens.Black, VIEWX(8) - X2, VIEWY(3) - Y2, VIEWX(8) + X2, VIEWY(3) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(8), VIEWY(3), VIEWX(8) - X2, VIEWY(3) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(8), VIEWY(3), VIEWX(8) + X2, VIEWY(3) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(8) - 15, VIEWY(3) + 3, VIEWX(8) + 15, VIEWY(3) + 3)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(8) - 10, VIEWY(3) + 6, VIEWX(8) + 10, VIEWY(3) + 6)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(8) - 5, VIEWY(3) + 9, VIEWX(8) + 5, VIEWY(3) + 9)

            ' Captions sit 16 px above their level rows: the dash-dot one at (120, 754) and the
            ' lowered one beside its marker at (576, 794).
            .DrawString("初期水位", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(2), VIEWY(2) - 16)
            .DrawString("低下水位", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(8) + 16, VIEWY(3) - 16)

            ' The SW dimension is added at x 300 only when D(0) is 2. It runs from the dash-dot
            ' level at 770 down to 950, with a leader from 298 to the left vertical at 360 marking
            ' its lower end.
            If D(0) = 2 Then
                .DrawLine(System.Drawing.Pens.Black, VIEWX(13) - 2, VIEWY(6), VIEWX(4), VIEWY(6))
                .DrawLine(System.Drawing.Pens.Black, VIEWX(13), VIEWY(2), VIEWX(13), VIEWY(6))
                .DrawLine(System.Drawing.Pens.Black, VIEWX(13), VIEWY(2), VIEWX(13) - X1, VIEWY(2) + Y1)
                .DrawLine(System.Drawing.Pens.Black, VIEWX(13), VIEWY(2), VIEWX(13) + X1, VIEWY(2) + Y1)
                .DrawLine(System.Drawing.Pens.Black, VIEWX(13), VIEWY(6), VIEWX(13) - X1, VIEWY(6) - Y1)
                .DrawLine(System.Drawing.Pens.Black, VIEWX(13), VIEWY(6), VIEWX(13) + X1, VIEWY(6) - Y1)

                .DrawString("SW", FONTAP, System.Drawing.Brushes.Black, _
                            VIEWX(13), (VIEWY(2) + VIEWY(6)) / 2 - 8, stringFormat02)
            End If

            ' The pens and brush created above are released here. The stock
            ' System.Drawing.Pens.Black is shared, so it is not disposed.
            myPen.Dispose()
            hatchBrush2.Dispose()
        End With

    End Sub
    ''' <summary>
    ''' Paints the image file at GRAPPATH with its upper-left corner at PLANX, PLANY. The file is
    ''' read on every call, and the Bitmap is disposed straight after drawing so the file is not
    ''' held open. A missing or unreadable file makes the Bitmap constructor throw, and nothing here
    ''' catches it.
    ''' </summary>
    Private Sub VIEW1(ByVal VI1 As System.Drawing.Graphics)

        With VI1
            Dim Data As System.Drawing.Bitmap
            Data = New System.Drawing.Bitmap(GRAPPATH)
            .DrawImage(Data, PLANX, PLANY)
            Data.Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Draws a close-up outline whose rows are all offset by Y5, so the caller can move the figure
    ''' vertically while the columns stay at fixed x. With Y5 = 0 the top line is at 40 and the base
    ''' at 220; with Y5 = 100 they are at 140 and 320.
    ''' </summary>
    Private Sub WELLVIEW(ByVal WV As System.Drawing.Graphics)

        VIEWX(0) = 380
        VIEWX(1) = 280
        VIEWX(2) = 356
        VIEWX(3) = 300
        VIEWX(4) = 360
        VIEWX(5) = 400
        VIEWX(6) = 320
        VIEWX(7) = 404
        VIEWX(8) = 380
        VIEWX(9) = 440
        VIEWX(10) = 480
        VIEWX(11) = 700
        VIEWX(12) = 500
        ' Rows relative to Y5: +40 is the top line, +60 the dash-dot level, and +110 and +155 the
        ' two lower levels. +160 is where the left dashed line starts, and +220 is the base.
        VIEWY(0) = Y5 + 220
        VIEWY(1) = Y5 + 40
        VIEWY(2) = Y5 + 60
        VIEWY(3) = Y5 + 110
        VIEWY(4) = Y5 + 155
        VIEWY(5) = Y5 + 160
        VIEWY(6) = Y5 + 40
        VIEWY(7) = Y5 + 40

        With WV
            Dim myPen As New System.Drawing.Pen(System.Drawing.Color.Black)
            Dim myPen2 As New System.Drawing.Pen(System.Drawing.Color.Black)
            Dim hatchBrush2 As New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, System.Drawing.Color.Black)

            myPen.DashStyle = Drawing.Drawing2D.DashStyle.DashDot
            myPen2.DashStyle = Drawing.Drawing2D.DashStyle.Dash

            .DrawLine(System.Drawing.Pens.Black, VIEWX(1), VIEWY(1), VIEWX(12), VIEWY(1))
            .DrawLine(myPen, VIEWX(1), VIEWY(2), VIEWX(12), VIEWY(2))

            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(0), VIEWX(5), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(4), VIEWY(1), VIEWX(4), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5), VIEWY(1), VIEWX(5), VIEWY(0))
            ' Dashed verticals run 4 px outside the solid ones, at 356 and 404. They rise from the
            ' base only as far as Y5+160 on the left and Y5+155 on the right.
            .DrawLine(myPen2, VIEWX(2), VIEWY(5), VIEWX(2), VIEWY(0))
            .DrawLine(myPen2, VIEWX(7), VIEWY(4), VIEWX(7), VIEWY(0))

            X1 = 2
            Y1 = 4

            ' Extension lines stop 2 px clear of the vertical they leave, so they never touch it.
            ' They start at 402 beside 400 and at 406 beside 404, and end at 354 beside 356.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5) + 2, VIEWY(3), VIEWX(10), VIEWY(3))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(7) + 2, VIEWY(4), VIEWX(9), VIEWY(4))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(5) + 2, VIEWY(0), VIEWX(10), VIEWY(0))

            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(2) - 2, VIEWY(5))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(0), VIEWX(2) - 2, VIEWY(0))
            ' FL at x 320 spans Y5+160 to Y5+220, a height of 60 px.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(6), VIEWY(0))

            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(6) - X1, VIEWY(5) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(5), VIEWX(6) + X1, VIEWY(5) + Y1)

            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(0), VIEWX(6) - X1, VIEWY(0) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(6), VIEWY(0), VIEWX(6) + X1, VIEWY(0) - Y1)

            ' HX at x 480 runs from Y5+110 down to the base, 110 px. SX continues above it from
            ' Y5+60, and the two meet at Y5+110, where a tip is drawn in each direction.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) - X1, VIEWY(3) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) + X1, VIEWY(3) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(0), VIEWX(10) - X1, VIEWY(0) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(0), VIEWX(10) + X1, VIEWY(0) - Y1)

            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10), VIEWY(3))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) - X1, VIEWY(2) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(2), VIEWX(10) + X1, VIEWY(2) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) - X1, VIEWY(3) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(10), VIEWY(3), VIEWX(10) + X1, VIEWY(3) - Y1)

            ' LW at x 440 runs from Y5+155 down to the base, 65 px.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(9), VIEWY(4), VIEWX(9), VIEWY(0))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(9), VIEWY(4), VIEWX(9) - X1, VIEWY(4) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(9), VIEWY(4), VIEWX(9) + X1, VIEWY(4) + Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(9), VIEWY(0), VIEWX(9) - X1, VIEWY(0) - Y1)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(9), VIEWY(0), VIEWX(9) + X1, VIEWY(0) - Y1)

            .DrawString("SX", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(10), (VIEWY(2) + VIEWY(3)) / 2 - 8, stringFormat02)
            .DrawString("HX", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(10), (VIEWY(3) + VIEWY(0)) / 2 - 8, stringFormat02)

            .DrawString("FL", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(6), (VIEWY(5) + VIEWY(0)) / 2 - 8, stringFormat02)

            .DrawString("LW", FONTAP, System.Drawing.Brushes.Black, _
                        VIEWX(9), (VIEWY(4) + VIEWY(0)) / 2 - 8, stringFormat02)

            X2 = 4
            Y2 = 8
            ' Same level marker as in VIEW, placed on the dash-dot level at x 300. A second copy,
            ' with the extra 40 px bar, sits on the Y5+110 row at x 380.
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - X2, VIEWY(2) - Y2, VIEWX(3) + X2, VIEWY(2) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3), VIEWY(2), VIEWX(3) - X2, VIEWY(2) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3), VIEWY(2), VIEWX(3) + X2, VIEWY(2) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - 15, VIEWY(2) + 3, VIEWX(3) + 15, VIEWY(2) + 3)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - 10, VIEWY(2) + 6, VIEWX(3) + 10, VIEWY(2) + 6)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(3) - 5, VIEWY(2) + 9, VIEWX(3) + 5, VIEWY(2) + 9)

            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - X2, VIEWY(3) - Y2, VIEWX(0) + X2, VIEWY(3) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0), VIEWY(3), VIEWX(0) - X2, VIEWY(3) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0), VIEWY(3), VIEWX(0) + X2, VIEWY(3) - Y2)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 20, VIEWY(3), VIEWX(0) + 20, VIEWY(3))
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 15, VIEWY(3) + 3, VIEWX(0) + 15, VIEWY(3) + 3)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 10, VIEWY(3) + 6, VIEWX(0) + 10, VIEWY(3) + 6)
            .DrawLine(System.Drawing.Pens.Black, VIEWX(0) - 5, VIEWY(3) + 9, VIEWX(0) + 5, VIEWY(3) + 9)
            myPen.Dispose()
            myPen2.Dispose()
            hatchBrush2.Dispose()
        End With

    End Sub

    ''' <summary>
    ''' The body is empty, so a call returns at once without drawing anything or changing any state.
    ''' </summary>
    Private Sub SENTENCE()

    End Sub

End Class
