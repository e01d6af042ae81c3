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
    Private main As Form1

    ''' <summary>A main window on a new project file.</summary>
    Public Function NewProject() As Form1
        ' One main window for the whole run, never closed, as in the program: the forms it owns
        ' lay it out again when they are finalized.
        If main Is Nothing Then main = New Form1 : main.Show()
        For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot main).ToList()
            other.Close()
        Next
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
        Dim failure As Exception = Nothing
        ' Two timers: a timer does not tick again while its own Tick runs, and act runs the
        ' form's modal message boxes inside the first one's Tick.
        Dim actor As New Timer With {.Interval = 30}
        Dim answerer As New Timer With {.Interval = 30}
        AddHandler actor.Tick,
            Sub()
                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                If done OrElse f Is Nothing Then Exit Sub
                done = True
                actor.Stop()
                Try
                    act(f)
                Catch ex As Exception
                    failure = ex
                    f.Close()
                End Try
            End Sub
        AddHandler answerer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    Answer(box)
                Next
            End Sub
        actor.Start()
        answerer.Start()
        Try
            open()
        Finally
            actor.Dispose()
            answerer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw failure
        Assert.True(done, GetType(T).Name & " was not shown")
    End Sub

    Private Sub Answer(ByVal box As Form)
        Dim want As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
        Shown.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        Dim buttons = box.Controls.OfType(Of Button)().ToList()
        ' Mono's Yes/No buttons carry no such DialogResult: they are found by their text.
        Dim hit = buttons.FirstOrDefault(Function(b) b.Text = want.ToString())
        If hit Is Nothing AndAlso want = DialogResult.OK Then hit = buttons.FirstOrDefault(Function(b) b.Text = "Yes")
        If hit Is Nothing Then hit = buttons.First()
        hit.PerformClick()
    End Sub

    ''' <summary>Shows f modally and disposes it, as the menu does.</summary>
    Public Sub ShowModal(ByVal f As Form)
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>Writes record n of the project file, as a form not driven by the test would.</summary>
    Public Sub Put(ByVal n As Integer, ByVal v As Double)
        Dim fn As Integer = FreeFile()
        FileOpen(fn, savefile, OpenMode.Random)
        FilePut(fn, v, n)
        FileClose(fn)
    End Sub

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
