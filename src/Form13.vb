''' <summary>
''' Reads the pump name PONP, the pumping capacity D(17) and a per-well rate (C(32) or U(36)) from
''' the random-access save file and shows them. The OK button writes back only PONP and D(17), then
''' closes and opens Form8. The per-well rate is shown but never saved here.
''' </summary>
Public Class Form13

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When NEWF is 999, no record is read, so the boxes keep their current text.
        If NEWF = 999 Then Exit Sub

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        ' False stores PONP with a length prefix, so the FilePut below must pass the same flag to
        ' read back correctly.
        FileGet(filenum, PONP, 2, False)
        FileGet(filenum, D(0), 3)
        FileGet(filenum, C(32), 138)
        FileGet(filenum, U(36), 270)
        FileGet(filenum, D(17), 706)
        FileClose(filenum)

        ' qb is chosen by D(0) as §3 of the report chooses it.
        If D(0) = 1 Or D(0) = 3 Then
            TextBox1301.Text = Format(C(32), "###,##0.000")
        Else
            TextBox1301.Text = Format(U(36), "###,##0.000")
        End If
        TextBox1302.Text = PONP
        TextBox1303.Text = Format(D(17), "###,##0.000")

    End Sub

    Private Sub Button1301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1301.Click

        ' Only the capacity is checked; the pump name may be any text.
        If IsNumeric(TextBox1303.Text) = False Then
            MsgBox("可能揚水量は数値を入力して下さい")
            Exit Sub
        End If
        PONP = TextBox1302.Text
        D(17) = TextBox1303.Text

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        ' Only records 2 and 706 are rewritten; records 3, 138 and 270 keep their stored values.
        FilePut(filenum, PONP, 2, False)
        FilePut(filenum, D(17), 706)
        FileClose(filenum)
        Me.Close()
        Dim form As New Form8
        form.Show()

    End Sub

    Private Sub Button1302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1302.Click
        Msg = MsgBox("入出力選択画面に戻りますか", MsgBoxStyle.YesNo, "選択画面に戻る")
        If Msg = vbYes Then
            Me.Close()
        End If
    End Sub

End Class
