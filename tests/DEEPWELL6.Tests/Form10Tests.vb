''' <summary>
''' Form10 on the test projects (20 m square excavation: r = √(400/π); 8 wells whose distances from
''' the planned point are √125, √275, √425, 15 + 5√2, √425, √275, √125, 15 − 5√2 m, so Πx =
''' 125·275·425·175 = 2,556,640,625 and Z = 15 + 5√2). R and Qw are Form9's, saved by its own buttons.
''' </summary>
Public Class Form10Tests

    Private ReadOnly r0 As Double = Math.Sqrt(400 / Math.PI)
    Private ReadOnly Zmax As Double = 15 + 5 * Math.Sqrt(2)
    Private ReadOnly Dist() As Double = {Math.Sqrt(125), Math.Sqrt(275), Math.Sqrt(425), 15 + 5 * Math.Sqrt(2),
                                          Math.Sqrt(425), Math.Sqrt(275), Math.Sqrt(125), 15 - 5 * Math.Sqrt(2)}

    Private Sub Form9Results()
        Drive(Of Form9)(Sub() ShowModal(New Form9),
            Sub(f)
                f.Button901.PerformClick()
                f.Button902.PerformClick()
            End Sub)
    End Sub

    Private Sub Calculate()
        Drive(Of Form10)(Sub() ShowModal(New Form10),
            Sub(f)
                f.Button1003.PerformClick()
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub SteadyConfinedCalculatedSavedAndShownAgain()
        Dim main = Steady(True)
        Form9Results()
        Dim Ri = Rec(119), Qw = Rec(132)
        Drive(Of Form10)(Sub() ShowModal(New Form10),
            Sub(f)
                f.Button1003.PerformClick()
                Assert.Equal("14.092", f.TextBox1005.Text)
                Assert.Equal("12.374", f.ListView1001.Items(1).SubItems(2).Text)
                f.Close()
            End Sub)
        ' k = 0.01 m/min, B = 20 m: Sx = Qw/(2πkB)·ln(R/x), x in 39 equal steps from r to R.
        For n As Integer = 0 To 39
            Dim xn = r0 + (Ri - r0) * n / 39
            Assert.Equal(xn, Rec(400 + n), 9)
            Assert.Equal(Qw / (2 * Math.PI * 0.01 * 20) * Math.Log(Ri / xn), Rec(440 + n), 9)
        Next
        Assert.Equal(5.0#, Rec(129))
        Assert.Equal(Rec(440), Rec(130))
        Assert.Equal(r0, Rec(133), 9)
        Assert.Equal(Ri, Rec(134))
        ' Qb = 2πkB(H − h)/(ln R − (1/nd)·ln Πx), H − h = S = 5 m; qb = f·Qb/nd, f = 1.2.
        Dim Qb = 2 * Math.PI * 0.01 * 20 * 5 / (Math.Log(Ri) - Math.Log(2556640625.0) / 8)
        Assert.Equal(Qb, Rec(135), 9)
        Assert.Equal(1.2 * Qb / 8, Rec(138), 9)
        ' W(u) = 4πkB(H − h)/Qw, u = exp(−W − 0.5772), t = Z²·s/(4kB·u), s = 0.001.
        Dim Wu = 4 * Math.PI * 0.01 * 20 * 5 / Qw, uu = Math.Exp(-Wu - 0.5772)
        Assert.Equal(Wu, Rec(381), 9)
        Assert.Equal(uu, Rec(380), 12)
        Assert.Equal(Zmax ^ 2 * 0.001 / (4 * 0.01 * 20 * uu), Rec(131), 9)

        main.OpenFile(savefile)
        C(24) = 0 : SX(0, 1) = 0
        Drive(Of Form10)(Sub() ShowModal(New Form10),
            Sub(f)
                Assert.Equal("14.092", f.TextBox1005.Text)
                Assert.Equal("2.456", f.TextBox1006.Text)
                Assert.Equal("8.152", f.TextBox1010.Text)
                Assert.Equal("12.374", f.ListView1001.Items(1).SubItems(2).Text)
                Assert.False(f.TabPage1002.Enabled)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub SteadyUnconfined()
        Steady(False)
        Form9Results()
        Calculate()
        ' Below the water level at 2 m: 8 m of k = 0.02 and 15 m of k = 0.01, so k = 0.31/23, H = B = 23 m.
        Dim k = 0.31 / 23, Ri = Rec(119), Qw = Rec(132)
        For n As Integer = 0 To 39
            Dim xn = r0 + (Ri - r0) * n / 39
            Assert.Equal(23 - Math.Sqrt(23 ^ 2 - Qw / (Math.PI * k) * Math.Log(Ri / xn)), Rec(440 + n), 9)
        Next
        ' Qb = πk(H² − h²)/(ln R − (1/nd)·ln Πx), h = 18 m.
        Dim Qb = Math.PI * k * (23 ^ 2 - 18 ^ 2) / (Math.Log(Ri) - Math.Log(2556640625.0) / 8)
        Assert.Equal(Qb, Rec(135), 9)
        Assert.Equal(1.2 * Qb / 8, Rec(138), 9)
        Assert.Equal(4 * Math.PI * k * 23 * 5 / Qw, Rec(381), 9)
    End Sub

    <Fact>
    Public Sub UnsteadyTheis()
        Unsteady()
        Form9Results()
        Calculate()
        ' T = kB = 0.2 m²/min, s = 0.001, t = 14400 min: Sx = 0.0796·Qw·ln(2.25/(4u))/T, u = x²s/(4Tt).
        Dim Ri = Rec(61), Qw = Rec(264)
        For n As Integer = 0 To 39
            Dim xn = r0 + (Ri - r0) * n / 39
            Assert.Equal(xn, Rec(480 + n), 9)
            Assert.Equal(0.0796 * Qw * Math.Log(2.25 * 4 * 0.2 * 14400 / (4 * xn ^ 2 * 0.001)) / 0.2, Rec(520 + n), 9)
        Next
        Assert.Equal(5.0#, Rec(261))
        Assert.Equal(Rec(520), Rec(262))
        Assert.Equal(r0, Rec(265), 9)
        Assert.Equal(Ri, Rec(266))
        ' Qbi = T·S/nd/(0.0796·Wi(u)) at each well's distance; qb = f·ΣQbi/nd.
        Dim Qb = 0.0
        For Each xi In Dist
            Qb += 0.2 * 5 / 8 / (0.0796 * Math.Log(2.25 * 4 * 0.2 * 14400 / (4 * xi ^ 2 * 0.001)))
        Next
        Assert.Equal(Qb, Rec(267), 9)
        Assert.Equal(1.2 * Qb / 8, Rec(705), 9)
        Assert.Equal(1.2 * Qb / 8, Rec(270), 9)
        Dim Wu = 4 * Math.PI * 0.01 * 20 * 5 / Qw, uu = Math.Exp(-Wu - 0.5772)
        Assert.Equal(Wu, Rec(383), 9)
        Assert.Equal(uu, Rec(382), 12)
        Assert.Equal(Zmax ^ 2 * 0.001 / (4 * 0.01 * 20 * uu), Rec(263), 9)
        Assert.Equal(0.0#, Rec(440))
    End Sub

End Class
