Public Class MainWindowTests

    <Fact>
    Public Sub BasicDataRoundTrip()
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.TextBox201.Text = "テスト工事"
                f.Radio201.Checked = True
                f.Button201.PerformClick()
            End Sub)
        Assert.Equal(1.0#, Rec(3))
        main.OpenFile(savefile)
        TITLE = ""
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                Assert.Equal("テスト工事", f.TextBox201.Text)
                f.Close()
            End Sub)

    End Sub

End Class
