''' <summary>
''' 入出力選択画面: the main window. It chooses the project file and opens each form on it.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Buttons()
    End Sub

    ''' <summary>
    ''' The input commands stay disabled until a project file is chosen.
    ''' </summary>
    Private Sub Buttons()
        For Each B As Button In New Button() {Button103, Button104, Button105, Button106, Button107, Button108, Button109, Button110}
            B.Enabled = (savefile <> "")
        Next
        If savefile <> "" Then Label101.Text = savefile
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then NewFile(SaveFileDialog1.FileName)
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then OpenFile(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' 新規作成: the file is emptied and reaches its last record (1740) at once, since the forms
    ''' read records that nothing has written yet.
    ''' </summary>
    Public Sub NewFile(ByVal path As String)
        If System.IO.File.Exists(path) Then System.IO.File.Delete(path)
        savefile = path
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FilePut(filenum, 0.0#, 1740)
        FileClose(filenum)
        NEWF = 999999
        NEW2 = 999 : NEW3 = 999 : NEW4 = 999 : NEW5 = 999 : NEW6 = 999 : NEW7 = 999
        Call Buttons()
    End Sub

    ''' <summary>
    ''' ファイルを開く: the forms read the file; Form6, Form12 and Form18 draw the outline, the wells
    ''' and the check points from memory.
    ''' </summary>
    Public Sub OpenFile(ByVal path As String)
        savefile = path
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 0 To 10
            FileGet(filenum, D(I), I + 3)
        Next I
        For I = 11 To 15
            FileGet(filenum, D(I), I + 53)
        Next I
        For I = 0 To 39
            FileGet(filenum, X(1, I), 720 + 2 * I)
            FileGet(filenum, Y(1, I), 721 + 2 * I)
        Next I
        FileGet(filenum, D(16), 93)
        For I = 0 To 11
            FileGet(filenum, X(0, I), 14 + 2 * I)
            FileGet(filenum, Y(0, I), 15 + 2 * I)
            FileGet(filenum, X(2, I), 94 + 2 * I)
            FileGet(filenum, Y(2, I), 95 + 2 * I)
        Next I
        FileClose(filenum)
        NEWF = 9999
        NEW2 = 9999 : NEW3 = 9999 : NEW4 = 9999 : NEW5 = 9999 : NEW6 = 9999 : NEW7 = 9999
        Call Buttons()
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        Using fcenter As New Form2
            fcenter.ShowDialog()
        End Using
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        Using fcenter As New Form3
            fcenter.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' 地下水状態: 定常 (D(0)=1) opens Form4, 非定常 (D(0)=2) Form5.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        If D(0) = 2.0# Then
            Using fcenter As New Form5
                fcenter.ShowDialog()
            End Using
        Else
            Form4.Instance.ShowDialog()
            Form4.Instance.Dispose()
        End If
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        Using fcenter As New Form6
            fcenter.ShowDialog()
        End Using
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        Using fcenter As New Form18
            fcenter.ShowDialog()
        End Using
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        Using fcenter As New Form7
            fcenter.ShowDialog()
        End Using
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        Dim fcenter As New Form8
        fcenter.Show()
    End Sub

    ''' <summary>
    ''' 印刷: only on a file with data.
    ''' </summary>
    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        If NEWF <> 999 And savefile <> "" Then
            Using fcenter As New GOPRI
                fcenter.ShowDialog()
            End Using
        End If
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        Me.Close()
    End Sub

End Class
