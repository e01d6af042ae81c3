''' <summary>
''' Form9 揚水量・ディープウエル本数の決定 on the projects of Projects: 20 m square excavation, P at
''' its centroid (10, 10), 8 wells on the circle of radius 15 m about (15, 15); GL 2 m, S 5 m,
''' rw 0.3 m, FL 10 m, ξ 0.8, f 1.2; confined: B 20 m, k 0.01 m/min (T 0.2 m²/min, s 0.001,
''' t 14400 min, sw 8 m unsteady).
''' </summary>
Public Class Form9Tests

    <Fact>
    Public Sub SteadyConfinedThroughButtons()
        Dim main = Projects.Steady(True)
        Dim R = 3000 * 5 * Math.Sqrt(0.01 / 60)
        Dim Qo = 2 * Math.PI * 0.01 * 20 * 5 / (Math.Log(R) - LnX())
        Dim q = 0.8 * 2 * Math.PI * 10 * 0.3 * Math.Sqrt(0.01 / 60) / 15 * 60
        Drive(Of Form9)(Sub() Call (New Form9).ShowDialog(),
            Sub(f)
                f.Button901.PerformClick()
                Assert.Equal(Format(R, "###,##0.000"), f.TextBox901.Text)
                Assert.Equal(Format(Qo, "###,##0.000"), f.TextBox902.Text)
                f.Button902.PerformClick()
            End Sub)
        Assert.Equal(R, Rec(119), 9)
        Assert.Equal(Qo, Rec(120), 9)
        Assert.Equal(q / 0.8, Rec(121), 9)
        Assert.Equal(q, Rec(126), 9)
        Assert.Equal(1.2 * Qo / q, Rec(122), 9)
        Assert.Equal(8.0#, Rec(128))
        Assert.Equal(8 * q, Rec(132), 9)
        Assert.Equal(0.0#, Rec(1251))
        Drive(Of Form9)(Sub() Call (New Form9).ShowDialog(),
            Sub(f)
                Assert.Equal(Format(8 * q, "###,##0.000"), f.TextBox907.Text)
                f.Button903.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Unconfined (10 m of k 0.02 over 15 m of k 0.01: H 23 m, h 18 m), with the first layer
    ''' made 4 m thick so that the dewatered slice spans two layers, each with its own R.
    ''' </summary>
    <Fact>
    Public Sub SteadyUnconfinedAndLayers()
        Dim main = Projects.Steady(False)
        Put(1231, 4) : Put(1229, 2) : Put(81, 1)
        Dim k = (0.02 * 8 + 0.01 * 15) / 23
        Dim R = 3000 * 5 * Math.Sqrt(k / 60)
        Dim R1 = 3000 * 5 * Math.Sqrt(0.02 / 60), R2 = 3000 * 5 * Math.Sqrt(0.01 / 60)
        Run()
        Assert.Equal(Math.PI * k * (23 ^ 2 - 18 ^ 2) / (Math.Log(R) - LnX()), Rec(120), 9)
        Assert.Equal(R1, Rec(1241), 9)
        Assert.Equal(R2, Rec(1242), 9)
        Assert.Equal(Math.PI * 0.02 * (23 ^ 2 - 21 ^ 2) / (Math.Log(R1) - LnX()), Rec(1251), 9)
        Assert.Equal(Math.PI * 0.01 * (21 ^ 2 - 18 ^ 2) / (Math.Log(R2) - LnX()), Rec(1252), 9)
    End Sub

    <Fact>
    Public Sub Unsteady()
        Dim main = Projects.Unsteady()
        Dim Qo = 0.0#
        For i = 0 To 7
            Qo += 0.2 * 5 / (8 * 0.0796 * Math.Log(2.25 / (4 * X2(i) * 0.001 / (4 * 0.2 * 14400))))
        Next
        Dim Wu = 0.2 * 0.001 / (0.0796 * Qo)
        Dim u = Math.Exp(-Wu - 0.5772)
        Dim q = 0.8 * 0.2 * 8 / (0.0796 * Math.Log(2.25 * 0.2 * 14400 / (0.3 ^ 2 * 0.001)))
        Run()
        Assert.Equal(Qo, Rec(250), 9)
        Assert.Equal(Qo, Rec(267), 9)
        Assert.Equal(Wu, Rec(63), 9)
        Assert.Equal(u, Rec(62), 9)
        Assert.Equal(Math.Sqrt(4 * 0.2 * 14400 * u / 0.001), Rec(61), 9)
        Assert.Equal(q / 0.8, Rec(251), 9)
        Assert.Equal(q, Rec(256), 9)
        Assert.Equal(1.2 * Qo / q, Rec(252), 9)
        Assert.Equal(8.0#, Rec(258))
        Assert.Equal(8 * q, Rec(264), 9)
    End Sub

    ''' <summary>R = 300 m typed in Form6: used as it is, and u and W(u) of Form5 are kept.</summary>
    <Fact>
    Public Sub TypedRadius()
        Dim main = Projects.Steady(True, typedR:=True)
        Run()
        Assert.Equal(300.0#, Rec(119))
        Assert.Equal(2 * Math.PI * 0.01 * 20 * 5 / (Math.Log(300) - LnX()), Rec(120), 9)
        main = Projects.Unsteady(typedR:=True)
        Dim u = Rec(62), Wu = Rec(63)
        Run()
        Assert.Equal(300.0#, Rec(61))
        Assert.Equal(u, Rec(62))
        Assert.Equal(Wu, Rec(63))
    End Sub

    ''' <summary>計算処理 and OK.</summary>
    Private Sub Run()
        Drive(Of Form9)(Sub() Call (New Form9).ShowDialog(),
            Sub(f)
                f.Button901.PerformClick()
                f.Button902.PerformClick()
            End Sub)
    End Sub

    ''' <summary>The squared distance from P (10, 10) to well i.</summary>
    Private Function X2(ByVal i As Integer) As Double
        Dim a = i * Math.PI / 4
        Return (15 * (1 - Math.Cos(a)) - 10) ^ 2 + (15 * (1 + Math.Sin(a)) - 10) ^ 2
    End Function

    ''' <summary>(1/nd)·ln(x1·x2·…·xn).</summary>
    Private Function LnX() As Double
        Dim v = 0.0#
        For i = 0 To 7
            v += Math.Log(X2(i)) / 2 / 8
        Next
        Return v
    End Function

End Class
