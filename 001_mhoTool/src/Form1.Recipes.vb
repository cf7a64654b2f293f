' Handles the recipe side of the form: live search filters on the stone and ball lists, starting,
' opening and saving recipe files, and picking equipment from the list boxes. A recipe is one
' "|"-separated line written by saveData and read back by position in loadFormula, so both must
' keep the same field order. Loading clears the form with resetData, then refills the shared
' equip, ball and stone arrays and their controls while start is False, so the change handlers
' skip changeSkill until getSkillCount runs at the end. saveFileName links saving to the window
' title through setTitle.
Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' Escapes user text for a LIKE pattern inside a single-quoted filter expression. The wildcard
    ''' and bracket characters are wrapped in brackets so they match literally, and a quote is
    ''' doubled so it cannot close the string; for example "a%b's" becomes "a[%]b''s".
    ''' </summary>
    Private Function EscapeLike(value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub T_stone_TextChanged(sender As Object, e As EventArgs) Handles T_stone.TextChanged
        If T_stone.Text <> "" Then
            ' Matches the text anywhere in the py column; an empty box removes the filter so every
            ' row shows again.
            SBS4.Filter = "py like '%" & EscapeLike(T_stone.Text) & "%'"
        Else
            SBS4.Filter = ""
        End If
    End Sub

    Private Sub T_ball_TextChanged(sender As Object, e As EventArgs) Handles T_ball.TextChanged
        If T_ball.Text <> "" Then
            ' The e=1 condition is kept in both branches, so clearing the box never brings back
            ' rows where e is not 1.
            BBS1.Filter = "e=1 and py like '%" & EscapeLike(T_ball.Text) & "%'"
        Else
            BBS1.Filter = "e=1"
        End If
    End Sub

    Private Sub T_s1_TextChanged(sender As Object, e As EventArgs) Handles T_s1.TextChanged
        If T_s1.Text <> "" Then
            SBS1.Filter = "py like '%" & EscapeLike(T_s1.Text) & "%'"
        Else
            SBS1.Filter = ""
        End If
    End Sub

    Private Sub T_s2_TextChanged(sender As Object, e As EventArgs) Handles T_s2.TextChanged
        If T_s2.Text <> "" Then
            SBS2.Filter = "py like '%" & EscapeLike(T_s2.Text) & "%'"
        Else
            SBS2.Filter = ""
        End If
    End Sub

    Private Sub T_s3_TextChanged(sender As Object, e As EventArgs) Handles T_s3.TextChanged
        If T_s3.Text <> "" Then
            SBS3.Filter = "py like '%" & EscapeLike(T_s3.Text) & "%'"
        Else
            SBS3.Filter = ""
        End If
    End Sub

    Private Sub T_equipName_TextChanged(sender As Object, e As EventArgs) Handles T_equipName.TextChanged, CB_equipName.CheckedChanged
        ' start is False while loadFormula fills the controls, so these edits only reach
        ' changeSkill once loading has finished.
        If start = True Then changeSkill()
    End Sub

    Private Sub RB_jj_CheckedChanged(sender As Object, e As EventArgs) Handles RB_jj.CheckedChanged, RB_bj.CheckedChanged
        If start = True Then changeSkill()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://tieba.baidu.com/p/4242880021")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 新建配方ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新建配方ToolStripMenuItem.Click
        ' Clearing saveFileName makes the next Save open the save-as dialog and makes the title
        ' show the new-recipe label.
        saveFileName = ""
        setTitle()
        resetData()
    End Sub

    Private Sub 读取ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 读取ToolStripMenuItem.Click
        Dim openFileDialog As New OpenFileDialog
        openFileDialog.InitialDirectory = formulaPath
        openFileDialog.Filter = "配方|*.mt"
        openFileDialog.RestoreDirectory = True
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            loadFormula(openFileDialog.FileName)
        End If
    End Sub

    Private Sub 保存ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存ToolStripMenuItem.Click
        saveFormula()
    End Sub

    Private Sub 另存为ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 另存为ToolStripMenuItem.Click
        saveFormulaAs()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        Application.Exit()
    End Sub


    Sub saveFormula()
        If saveFileName = "" Then
            ' With no current file, Save acts as Save As, which writes and reports on its own,
            ' hence the early exit.
            saveFormulaAs()
            Exit Sub
        End If
        Try
            ' False means overwrite, so the file holds only the latest saveData string.
            My.Computer.FileSystem.WriteAllText(saveFileName, saveData(), False)
            MsgBox("保存成功")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub saveFormulaAs()
        Dim saveFileDialog As New SaveFileDialog
        saveFileDialog.InitialDirectory = formulaPath
        saveFileDialog.Filter = "配方|*.mt"
        saveFileDialog.Title = "另存配方"
        saveFileDialog.FileName = "MHO配方-" & T_name.Text
        If saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If saveFileDialog.FileName = "" Then Exit Sub
        ' Stored before writing so that setTitle and later Save calls use this path.
        saveFileName = saveFileDialog.FileName
        Try
            My.Computer.FileSystem.WriteAllText(saveFileName, saveData(), False)
            setTitle()
            MsgBox("保存成功")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Sub setTitle()
        Dim title As String = fTitle
        If saveFileName <> "" Then
            Dim strAy() As String
            ' Keeps only the part after the last backslash, so "D:\recipes\x.mt" titles the window
            ' "x.mt - " followed by fTitle.
            strAy = Split(saveFileName, "\")
            title = strAy(strAy.Count - 1) & " - " & title
        Else
            title = "新配方 - " & title
        End If
        Me.Text = title
    End Sub

    ''' <summary>
    ''' Field order must match loadFormula. The header is index 0, text fields are 1-4, equip is
    ''' 5-9, balls are 10-19 and stones are 20-23, which makes 24 fields. A "|" typed into a text
    ''' field shifts every later index.
    ''' </summary>
    Function saveData() As String
        Dim str As String = "本文件为MHO装配器(MHOTOOL)专用配方文件，请用装配器打开。Design：Dranelor　QQ群：100000000"
        str &= "|" & T_name.Text & "|" & T_user.Text & "|" & T_weapon.Text & "|" & T_cap.Text
        For i = 1 To 5
            str &= "|" & equip(i)
        Next

        For i = 1 To 5
            str &= "|" & ball(i, 1) & "|" & ball(i, 2)
        Next
        For i = 1 To 2
            str &= "|" & stone(i, 1) & "|" & stone(i, 2)
        Next
        Return str
    End Function

    Sub loadFormula(fileName As String)
        If My.Computer.FileSystem.FileExists(fileName) = False Then
            MsgBox("未找到配方文件，请确认文件是否存在。", , "读取文件错误")
            Exit Sub
        End If
        Try
            ' Turns off the start flag so the control updates below don't call changeSkill once
            ' per field; both the success path and the catch set it back to True.
            start = False
            ' Clearing first means slots stored as 0 in the file stay blank on screen, since the
            ' fill steps below skip them.
            resetData()
            Dim AA() As String
            Using reader As New StreamReader(fileName)
                AA = Split(reader.ReadToEnd, "|")
            End Using
            T_name.Text = AA(1)
            T_user.Text = AA(2)
            T_weapon.Text = AA(3)
            T_cap.Text = AA(4)
            For i = 1 To 5
                equip(i) = AA(4 + i)
                ' equip values are 1-based positions in ES0, so equip(i)=3 reads ES0.Item(2); 0 marks
                ' an empty slot.
                If equip(i) > 0 Then
                    DGV_equip.Item(0, i - 1).Value = ES0.Item(equip(i) - 1).row("dis") & "-" & ES0.Item(equip(i) - 1).row("part")
                    DGV_equip.Item(1, i - 1).Value = ES0.Item(equip(i) - 1).row("name")
                    For j = 1 To 5
                        ' Columns 2 to 6 pair row fields j+4 and j+9: j=1 joins fields 5 and 10,
                        ' and j=5 joins fields 9 and 14.
                        DGV_equip.Item(j + 1, i - 1).Value = ES0.Item(equip(i) - 1).row(j + 4) & " " & ES0.Item(equip(i) - 1).row(j + 9)
                    Next
                    DGV_equip.Item(7, i - 1).Value = ES0.Item(equip(i) - 1).row("hole")
                End If

                ' For i=1 this reads fields 10 and 11, and for i=5 fields 18 and 19; the first is
                ' a 1-based position in BBS0 and the second the count shown in nb(i).
                ball(i, 1) = AA(8 + i * 2)
                ball(i, 2) = AA(9 + i * 2)
                If ball(i, 1) > 0 Then
                    bb(i).Text = BBS0.Item(ball(i, 1) - 1).row("name")
                End If
                nb(i).Value = ball(i, 2)
            Next
            For i = 1 To 2
                ' For i=1 this reads fields 20 and 21, and for i=2 fields 22 and 23, matching the
                ' order saveData writes.
                stone(i, 1) = AA(18 + i * 2)
                stone(i, 2) = AA(19 + i * 2)
            Next
            If stone(1, 1) > 0 Then
                B_S1.Text = SBS0.Item(stone(1, 1) - 1).row("name")
            End If
            If stone(2, 1) > 0 Then
                B_S2.Text = SBS0.Item(stone(2, 1) - 1).row("name")
            End If
            NUD_S1.Value = stone(1, 2)
            NUD_S2.Value = stone(2, 2)
            start = True
            ' Runs after start is back to True, so the skill totals are worked out once from the
            ' fully loaded recipe.
            getSkillCount()
            ' The file name is only taken over when every field loaded; on an exception the
            ' earlier name and title stay as they were.
            saveFileName = fileName
            setTitle()
            MsgBox("配方读取完毕。", , "提醒")

        Catch ex As Exception
            ' Restored here as well, or later edits would never reach changeSkill.
            start = True
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub resetData()
        T_name.Text = ""
        T_weapon.Text = ""
        T_cap.Text = ""
        ' Column 0 holds a body-part label for each of the five rows; loading an item overwrites
        ' it with that item's own part text.
        DGV_equip.Item(0, 0).Value = "头"
        DGV_equip.Item(0, 1).Value = "胸"
        DGV_equip.Item(0, 2).Value = "腕"
        DGV_equip.Item(0, 3).Value = "腰"
        DGV_equip.Item(0, 4).Value = "腿"

        For i = 1 To 5
            equip(i) = 0
            For j = 1 To 8
                ' Clears columns 1 to 8 of each row and leaves the part label in column 0.
                DGV_equip.Item(j, i - 1).Value = ""
            Next
            ball(i, 1) = 0
            ' Counts reset to 1, matching the numeric boxes that are set to 1 next.
            ball(i, 2) = 1
            bb(i).Text = ""
            nb(i).Value = 1
        Next
        For i = 1 To 2
            stone(i, 1) = 0
            stone(i, 2) = 1
        Next
        B_S1.Text = ""
        B_S2.Text = ""
        NUD_S1.Value = 1
        NUD_S2.Value = 1
        DGV1.Rows.Clear()
    End Sub

    Private Sub 使用说明ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用说明ToolStripMenuItem.Click
        Startexe(Application.StartupPath + "\使用环境和使用方法.txt")
    End Sub

    Private Sub 更新履历ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 更新履历ToolStripMenuItem.Click
        Startexe(Application.StartupPath + "\更新日志.txt")
    End Sub

    Sub Startexe(ByVal filepath As String)
        Try
            ' Opens the file with its associated program; any failure, such as a missing file, is
            ' reported together with the path.
            System.Diagnostics.Process.Start(filepath)
        Catch ex As Exception
            MessageBox.Show("无法找到[" & filepath & "]文件")
        End Try
    End Sub

    Private Sub elb1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles elb1.MouseDoubleClick, elb2.MouseDoubleClick, elb3.MouseDoubleClick, elb4.MouseDoubleClick, elb5.MouseDoubleClick
        ' sender is late-bound: its Tag is used as the equip slot index passed to changeEquip, and
        ' a SelectedValue of 0 or less is ignored.
        If sender.SelectedValue > 0 Then
            equip(sender.Tag) = sender.SelectedValue
            changeEquip(sender.Tag)
        End If
    End Sub

    Private Sub elb1_MouseUp(sender As Object, e As MouseEventArgs) Handles elb1.MouseUp, elb2.MouseUp, elb3.MouseUp, elb4.MouseUp, elb5.MouseUp
        ' A right-button release selects the item the same way a double-click does.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            If sender.SelectedValue > 0 Then
                equip(sender.Tag) = sender.SelectedValue
                changeEquip(sender.Tag)
            End If
        End If
    End Sub

    Sub CreateDirectory(path As String)
        ' Does nothing when path names a file that already exists.
        If (System.IO.File.Exists(path) = False) Then
            Dim paths() As String = path.Split("\")
            Dim tPath As String = String.Empty
            ' Stops before the last segment, which is treated as a file name: "D:\a\b\f.mt" makes
            ' sure "D:\", "D:\a\" and "D:\a\b\" exist, with spaces around each segment trimmed.
            For i As Integer = 0 To paths.Length - 2
                tPath += (paths(i).Trim + "\")
                If System.IO.Directory.Exists(tPath) = False Then
                    System.IO.Directory.CreateDirectory(tPath)
                End If
            Next
        End If
    End Sub

    Private Sub B_S1_Click(sender As Object, e As EventArgs) Handles B_S1.Click

    End Sub
End Class
