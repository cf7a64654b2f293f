' Totals skill points from up to five equipment pieces, decoration balls and stones, and filters
' the equipment lists by the chosen skills. Checkbox and combo changes call changeSkill. It builds
' one row filter, applies it with a part condition to ES1–ES5, refreshes each part through
' setValue and then calls getSkillCount. getSkillCount rebuilds the shared SP table and redraws
' DGV1 from it. In SP, rows are skill indexes into SBS0, column 0 is a source flag, columns 1–5
' are equipment slots, 6 is balls and 7 is stones. Nothing is recounted until the form-level start
' flag is True.
Imports System.ComponentModel

Partial Public Class mt

    ''' <summary>
    ''' Scores one equipment row against the four checked skills by normalising each matching skill
    ''' amount and adding the single best hole bonus. For skill ids 41 and 82 the amount and the
    ''' bonus are doubled; otherwise both are divided by the skill's v1, and a v1 of 0 leaves the
    ''' raw amount with no bonus. Example: amounts 3 and 2 with v1 values 2 and 4 give 1.5 + 0.5. A
    ''' best bonus of 1.25 makes 3.25, and Int(32.5)/10 gives 3.2.
    ''' </summary>
    Function getValue(eData As Object) As Single
        ' Index 0 is unused in stoneValue; in stoneValue2 it ends up holding the maximum of slots
        ' 1 to 4.
        Dim stoneValue(4) As Single
        Dim stoneValue2(4) As Single
        Dim hole As Long
        ' The row's hole value picks which v column supplies the bonus; a hole of 0 leaves every
        ' bonus at 0.
        hole = eData.row("hole")
        For i = 1 To 4
            If CB_skill(i).Checked = True And CB_S(i).Text <> "" Then
                ' Only the first of s1–s5 whose name equals the chosen skill counts; with no match
                ' the amount stays 0.
                For ii = 1 To 5
                    If eData.row("s" & ii).ToString = CB_S(i).Text Then
                        stoneValue(i) = eData.row("n" & ii)
                        Exit For
                    End If
                Next ii
                ' SelectedValue is a 1-based position in SBS0, hence the -1.
                If SBS0(CB_S(i).SelectedValue - 1)("id") = 41 Or SBS0(CB_S(i).SelectedValue - 1)("id") = 82 Then
                    stoneValue(i) = stoneValue(i) * 2
                    If hole > 0 Then
                        stoneValue2(i) = SBS0(CB_S(i).SelectedValue - 1)("v" & hole) * 2
                    End If
                Else
                    If SBS0(CB_S(i).SelectedValue - 1)("v1") <> 0 Then
                        stoneValue(i) = stoneValue(i) / SBS0(CB_S(i).SelectedValue - 1)("v1")
                        If hole > 0 Then
                            stoneValue2(i) = SBS0(CB_S(i).SelectedValue - 1)("v" & hole) / SBS0(CB_S(i).SelectedValue - 1)("v1")
                        End If
                    End If
                End If
            End If
        Next i
        ' Only the largest of the four bonuses enters the total, not their sum.
        If stoneValue2(1) > stoneValue2(2) Then
            stoneValue2(0) = stoneValue2(1)
        Else
            stoneValue2(0) = stoneValue2(2)
        End If
        If stoneValue2(3) > stoneValue2(0) Then
            stoneValue2(0) = stoneValue2(3)
        End If
        If stoneValue2(4) > stoneValue2(0) Then
            stoneValue2(0) = stoneValue2(4)
        End If
        Return Int((stoneValue(1) + stoneValue(2) + stoneValue(3) + stoneValue(4) + stoneValue2(0)) * 10) / 10
    End Function
    ''' <summary>
    ''' While start is False, changes are ignored.
    ''' </summary>
    Private Sub CB_type_SelectedIndexChanged(sender As Object, e As EventArgs)
        If start = True Then
            changeSkill()
        End If
    End Sub
    ''' <summary>
    ''' Shared by the four skill checkboxes and the three-hole checkbox, since each of them changes
    ''' the filter.
    ''' </summary>
    Private Sub CB_skill1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_skill1.CheckedChanged, CB_skill2.CheckedChanged, CB_hole3.CheckedChanged, CB_skill3.CheckedChanged, CB_skill4.CheckedChanged
        If start = True Then
            changeSkill()
        End If
    End Sub
    ''' <summary>
    ''' A left click passes the 1-based slot (row index + 1) to changeEquip. Any other button blanks
    ''' that row in DGV_equip columns 1–8 and DGV_cl columns 1–6, and sets equip to 0 so the slot
    ''' stops counting.
    ''' </summary>
    Private Sub DGV_equip_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_equip.CellMouseClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                changeEquip(e.RowIndex + 1)
            Else
                For i = 1 To 8
                    DGV_equip(i, e.RowIndex).Value = ""
                    equip(e.RowIndex + 1) = 0
                    ' getSkillCount runs on each of the eight passes, and every pass already sees
                    ' the slot set to 0.
                    getSkillCount()
                Next i
                For c = 1 To 6
                    DGV_cl.Item(c, e.RowIndex).Value = ""
                Next
            End If
        End If
    End Sub
    Sub changeSkill()
        ' Every filter starts with e=1 and a distance of 远 when RB_yc is checked, or 近 otherwise.
        Dim wherecodeAll As String = "e=1 and dis='"
        If RB_yc.Checked = True Then
            wherecodeAll = wherecodeAll & "远'"
        Else
            wherecodeAll = wherecodeAll & "近'"
        End If
        ' Three-hole mode replaces both the name search and all skill conditions.
        If CB_hole3.Checked = True Then
            wherecodeAll = wherecodeAll & " and hole=3"
        Else
            If CB_equipName.Checked = True Then
                ' A '*' is a wildcard in the filter, so such text takes the no-match branch.
                ' LikeText keeps the text inside the literal.
                If T_equipName.Text <> "" And InStrRev(T_equipName.Text, "*") < 1 Then
                    wherecodeAll = wherecodeAll & " and py like '%" & F_auto.LikeText(T_equipName.Text) & "%'"
                Else
                    ' A pattern with no wildcard matches only an SNO equal to that exact text,
                    ' which is used here to empty the lists.
                    wherecodeAll = wherecodeAll & " and SNO like '12345'"
                End If
            Else
                ' In RB_jj mode every checked skill must be present (and); otherwise any one
                ' suffices (or). The pipes around the value make the pattern match one whole id,
                ' so 4 does not match inside |14|.
                If RB_jj.Checked = True Then
                    If CB_skill1.Checked = True Then
                        wherecodeAll = wherecodeAll & " and SNO like '%|" & CB_S1.SelectedValue & "|%'"
                    End If
                    If CB_skill2.Checked = True Then
                        wherecodeAll = wherecodeAll & " and SNO like '%|" & CB_S2.SelectedValue & "|%'"
                    End If
                    If CB_skill3.Checked = True Then
                        wherecodeAll = wherecodeAll & " and SNO like '%|" & CB_S3.SelectedValue & "|%'"
                    End If
                    If CB_skill4.Checked = True Then
                        wherecodeAll = wherecodeAll & " and SNO like '%|" & CB_S4.SelectedValue & "|%'"
                    End If
                Else
                    ' Unchecked slots add SNO='' so the or-chain stays well formed even when slot
                    ' 1 is unchecked.
                    wherecodeAll = wherecodeAll & " and ( "
                    If CB_skill1.Checked = True Then
                        wherecodeAll = wherecodeAll & "SNO like '%|" & CB_S1.SelectedValue & "|%'"
                    Else
                        wherecodeAll = wherecodeAll & "SNO=''"
                    End If
                    If CB_skill2.Checked = True Then
                        wherecodeAll = wherecodeAll & " or SNO like '%|" & CB_S2.SelectedValue & "|%'"
                    Else
                        wherecodeAll = wherecodeAll & "or SNO=''"
                    End If
                    If CB_skill3.Checked = True Then
                        wherecodeAll = wherecodeAll & " or SNO like '%|" & CB_S3.SelectedValue & "|%'"
                    Else
                        wherecodeAll = wherecodeAll & "or SNO=''"
                    End If
                    If CB_skill4.Checked = True Then
                        wherecodeAll = wherecodeAll & " or SNO like '%|" & CB_S4.SelectedValue & "|%'"
                    Else
                        wherecodeAll = wherecodeAll & "or SNO=''"
                    End If
                    wherecodeAll = wherecodeAll & " )"
                End If
                ' With nothing checked, the or-form would reduce to SNO='' and the and-form to no
                ' skill condition, so the no-match pattern is added.
                If CB_skill1.Checked = False And CB_skill2.Checked = False And CB_skill3.Checked = False And CB_skill4.Checked = False Then
                    wherecodeAll = wherecodeAll & " and SNO like '12345'"
                End If
            End If
        End If
        ' Each part list gets the shared filter plus its own part: head, chest, wrist, waist, leg.
        ES1.Filter = wherecodeAll & " and part='头'"
        ES2.Filter = wherecodeAll & " and part='胸'"
        ES3.Filter = wherecodeAll & " and part='腕'"
        ES4.Filter = wherecodeAll & " and part='腰'"
        ES5.Filter = wherecodeAll & " and part='腿'"
        ' setValue runs for each part after its filter changes and before the totals are
        ' recounted.
        For i As Integer = 1 To 5 : setValue(i) : Next
        getSkillCount()
    End Sub
    ''' <summary>
    ''' An unchecked slot is not part of the filter, so changing its skill needs no refresh.
    ''' </summary>
    Private Sub CB_S1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_S1.SelectedValueChanged
        If CB_skill1.Checked = True Then
            changeSkill()
        End If
    End Sub
    Private Sub CB_S2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_S2.SelectedValueChanged
        If CB_skill2.Checked = True Then
            changeSkill()
        End If
    End Sub
    Private Sub CB_S3_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_S3.SelectedValueChanged
        If CB_skill3.Checked = True Then
            changeSkill()
        End If
    End Sub
    Private Sub CB_S4_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_S4.SelectedValueChanged
        If CB_skill4.Checked = True Then
            changeSkill()
        End If
    End Sub
    ''' <summary>
    ''' Checks that the chosen balls fit the equipment holes, counting balls by their lv weighted by
    ''' ball(i, 2) and holes by each piece's hole value. Size-3 balls need size-3 holes, size 2 and
    ''' up need holes of 2 or more, and total size must fit total hole size. Example: holes 3 and 1
    ''' with two lv2 balls gives 2 &gt; 1 on the second test, so the result is False even though 4 ≤
    ''' 4.
    ''' </summary>
    Function checkBall() As Boolean
        Dim lv1, lv2, lv3 As Long
        Dim lv123 As Long
        Dim hole1, hole2, hole3 As Long
        For i = 1 To 7
            If ball(i, 1) > 0 Then
                lv123 = BBS0(ball(i, 1) - 1).row("lv")
                Select Case lv123
                    Case 1
                        lv1 = lv1 + ball(i, 2)
                    Case 2
                        lv2 = lv2 + ball(i, 2)
                    Case 3
                        lv3 = lv3 + ball(i, 2)
                End Select
            End If
        Next i
        For i = 1 To 5
            If equip(i) > 0 Then
                ' lv123 is reused for the piece's hole value; values outside 1–3 are not counted.
                lv123 = ES0(equip(i) - 1).row("hole")
                Select Case lv123
                    Case 1
                        hole1 = hole1 + 1
                    Case 2
                        hole2 = hole2 + 1
                    Case 3
                        hole3 = hole3 + 1
                End Select
            End If
        Next i
        If lv3 > hole3 Or lv3 + lv2 > hole3 + hole2 Or lv1 + lv2 * 2 + lv3 * 3 > hole1 + hole2 * 2 + hole3 * 3 Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Column 0 of SP marks the source: 1 for equipment, 2 for balls only, 3 for a stone
    ''' (overriding the others). Any nonzero flag lists the skill in DGV1.
    ''' </summary>
    Sub getSkillCount()
        If start = False Then
            Exit Sub
        End If
        ' SP is cleared in full on every call because the values below are written fresh.
        For i = 0 To 100
            For j = 0 To 7
                SP(i, j) = 0
            Next j
        Next i
        Dim soul As Long
        Dim allHole As Long
        allHole = 0
        For i = 1 To 5
            If equip(i) > 0 Then
                Dim equipData As Object
                equipData = ES0(equip(i) - 1)

                For j = 1 To 5
                    If equipData.row("s" & j).ToString <> "" Then
                        Dim skillNO As Long
                        skillNO = getSkillNO(equipData.row("s" & j))
                        ' Equipment amounts are assigned, not added, into that slot's own column.
                        SP(skillNO, i) = equipData.row("n" & j)
                        SP(skillNO, 0) = 1
                    End If
                Next j
                allHole = allHole + Int(equipData.row("hole"))
            End If
        Next i
        For i = 1 To 7
            If ball(i, 1) > 0 Then
                Dim xSkill As Object
                xSkill = BBS0(ball(i, 1) - 1)
                Dim skillNO As Long
                Dim skillNO2 As Long
                skillNO = getSkillNO(xSkill.row("s1"))
                ' s1 adds d1 times the ball count to column 6; s2 below subtracts d2 times the
                ' count.
                SP(skillNO, 6) = SP(skillNO, 6) + xSkill.row("d1") * ball(i, 2)
                ' A skill flagged only by balls drops back to 0 when its ball total cancels out. A
                ' skill with no flag becomes 2 once balls give it a value, and flag 1 is left
                ' alone.
                If SP(skillNO, 0) = 2 And SP(skillNO, 6) = 0 Then
                    SP(skillNO, 0) = 0
                ElseIf SP(skillNO, 0) = 0 And SP(skillNO, 6) <> 0 Then
                    SP(skillNO, 0) = 2
                End If
                If xSkill.row("s2").ToString <> "" Then
                    skillNO2 = getSkillNO(xSkill.row("s2"))
                    SP(skillNO2, 6) = SP(skillNO2, 6) - xSkill.row("d2") * ball(i, 2)
                    If SP(skillNO2, 0) = 2 And SP(skillNO2, 6) = 0 Then
                        SP(skillNO2, 0) = 0
                    ElseIf SP(skillNO2, 0) = 0 And SP(skillNO2, 6) <> 0 Then
                        SP(skillNO2, 0) = 2
                    End If
                End If
                ' Adds the digit in the second-to-last character of the ball's text times its nb
                ' count; a 2 there with nb 3 adds 6.
                soul = soul + Int(Mid(bb(i).Text, Len(bb(i).Text) - 1, 1)) * nb(i).Value
            End If
        Next i
        ' The caption shows ball total against summed hole values and turns red when checkBall
        ' fails.
        GB_ball.Text = "技能珠(" & soul & "/" & allHole & ")"
        If checkBall() = True Then
            GB_ball.ForeColor = Color.Black
        Else
            GB_ball.ForeColor = Color.Red
        End If
        ' stone(k, 1) is a 1-based skill index; += lets both stones add to one skill, and flag 3
        ' keeps it listed.
        If stone(1, 1) > 0 Then
            SP(stone(1, 1) - 1, 7) += NUD_S1.Value
            SP(stone(1, 1) - 1, 0) = 3
        End If
        If stone(2, 1) > 0 Then
            SP(stone(2, 1) - 1, 7) += NUD_S2.Value
            SP(stone(2, 1) - 1, 0) = 3
        End If
        Dim shh As Long
        DGV1.Visible = False
        DGV1.Rows.Clear()
        ' Only skill indexes 0 to 90 are listed.
        For i = 0 To 90
            If SP(i, 0) <> 0 Then
                DGV1.Rows.Add()
                Dim j As Integer = DGV1.Rows.Count - 1
                DGV1(0, j).Value = SBS0(i)("name")
                ' Names matching a checked, selected skill are shown in blue.
                If (CB_S1.Text = DGV1(0, j).Value And CB_skill1.Checked = True) Or (CB_S2.Text = DGV1(0, j).Value And CB_skill2.Checked = True) Or (CB_S3.Text = DGV1(0, j).Value And CB_skill3.Checked = True) Or (CB_S4.Text = DGV1(0, j).Value And CB_skill4.Checked = True) Then
                    DGV1.Rows(j).Cells(0).Style.ForeColor = Color.Blue
                Else
                    DGV1.Rows(j).Cells(0).Style.ForeColor = Color.Black
                End If
                shh = 0
                For k = 1 To 7
                    DGV1(k, j).Value = SP(i, k)
                    shh = shh + SP(i, k)
                Next k
                DGV1(8, j).Value = shh
                ' Column 8 keeps the raw total, while the lookup uses it rounded by getSPF and
                ' clamped to the skill's min and max in SBS0.
                shh = getSPF(shh)
                If shh > SBS0(i)("max") Then
                    shh = SBS0(i)("max")
                End If
                If shh < SBS0(i)("min") Then
                    shh = SBS0(i)("min")
                End If
                ' CBS rows are keyed by 1-based sID and point; a total of 15 with no row of its
                ' own falls back to the point-10 entry.
                CBS.Filter = "sID=" & i + 1 & " and point=" & shh
                If CBS.Count > 0 Then
                    DGV1(9, j).Value = CBS(0)("skill")
                ElseIf CBS.Count <= 0 And shh = 15 Then
                    CBS.Filter = "sID=" & i + 1 & " and point=10"
                    If CBS.Count > 0 Then
                        DGV1(9, j).Value = CBS(0)("skill")
                    End If
                Else
                    DGV1(9, j).Value = ""
                End If
            End If
        Next i
        ' Column 9 is sorted last, so the displayed order follows that column, descending.
        DGV1.Sort(DGV1.Columns(8), System.ComponentModel.ListSortDirection.Descending)
        DGV1.Sort(DGV1.Columns(9), System.ComponentModel.ListSortDirection.Descending)
        DGV1.ClearSelection()
        DGV1.Visible = True
    End Sub
    ''' <summary>
    ''' Returns the SBS0 position of the named skill, which is also its row in SP.
    ''' </summary>
    Function getSkillNO(skillname As String) As Long
        Return SBS0.Find("name", skillname)
    End Function
    ''' <summary>
    ''' Rounds toward zero to a multiple of 5 and maps anything strictly between -10 and 10 to 0. So
    ''' 13 gives 10, 9 gives 5 then 0, -13 gives -10 and -7 gives -5 then 0.
    ''' </summary>
    Function getSPF(a As Long) As Long
        Dim shh As Long
        shh = Int(a \ 5) * 5
        If shh > -10 And shh < 10 Then
            shh = 0
        End If
        Return shh
    End Function
    ''' <summary>
    ''' Empty ball slots are ignored; otherwise the slot count follows its nb control and the totals
    ''' are recounted.
    ''' </summary>
    Sub changeBallNum(ByVal a As Long)
        If bb(a).Text = "" Then
            Exit Sub
        End If
        ball(a, 2) = nb(a).Value
        getSkillCount()
    End Sub
End Class
