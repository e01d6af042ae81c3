''' <summary>
''' A menu form: each button except Button806 closes this form, then opens one other form modally
''' and disposes it once that form is closed; Button806 only closes.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When NEWF is 999 or 999999 the handler returns early, so the form is not made TopMost.
        If NEWF = 999 Or NEWF = 999999 Then Exit Sub

        Me.TopMost = True

    End Sub

    Private Sub Button801_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button801.Click
        ' The handler keeps running after Close and blocks on ShowDialog until Form9 is closed;
        ' Dispose then frees it.
        Me.Close()
        Dim fcenter As New Form9
        fcenter.ShowDialog()
        fcenter.Dispose()
    End Sub

    Private Sub Button802_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button802.Click
        Me.Close()
        Dim fcenter As New Form10
        fcenter.ShowDialog()
        fcenter.Dispose()
        ' Runs only after Form10 has been closed, because ShowDialog blocks until then.
        frm10 = True
    End Sub

    Private Sub Button803_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button803.Click

        Me.Close()

        Dim fcenter As New Form11
        fcenter.ShowDialog()
        fcenter.Dispose()

    End Sub

    Private Sub Button804_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button804.Click
        Me.Close()
        Dim fcenter As New Form12
        fcenter.ShowDialog()
        fcenter.Dispose()
    End Sub

    Private Sub Button805_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button805.Click

        Me.Close()
        Dim fcenter As New Form13
        fcenter.ShowDialog()
        fcenter.Dispose()

    End Sub

    Private Sub Button806_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button806.Click

        ' Closes without opening another form.
        Me.Close()

    End Sub

    Private Sub Form8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim fcenter As New Form21
        fcenter.ShowDialog()
        fcenter.Dispose()
    End Sub
End Class
