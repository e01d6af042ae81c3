<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: a timer in the modal loop finds the form that a
''' command opened, acts on it, and answers the message boxes it shows.
''' </summary>
Public Module TestKit

    ''' <summary>The answers to the next message boxes, in order (OK when none is left).</summary>
    Public Answers As New Queue(Of DialogResult)
    ''' <summary>The texts of the message boxes answered.</summary>
    Public Shown As New List(Of String)

    ''' <summary>A main window on a new project file.</summary>
    Public Function NewProject() As Form1
        Dim main As New Form1
        main.Show()
        main.NewFile(System.IO.Path.GetTempFileName())
        Answers.Clear()
        Shown.Clear()
        Return main
    End Function

    ''' <summary>
    ''' Runs open (which shows a form modally) while act is applied to the first form of type T
    ''' that appears; message boxes are answered meanwhile.
    ''' </summary>
    Public Sub Drive(Of T As Form)(ByVal open As Action, ByVal act As Action(Of T))
        Dim done As Boolean = False
        Dim tm As New Timer With {.Interval = 30}
        AddHandler tm.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        Answer(f)
                    ElseIf Not done AndAlso TypeOf f Is T AndAlso f.Visible Then
                        done = True
                        act(DirectCast(f, T))
                    End If
                Next
            End Sub
        tm.Start()
        Try
            open()
        Finally
            tm.Dispose()
        End Try
        Assert.True(done, GetType(T).Name & " was not shown")
    End Sub

    Private Sub Answer(ByVal box As Form)
        Dim want As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
        Shown.Add(AllText(box))
        For Each b As Button In box.Controls.OfType(Of Button)()
            If b.DialogResult = want Then b.PerformClick() : Exit Sub
        Next
        box.Controls.OfType(Of Button)().First().PerformClick()
    End Sub

    Private Function AllText(ByVal c As Control) As String
        Dim s As String = c.Text
        For Each x As Control In c.Controls
            s &= "|" & AllText(x)
        Next
        Return s
    End Function

    ''' <summary>Record n of the project file, as a Double.</summary>
    Public Function Rec(ByVal n As Integer) As Double
        Dim v As Double
        Dim fn As Integer = FreeFile()
        FileOpen(fn, savefile, OpenMode.Random)
        FileGet(fn, v, n)
        FileClose(fn)
        Return v
    End Function

End Module
