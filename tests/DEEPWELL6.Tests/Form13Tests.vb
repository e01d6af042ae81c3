''' <summary>
''' Drives Form13 on fresh projects. Form2 and Put prepare the records the form reads, OK writes the
''' typed Qp to record 706, and reopening the saved file shows that the pump text and Qp come back.
''' Further cases cover cancelling from the Form8 menu, refusing an empty Qp and which record
''' supplies the displayed qb.
''' </summary>
Public Class Form13Tests

    <Fact>
    Public Sub PumpChosenAndShownAgain()
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.Radio201.Checked = True
                f.Button201.PerformClick()
            End Sub)
        ' Record 138 holds the steady qb, which appears in TextBox1301 with three decimals.
        Put(138, 0.6)
        Drive(Of Form13)(Sub() ShowModal(New Form13),
            Sub(f)
                Assert.Equal("0.600", f.TextBox1301.Text)
                Assert.Equal("口径200㎜　４m3/min", f.TextBox1302.Text)
                f.TextBox1302.Text = "口径150㎜　水中ポンプ　２m3/min"
                f.TextBox1303.Text = "2.5"
                f.Button1301.PerformClick()
            End Sub)
        Assert.Equal(2.5, Rec(706))
        ' Form2's Radio201 leaves record 3 at 1; UnsteadyShowsU36 sets it to 2 to change which qb
        ' record is read.
        Assert.Equal(1.0#, Rec(3))
        ' Clearing the shared pump string means the text checked below can only come from
        ' OpenFile.
        PONP = ""
        main.OpenFile(savefile)
        Drive(Of Form13)(Sub() ShowModal(New Form13),
            Sub(f)
                Assert.Equal("口径150㎜　水中ポンプ　２m3/min", f.TextBox1302.Text)
                Assert.Equal("2.500", f.TextBox1303.Text)
                f.Close()
            End Sub)
    End Sub

    ''' <summary>Issue 13: a dialog of the menu left to the finalizer crashed the process.</summary>
    <Fact>
    Public Sub CancelledFromTheMenuIsDisposed()
        Dim main = NewProject()
        main.Button109.PerformClick()
        Dim shown As Form13 = Nothing
        ' Queues Yes as the answer to the next message box, so the cancel below runs without
        ' waiting for input.
        Answers.Enqueue(DialogResult.Yes)
        Drive(Of Form13)(Sub() Application.OpenForms.OfType(Of Form8)().Single().Button805.PerformClick(),
            Sub(f)
                shown = f
                f.Button1302.PerformClick()
            End Sub)
        ' Forcing collection and finalizers makes a form that was left undisposed meet its
        ' finalizer before the check.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub EmptyQpIsRefused()
        NewProject()
        Drive(Of Form13)(Sub() ShowModal(New Form13),
            Sub(f)
                f.TextBox1303.Text = ""
                f.Button1301.PerformClick()
                Assert.Equal("可能揚水量は数値を入力して下さい", Shown.Last())
                ' A refused Qp keeps the dialog open, and record 706 stays 0.
                Assert.True(f.Visible)
                f.Close()
            End Sub)
        Assert.Equal(0.0, Rec(706))
    End Sub

    <Fact>
    Public Sub UnsteadyShowsU36()
        Dim main = NewProject()
        ' With record 3 at 2, the form shows record 270 (0.800) instead of record 138 (0.600).
        Put(3, 2.0#)
        Put(138, 0.6)
        Put(270, 0.8)
        Drive(Of Form13)(Sub() ShowModal(New Form13),
            Sub(f)
                Assert.Equal("0.800", f.TextBox1301.Text)
                f.Close()
            End Sub)
    End Sub

End Class
