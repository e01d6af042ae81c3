''' <summary>
''' Form11 on the projects of Projects.vb: 8 wells on a circle of radius 15 m, so every well has
''' the product of distances to the others W(0, j) = 8·15^7, rw = 0.3 m, FL = 10 m, ξ = 0.8, f = 1.2.
''' R and Qb (qb) are Form10's results, read from their records.
''' </summary>
Public Class Form11Tests

    ''' <summary>Form9 and Form10 run and save their results, as Form8 would open them.</summary>
    Private Sub Results()
        Drive(Of Form9)(Sub() ShowModal(New Form9),
            Sub(f)
                f.Button901.PerformClick()
                f.Button902.PerformClick()
            End Sub)
        Drive(Of Form10)(Sub() ShowModal(New Form10),
            Sub(f)
                f.Button1003.PerformClick()
                f.Button1001.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Presses 計算処理 and OK; returns the first row of the table it showed.</summary>
    Private Function Calc(ByVal unsteady As Boolean) As String()
        Dim row As String() = Nothing
        Drive(Of Form11)(Sub() ShowModal(New Form11),
            Sub(f)
                Assert.Equal(unsteady, f.TabPage1102.Enabled)
                Assert.Equal(Not unsteady, f.TabPage1101.Enabled)
                f.Button1103.PerformClick()
                Dim grid = If(unsteady, f.DataGridView1102, f.DataGridView1101)
                Assert.Equal(8, grid.Rows.Count)
                row = grid.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()
                f.Button1101.PerformClick()
            End Sub)
        Return row
    End Function

    Private Function Fmt(ByVal v As Double) As String
        Return Format(v, "###,##0.000")
    End Function

    <Fact>
    Public Sub SteadyConfinedPerWell()
        Dim main = Steady(True)
        Results()
        Dim R = Rec(134), Qb = Rec(135)
        ' k = 0.01 m/min, B = 20 m, H = 23 m.
        Dim A = Math.Log(R) - 1 / 8 * Math.Log(8 * 15 ^ 7 * 0.3)
        Dim Sx = Qb / (2 * Math.PI * 0.01 * 20) * A
        Dim qo = 2 * Math.PI * 10 * 0.3 * (Math.Sqrt(0.01 / 60) / 15) * 0.8 * 60
        Dim row = Calc(False)
        Assert.Equal({"1", "0.000", "15.000", Fmt(23 - Sx), Fmt(Sx), "10.000", Fmt(qo)}, row)
        Assert.Equal(5.447, Sx, 3)
        Assert.Equal(0.779, qo, 3)
        For j = 0 To 7
            Assert.Equal(j + 1, Rec(801 + 5 * j))
            Assert.Equal(23 - Sx, Rec(802 + 5 * j), 9)
            Assert.Equal(Sx, Rec(803 + 5 * j), 9)
            Assert.Equal(10.0#, Rec(804 + 5 * j))
            Assert.Equal(qo, Rec(805 + 5 * j), 9)
        Next
        Assert.Equal(0.0#, Rec(841))
        Assert.Equal({5.0#, 10.0#}, {Rec(136), Rec(137)})
        Assert.Equal(1.2 * Qb / 8, Rec(138), 9)
        Assert.Equal(0.0#, Rec(1002))

        ' Opened again, it shows what was saved.
        main.OpenFile(savefile)
        Drive(Of Form11)(Sub() ShowModal(New Form11),
            Sub(f)
                Assert.Equal({"5.000", "10.000", Fmt(1.2 * Qb / 8)}, {f.TextBox1101.Text, f.TextBox1102.Text, f.TextBox1103.Text})
                Assert.Equal(8, f.DataGridView1101.Rows.Count)
                Assert.Equal(Fmt(Sx), f.DataGridView1101.Rows(7).Cells(4).Value)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub SteadyUnconfined()
        Steady(False)
        Results()
        Dim R = Rec(134), Qb = Rec(135)
        ' k = (8 m × 0.02 + 15 m × 0.01) / 23 m below the initial level; H = 23 m.
        Dim k = 0.31 / 23
        Dim A = Math.Log(R) - 1 / 8 * Math.Log(8 * 15 ^ 7 * 0.3)
        Dim Sx = 23 - Math.Sqrt(23 ^ 2 - Qb / (Math.PI * k) * A)
        Calc(False)
        Assert.Equal(5.488, Sx, 3)
        Assert.Equal(Sx, Rec(803), 9)
        Assert.Equal(23 - Sx, Rec(802), 9)
        Assert.Equal(2 * Math.PI * 10 * 0.3 * (Math.Sqrt(k / 60) / 15) * 0.8 * 60, Rec(805), 9)
    End Sub

    ''' <summary>
    ''' Every well pumps qb; its own term is taken at rw. FL is made 20 m, above Hx, so Lw = Hx.
    ''' </summary>
    <Fact>
    Public Sub UnsteadySuperposed()
        Dim main = Unsteady()
        Drive(Of Form5)(Sub() main.Button105.PerformClick(),
            Sub(f)
                f.TextBox506.Text = "20"
                f.Button501.PerformClick()
            End Sub)
        Results()
        Dim qb = Rec(705)
        ' T = 0.01 × 20 = 0.2 m²/min, s = 0.001, t = 14400 min, H = 23 m.
        ' Σ ln(2.25/(4u)) over the 8 terms = 8·ln(2.25Tt/s) − 2·ln(rw·x1…x7).
        Dim Sx = 0.0796 * qb / 0.2 * (8 * Math.Log(2.25 * 0.2 * 14400 / 0.001) - 2 * Math.Log(0.3 * 8 * 15 ^ 7))
        Dim uw = 0.3 ^ 2 * 0.001 / (4 * 0.2 * 14400)
        Dim qo = 0.2 * Sx / (0.0796 * Math.Log(2.25 / (4 * uw))) * 0.8
        Dim row = Calc(True)
        Assert.Equal({"1", "0.000", "15.000", Fmt(23 - Sx), Fmt(Sx), Fmt(23 - Sx), Fmt(qo)}, row)
        Assert.Equal(6.295, Sx, 3)
        Assert.Equal(0.699, qo, 3)
        Dim want = {1.0#, 23 - Sx, Sx, 23 - Sx, qo}
        For n = 0 To 4
            Assert.Equal(want(n), Rec(1001 + n), 9)
        Next
        Assert.Equal(8.0#, Rec(1036))
        Assert.Equal(0.0#, Rec(1041))
        Assert.Equal({5.0#, 20.0#, qb}, {Rec(268), Rec(269), Rec(270)})
        Assert.Equal(0.0#, Rec(802))
    End Sub

End Class
