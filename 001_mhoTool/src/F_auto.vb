''' <summary>
''' Lets the user pick up to six target skills with required points and up to two stone skills with
''' values, then tries every combination of five equipment parts to find sets that reach those
''' targets. The skill and stone buttons and spinners write into the form-level arrays skill and
''' stone, indexed by each control's Tag. B_search_Click subtracts stone values from the targets,
''' filters equipment rows per part and precomputes each row's points. It then walks all five-part
''' combinations and calls CheckBall to test whether any remaining shortfall fits into the
''' combination's slots. Matches go into DGV1, stopping at 500 rows.
''' </summary>
Public Class F_auto
    ''' <summary>
    ''' Rows 1 to 6 match the skill buttons' Tag values and row 0 is unused. Column 1 holds the sID
    ''' and column 2 the required point, and an id of 0 marks an empty slot.
    ''' </summary>
    Dim skill(6, 2) As Long
    ''' <summary>
    ''' Rows 1 and 2 match the stone buttons' Tag values. Column 1 holds the skill id and column 2
    ''' the stone's value.
    ''' </summary>
    Dim stone(2, 2) As Long
    ''' <summary>
    ''' Index 0 is unused, so a control's Tag (1 or 2) can select its spinner directly.
    ''' </summary>
    Dim NUD_stone(2) As NumericUpDown

    Private Sub F_auto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BallTableAdapter.Fill(Me.MhotDataSet.ball)
        Me.EquipTableAdapter.Fill(Me.MhotDataSet.equip)
        Me.SkillTableAdapter.Fill(Me.MhotDataSet.skill)
        Me.SCapTableAdapter.Fill(Me.MhotDataSet.sCap)
        ' This must run before any stone button or spinner event, because those handlers index
        ' NUD_stone by Tag.
        NUD_stone(1) = Me.NUD_stone1
        NUD_stone(2) = Me.NUD_stone2
    End Sub
    Private Sub B_s1_MouseUp(sender As Object, e As MouseEventArgs) Handles B_s1.MouseUp, B_s2.MouseUp, B_s3.MouseUp, B_s4.MouseUp, B_s5.MouseUp, B_s6.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' An empty binding source has no current row to read.
            If BS_SCap.Count <= 0 Then Exit Sub
            sender.Text = CB_skill.Text
            ' Tag is late-bound and has to be 1 to 6 to stay inside the skill bounds.
            skill(sender.Tag, 1) = BS_SCap.Current.row("sID")
            skill(sender.Tag, 2) = BS_SCap.Current.row("point")
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            sender.Text = ""
            skill(sender.Tag, 1) = 0
            skill(sender.Tag, 2) = 0
        End If
    End Sub

    Private Sub B_stone1_MouseUp(sender As Object, e As MouseEventArgs) Handles B_stone1.MouseUp, B_stone2.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If BS_Skill.Count <= 0 Then Exit Sub
            ' Each slot is compared with the other slot, so both stones can never hold the same
            ' id.
            If sender.Tag = 1 Then
                If stone(2, 1) = BS_Skill.Current.row("id") Then
                    MsgBox("2个属性不能一样。")
                    Exit Sub
                End If
            Else
                If stone(1, 1) = BS_Skill.Current.row("id") Then
                    MsgBox("2个属性不能一样。")
                    Exit Sub
                End If
            End If
            sender.Text = CB_stone.Text
            stone(sender.Tag, 1) = BS_Skill.Current.row("id")
            ' Maximum is set before Value is read, and NumericUpDown lowers Value to a new,
            ' smaller Maximum, so the stored value never exceeds SMAX.
            NUD_stone(sender.Tag).Maximum = BS_Skill.Current.row("SMAX")
            stone(sender.Tag, 2) = NUD_stone(sender.Tag).Value
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            sender.Text = ""
            stone(sender.Tag, 1) = 0
            stone(sender.Tag, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' Escapes text for a DataColumn LIKE expression. Wildcards and brackets are wrapped in
    ''' brackets so they match literally, and a quote is doubled so it cannot close the string
    ''' literal. For example, a'b* becomes a''b[*].
    ''' </summary>
    Friend Shared Function LikeText(ByVal text As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In text
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub T_searchSkill_TextChanged(sender As Object, e As EventArgs) Handles T_searchSkill.TextChanged
        ' Empty search text keeps every row with point>0.
        BS_SCap.Filter = "point>0 and (PY like '%" + LikeText(Me.T_searchSkill.Text) + "%' or skill like '%" + LikeText(Me.T_searchSkill.Text) + "%')"
    End Sub

    Private Sub T_searchStone_TextChanged(sender As Object, e As EventArgs) Handles T_searchStone.TextChanged
        BS_Skill.Filter = "py like '%" + LikeText(Me.T_searchStone.Text) + "%' or name like '%" + LikeText(Me.T_searchStone.Text) + "%'"

    End Sub

    Private Sub NUD_stone1_ValueChanged(sender As Object, e As EventArgs) Handles NUD_stone1.ValueChanged, NUD_stone2.ValueChanged
        ' A spinner change is stored only while its slot has an id; otherwise the value is picked
        ' up when the stone is next chosen.
        If stone(sender.Tag, 1) > 0 Then stone(sender.Tag, 2) = sender.Value
    End Sub

    Private Sub B_search_Click(sender As Object, e As EventArgs) Handles B_search.Click
        Dim sCount As Long = 0
        ' SSkill packs the chosen skills into rows 1..iSK, with each stone's value taken off the
        ' target. For example, a target of 10 with a stone value of 4 leaves 6.
        Dim SSkill(6, 2) As Long
        Dim iSK As Long
        For i As Integer = 1 To 6
            If skill(i, 1) > 0 Then
                iSK += 1
                SSkill(iSK, 1) = skill(i, 1)
                SSkill(iSK, 2) = skill(i, 2)
                ' ElseIf is enough here because the two stone ids can never be equal.
                If SSkill(iSK, 1) = stone(1, 1) Then
                    SSkill(iSK, 2) -= stone(1, 2)
                ElseIf SSkill(iSK, 1) = stone(2, 1) Then
                    SSkill(iSK, 2) -= stone(2, 2)
                End If
                sCount += skill(i, 2)
            End If
        Next i
        ' At least two target skills are required before searching.
        If iSK = 0 Then
            MsgBox("请设置发动技能。") : Exit Sub
        ElseIf iSK = 1 Then
            MsgBox("单技能搜索结果太多，请至少设置2个发动技能。") : Exit Sub
        End If


        Me.DGV1.Rows.Clear()
        Dim filter As String = "e=1 and "

        If RB_yc.Checked Then
            filter = "dis='远' and e=1 and "
        Else
            filter = "dis='近' and e=1 and "
        End If
        ' The first option adds no id condition. The second keeps ids below 231 and the third
        ' keeps ids of 231 or more.
        If RB_useEquip1.Checked Then
        ElseIf RB_useEquip2.Checked Then
            filter = filter + "id<231 and "
        Else
            filter = filter + "id>=231 and "
        End If

        ' tempc marks the first skill clause, which opens the parenthesis.
        Dim tempc As Boolean = True
        For i As Long = 1 To iSK
            If SSkill(i, 1) > 0 Then
                If tempc = True Then
                    filter = filter + " (SNO like '%|" + CStr(SSkill(i, 1)) + "|%'"
                    tempc = False
                Else
                    filter = filter + " or SNO like '%|" + CStr(SSkill(i, 1)) + "|%'"
                End If
            End If
        Next i
        ' Rows with hole=3 pass even without a target skill. A resulting filter looks like "...
        ' id<231 and  (SNO like '%|12|%' or SNO like '%|40|%' or hole=3)", where the pipes stop
        ' |1| from matching |12|.
        filter = filter + " or hole=3)"
        ' Index 0 is unused, and 1 to 5 hold one part each.
        Dim DRWS(5)() As DataRow

        DRWS(1) = Me.MhotDataSet.equip.Select(filter + " and part='头'")
        DRWS(2) = Me.MhotDataSet.equip.Select(filter + " and part='胸'")
        DRWS(3) = Me.MhotDataSet.equip.Select(filter + " and part='腕'")
        DRWS(4) = Me.MhotDataSet.equip.Select(filter + " and part='腰'")
        DRWS(5) = Me.MhotDataSet.equip.Select(filter + " and part='腿'")

        ' j runs to the row count of the part with the most rows.
        Dim sKillArray(5, DRWS.Skip(1).Max(Function(rows) rows.Count) - 1, 6) As Long ' i部位 第j个 第k份发動技能
        ' If any part has no rows, its loop runs zero times and the search finds no combination.
        For i As Integer = 1 To 5
            For j As Integer = 0 To DRWS(i).Count - 1 Step 1
                For k As Long = 1 To iSK
                    ' Each row has up to four (snoN, nN) pairs. If several pairs carry the same
                    ' skill, the last match sets the value.
                    If Not IsDBNull(DRWS(i)(j).Item("sno1")) AndAlso DRWS(i)(j).Item("sno1") = SSkill(k, 1) Then
                        sKillArray(i, j, k) = DRWS(i)(j).Item("n1")
                    End If
                    If Not IsDBNull(DRWS(i)(j).Item("sno2")) AndAlso DRWS(i)(j).Item("sno2") = SSkill(k, 1) Then
                        sKillArray(i, j, k) = DRWS(i)(j).Item("n2")
                    End If
                    If Not IsDBNull(DRWS(i)(j).Item("sno3")) AndAlso DRWS(i)(j).Item("sno3") = SSkill(k, 1) Then
                        sKillArray(i, j, k) = DRWS(i)(j).Item("n3")
                    End If
                    If Not IsDBNull(DRWS(i)(j).Item("sno4")) AndAlso DRWS(i)(j).Item("sno4") = SSkill(k, 1) Then
                        sKillArray(i, j, k) = DRWS(i)(j).Item("n4")
                    End If
                Next k
            Next j
        Next i
        ' Entries 1..iSK are overwritten for every combination, so no reset is needed.
        Dim kArray(6) As Long

        Dim counter As Long = 0


        Dim hole(5) As Long
        DGV1.Visible = False
        PB1.Visible = True
        ' Progress follows only the outer loop. With 4 head rows it reads 25, 50, 75 and 100.
        For A1 As Integer = 0 To DRWS(1).Count - 1 Step 1
            PB1.Value = ((A1 + 1) / DRWS(1).Count) * 100
            For A2 As Integer = 0 To DRWS(2).Count - 1 Step 1
                For A3 As Integer = 0 To DRWS(3).Count - 1 Step 1
                    For A4 As Integer = 0 To DRWS(4).Count - 1 Step 1
                        For A5 As Integer = 0 To DRWS(5).Count - 1 Step 1
                            Dim abl As Boolean = True
                            Dim kSum As Long = 0
                            For k As Long = 1 To iSK
                                kArray(k) = sKillArray(1, A1, k) + sKillArray(2, A2, k) + sKillArray(3, A3, k) + sKillArray(4, A4, k) + sKillArray(5, A5, k)
                                kSum += kArray(k)
                            Next k
                            ' holeInfo is rebuilt for each combination and counts pieces with 1, 2
                            ' or 3 slots. Other hole values add only to totalHole.
                            Dim holeInfo(3) As Long
                            hole(1) = DRWS(1)(A1).Item("hole")
                            hole(2) = DRWS(2)(A2).Item("hole")
                            hole(3) = DRWS(3)(A3).Item("hole")
                            hole(4) = DRWS(4)(A4).Item("hole")
                            hole(5) = DRWS(5)(A5).Item("hole")

                            Dim totalHole As Long = 0
                            For i As Integer = 1 To 5 Step 1
                                Select Case hole(i)
                                    Case 1
                                        holeInfo(1) += 1
                                    Case 2
                                        holeInfo(2) += 1
                                    Case 3
                                        holeInfo(3) += 1
                                    Case Else
                                End Select
                                totalHole += hole(i)
                            Next i

                            ' Lists only the skills still short, with the missing amount. For
                            ' example, a target of 6 with 4 points present records 2.
                            Dim iSk2(6, 2) As Long
                            Dim iSc2 As Long = 0
                            For i As Long = 1 To iSK Step 1
                                If kArray(i) < SSkill(i, 2) Then
                                    iSc2 += 1
                                    iSk2(iSc2, 1) = SSkill(i, 1)
                                    iSk2(iSc2, 2) = SSkill(i, 2) - kArray(i)
                                End If
                            Next i
                            ' With nothing missing, abl stays True and CheckBall is skipped.
                            If iSc2 > 0 Then abl = CheckBall(iSk2, iSc2, holeInfo)
                            If abl Then
                                Me.DGV1.Rows.Add() : Dim rowi As Integer = DGV1.Rows.Count - 1
                                Me.DGV1.Item(0, rowi).Value = DGV1.Rows.Count
                                Me.DGV1.Item(1, rowi).Value = DRWS(1)(A1).Item("name")
                                Me.DGV1.Item(2, rowi).Value = DRWS(2)(A2).Item("name")
                                Me.DGV1.Item(3, rowi).Value = DRWS(3)(A3).Item("name")
                                Me.DGV1.Item(4, rowi).Value = DRWS(4)(A4).Item("name")
                                Me.DGV1.Item(5, rowi).Value = DRWS(5)(A5).Item("name")
                                Me.DGV1.Item(6, rowi).Value = totalHole
                                Me.DGV1.Item(7, rowi).Value = kSum
                                counter += 1
                            End If
                            ' The GoTo leaves all five loops at once after 500 matches.
                            If counter >= 500 Then GoTo showResult
                        Next A5
                    Next A4
                Next A3
            Next A2
        Next A1
showResult:
        PB1.Visible = False
        DGV1.Visible = True
        If counter >= 500 Then
            MsgBox("装配结果超过500个。建议使用手动装配器选择适合您的装备。")
        End If
        If counter = 0 Then
            MsgBox("找不到您这么牛B的技能要求，请重新修改一下条件、或者设定护石。")
        End If


    End Sub
    ''' <summary>
    ''' Decides whether the deficits in s(1..sCount) fit into the combination's slots, with
    ''' hole(1..3) counting pieces by slot count. Capacity is weighted by slot count: 2 one-slot
    ''' pieces, 1 two-slot and 1 three-slot give 2+2+3=7.
    ''' </summary>
    Function CheckBall(s(,) As Long, sCount As Long, ByVal hole() As Long) As Boolean
        Dim bb(3) As Long
        Dim holes As Long = hole(1) + hole(2) * 2 + hole(3) * 3
        If RB_useBall1.Checked Then
            For i As Long = 1 To sCount
                ' Skill ids 10 and 34 make the set fail at once.
                If s(i, 1) = 10 Or s(i, 1) = 34 Then Return False

                ' Ids 41 and 82 need two-slot units per point, counted in bb(2). Other skills need
                ' one slot per point, halved and rounded up when the ball table has a d1=2 row: 5
                ' gives Int(3.4)=3 and 4 gives Int(2.9)=2.
                If s(i, 1) = 41 Or s(i, 1) = 82 Then
                    bb(2) += s(i, 2)
                Else
                    Dim cb As Integer = MhotDataSet.ball.Select("sno1= " + CStr(s(i, 1)) + "and d1=2").Count
                    If cb > 0 Then bb(1) += Int(s(i, 2) / 2 + 0.9) Else bb(1) += s(i, 2)
                End If
            Next i
            ' The set fits when the weighted demand is no more than the capacity.
            If bb(1) + bb(2) * 2 <= holes Then Return True
            ' Two-slot demands need pieces with at least two slots, so too many of them fail.
            If bb(2) >= hole(2) + hole(3) Then Return False

            ' sum is the excess demand that larger balls still have to absorb.
            Dim sum As Long = bb(1) + bb(2) * 2 - holes
            Dim m1, m2 As Long

            ' bb(2) uses two-slot pieces first and then spills into three-slot ones. m1 and m2 are
            ' the two-slot and three-slot pieces left over.
            If bb(2) > hole(2) Then
                m1 = 0
                m2 = hole(2) + hole(3) - bb(2)
            Else
                m1 = hole(2) - bb(2)
                m2 = hole(3)
            End If

            ' Where a lv=3 ball exists, each three-slot piece cuts sum by one per 4 points. For
            ' ids 69, 70 and 76 it cuts two per 5 points. For example, 9 points with m2=3 gives
            ' sum-=2 and m2=1.
            For i As Long = 1 To sCount
                Dim ss As String = "sno1=" + CStr(s(i, 1)) + " and lv=3"
                Dim cb As Integer = MhotDataSet.ball.Select(ss).Count
                If cb > 0 And m2 > 0 And s(i, 2) >= 4 Then


                    If (s(i, 1) = 69 Or s(i, 1) = 70 Or s(i, 1) = 76) And s(i, 2) >= 5 Then
                        If m2 > Int(s(i, 2) / 5) Then
                            sum -= Int(s(i, 2) / 5) * 2
                            m2 -= Int(s(i, 2) / 5)
                        Else
                            sum -= m2 * 2
                            m2 = 0
                        End If

                    ElseIf m2 > Int(s(i, 2) / 4) Then
                        sum -= Int(s(i, 2) / 4)
                        m2 -= Int(s(i, 2) / 4)

                    Else
                        sum -= m2
                        m2 = 0
                    End If
                End If
            Next i


            If sum <= 0 Then Return True
            ' Unused three-slot pieces can then hold lv=2 balls.
            m1 += m2
            If m1 <= 0 Then Return False

            ' Where a lv=2 ball exists, each piece cuts one per 3 points. Ids 75, 108 and 116 cut
            ' one per 5 points, and ids 69, 70 and 76 take one piece when points Mod 5 is at least
            ' 3.
            For i As Long = 1 To sCount
                Dim cb As Integer = MhotDataSet.ball.Select("sno1= " + CStr(s(i, 1)) + "and lv=2").Count
                If cb > 0 And m1 > 0 And s(i, 2) >= 3 Then
                    If (s(i, 1) = 69 Or s(i, 1) = 70 Or s(i, 1) = 76) And s(i, 2) Mod 5 >= 3 Then
                        sum -= 1
                        m1 -= 1
                    ElseIf (s(i, 1) = 75 Or s(i, 1) = 108 Or s(i, 1) = 116) And s(i, 2) >= 5 Then
                        If m1 > Int(s(i, 2) / 5) Then
                            sum -= Int(s(i, 2) / 5)
                            m1 -= Int(s(i, 2) / 5)
                        Else
                            sum -= m1
                            m1 = 0
                        End If
                    ElseIf m1 > Int(s(i, 2) / 3) Then
                        sum -= Int(s(i, 2) / 3)
                        m1 -= Int(s(i, 2) / 3)
                    Else
                        sum -= m1
                        m1 = 0
                    End If
                End If
            Next i
            If sum <= 0 Then Return True

            ' Reaching this line means the lv=2 pass still left a shortfall.
            Return False

        ElseIf RB_useBall2.Checked Then

        Else
            Return False
        End If

    End Function

    Private Sub B_stone1_Click(sender As Object, e As EventArgs) Handles B_stone1.Click

    End Sub
End Class
