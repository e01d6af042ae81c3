''' <summary>
''' Projects made as a user makes them: every input form filled from the main window and saved
''' with its OK button, then the file opened again.
''' </summary>
Public Module Projects

    ''' <summary>
    ''' 定常: a 20 m square excavation, 8 wells on a circle of radius 15 m, planned point at the
    ''' centroid, two check points. Confined: a 5 m impermeable cap over 20 m of k = 0.01 m/min;
    ''' unconfined: 10 m of k = 0.02 over 15 m of k = 0.01 m/min. typedR: R = 300 m typed in Form6;
    ''' layers: the layer boxes and their values, in place of those.
    ''' </summary>
    Public Function Steady(ByVal confined As Boolean, Optional ByVal typedR As Boolean = False, Optional ByVal layers() As String = Nothing) As Form1
        Dim main = BasicData(False, typedR)
        Drive(Of Form4)(Sub() main.Button105.PerformClick(),
            Sub(f)
                If confined Then f.Radio401.Checked = True Else f.Radio402.Checked = True
                Fill(f, "TextBox401", "2", "TextBox404", "5", "TextBox405", "0.3", "TextBox406", "10",
                     "TextBox407", "0.8", "TextBox409", "0.001", "TextBox410", "1.2")
                If layers Is Nothing Then Projects.Layers(f, confined) Else Fill(f, layers)
                f.Button401.PerformClick()
            End Sub)
        Return Wells(main, typedR)
    End Function

    ''' <summary>非定常: as Steady (confined), with SW = 8 m and t = 14400 min in Form5.</summary>
    Public Function Unsteady(Optional ByVal typedR As Boolean = False) As Form1
        Dim main = BasicData(True, typedR)
        Drive(Of Form5)(Sub() main.Button105.PerformClick(),
            Sub(f)
                f.Radio501.Checked = True
                Fill(f, "TextBox501", "2", "TextBox503", "5", "TextBox504", "0.3", "TextBox505", "8",
                     "TextBox506", "10", "TextBox507", "0.8", "TextBox509", "0.001", "TextBox510", "14400",
                     "TextBox511", "1.2")
                Layers(f, True)
                f.Button501.PerformClick()
            End Sub)
        Return Wells(main, typedR)
    End Function

    ''' <summary>Form2 and Form3 only: the 20 m square and no wells.</summary>
    Public Function BasicData(ByVal unsteady As Boolean, ByVal typedR As Boolean) As Form1
        Dim main = NewProject()
        Drive(Of Form2)(Sub() main.Button103.PerformClick(),
            Sub(f)
                f.TextBox201.Text = "テスト工事"
                If unsteady Then f.Radio202.Checked = True Else f.Radio201.Checked = True
                f.Radio205.Checked = True
                If typedR Then f.Radio209.Checked = True Else f.Radio208.Checked = True
                f.Radio211.Checked = True
                f.RadioButton5.Checked = True
                f.Button201.PerformClick()
            End Sub)
        Drive(Of Form3)(Sub() main.Button104.PerformClick(),
            Sub(f)
                Fill(f, "TextBox303", "4", "TextBox304", "0", "TextBox305", "0", "TextBox306", "0", "TextBox307", "20",
                     "TextBox308", "20", "TextBox309", "20", "TextBox310", "20", "TextBox311", "0")
                f.Button301.PerformClick()
            End Sub)
        Return main
    End Function

    Private Sub Layers(ByVal f As Form, ByVal confined As Boolean)
        If confined Then
            Fill(f, "TextBox1", "5", "TextBox2", "0", "TextBox3", "20", "TextBox4", "0.01")
        Else
            Fill(f, "TextBox1", "10", "TextBox2", "0.02", "TextBox3", "15", "TextBox4", "0.01")
        End If
    End Sub

    Private Function Wells(ByVal main As Form1, ByVal typedR As Boolean) As Form1
        Drive(Of Form6)(Sub() main.Button106.PerformClick(),
            Sub(f)
                If typedR Then f.TextBox602.Text = "300"
                Fill(f, "TextBox604", "15", "TextBox605", "8")
                f.Button601.PerformClick()
            End Sub)
        Drive(Of Form18)(Sub() main.Button107.PerformClick(),
            Sub(f)
                f.Radio2.Checked = True
                f.Button701.PerformClick()
            End Sub)
        Drive(Of Form7)(Sub() main.Button108.PerformClick(),
            Sub(f)
                Fill(f, "TextBox701", "2", "TextBox702", "10", "TextBox703", "40", "TextBox704", "50", "TextBox705", "10")
                f.Button701.PerformClick()
            End Sub)
        main.OpenFile(savefile)
        Return main
    End Function

    ''' <summary>Types each value into the text box named before it.</summary>
    Public Sub Fill(ByVal f As Form, ByVal ParamArray pairs() As String)
        For n = 0 To pairs.Length - 1 Step 2
            f.Controls.Find(pairs(n), True)(0).Text = pairs(n + 1)
        Next
    End Sub

End Module
