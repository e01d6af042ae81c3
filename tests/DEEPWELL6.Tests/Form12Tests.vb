Public Class Form12Tests

    <Fact>
    Public Sub MenuOpensItsForms()
        Dim main = Projects.Steady(True)
        frm10 = False
        ' The whole chain from the menu: each form computes, its OK saves and opens the menu again.
        Opens(Of Form9)(main, "Button801", Sub(f) Press(f, "Button901", "Button902"))
        Opens(Of Form10)(main, "Button802", Sub(f) Press(f, "Button1003", "Button1001"))
        Assert.True(frm10)
        Opens(Of Form11)(main, "Button803", Sub(f) Press(f, "Button1103", "Button1101"))
        Opens(Of Form13)(main, "Button805", Sub(f) f.Close())
        Opens(Of Form21)(main, "Button1", Sub(f) f.Close())
        Opens(Of Form12)(main, "Button804", Sub(f) Press(f, "Button1203", "Button1201"))
        ' nd (Form9), R (Form10), Sx at well 1 (Form11), the drawdown at check point 1 (Form12).
        Assert.Equal(8.0#, Rec(128))
        Assert.All({Rec(134), Rec(803), Rec(203)}, Sub(v) Assert.True(v > 0))
        ' The menu came from the main window only at the start and after the two forms closed by hand.
        Assert.Equal(3, fromMain)
        Application.OpenForms.OfType(Of Form8)().Single().Button806.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of Form8)())
    End Sub

    ''' <summary>
    ''' Steady confined, steady unconfined and unsteady, with Form9's nd = 8 and Form10's R = 300 m,
    ''' Qb = 2 m3/min and qb = 0.5 m3/min put in their records. Hand values: 3.924 and 3.403, 2.688
    ''' and 2.312, 14.658 and 13.617 m. The check points are (10, 40) and (50, 10), the 8 wells on
    ''' a circle of radius 15 m about (15, 15): the product of a point's distances to the wells is
    ''' |z^8 - 15^8|, z the point less the centre, i.e. (-5+25i)^8 and (35-5i)^8.
    ''' </summary>
    <Fact>
    Public Sub DrawdownAtCheckPoints()
        Dim lnP() As Double = {Math.Log(178546090220.874), Math.Log(2440325886857.64)}
        For Each run As Integer In {1, 2, 3}
            Dim main = If(run = 3, Projects.Unsteady(), Projects.Steady(run = 1))
            Put(128, 8) : Put(134, 300) : Put(135, 2) : Put(705, 0.5)
            Dim want(1) As Double
            For p As Integer = 0 To 1
                Dim a = Math.Log(300) - lnP(p) / 8
                ' H = 23, B = 20, k = 0.01; unconfined B = H and Form4's k = (8 x 0.02 + 15 x 0.01) / 23.
                If run = 1 Then want(p) = 2 / (2 * Math.PI * 0.01 * 20) * a
                If run = 2 Then want(p) = 23 - Math.Sqrt(23 ^ 2 - 2 / (Math.PI * 0.31 / 23) * a)
                ' T = 0.2, s = 0.001, t = 14400: the sum of ln(2.25 T t / (r^2 s)) over the 8 wells.
                If run = 3 Then want(p) = 0.0796 * 0.5 / 0.2 * (8 * Math.Log(2.25 * 0.2 * 14400 / 0.001) - 2 * lnP(p))
            Next
            Dim box = If(run = 3, 1250, 1201)
            Dim rec0 = If(run = 3, 331, 199)
            main.Button109.PerformClick()
            Drive(Of Form12)(Sub() Application.OpenForms.OfType(Of Form8)().Single().Button804.PerformClick(),
                Sub(f)
                    f.Button1203.PerformClick()
                    Shows(f, box, want)
                    f.Button1201.PerformClick()
                End Sub)
            Assert.Equal(5.0#, Rec(rec0))
            Assert.Equal(want(0), Rec(rec0 + 4), 9)
            Assert.Equal(want(1), Rec(rec0 + 8), 9)
            ' Reopened in a new session, the form knows S only from the file.
            C(34) = 0 : U(38) = 0
            Drive(Of Form12)(Sub() Application.OpenForms.OfType(Of Form8)().Single().Button804.PerformClick(),
                Sub(f)
                    Shows(f, box, want)
                    f.Close()
                End Sub)
        Next
    End Sub

    ''' <summary>
    ''' Unsteady, check point 1 on well 1 at (0, 15): that well adds nothing, as a zero distance in the
    ''' steady product; the other 7 are 8 x 15^7 apart in product.
    ''' </summary>
    <Fact>
    Public Sub UnsteadyCheckPointOnAWell()
        Dim main = Projects.Unsteady()
        Put(128, 8) : Put(134, 300) : Put(135, 2) : Put(705, 0.5) : Put(94, 0) : Put(95, 15)
        main.Button109.PerformClick()
        Drive(Of Form12)(Sub() Application.OpenForms.OfType(Of Form8)().Single().Button804.PerformClick(),
            Sub(f)
                f.Button1203.PerformClick()
                Assert.Equal(0.0796 * 0.5 / 0.2 * (7 * Math.Log(2.25 * 0.2 * 14400 / 0.001) - 2 * Math.Log(8 * 15 ^ 7)), H(0, 3), 9)
                f.Close()
            End Sub)
    End Sub

    Private fromMain As Integer

    Private Sub Press(ByVal f As Form, ByVal ParamArray buttons() As String)
        For Each b In buttons
            CType(f.Controls.Find(b, True)(0), Button).PerformClick()
        Next
    End Sub

    Private Sub Opens(Of T As Form)(ByVal main As Form1, ByVal button As String, ByVal act As Action(Of T))
        If Not Application.OpenForms.OfType(Of Form8)().Any() Then main.Button109.PerformClick() : fromMain += 1
        Dim menu = Application.OpenForms.OfType(Of Form8)().Single()
        Drive(Of T)(Sub() CType(menu.Controls(button), Button).PerformClick(), act)
        Assert.True(menu.IsDisposed)
    End Sub

    ''' <summary>S, then rows 1 and 2 (number, X, Y, drawdown) from TextBox n; row 3 stays blank.</summary>
    Private Sub Shows(ByVal f As Form12, ByVal n As Integer, ByVal want() As Double)
        Dim texts = {"5.000", "1", "10.000", "40.000", Format(want(0), "###,##0.000"),
                     "2", "50.000", "10.000", Format(want(1), "###,##0.000"), ""}
        For b As Integer = 0 To 9
            Assert.Equal(texts(b), f.Controls.Find("TextBox" & (n + b), True)(0).Text)
        Next
    End Sub

End Class
