' Works out skill point totals for a chosen set of equipment, decoration balls and stones, and
' filters the equipment lists by up to three chosen skills. Checkbox, list, numeric and button
' events update the shared arrays equip, ball and stone, then call changeSkill or getSkillCount.
' changeSkill rebuilds the filters on ES1 to ES5 and ends by calling getSkillCount, which rebuilds
' the SP table from scratch and redraws DGV1. getSkillCount exits while start is false, so nothing
' is shown until that flag is set. getValue scores a single equipment row against the three
' selected skills.
Partial Public Class Form1

    ''' <summary>
    ''' Adds the points the row lists for each checked skill, found by name in slots s1..s5 and
    ''' n1..n5, plus only the largest of the three hole values from the SBS0 "v" column for the
    ''' row's hole count. Example: points 3, 2 and 0, hole=2 and v2 values 4, 1 and 6 give
    ''' 3+2+0+6=11. An unchecked skill adds 0 because Long locals start at 0.
    ''' </summary>
    Public Function getValue(ByVal eData) As Long
        Dim holeNum, s1Point, SPF1, SPF2, SPF3, upgradeSPF, getSkillPoint, getSkillPointF As Long
        Dim i, j, k As Integer
        holeNum = eData.Row("hole")
        If CB_skill1.Checked Then
            'take skill1
            For i = 1 To 5
                If eData.Row("s" & i).ToString = LB_s1.Text Then
                    s1Point = eData.Row("n" & i)
                    Exit For
                End If
            Next
            ' A hole count of 0 skips the lookup, so no "v0" column is read; SelectedValue minus 1
            ' turns the 1-based skill id into a row index in SBS0.
            If holeNum > 0 Then
                upgradeSPF = SBS0(LB_s1.SelectedValue - 1).Item("v" & holeNum)
            End If
        End If

        If CB_skill2.Checked Then
            'take skill2
            For j = 1 To 5
                If eData.Row("s" & j).ToString = LB_s2.Text Then
                    SPF1 = eData.Row("n" & j)
                    Exit For
                End If
            Next

            If holeNum > 0 Then
                getSkillPointF = SBS0(LB_s2.SelectedValue - 1).Item("v" & holeNum)
            End If
        End If
        If CB_skill3.Checked Then
            'take skill3
            For k = 1 To 5
                If eData.Row("s" & k).ToString = LB_s3.Text Then
                    SPF2 = eData.Row("n" & k)
                    Exit For
                End If
            Next

            If holeNum > 0 Then
                getSkillPoint = SBS0(LB_s3.SelectedValue - 1).Item("v" & holeNum)
            End If
        End If
        ' These steps keep the largest of the three hole values, not their sum.
        If upgradeSPF > getSkillPointF Then
            SPF3 = upgradeSPF
        Else
            SPF3 = getSkillPointF
        End If
        If getSkillPoint > SPF3 Then
            SPF3 = getSkillPoint
        End If
        getValue = s1Point + SPF1 + SPF2 + SPF3
    End Function
    Private Sub CB_type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_type.SelectedIndexChanged
        If start Then changeSkill()
    End Sub

    Private Sub CB_skill1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_skill1.CheckedChanged, CB_skill2.CheckedChanged, CB_hole3.CheckedChanged, CB_skill3.CheckedChanged
        If start Then changeSkill()
    End Sub
    ''' <summary>
    ''' The filter options are checked in order: hole=3 alone, then the equipment name text, then
    ''' the chosen skills. RB_jj joins skill terms with AND, so every checked skill must appear.
    ''' Otherwise the terms are joined with OR, and SNO='' stands in for each unchecked box.
    ''' </summary>
    Public Sub changeSkill()
        Dim searchStr As String = "e=1 and dis='" & CB_type.Text & "'"
        If CB_hole3.Checked Then
            searchStr += " and hole=3"
        ElseIf CB_equipName.Checked Then
            ' Doubling single quotes keeps the typed text inside the filter's string literal.
            searchStr += " and py like '%" & T_equipName.Text.Replace("'", "''") & "%'"
        Else
            If RB_jj.Checked Then
                If CB_skill1.Checked Then
                    ' Ids are matched with pipes on both sides, so id 1 does not match inside
                    ' |12|.
                    searchStr += " and SNO like '%|" & LB_s1.SelectedValue & "|%'"
                End If
                If CB_skill2.Checked Then
                    searchStr += " and SNO like '%|" & LB_s2.SelectedValue & "|%'"
                End If
                If CB_skill3.Checked Then
                    searchStr += " and SNO like '%|" & LB_s3.SelectedValue & "|%'"
                End If
            Else
                searchStr += " and ( "
                If CB_skill1.Checked Then
                    searchStr += "SNO like '%|" & LB_s1.SelectedValue & "|%'"
                Else
                    searchStr += "SNO=''"
                End If
                If CB_skill2.Checked Then
                    searchStr += " or SNO like '%|" & LB_s2.SelectedValue & "|%'"
                Else
                    searchStr += "or SNO=''"
                End If
                If CB_skill3.Checked Then
                    searchStr += " or SNO like '%|" & LB_s3.SelectedValue & "|%'"
                Else
                    searchStr += "or SNO=''"
                End If
                searchStr += " )"
            End If
            ' With no skill checked, an extra SNO condition is added to the skill branch.
            If Not CB_skill1.Checked And Not CB_skill2.Checked And Not CB_skill3.Checked Then
                searchStr += " and SNO like '12345'"
            End If
        End If

        ' All five sources share one base filter and differ only in their part value; the totals
        ' are then recomputed.
        ES1.Filter = searchStr & " and part='头'"
        ES2.Filter = searchStr & " and part='胸'"
        ES3.Filter = searchStr & " and part='腕'"
        ES4.Filter = searchStr & " and part='腰'"
        ES5.Filter = searchStr & " and part='腿'"
        getSkillCount()
    End Sub

    ''' <summary>
    ''' An unchecked skill is not part of the filter, so changing its selection needs no re-filter.
    ''' </summary>
    Private Sub LB_s1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_s1.SelectedValueChanged
        If CB_skill1.Checked Then changeSkill()
    End Sub

    Private Sub LB_s2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_s2.SelectedValueChanged
        If CB_skill2.Checked Then changeSkill()
    End Sub

    Private Sub LB_s3_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_s3.SelectedValueChanged
        If CB_skill3.Checked Then changeSkill()
    End Sub
    ''' <summary>
    ''' In SP, the row is the skill index, column 0 flags that the skill is shown (1 equipment, 2
    ''' balls only, 3 stone), columns 1-5 hold equipment slots, 6 balls, 7 stones.
    ''' </summary>
    Public Sub getSkillCount()
        If Not start Then Exit Sub
        Dim i, j, skillNum, rowIndex As Integer
        Dim skillID, getSkillPoint As Long
        Dim skillRow As Object
        Dim ballAddP, hC As Long
        ' Rows 0-100 are cleared, but only rows 0-90 are shown further down.
        For i = 0 To 100
            For j = 0 To 7
                SP(i, j) = 0
            Next
        Next

        'get equip skill
        hC = 0
        For i = 1 To 5
            ' equip(i) is a 1-based index into ES0, and 0 means an empty slot; hC totals the free
            ' holes.
            If equip(i) > 0 Then
                skillRow = ES0(equip(i) - 1)
                For j = 1 To 5
                    If skillRow.Row("s" & j).ToString <> "" Then
                        skillID = getSkillNO(skillRow.Row("s" & j))
                        SP(skillID, i) = skillRow.Row("n" & j)
                        SP(skillID, 0) = 1
                    End If
                Next
                hC += Int(skillRow.Row("hole"))
            End If
        Next

        For i = 1 To 5
            If ball(i, 1) > 0 Then
                skillRow = BBS0(ball(i, 1) - 1)

                ' A ball adds d1 times its count to its first skill and takes d2 times its count
                ' from its second. Flag 2 is set when a skill with no other source gets nonzero
                ' ball points, and goes back to 0 when those points cancel. Flags 1 and 3 stay as
                ' they are.
                skillID = getSkillNO(skillRow.Row("s1"))
                SP(skillID, 6) = SP(skillID, 6) + skillRow.Row("d1") * ball(i, 2)
                If SP(skillID, 0) = 2 And SP(skillID, 6) = 0 Then
                    SP(skillID, 0) = 0
                ElseIf SP(skillID, 0) = 0 And SP(skillID, 6) <> 0 Then
                    SP(skillID, 0) = 2
                End If
                If skillRow.Row("s2").ToString <> "" Then
                    skillID = getSkillNO(skillRow.Row("s2"))
                    SP(skillID, 6) = SP(skillID, 6) - skillRow.Row("d2") * ball(i, 2)
                    If SP(skillID, 0) = 2 And SP(skillID, 6) = 0 Then
                        SP(skillID, 0) = 0
                    ElseIf SP(skillID, 0) = 0 And SP(skillID, 6) <> 0 Then
                        SP(skillID, 0) = 2
                    End If
                End If
                ' The second-to-last character of the slot text is read as the ball's hole size
                ' and multiplied by its count; the group title turns red when more holes are used
                ' than hC provides.
                ballAddP += Int(Mid(bb(i).Text, Len(bb(i).Text) - 1, 1)) * nb(i).Value
            End If
        Next
        GB_ball.Text = "技能珠(" & ballAddP & "/" & hC & ")"
        If ballAddP > hC Then
            GB_ball.ForeColor = Color.Red
        Else
            GB_ball.ForeColor = Color.Black
        End If

        'stone skillPoint
        If stone(1, 1) > 0 Then
            ' stone(n,1) is a 1-based skill id; the points come straight from the numeric box, and
            ' flag 3 replaces any earlier flag.
            SP(stone(1, 1) - 1, 7) += NUD_S1.Value
            SP(stone(1, 1) - 1, 0) = 3
        End If
        If stone(2, 1) > 0 Then
            SP(stone(2, 1) - 1, 7) += NUD_S2.Value
            SP(stone(2, 1) - 1, 0) = 3
        End If

        'read Skill Point to DGV1
        DGV1.Visible = False
        DGV1.Rows.Clear()
        For skillNum = 0 To 90
            If SP(skillNum, 0) <> 0 Then
                DGV1.Rows.Add()
                rowIndex = DGV1.Rows.Count - 1
                DGV1(0, rowIndex).Value = SBS0(skillNum).Item("name")
                getSkillPoint = 0
                ' Column 8 gets the raw total of columns 1-7.
                For j = 1 To 7
                    DGV1(j, rowIndex).Value = SP(skillNum, j)
                    getSkillPoint += SP(skillNum, j)
                Next
                DGV1(8, rowIndex).Value = getSkillPoint
                ' The total is stepped down to a multiple of 5 and clamped to the skill's min and
                ' max before the activated skill is looked up.
                getSkillPoint = getSPF(getSkillPoint)

                If getSkillPoint > SBS0(skillNum).Item("max") Then
                    getSkillPoint = SBS0(skillNum).Item("max")
                End If
                If getSkillPoint < SBS0(skillNum).Item("min") Then
                    getSkillPoint = SBS0(skillNum).Item("min")
                End If
                ' The activated skill is matched by 1-based sID and exact point value. When
                ' nothing matches at 15, the point 10 entry is used instead; in all other cases
                ' the cell is left blank.
                CBS.Filter = "sID=" & skillNum + 1 & " and point=" & getSkillPoint
                If CBS.Count > 0 Then
                    DGV1(9, rowIndex).Value = CBS(0).Item("skill")
                ElseIf CBS.Count <= 0 And getSkillPoint = 15 Then
                    CBS.Filter = "sID=" & skillNum + 1 & " and point=10"
                    If CBS.Count > 0 Then DGV1(9, rowIndex).Value = CBS(0).Item("skill")
                Else
                    DGV1(9, rowIndex).Value = ""
                End If
            End If
        Next
        DGV1.Sort(DGV1.Columns(8), System.ComponentModel.ListSortDirection.Descending)
        ' The later sort sets the final order, by activated skill, descending.
        DGV1.Sort(DGV1.Columns(9), System.ComponentModel.ListSortDirection.Descending)
        DGV1.ClearSelection()
        DGV1.Visible = True
    End Sub
    ''' <summary>
    ''' Gives the zero-based SBS0 row index for the skill name, which is also the skill's row in SP;
    ''' BindingSource.Find returns -1 when there is no match.
    ''' </summary>
    Public Function getSkillNO(ByVal skillname As String) As Long
        getSkillNO = SBS0.Find("name", skillname)
    End Function
    ''' <summary>
    ''' Integer division truncates toward zero, so 13 gives 10 and -13 gives -10; any result
    ''' strictly between -10 and 10 becomes 0, so 7 gives 0.
    ''' </summary>
    Public Function getSPF(ByVal a As Long) As Long
        getSPF = Int(a \ 5) * 5
        If getSPF > -10 And getSPF < 10 Then getSPF = 0
    End Function

    ''' <summary>
    ''' A count change on an empty slot is ignored, so that slot's count stays 0.
    ''' </summary>
    Public Sub changeBallNum(ByVal a As Long)
        If bb(a).Text = "" Then Exit Sub
        ball(a, 2) = nb(a).Value
        getSkillCount()
    End Sub

    ''' <summary>
    ''' Stores the selected ball as a 1-based index into BBS0, because getSkillCount subtracts 1
    ''' from it.
    ''' </summary>
    Public Sub changeBall(ByVal a As Long)
        If BBS1.Count <= 0 Then Exit Sub
        bb(a).Text = BBS1.Current.Row("name").ToString
        ball(a, 1) = LB_ball.SelectedValue
        ball(a, 2) = nb(a).Value
        getSkillCount()
    End Sub

    Public Sub clearBall(ByVal a As Long)
        bb(a).Text = ""
        ball(a, 1) = 0
        ball(a, 2) = 0
        getSkillCount()
    End Sub

    ''' <summary>
    ''' The button's Tag carries its slot number; left click assigns the selected ball and right
    ''' click clears the slot.
    ''' </summary>
    Private Sub B_b1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles B_b1.MouseUp, B_b2.MouseUp, B_b3.MouseUp, B_b4.MouseUp, B_b5.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            changeBall(sender.Tag)
        ElseIf (e.Button = Windows.Forms.MouseButtons.Right) Then
            clearBall(sender.Tag)
        End If
    End Sub

    Private Sub NUD_b1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_b5.ValueChanged, NUD_b4.ValueChanged, NUD_b3.ValueChanged, NUD_b2.ValueChanged, NUD_b1.ValueChanged
        If start Then changeBallNum(sender.Tag)
    End Sub

    'stone
    Private Sub B_S1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles B_S1.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            If SBS4.Count <= 0 Then Exit Sub
            B_S1.Text = LB_stone.Text
            ' The stone's id and point value are saved for slot 1; right click clears the slot.
            stone(1, 1) = SBS4.Current.Row("id")
            stone(1, 2) = NUD_S1.Value
            getSkillCount()
        ElseIf (e.Button = Windows.Forms.MouseButtons.Right) Then
            B_S1.Text = ""
            stone(1, 1) = 0
            stone(1, 2) = 0
            getSkillCount()
        End If
    End Sub
    Private Sub B_S2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles B_S2.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            If SBS4.Count <= 0 Then Exit Sub
            B_S2.Text = LB_stone.Text
            stone(2, 1) = SBS4.Current.Row("id")
            stone(2, 2) = NUD_S2.Value
            getSkillCount()
        ElseIf (e.Button = Windows.Forms.MouseButtons.Right) Then
            B_S2.Text = ""
            stone(2, 1) = 0
            stone(2, 2) = 0
            getSkillCount()
        End If
    End Sub

    ''' <summary>
    ''' Empty button text means no stone is set, so there is nothing to recompute.
    ''' </summary>
    Private Sub NUD_S1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_S1.ValueChanged
        If B_S1.Text <> "" Then
            stone(1, 2) = NUD_S1.Value
            getSkillCount()
        End If
    End Sub
    Private Sub NUD_S2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_S2.ValueChanged
        If B_S2.Text <> "" Then
            stone(2, 2) = NUD_S2.Value
            getSkillCount()
        End If
    End Sub
    Private Sub DGV1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV1.CellMouseClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' Adding 1 turns the zero-based SBS0 index into the 1-based sID used by CBS2.
            Dim skillID As Long = getSkillNO(DGV1(0, e.RowIndex).Value) + 1
            Dim i As Integer
            DGV_sCap.Rows.Clear()
            CBS2.Filter = "sID=" & skillID
            For i = 0 To CBS2.Count - 1
                DGV_sCap.Rows.Add()
                DGV_sCap(0, i).Value = SBS0(skillID - 1).Item("fullname")
                DGV_sCap(1, i).Value = CBS2(i).Item("point")
                DGV_sCap(2, i).Value = CBS2(i).Item("skill")
                DGV_sCap(3, i).Value = CBS2(i).Item("cap")
            Next
            DGV_sCap.ClearSelection()
        End If
    End Sub

    Private Sub DGV1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV1.LostFocus
        DGV1.ClearSelection()
    End Sub

    ''' <summary>
    ''' One handler serves both grids by clearing the selection on whichever grid raised the event.
    ''' </summary>
    Private Sub DGV1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGV1.MouseUp, DGV_equip.MouseUp
        sender.ClearSelection()
    End Sub
End Class
