''' <summary>The main window, the project file and the input forms.</summary>
Public Class MainWindowTests

    ''' <summary>Shows form T from the main window's command and hands it to check, then closes it.</summary>
    Private Shared Sub Reopen(Of T As Form)(ByVal command As Button, ByVal check As Action(Of T))
        ' The check runs while the form is still open, so it reads the controls as the form loaded
        ' them from the records. Close then ends the form that the command opened.
        Drive(Of T)(Sub() command.PerformClick(), Sub(f)
                                                       check(f)
                                                       f.Close()
                                                   End Sub)
    End Sub

    <Fact>
    Public Sub StartsOnTheMainWindowWithInputsDisabledUntilAFileIsChosen()
        ' Using disposes the window at the end. Clearing savefile first makes the window start as
        ' if no project file had been chosen, so the input command is off until NewFile names a
        ' file.
        Using main As New Form1
            savefile = ""
            main.Show()
            Assert.Equal("入出力選択画面", main.Text)
            Assert.False(main.Button103.Enabled)
            main.NewFile(System.IO.Path.GetTempFileName())
            Assert.True(main.Button108.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NewFileReachesItsLastRecordAndOpenFileLoadsTheWells()
        Dim main = Steady(True)
        ' Keep the Steady project's path: NewFile replaces savefile, and OpenFile needs the old
        ' path to reload the wells.
        Dim path = savefile
        main.NewFile(System.IO.Path.GetTempFileName())
        ' The new file is written out to its last record, so its size fixes the record count: 1739
        ' records of 128 bytes plus 8 bytes, which is 222,600 bytes.
        Assert.Equal(1739L * 128 + 8, New System.IO.FileInfo(savefile).Length)
        Assert.Equal(999999, NEWF)
        Assert.Equal(999, NEW7)
        ' Opening a saved project switches NEWF from the new-file value 999999 to 9999. It also
        ' brings back the wells: D(13) is 8, and well 0 at angle 0 has Y = 15·(1 + sin 0) = 15.
        main.OpenFile(path)
        Assert.Equal(9999, NEWF)
        Assert.Equal(8.0#, D(13))
        Assert.Equal(15.0#, Y(1, 0))
    End Sub

    <Fact>
    Public Sub BasicDataRoundTrip()
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.TextBox201.Text = "テスト工事"
                f.Radio202.Checked = True
                f.Radio207.Checked = True
                f.Radio209.Checked = True
                f.RadioButton6.Checked = True
                f.Button201.PerformClick()
            End Sub)
        ' The options chosen on the form are saved as numbers in records 3, 4, 5, 6 and 140.
        Assert.Equal({2.0#, 4.0#, 2.0#, 1.0#, 1.0#}, {Rec(3), Rec(4), Rec(5), Rec(6), Rec(140)})
        main.OpenFile(savefile)
        ' Clearing TITLE in memory makes the reopened form's text come from the file that OpenFile
        ' read, not from what Form2 left behind.
        TITLE = ""
        Reopen(Of Form2)(main.Button103, Sub(f)
                                             Assert.Equal("テスト工事", f.TextBox201.Text)
                                             Assert.True(f.Radio202.Checked And f.Radio207.Checked And f.Radio209.Checked And f.RadioButton6.Checked)
                                         End Sub)
    End Sub

    <Fact>
    Public Sub UnsteadyRefusesLayerAveragedPermeability()
        Dim main = NewProject()
        ' Answers supplies the reply to the message box that the refusal raises.
        Answers.Enqueue(DialogResult.OK)
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.Radio202.Checked = True
                f.RadioButton4.Checked = True
                f.Button201.PerformClick()
                Assert.Equal("非定常の場合は帯水層全体の平均を選んでください", Shown.Last())
                f.Close()
            End Sub)
        ' A refused save leaves the basic-data flag at 999 and record 3 at zero.
        Assert.Equal(999, NEW2)
        Assert.Equal(0.0#, Rec(3))
    End Sub

    <Fact>
    Public Sub CancelAsksForReentryAndNoClosesWithoutSaving()
        Dim main = NewProject()
        ' The first cancel is answered Yes, which clears the choices for reentry. The second is
        ' answered No, which closes the form without saving.
        Answers.Enqueue(DialogResult.Yes)
        Answers.Enqueue(DialogResult.No)
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.Radio201.Checked = True
                f.Button202.PerformClick()
                Assert.False(f.Radio201.Checked Or f.RadioButton6.Checked)
                f.Button202.PerformClick()
            End Sub)
        Assert.Equal(999, NEW2)
        Assert.Equal(0.0#, Rec(3))
    End Sub

    <Fact>
    Public Sub InputFormWithoutBasicDataOpensForm2()
        Dim main = NewProject()
        ' Opening an input form before the basic data exists shows a message and opens Form2
        ' instead.
        Drive(Of Form2)(Sub() main.Button106.PerformClick(), Sub(f) f.Close())
        Assert.Equal("基本データが未入力です", Shown.First())
    End Sub

    <Fact>
    Public Sub ShapeGivesAreaPerimeterRadiiAndCentroid()
        Dim main = Steady(True)
        ' The 20 m square: A = 400, U = 80, √(400/π), 80/2π, centroid (10, 10); D(1)=2 adopts √(A/π).
        Assert.Equal({11.2838, 4, 400, 80, 11.2838, 12.7324, 11.2838, 10, 10},
                     {7, 8, 9, 10, 11, 12, 13, 708, 709}.Select(Function(n) Math.Round(Rec(n), 4)).ToArray())
        ' The reopened form shows the saved outline again: 4 points and a coordinate of 20.
        Reopen(Of Form3)(main.Button104, Sub(f)
                                             Assert.Equal("4", f.TextBox303.Text)
                                             Assert.Equal("20.000", f.TextBox309.Text)
                                         End Sub)
    End Sub

    <Fact>
    Public Sub CentroidOfAnLShapeAndLargerRadiusInMode4()
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(), Sub(f)
                                                                 f.Radio201.Checked = True
                                                                 f.Radio207.Checked = True
                                                                 f.Button201.PerformClick()
                                                             End Sub)
        ' (0,0) (0,20) (10,20) (10,10) (20,10) (20,0): A = 300, centroid (25/3, 25/3), U = 80.
        Drive(Of Form3)(Sub() main.Button104.PerformClick(), Sub(f)
                                                                 ' TextBox303 is the point count, and TextBox304 to
                                                                 ' TextBox315 are the six (x, y) pairs. The L splits
                                                                 ' into 10×20 (area 200, centre (5, 10)) and 10×10
                                                                 ' (area 100, centre (15, 5)), so x̄ = (1000 +
                                                                 ' 1500)/300 = 25/3.
                                                                 Fill(f, "TextBox303", "6", "TextBox304", "0", "TextBox305", "0", "TextBox306", "0", "TextBox307", "20",
                                                                      "TextBox308", "10", "TextBox309", "20", "TextBox310", "10", "TextBox311", "10",
                                                                      "TextBox312", "20", "TextBox313", "10", "TextBox314", "20", "TextBox315", "0")
                                                                 f.Button301.PerformClick()
                                                             End Sub)
        Assert.Equal(300.0#, Rec(9), 6)
        Assert.Equal(25 / 3, Rec(708), 6)
        Assert.Equal(25 / 3, Rec(709), 6)
        ' In this mode record 13 takes the larger radius. That is U/2π = 80/2π ≈ 12.73, not
        ' √(300/π) ≈ 9.77.
        Assert.Equal(80 / (2 * Math.PI), Rec(13), 6)
        ' The same outline entered counterclockwise has the same centroid.
        Drive(Of Form3)(Sub() main.Button104.PerformClick(), Sub(f)
                                                                 ' The reversed order flips the sign of the shoelace
                                                                 ' area. Because the centroid divides by that same
                                                                 ' signed area, the sign cancels and the result stays
                                                                 ' at (25/3, 25/3).
                                                                 Fill(f, "TextBox304", "20", "TextBox305", "0", "TextBox306", "20", "TextBox307", "10",
                                                                      "TextBox308", "10", "TextBox309", "10", "TextBox310", "10", "TextBox311", "20",
                                                                      "TextBox312", "0", "TextBox313", "20", "TextBox314", "0", "TextBox315", "0")
                                                                 f.Button301.PerformClick()
                                                             End Sub)
        Assert.Equal(25 / 3, Rec(708), 6)
        Assert.Equal(25 / 3, Rec(709), 6)
    End Sub

    <Fact>
    Public Sub CountsBeyondTheInputRowsAreRefused()
        Dim main = Steady(True)
        ' Clear the message log so that only the three refusals below are compared, in their
        ' order.
        Shown.Clear()
        Reopen(Of Form3)(main.Button104, Sub(f)
                                             ' 13 points is one more than the 12 input rows allow.
                                             f.TextBox303.Text = "13"
                                             f.Button301.PerformClick()
                                         End Sub)
        Reopen(Of Form6)(main.Button106, Sub(f)
                                             ' 41 wells is one more than the 40 allowed.
                                             Fill(f, "TextBox604", "15", "TextBox605", "41")
                                             f.Button601.PerformClick()
                                         End Sub)
        Reopen(Of Form7)(main.Button108, Sub(f)
                                             f.TextBox701.Text = "13"
                                             f.Button701.PerformClick()
                                         End Sub)
        Assert.Equal({"変化点数は3以上12以下の整数です", "ウエル本数は40本以下で入力して下さい", "確認位置数は1～12の整数を入力して下さい"}, Shown)
        ' Every refusal leaves the saved counts as they were: 4 outline points, 8 wells and 2
        ' check points.
        Assert.Equal({4, 8, 2}, {Rec(8), Rec(66), Rec(93)})
    End Sub

    <Fact>
    Public Sub GroundwaterAveragesPermeabilityOverTheLayers()
        Steady(True)
        ' Confined: the 5 m cap (k = 0) is left out, B = 20 m, k = 0.01, R = 3000·S·√(k/60).
        Assert.Equal({1, 2, 23, 20, 0.01}, {Rec(38), Rec(39), Rec(40), Rec(41), Rec(46)})
        ' R = 3000·5·√(0.01/60) ≈ 193.649 m.
        Assert.Equal(3000 * 5 * Math.Sqrt(0.01 / 60), Rec(49), 9)
        Dim main = Steady(False)
        ' Unconfined: k = (8·0.02 + 15·0.01) / 23 over the saturated 23 m.
        Assert.Equal((8 * 0.02 + 15 * 0.01) / 23, Rec(46), 12)
        Assert.Equal(23.0#, Rec(41))
        Reopen(Of Form4)(main.Button105, Sub(f)
                                             Assert.True(f.Radio402.Checked)
                                             Assert.Equal("0.0134782609", f.TextBox408.Text)
                                         End Sub)
    End Sub

    <Fact>
    Public Sub UnsteadyGroundwaterIsSavedByForm5()
        Dim main = Unsteady()
        ' Form5 keeps the unsteady inputs in records 50 to 60. Time 14400 min comes back formatted
        ' as "14,400.000".
        Assert.Equal({2, 23, 5, 8, 14400, 1.2}, {Rec(50), Rec(51), Rec(52), Rec(54), Rec(59), Rec(60)})
        Assert.Equal(0.01, Rec(57))
        Reopen(Of Form5)(main.Button105, Sub(f)
                                             Assert.Equal("14,400.000", f.TextBox510.Text)
                                             ' An empty permeability for layer 2 is refused by
                                             ' name.
                                             f.TextBox4.Text = ""
                                             f.Button501.PerformClick()
                                             Assert.Equal("第2層の透水係数は数値を入力してください", Shown.Last())
                                         End Sub)
    End Sub

    <Fact>
    Public Sub GroundwaterMistakesAreReportedUntilTheInputIsRight()
        Dim main = BasicData(False, False)
        Shown.Clear()
        Drive(Of Form4)(Sub() main.Button105.PerformClick(),
            Sub(f)
                f.Radio401.Checked = True
                ' The drawdown is typed as 0 and layer 2's k is left empty, so the first two
                ' clicks are refused. The third click is made once both are given.
                Fill(f, "TextBox401", "2", "TextBox404", "0", "TextBox405", "0.3", "TextBox406", "10", "TextBox407", "0.8",
                     "TextBox409", "0.001", "TextBox410", "1.2", "TextBox1", "5", "TextBox2", "0", "TextBox3", "20", "TextBox4", "")
                f.Button401.PerformClick()
                f.TextBox404.Text = "5"
                f.Button401.PerformClick()
                f.TextBox4.Text = "0.01"
                f.Button401.PerformClick()
            End Sub)
        ' Take(2) checks that the mistakes are reported one at a time, in the order they were
        ' fixed.
        Assert.Equal({"水位低下量を入力して確定してください", "第2層の透水係数は数値を入力してください"}, Shown.Take(2))
        ' With the 5 m layer of k 0 left out, the confined average is the 20 m layer's 0.01.
        Assert.Equal(0.01, Rec(46))
    End Sub

    <Fact>
    Public Sub LayerBandAverageStartsAtTheInitialLevel()
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(), Sub(f)
                                                                 f.Radio201.Checked = True
                                                                 f.RadioButton4.Checked = True
                                                                 f.Button201.PerformClick()
                                                             End Sub)
        ' Unconfined, GL = 12 m: the band down to GL + S = 17 m lies in layer 2, where k = 0.01.
        Drive(Of Form4)(Sub() main.Button105.PerformClick(),
            Sub(f)
                f.Radio402.Checked = True
                Fill(f, "TextBox401", "12", "TextBox404", "5", "TextBox405", "0.3", "TextBox406", "10", "TextBox407", "0.8",
                     "TextBox409", "0.001", "TextBox410", "1.2", "TextBox1", "10", "TextBox2", "0.02", "TextBox3", "15", "TextBox4", "0.01")
                f.Button401.PerformClick()
            End Sub)
        ' Had the band started at the surface, layer 1's 0.02 would enter the average and k would
        ' be larger than 0.01.
        Assert.Equal(0.01, Rec(46), 12)
    End Sub

    <Fact>
    Public Sub WellsOnACirclePlannedPointAndCheckPoints()
        Dim main = Steady(True, typedR:=True)
        ' R typed in Form6 goes to C(11) as well; 8 wells on the circle of radius 15 around (15, 15).
        Assert.Equal({300, 300, 15, 8, 15, 15}, {Rec(49), Rec(64), Rec(65), Rec(66), Rec(67), Rec(68)})
        ' Well 0 sits at angle 0, at (0, 15). Well 1 sits at π/4, at about (4.393, 25.607).
        ' Rounding first removes trigonometric noise, and the comparer then allows 1e-9.
        Assert.Equal({0, 15, 15 * (1 - Math.Cos(Math.PI / 4)), 15 * (1 + Math.Sin(Math.PI / 4))},
                     {Rec(720), Rec(721), Math.Round(Rec(722), 12), Math.Round(Rec(723), 12)}.Select(Function(v) Math.Round(v, 9)).ToArray(),
                     New RoundedComparer())
        ' Form18: the point at the excavation's centroid (10, 10); distances to the wells.
        Assert.Equal({2, 10, 10}, {Rec(70), Rec(71), Rec(72)})
        ' From (10, 10) to well 0 at (0, 15) the distance is √(100 + 25) ≈ 11.180.
        Assert.Equal(Math.Sqrt(10 ^ 2 + 5 ^ 2), Rec(600), 9)
        ' Form7: two check points.
        Assert.Equal({2, 10, 40, 50, 10}, {Rec(93), Rec(94), Rec(95), Rec(96), Rec(97)})
        Reopen(Of Form6)(main.Button106, Sub(f) Assert.Equal("300.000", f.TextBox602.Text))
        Reopen(Of Form18)(main.Button107, Sub(f) Assert.True(f.Radio2.Checked))
        Reopen(Of Form7)(main.Button108, Sub(f) Assert.Equal("50.000", f.TextBox704.Text))
    End Sub

    <Fact>
    Public Sub PlannedPointWithoutAMethodNeedsTypedCoordinates()
        Dim main = BasicData(False, False)
        ' The Yes reply is taken by the message box that the form raises before the coordinates
        ' are checked.
        Answers.Enqueue(DialogResult.Yes)
        Reopen(Of Form18)(main.Button107, Sub(f)
                                              f.Button702.PerformClick()
                                              f.Button701.PerformClick()
                                              Assert.Equal("X座標は数値を入力してください", Shown.Last())
                                          End Sub)
        ' The refused point is not saved, so record 70 stays 0.
        Assert.Equal(0.0#, Rec(70))
    End Sub

    ''' <summary>Issue 12: a restarted program knows only what OpenFile reads.</summary>
    Private Shared Sub Restart()
        ' Clearing the coordinate arrays and the check-point count leaves only what OpenFile reads
        ' back from the file.
        Array.Clear(X, 0, X.Length)
        Array.Clear(Y, 0, Y.Length)
        D(16) = 0
    End Sub

    <Fact>
    Public Sub ReopenedOutlineWithoutWellsOpensForm6()
        Dim main = BasicData(False, False)
        Restart()
        main.OpenFile(savefile)
        ' The outline comes back from the file even though no wells were saved, so X(0, 2) is 20.
        Reopen(Of Form6)(main.Button106, Sub(f) Assert.Equal(20.0#, X(0, 2)))
    End Sub

    <Fact>
    Public Sub OpenFileLoadsTheOutlineAndTheCheckPoints()
        Dim main = Steady(True)
        Restart()
        main.OpenFile(savefile)
        ' The square's third vertex is at (20, 20). There are 2 check points, at (10, 40) and (50,
        ' 10).
        Assert.Equal({20, 20, 2, 10, 40, 50, 10}, {X(0, 2), Y(0, 2), D(16), X(2, 0), Y(2, 0), X(2, 1), Y(2, 1)})
    End Sub

    <Fact>
    Public Sub BasicDataSavedFromARedirectEndsTheNewFile()
        Dim main = NewProject()
        ' Button104 without basic data redirects to Form2.
        Drive(Of Form2)(Sub() main.Button104.PerformClick(),
            Sub(f)
                f.TextBox201.Text = "テスト工事"
                f.Radio202.Checked = True
                f.Button201.PerformClick()
                ' Saving from the redirect marks the basic data as done (9999 instead of 999).
                Assert.Equal(9999, NEW2)
            End Sub)
        Reopen(Of Form2)(main.Button103, Sub(f) Assert.Equal("テスト工事", f.TextBox201.Text))
    End Sub

    Private Class RoundedComparer
        Implements IEqualityComparer(Of Double)
        ''' <summary>
        ''' Two doubles count as equal when they differ by less than 1e-9.
        ''' </summary>
        Public Overloads Function Equals(ByVal a As Double, ByVal b As Double) As Boolean Implements IEqualityComparer(Of Double).Equals
            Return Math.Abs(a - b) < 0.000000001
        End Function
        Public Overloads Function GetHashCode(ByVal a As Double) As Integer Implements IEqualityComparer(Of Double).GetHashCode
            ' Every value hashes alike, so near-equal values are never kept apart by their hash,
            ' and Equals alone decides.
            Return 0
        End Function
    End Class

End Class
