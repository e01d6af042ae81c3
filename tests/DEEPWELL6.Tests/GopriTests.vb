Public Class GopriTests

    ''' <summary>Where the printer stand-in (cups-pdf) puts each job.</summary>
    Private ReadOnly PdfDir As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    <Fact>
    Public Sub OpensFromMainWindowWithContents()
        Dim main = Projects.Steady(True)
        Put(131, 90.0#)
        Put(199, 4.5#)
        Shown.Clear()
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                Render()
                ' 定常, 8 wells: layout 1, 20 pages, no §4.
                Assert.Equal(20, f.ListBox1.Items.Count)
                Assert.Equal(" 5:　4.計画水位低下位置", f.ListBox1.Items(8))
                Assert.Equal("20:§3.揚水ポンプ", f.ListBox1.Items(19))
                Assert.Same(f.PrintDocument1, f.PrintPreviewControl1.Document)
                ' 計画低下量 S is record 199 (C(34)), not the time C(25) of record 131.
                Assert.Equal("4.50000", PR(199))
                f.Close()
            End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub PreviewsPageByNumberAndFromContents()
        Dim main = Projects.Unsteady()
        Put(140, 1.0#)
        Shown.Clear()
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                ' 深井戸構造図 (§4, layout 1) draws Fig22.jpg from the working directory.
                f.NumericUpDown1.Value = 22
                Assert.Same(f.PrintDocument32, f.PrintPreviewControl1.Document)
                Render()
                f.NumericUpDown1.Value = 9
                Assert.Same(f.PrintDocument8, f.PrintPreviewControl1.Document)
                Render()
                ' The Theis page leaves PR(750), the text of well 16's X, as it was.
                Assert.Equal("0.000", PR(750))
                f.ListBox1.SelectedIndex = 14
                Assert.Equal(11D, f.NumericUpDown1.Value)
                Assert.Same(f.PrintDocument9, f.PrintPreviewControl1.Document)
                f.ComboBox6.SelectedIndex = 2
                Assert.Equal(2.0#, f.PrintPreviewControl1.Zoom)
                Render()
                f.Close()
            End Sub)
        ' No error box from rendering the pages.
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub CompanyNameIsSavedAndShownAgain()
        Dim main = Projects.Steady(True)
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                f.CheckBoxC.Checked = True
                f.TextBoxC.Text = "株式会社テスト"
                f.ButtonC.PerformClick()
                f.Close()
            End Sub)
        ComName = ""
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                Assert.Equal("株式会社テスト", f.TextBoxC.Text)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintsWholeReport()
        Dim main = Projects.Steady(False)
        Dim before = Pdfs()
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                Render()
                f.Button1.PerformClick()
                f.Close()
            End Sub)
        ' 不圧 (C(0)=2), 8 wells: layout 4, 21 pages.
        Dim made = Printed(before, 21)
        Assert.Equal(21, made.Count)
        Assert.Contains("テスト工事", made(0))
        Assert.Contains("揚水ポンプ", made(20))
    End Sub

    <Fact>
    Public Sub PrintsPreviewedPage()
        Dim main = Projects.Steady(True)
        Dim before = Pdfs()
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                f.NumericUpDown1.Value = 5
                Render()
                f.Button4.PerformClick()
                f.Close()
            End Sub)
        Dim made = Printed(before, 1)
        Assert.Equal(1, made.Count)
        Assert.Contains("計画位置の座標", made(0))
    End Sub

    ''' <summary>
    ''' Page n shows the n-th PrintDocument that Button1_Click prints for the layout (JRP from
    ''' D(0), D(13), C(0); §4 after SE(0)=1, PrintDocument28 only when SE(6)+SE(7)≠0), and each
    ''' contents line shows its section's first page.
    ''' </summary>
    <Theory>
    <InlineData(1, 8, 1, 0, 0, "1 23 2 3 25 5 6 7 8 19 9 10 11 12 13 14 15 16 17 18")>
    <InlineData(1, 15, 1, 0, 0, "1 23 2 3 25 5 6 7 8 19 9 10 11 12 13 14 15 22 16 17 18")>
    <InlineData(1, 19, 1, 0, 0, "1 23 2 3 4 25 5 6 7 8 19 9 10 11 12 20 13 21 14 15 22 16 17 18")>
    <InlineData(1, 12, 2, 0, 0, "1 23 2 3 25 5 6 7 24 8 19 9 10 11 12 13 14 15 16 17 18")>
    <InlineData(1, 13, 2, 0, 0, "1 23 2 3 25 5 6 7 24 8 19 9 10 11 12 13 14 15 22 16 17 18")>
    <InlineData(1, 20, 2, 0, 0, "1 23 2 3 4 25 5 6 7 24 8 19 9 10 11 12 20 13 21 14 15 22 16 17 18")>
    <InlineData(2, 9, 2, 0, 0, "1 23 2 3 25 5 6 7 8 19 9 10 11 12 13 14 15 22 16 17 18")>
    <InlineData(2, 8, 1, 1, 1, "1 23 2 3 25 5 6 7 8 19 9 10 11 12 13 14 15 16 17 18 26 32 27 28 29 33 30 34 31")>
    <InlineData(1, 18, 2, 1, 0, "1 23 2 3 25 5 6 7 24 8 19 9 10 11 12 13 14 15 22 16 17 18 26 32 27 29 33 30 34 31")>
    Public Sub PagesFollowLayout(ByVal d0 As Double, ByVal d13 As Double, ByVal c0 As Double, ByVal se0 As Double, ByVal se6 As Double, ByVal pages As String)
        Dim main = NewProject()
        Put(3, d0) : Put(66, d13) : Put(38, c0) : Put(140, se0) : Put(146, se6)
        main.OpenFile(savefile)
        Dim p = pages.Split(" "c)
        Dim firsts = "1 1 23 2 3 25 5 6 6 8 19 9 11 13 16 17 18 26".Split(" "c)
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                For n As Integer = 1 To p.Length
                    f.NumericUpDown1.Value = n
                    Assert.Equal(p(n - 1), DocNo(f))
                Next
                f.NumericUpDown1.Value = p.Length + 1
                Assert.Equal(p(p.Length - 1), DocNo(f))
                Assert.Equal(CInt(20 + se0), f.ListBox1.Items.Count)
                For k As Integer = 3 To f.ListBox1.Items.Count - 1
                    f.ListBox1.SelectedIndex = k
                    Assert.Equal(firsts(k - 3), DocNo(f))
                Next
                f.Close()
            End Sub)
    End Sub

    ''' <summary>Issue 14: the uc² line of (3) 掃流限界流速 by 岩垣公式 shows uc², for d in each power-law band.</summary>
    <Fact>
    Public Sub CriticalVelocityPageShowsUcSquared()
        Dim main = Projects.Unsteady()
        Put(140, 1.0#)
        For Each grain As Double In {0.05, 0.2}
            Put(176, grain)
            Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
                Sub(f)
                    f.NumericUpDown1.Value = 27
                    Assert.Equal("34", DocNo(f))
                    Render()
                    Dim text = CType(GetType(GOPRI).GetField("PTEXT", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), String())
                    Assert.Equal(If(grain = 0.05, " ＝  3.00308 cm2 /sec2", " ＝  28.30857 cm2 /sec2"), text(14))
                    f.Close()
                End Sub)
        Next
    End Sub

    ''' <summary>
    ''' Unconfined layers of 3, 1, 2 and 20 m, GL 2 m, S 5 m: H = 24 m, and the planned level lies in
    ''' layer 4. The table lowers layer 1 to 23, each next layer by its own thickness to 22 and 20, and
    ''' layer 4 to H - S = 19.
    ''' </summary>
    <Fact>
    Public Sub LayerTableLowersEachLayerByItsOwnThickness()
        Dim main = Projects.Steady(False, layers:={"TextBox1", "3", "TextBox2", "0.02", "TextBox3", "1", "TextBox4", "0.02",
                                                   "TextBox5", "2", "TextBox6", "0.02", "TextBox7", "20", "TextBox8", "0.01"})
        Drive(Of Form9)(Sub() ShowModal(New Form9), Sub(f)
                                                         f.Button901.PerformClick()
                                                         f.Button902.PerformClick()
                                                     End Sub)
        Drive(Of GOPRI)(Sub() main.Button110.PerformClick(),
            Sub(f)
                Do Until DocNo(f) = "24"
                    f.NumericUpDown1.Value += 1
                Loop
                Render()
                Assert.Equal("19.000", GetType(GOPRI).GetField("BSE3", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Close()
            End Sub)
    End Sub

    ''' <summary>Lets the preview draw its page (an error in a page shows a message box).</summary>
    Private Sub Render()
        For n As Integer = 1 To 25
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    ''' <summary>The number of the PrintDocument the preview shows.</summary>
    Private Function DocNo(ByVal f As GOPRI) As String
        For n As Integer = 1 To 34
            If GetType(GOPRI).GetProperty("PrintDocument" & n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f) Is f.PrintPreviewControl1.Document Then Return CStr(n)
        Next
        Return ""
    End Function

    Private Function Pdfs() As String()
        IO.Directory.CreateDirectory(PdfDir)
        Return IO.Directory.GetFiles(PdfDir, "*.pdf")
    End Function

    ''' <summary>
    ''' The texts of the PDFs made since before, in job order, once the stand-in's queue is
    ''' empty; the files are removed.
    ''' </summary>
    Private Function Printed(ByVal before As String(), ByVal count As Integer) As List(Of String)
        Dim made As New List(Of String)
        For n As Integer = 1 To 120
            Threading.Thread.Sleep(500)
            made = Pdfs().Except(before).OrderBy(Function(x) Val(x.Substring(x.LastIndexOf("_") + 1))).ToList()
            If made.Count >= count AndAlso Run("lpstat", "-o") = "" Then Exit For
        Next
        Printed = made.Select(Function(x) Run("pdftotext", x & " -")).ToList()
        made.ForEach(AddressOf IO.File.Delete)
    End Function

    Private Function Run(ByVal cmd As String, ByVal args As String) As String
        Dim p = Process.Start(New ProcessStartInfo(cmd, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
        Run = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
    End Function

End Class
