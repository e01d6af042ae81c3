Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main window 入出力選択画面 starts the program.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DEEPWELL6.Form1
        End Sub

    End Class

End Namespace
