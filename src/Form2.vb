''' <summary>
''' Reads and writes a set of calculation options kept in the random-access file named by savefile,
''' turning each stored numeric code into one checked radio button and back again. Records 1 and 2
''' hold two strings, records 3 to 6 hold D(0) to D(3), and records 80, 81 and 140 hold SANTEI,
''' EIKYO and SE(0). Load and save must use the same record numbers. The shared values NEW2 and NEWF
''' decide whether the file is read and whether the controls are filled.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A value of 999 skips both reading the file and filling the controls.
        If NEW2 = 999 Then Exit Sub

        filenum = FreeFile()
        ' The save handler opens the file with the same mode and record length, so records written
        ' there line up with the ones read here.
        FileOpen(filenum, savefile, OpenMode.Random, Access:=OpenAccess.Default, Share:=OpenShare.Default, RecordLength:=-1)

        ' False reads the string as variable length, matching how FilePut writes it.
        FileGet(filenum, TITLE, 1, False)
        FileGet(filenum, PONP, 2, False)
        I = 0
        J = 3
        ' D(I) comes from record I+3, so D(0) to D(3) fill records 3 to 6.
        For I = 0 To 3
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        FileGet(filenum, SANTEI, 80)
        FileGet(filenum, EIKYO, 81)
        FileGet(filenum, SE(0), 140)

        FileClose(filenum)
        ' With 999999 the values are read into shared state, but the controls on this form are
        ' left as they are.
        If NEWF = 999999 Then Exit Sub
        TextBox201.Text = TITLE

        ' A code not listed here, such as 0, leaves every button in the group unchecked.
        If D(0) = 1.0# Then
            Me.Radio201.Checked = True
        ElseIf D(0) = 2.0# Then
            Me.Radio202.Checked = True
        End If

        If D(1) = 1.0# Then
            Me.Radio204.Checked = True
        ElseIf D(1) = 2.0# Then
            Me.Radio205.Checked = True
        ElseIf D(1) = 3.0# Then
            Me.Radio206.Checked = True
        ElseIf D(1) = 4.0# Then
            Me.Radio207.Checked = True
        End If

        If D(2) = 1.0# Then
            Me.Radio208.Checked = True
        ElseIf D(2) = 2.0# Then
            Me.Radio209.Checked = True
        End If

        If D(3) = 1.0# Then
            Me.Radio210.Checked = True
        ElseIf D(3) = 2.0# Then
            Me.Radio211.Checked = True
        End If

        ' Unlike the D codes, these three use 0 and 1, so 0 is a real choice and checks the first
        ' button.
        If EIKYO = 0.0# Then
            RadioButton1.Checked = True

        ElseIf EIKYO = 1.0# Then
            RadioButton2.Checked = True
        End If
        If SANTEI = 0.0# Then
            RadioButton3.Checked = True
        ElseIf SANTEI = 1.0# Then
            RadioButton4.Checked = True
        End If
        If SE(0) = 0.0# Then
            RadioButton5.Checked = True
        ElseIf SE(0) = 1.0# Then
            RadioButton6.Checked = True
        End If

    End Sub

    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        ' D is cleared first, so a group with no button checked is saved as 0 and shows as
        ' unchecked on the next load.
        For I = 0 To 3
            D(I) = 0.0#
        Next I
        TITLE = TextBox201.Text

        ' PONP is always saved as this fixed text, whatever value was loaded.
        PONP = "口径200㎜　４m3/min"

        If Radio201.Checked Then
            D(0) = 1.0#
        ElseIf Radio202.Checked Then
            D(0) = 2.0#
        End If

        If Radio204.Checked Then
            D(1) = 1.0#
        ElseIf Radio205.Checked Then
            D(1) = 2.0#
        ElseIf Radio206.Checked Then
            D(1) = 3.0#
        ElseIf Radio207.Checked Then
            D(1) = 4.0#
        End If


        If Radio208.Checked Then
            D(2) = 1.0#
        ElseIf Radio209.Checked Then
            D(2) = 2.0#
        End If

        If Radio210.Checked Then
            D(3) = 1.0#
        ElseIf Radio211.Checked Then
            D(3) = 2.0#
        End If

        If RadioButton1.Checked Then
            EIKYO = 0.0#
        ElseIf RadioButton2.Checked Then
            EIKYO = 1.0#
        End If

        If RadioButton3.Checked Then
            SANTEI = 0.0#
        ElseIf RadioButton4.Checked Then
            SANTEI = 1.0#
        End If

        If RadioButton5.Checked Then
            SE(0) = 0.0#
        ElseIf RadioButton6.Checked Then
            SE(0) = 1.0#
        End If
        ' Unsteady flow requires SANTEI and EIKYO both 0. MsgBox returns 1 for OK, so any warning
        ' shown cancels the save. Msg is reset before and after, so a 1 left by another message
        ' box can't cancel a save.
        If D(0) = 2.0# Then
            Msg = 10
            If SANTEI = 1.0# Then
                Msg = MsgBox("非定常の場合は帯水層全体の平均を選んでください", , "全体の平均透水係数の算定方法の入力ミス")
            End If
            If EIKYO = 1.0# Then
                Msg = MsgBox("非定常の場合は加重平均値の影響半径を選んでください", , "必要揚水量計算の影響半径の算定方法の入力ミス")
            End If
            If Msg = vbOK Then
                Msg = 10
                Exit Sub
            End If
        End If
        ' Records are overwritten in place, and Finally closes the file even if a write throws.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random, Access:=OpenAccess.Default, Share:=OpenShare.Default, RecordLength:=-1)
        Try
            FilePut(filenum, TITLE, 1, False)
            FilePut(filenum, PONP, 2, False)
            For I = 0 To 3
                J = I + 3
                FilePut(filenum, D(I), J)
            Next I
            FilePut(filenum, SANTEI, 80)
            FilePut(filenum, EIKYO, 81)
            FilePut(filenum, SE(0), 140)
        Finally
            FileClose(filenum)
        End Try
        ' NEW2 becomes 9999 only after a completed save, and a new file is then read as an opened one.
        NEW2 = 9999
        If NEWF = 999999 Then NEWF = 9999
        Me.Close()

    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        ' No closes the form and keeps the current entries; Yes clears every group and undoes the
        ' last text edit when possible.
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = MsgBoxResult.No Then
            Me.Close()
            Exit Sub
        End If
        If TextBox201.CanUndo = True Then TextBox201.Undo()

        Radio201.Checked = False
        Radio202.Checked = False

        Radio204.Checked = False
        Radio205.Checked = False
        Radio206.Checked = False
        Radio207.Checked = False

        Radio208.Checked = False
        Radio209.Checked = False

        Radio210.Checked = False
        Radio211.Checked = False

        RadioButton1.Checked = False
        RadioButton2.Checked = False

        RadioButton3.Checked = False
        RadioButton4.Checked = False

        RadioButton5.Checked = False
        RadioButton6.Checked = False
        ' A later load of this form then skips reading the file.
        NEW2 = 999
    End Sub

    Private Sub GroupBox204_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox204.Enter

    End Sub
End Class
