' Manages the form's jewel-ball and stone slots, the equipment grid and the formula file that
' stores them. Clicks and level boxes write each slot into the ball and stone arrays, with index 1
' holding the id and index 2 the level, and most changes then call getSkillCount to recount
' skills. saveData flattens these arrays and the text boxes into one "|"-separated line, and
' loadFormula reads it back by position. loadFormula first clears everything with resetData and
' holds the start flag False, so the ball level boxes and the search handlers don't react while
' values are restored. The window title is built in setTitle and applied on the form's own thread
' through BeginInvoke.
Partial Public Class mt

    '执行滚球加减
    Public Sub changeBall(ByVal a As Long)
        ' When the ball search matches nothing there is no current row, so the method returns
        ' before the slot is touched.
        If BBS1.Count <= 0 Then Exit Sub
        Dim btn As Button = bb(a)
        btn.Text = BBS1.Current.row("name").ToString
        ' The id comes from CB_ball and the level from the slot's own box nb(a); saveData writes
        ' these same two values.
        ball(a, 1) = CB_ball.SelectedValue
        ball(a, 2) = nb(a).Value
        getSkillCount()
    End Sub
    '清除小球
    Public Sub clearBall(ByVal a As Long)
        ' Clearing zeroes both id and level; loadFormula also treats an id of 0 as an empty slot
        ' and skips the name lookup for it.
        bb(a).Text = ""
        ball(a, 1) = 0
        ball(a, 2) = 0
        getSkillCount()
    End Sub
    '点击小球的时候点一下增加，点x一下清空
    Private Sub B_b1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles B_b1.MouseUp, B_b2.MouseUp, B_b3.MouseUp, B_b4.MouseUp, B_b5.MouseUp, B_b6.MouseUp, B_b7.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The slot number is the button's Tag, converted late-bound to Long, so each of the
            ' seven buttons needs its slot number 1–7 in Tag.
            changeBall(sender.Tag)
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            clearBall(sender.Tag)
        End If
    End Sub
    '小球等级变化
    Private Sub NUD_b1_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_b5.ValueChanged, NUD_b4.ValueChanged, NUD_b3.ValueChanged, NUD_b2.ValueChanged, NUD_b1.ValueChanged, NUD_b6.ValueChanged, NUD_b7.ValueChanged
        ' loadFormula and resetData set nb values while start is False, so restored levels don't
        ' trigger changeBallNum.
        If start Then
            changeBallNum(sender.Tag)
        End If

    End Sub
    '插入或卸下魔石
    Public Sub changeStone(stoneID As Long, sID As Long, sValue As Long)
        ' An sID of 0 or less means unplug the stone, which is how a right click and an empty
        ' saved slot both arrive here.
        If sID > 0 Then '如果有值，刷新
            ' Only the first matching row is used, so sID must be an id that exists in the skill
            ' table.
            Dim drr() As DataRow = MhotDataSet.skill.Select("id=" & sID)
            Dim dr As DataRow = drr(0)
            B_S(stoneID).Text = dr("name")
            stone(stoneID, 1) = sID
            ' Setting Maximum first makes the clamp below use this skill's cap: with SMAX 6 and a
            ' saved level of 10, the stone's level becomes 6.
            NUD_S(stoneID).Maximum = dr("SMAX")
            ' A value over the skill's cap is kept at the cap, which is what its box now shows.
            stone(stoneID, 2) = Math.Min(sValue, NUD_S(stoneID).Maximum)
        Else '否则清除
            B_S(stoneID).Text = ""
            stone(stoneID, 1) = 0
            ' An empty slot goes back to a maximum of 12 and level 0, whereas resetData leaves the
            ' level at 1.
            NUD_S(stoneID).Maximum = 12
            stone(stoneID, 2) = 0
        End If
    End Sub
    '插入或卸下魔石1，鼠标左键点一下插入，右键点一下清空
    Private Sub B_S1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles B_S1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Left click plugs in the stone currently selected in the SBS5 list at the level shown
            ' in NUD_S1; an empty search result leaves the slot as it is.
            If SBS5.Count <= 0 Then Exit Sub
            changeStone(1, SBS5.Current.row("id"), NUD_S1.Value)
            getSkillCount()
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            changeStone(1, 0, 0)
            getSkillCount()
        End If
    End Sub
    '插入或卸下魔石2
    Private Sub B_S2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles B_S2.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If SBS5.Count <= 0 Then Exit Sub
            changeStone(2, SBS5.Current.row("id"), NUD_S2.Value)
            getSkillCount()
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            changeStone(2, 0, 0)
            getSkillCount()
        End If
    End Sub
    '魔石等级变化
    Private Sub NUD_S1_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_S1.ValueChanged
        ' An empty button text means the slot holds no stone, so the level is not stored until a
        ' stone is plugged in.
        If B_S1.Text <> "" Then
            stone(1, 2) = NUD_S1.Value
            getSkillCount()
        End If
    End Sub

    Private Sub NUD_S2_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_S2.ValueChanged
        If B_S2.Text <> "" Then
            stone(2, 2) = NUD_S2.Value
            getSkillCount()
        End If
    End Sub

    '点击技能，刷新技能的数值和上限列
    Private Sub DGV1_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV1.CellMouseClick
        ' Header clicks report an index of -1 and are ignored.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' The sID is getSkillNO's result plus one, and SBS0 is read back at sID - 1, so a
            ' result of 4 filters CBS2 on sID=5 and takes the name from SBS0(4).
            Dim sID As Long = ((getSkillNO(DGV1.Item(0, e.RowIndex).Value)) + 1)
            ' The old rows are removed first so that rows from the previously clicked skill don't
            ' remain; each row of the filtered CBS2 list then becomes one row of point, skill and
            ' cap.
            DGV_sCap.Rows.Clear()
            CBS2.Filter = "sID=" & sID
            For i = 0 To CBS2.Count - 1
                DGV_sCap.Rows.Add()
                DGV_sCap.Item(0, i).Value = SBS0(sID - 1).item("fullname")
                DGV_sCap.Item(1, i).Value = CBS2.Item(i).item("point")
                DGV_sCap.Item(2, i).Value = CBS2.Item(i).item("skill")
                DGV_sCap.Item(3, i).Value = CBS2.Item(i).item("cap")
            Next
            DGV_sCap.ClearSelection()
        End If
    End Sub
    Private Sub DGV1_LostFocus(sender As Object, e As System.EventArgs) Handles DGV1.LostFocus
        DGV1.ClearSelection()
    End Sub
    Private Sub DGV1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGV1.MouseUp, DGV_equip.MouseUp
        ' One handler serves both grids, calling ClearSelection late-bound on whichever grid
        ' raised the event.
        sender.ClearSelection()
    End Sub

    '魔石搜索
    Private Sub T_stone_TextChanged(sender As Object, e As System.EventArgs) Handles T_stone.TextChanged
        If T_stone.Text <> "" Then
            ' LikeText doubles single quotes and brackets wildcards, so the typed text stays inside
            ' the quoted literal of the filter expression and matches as typed.
            SBS5.Filter = "py like '%" & F_auto.LikeText(T_stone.Text) & "%'"
        Else
            SBS5.Filter = ""
        End If
    End Sub
    '滚球搜索
    Private Sub T_ball_TextChanged(sender As Object, e As System.EventArgs) Handles T_ball.TextChanged
        If T_ball.Text <> "" Then
            ' Both branches keep e=1, so only balls with e equal to 1 are listed, whatever the
            ' search text.
            BBS1.Filter = "e=1 and py like '%" & F_auto.LikeText(T_ball.Text) & "%'"
        Else
            BBS1.Filter = "e=1"
        End If
    End Sub
    '玩家技能选择1搜索
    Private Sub T_s1_TextChanged(sender As Object, e As System.EventArgs) Handles T_s1.TextChanged
        If T_s1.Text <> "" Then
            SBS1.Filter = "py like '%" & F_auto.LikeText(T_s1.Text) & "%'"
        Else
            SBS1.Filter = ""
        End If
    End Sub
    '玩家技能选择2搜索
    Private Sub T_s2_TextChanged(sender As Object, e As System.EventArgs) Handles T_s2.TextChanged
        If T_s2.Text <> "" Then
            SBS2.Filter = "py like '%" & F_auto.LikeText(T_s2.Text) & "%'"
        Else
            SBS2.Filter = ""
        End If
    End Sub
    '玩家技能选择3搜索
    Private Sub T_s3_TextChanged(sender As Object, e As System.EventArgs) Handles T_s3.TextChanged
        If T_s3.Text <> "" Then
            SBS3.Filter = "py like '%" & F_auto.LikeText(T_s3.Text) & "%'"
        Else
            SBS3.Filter = ""
        End If
    End Sub
    '玩家技能选择4搜索
    Private Sub T_s4_TextChanged(sender As Object, e As System.EventArgs) Handles T_s4.TextChanged
        If T_s4.Text <> "" Then
            SBS4.Filter = "py like '%" & F_auto.LikeText(T_s4.Text) & "%'"
        Else
            SBS4.Filter = ""
        End If
    End Sub
    '装备名搜索(点击复选框也要触发）
    Private Sub T_equipName_TextChanged(sender As Object, e As System.EventArgs) Handles CB_equipName.CheckedChanged, T_equipName.TextChanged
        ' The same start gate applies here, so neither the checkbox nor the text rebuilds the
        ' skill list during loading.
        If start Then changeSkill()
    End Sub

    Private Sub RB_jj_CheckedChanged(sender As Object, e As System.EventArgs) Handles RB_bj.CheckedChanged, RB_jj.CheckedChanged
        If start Then changeSkill()
    End Sub
    '装备职业改变
    Private Sub RB_yc_CheckedChanged(sender As Object, e As System.EventArgs) Handles RB_jc.CheckedChanged, RB_yc.CheckedChanged
        ' CheckedChanged fires for the radio button that is unchecked as well as for the one that
        ' is checked; testing sender.Checked lets only the newly checked one ask the question and
        ' run changeSkill.
        If start And sender.Checked Then
            If MsgBox("您变更了职业，为了防止装配错误，是否要清空目前所选择的所有防具？", MsgBoxStyle.YesNo, "警告") = MsgBoxResult.Yes Then clearEquip()
            changeSkill()
        End If
    End Sub
    '按菜单新建
    Private Sub 新建配方ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 新建配方ToolStripMenuItem.Click
        ' An empty saveFileName marks the formula as unsaved: setTitle then shows the new-formula
        ' title, and saveFormula goes through Save As.
        saveFileName = ""
        setTitle()
        resetData()
    End Sub
    '读取
    Private Sub 读取ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 读取ToolStripMenuItem.Click
        Dim ofd As New OpenFileDialog()
        ofd.InitialDirectory = formulaPath
        ofd.Filter = "配方|*.mt"
        ofd.RestoreDirectory = True
        If ofd.ShowDialog() = DialogResult.OK Then

            loadFormula(ofd.FileName)
        End If
    End Sub
    '保存
    Private Sub 保存ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        saveFormula()
    End Sub
    '另存为
    Private Sub 另存为ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 另存为ToolStripMenuItem.Click
        saveFormulaAs()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Public Sub saveFormula()
        ' The first save goes through the dialog, which sets saveFileName for later saves.
        If saveFileName = "" Then
            saveFormulaAs()
        Else
            Try
                ' False makes WriteAllText overwrite the file instead of appending to it.
                My.Computer.FileSystem.WriteAllText(saveFileName, saveData(), False)
                MsgBox("保存成功")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Public Sub saveFormulaAs()
        Dim sfd As New SaveFileDialog()
        sfd.InitialDirectory = formulaPath
        sfd.Filter = "配方|*.mt"
        sfd.Title = "另存配方"
        sfd.FileName = "MHO配方-" & T_name.Text
        If sfd.ShowDialog() = DialogResult.OK Then
            If sfd.FileName = "" Then
            Else
                ' The title is updated only after the write succeeds.
                saveFileName = sfd.FileName
                Try
                    My.Computer.FileSystem.WriteAllText(saveFileName, saveData(), False)
                    setTitle()
                    MsgBox("保存成功")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Public Sub setTitle()
        Dim fTitle2 As String = Me.fTitle
        If saveFileName <> "" Then
            ' The title uses only the part after the last backslash, so C:\x\a.mt gives "a.mt - "
            ' followed by the base title.
            Dim tmp() As String = Split(saveFileName, "\")
            fTitle2 = tmp(tmp.Count - 1) & " - " & fTitle2
        Else
            fTitle2 = "新配方 - " & fTitle2
        End If
        If verInto <> "" Then fTitle2 = fTitle2 & " - " & verInto
        Dim setter As New Setting2Title(AddressOf setTitle2)
        ' BeginInvoke queues the change on the thread that owns the form, so the title changes
        ' after setTitle has returned, once that thread processes its messages.
        Me.BeginInvoke(setter, fTitle2)
    End Sub

    Public Delegate Sub Setting2Title(ByVal T As String)
    Private Sub setTitle2(ByVal T As String)
        Me.Text = T
    End Sub


    ''' <summary>
    ''' The file is one line of fields split on "|", read back by position in loadFormula: 0 header,
    ''' 1–4 texts, 5–9 equipment ids, 10–19 balls 1–5 as id/level pairs, 20–23 the two stones, 24–27
    ''' balls 6 and 7. Changing the order here means changing every index there.
    ''' </summary>
    Public Function saveData() As String
        Dim data As String = ""
        ' Field 0 is a fixed header that loadFormula never reads, so only its position matters.
        data = "本文件为MHO装配器(MHOTOOL)专用配方文件，请用装配器打开。Design：Dranelor　QQ群：123456789"
        data = data & "|" & T_name.Text
        data = data & "|" & T_user.Text
        data = data & "|" & T_weapon.Text
        data = data & "|" & T_cap.Text
        ' An equipment id of 0 means an empty part; loadFormula only looks up ids above 0.
        For i = 1 To 5
            data = data & "|" & equip(i)
        Next
        For i = 1 To 5
            data = data & "|" & ball(i, 1) & "|" & ball(i, 2)
        Next
        For i = 1 To 2
            data = data & "|" & stone(i, 1) & "|" & stone(i, 2)
        Next
        ' Balls 6 and 7 stay at the end; loadFormula reads them only when the file has more than
        ' 24 and 26 fields, so files without them still load.
        data = data & "|" & ball(6, 1) & "|" & ball(6, 2)
        data = data & "|" & ball(7, 1) & "|" & ball(7, 2)
        Return data
    End Function

    Public Sub loadFormula(ByVal fileName As String)
        '如果未找到文件则提示。
        If My.Computer.FileSystem.FileExists(fileName) = False Then
            MsgBox("未找到配方文件，请确认文件是否存在。", MsgBoxStyle.OkOnly, "读取文件错误")
            Exit Sub
        End If
        ' start stays False through resetData and the whole restore, and is set back to True
        ' before the skills are counted.
        start = False
        resetData()
        Dim data() As String
        Using reader As New IO.StreamReader(fileName)
            ' After the split, field indices follow the layout described on saveData.
            data = Split(reader.ReadToEnd, "|")
        End Using
        T_name.Text = data(1)
        T_user.Text = data(2)
        T_weapon.Text = data(3)
        T_cap.Text = data(4)
        For i = 1 To 5
            ' The string fields are converted implicitly, and equipment id n is row n - 1 of ES0.
            equip(i) = data(4 + i)
            If equip(i) > 0 Then
                Dim r = ES0(equip(i) - 1)
                DGV_equip.Item(0, i - 1).Value = r.row("dis") & "-" & r.row("part")
                DGV_equip.Item(1, i - 1).Value = r.row("name")
                For c = 1 To 5
                    ' Grid columns 2–6 each pair a row column with the one five places further on:
                    ' c = 1 joins columns 5 and 10, and c = 5 joins columns 9 and 14.
                    DGV_equip.Item(c + 1, i - 1).Value = r.row(c + 4) & " " & r.row(c + 9)
                Next
                DGV_equip.Item(7, i - 1).Value = r.row("hole")
                For c = 0 To 5
                    ' For c from 0 to 5, column 20 + 2c is the amount shown after the text in
                    ' column 19 + 2c (c = 0 uses 19 and 20), and column 31 + c is the ID used to
                    ' filter BS_M; a null amount leaves the cell untouched, and zero or less
                    ' blanks it.
                    If IsDBNull(r.row(20 + c * 2)) Then
                    ElseIf r.row(20 + c * 2) > 0 Then
                        DGV_cl.Item(c + 1, i - 1).Value = r.row(19 + c * 2) & "*" & r.row(20 + c * 2)
                        BS_M.Filter = "ID=" & r.row(31 + c)
                        If BS_M.Current.row("part").ToString <> "" Then '如果技能不符合要求就标红
                            DGV_cl.Rows(i - 1).Cells(c + 1).Style.ForeColor = Color.Red
                        Else
                            DGV_cl.Rows(i - 1).Cells(c + 1).Style.ForeColor = Color.Black
                        End If
                    Else
                        DGV_cl.Item(c + 1, i - 1).Value = ""
                    End If
                Next
            End If
            ' Ball i is read from fields 8 + 2i and 9 + 2i: ball 1 from fields 10 and 11, and ball
            ' 5 from fields 18 and 19.
            ball(i, 1) = data(8 + i * 2)
            ball(i, 2) = data(9 + i * 2)
            If ball(i, 1) > 0 Then
                bb(i).Text = BBS0(ball(i, 1) - 1).row("name")
            End If
            nb(i).Value = ball(i, 2)
        Next
        ' Stones go through changeStone so that the names are shown and the levels are clamped,
        ' and the boxes below then show the clamped levels.
        changeStone(1, data(20), data(21))
        changeStone(2, data(22), data(23))
        NUD_S1.Value = stone(1, 2)
        NUD_S2.Value = stone(2, 2)
        ' A file with 24 fields ends at the stones, so balls 6 and 7 keep the values resetData
        ' gave them.
        If data.Count > 24 Then
            ball(6, 1) = data(24)
            ball(6, 2) = data(25)
            If ball(6, 1) > 0 Then
                bb(6).Text = BBS0(ball(6, 1) - 1).row("name")
            End If
            nb(6).Value = ball(6, 2)
        End If
        If data.Count > 26 Then
            ball(7, 1) = data(26)
            ball(7, 2) = data(27)
            If ball(7, 1) > 0 Then
                bb(7).Text = BBS0(ball(7, 1) - 1).row("name")
            End If
            nb(7).Value = ball(7, 2)
        End If
        start = True
        getSkillCount()
        saveFileName = fileName
        setTitle()
        LB_weapon.Visible = False
        MsgBox("配方读取完毕。", MsgBoxStyle.OkOnly, "提醒")
    End Sub

    Public Sub clearEquip()
        For i = 0 To 4
            ' Column 0 of each of the five equipment rows shows its part name from partName, and
            ' the other columns are blanked.
            DGV_equip.Item(0, i).Value = partName(i)
        Next
        For i = 1 To 5
            equip(i) = 0
            For c = 1 To 8
                DGV_equip.Item(c, i - 1).Value = ""
            Next
            For c = 1 To 6
                DGV_cl.Item(c, i - 1).Value = ""
            Next
        Next
    End Sub

    Public Sub resetData()
        T_name.Text = ""
        T_weapon.Text = ""
        T_cap.Text = ""

        For i = 0 To 4
            DGV_equip.Item(0, i).Value = partName(i)
        Next
        For i = 1 To 5
            equip(i) = 0
            For c = 1 To 8
                DGV_equip.Item(c, i - 1).Value = ""
            Next
            For c = 1 To 6
                DGV_cl.Item(c, i - 1).Value = ""
            Next
        Next
        For i = 1 To 7
            ball(i, 1) = 0
            ' Levels reset to 1 here, while clearBall leaves a cleared ball at 0.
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
        LB_weapon.Visible = False
    End Sub

    Private Sub 使用说明ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用说明ToolStripMenuItem.Click
        Startexe(Application.StartupPath & "\使用环境和使用方法.txt")
    End Sub

    Private Sub 更新履历ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 更新履历ToolStripMenuItem.Click
        Startexe(Application.StartupPath & "\更新日志.txt")
    End Sub


    Public Sub Startexe(ByVal filepath As String)
        Try
            ' Process.Start opens the text file with its associated program; any failure is
            ' reported as the file not being found.
            Process.Start(filepath)
        Catch ex As Exception
            MessageBox.Show("无法找到[" & filepath & "]文件")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            ' Any error from opening the link is caught and ignored, so a failed launch shows
            ' nothing.
            Diagnostics.Process.Start("http://tieba.baidu.com/p/4242880021")
        Catch ex As Exception

        End Try
    End Sub
End Class
