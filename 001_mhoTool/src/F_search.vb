''' <summary>
''' Search form that loads the ball, weak, weak2, skill and material tables into a shared dataset
''' and filters them through binding sources. The material list is filtered either by monster name
''' or by typed material text. After each filter, a per-row column is rebuilt from ball rows whose
''' cl equals the material's name. Picking a weak2 entry shows its eight ratings as marks in a
''' one-row grid and lists the matching weak rows below it. rzMark must be set before changeWeak
''' runs, because each rating is used as an index into it.
''' </summary>
Public Class F_search
    Private rzMark() As String

    Private Sub F_search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BallTableAdapter.Fill(MhotDataSet.ball)
        Weak2TableAdapter.Fill(MhotDataSet.weak2)
        WeakTableAdapter.Fill(MhotDataSet.weak)
        SkillTableAdapter.Fill(MhotDataSet.skill)
        MaterialTableAdapter.Fill(MhotDataSet.material)
        CB_monsterName.SelectedIndex = 0
        ' Each rating from 0 to 4 maps to the mark at that index, so a stored 2 shows as "○".
        rzMark = Split("×|△|○|◎|★", "|")
        ' changeWeak writes only to row 0 and never adds that row, so it must exist first.
        DGV_Weak2.Rows.Add()
        changeWeak()
    End Sub

    Private Sub CB_monsterName_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB_monsterName.SelectedValueChanged
        If RB_monsterName.Checked Then changeFilter()
    End Sub

    Private Sub T_materialName_TextChanged(sender As Object, e As EventArgs) Handles T_materialName.TextChanged
        If RB_materialName.Checked Then changeFilter()
    End Sub

    Private Sub RB_monsterName_CheckedChanged(sender As Object, e As EventArgs) Handles RB_monsterName.CheckedChanged
        changeFilter()
    End Sub

    Private Sub RB_materialName_CheckedChanged(sender As Object, e As EventArgs) Handles RB_materialName.CheckedChanged
        changeFilter()
    End Sub

    Sub changeFilter()
        If RB_monsterName.Checked Then
            ' Monster names are stored between pipe delimiters, so the pipes in the pattern match
            ' whole names only.
            BS_Material.Filter = "e=1 and monster like '%|" & CB_monsterName.Text & "|%'"
        ElseIf Not T_materialName.Text = "" And InStrRev(T_materialName.Text, "*") < 1 Then
            Dim materialText As String = F_auto.LikeText(T_materialName.Text)
            BS_Material.Filter = "e=1 and (py like '%" & materialText & "%' or name like '%" & materialText & "%')"
        End If

        Dim row() As DataRow
        ' Writes cell 3 by position, which relies on DGV1 rows following BS_Material's current
        ' order; each material's ball names are joined with trailing spaces.
        For row0 As Integer = 0 To BS_Material.Count - 1
            row = MhotDataSet.ball.Select("cl='" & BS_Material(row0).row("name") & "'")
            DGV1.Item(3, row0).Value = ""
            For row1 As Integer = 0 To row.Count - 1
                DGV1.Item(3, row0).Value += row(row1)("name") & " "
            Next
        Next
    End Sub

    Private Sub T_skill_TextChanged(sender As Object, e As EventArgs) Handles T_skill.TextChanged
        Dim skillText As String = F_auto.LikeText(T_skill.Text)
        BS_Skill.Filter = "name like '%" & skillText & "%' or py like '%" & skillText & "%' or fullname like '%" & skillText & "%'"
    End Sub

    Sub changeWeak()
        If (LB_weak2.SelectedValue > 0) Then
            For i0 As Integer = 0 To 7
                ' The selected value minus one is used as a position, so value 3 reads BS_Weak2
                ' item 2; its columns 2 to 9 become grid columns 0 to 7.
                DGV_Weak2.Item(i0, 0).Value = rzMark(BS_Weak2(LB_weak2.SelectedValue - 1).row(i0 + 2))
            Next
            DGV_Weak2.Item(8, 0).Value = BS_Weak2(LB_weak2.SelectedValue - 1).row(10)
            DGV_Weak2.ClearSelection()

            DGV_Weak.Rows.Clear()
            bs_Weak.Filter = "mID=" & LB_weak2.SelectedValue
            For row0 As Integer = 0 To bs_Weak.Count - 1
                DGV_Weak.Rows.Add()
                DGV_Weak.Item(0, row0).Value = bs_Weak(row0).row(2)
                For ii As Integer = 1 To 8
                    ' Null ratings show as blank instead of indexing rzMark.
                    If IsDBNull(bs_Weak(row0).row(2 + ii)) Then
                        DGV_Weak.Item(ii, row0).Value = ""
                    Else
                        DGV_Weak.Item(ii, row0).Value = rzMark(bs_Weak(row0).row(2 + ii))
                    End If
                Next
            Next

        End If
    End Sub

    Private Sub LB_weak2_SelectedValueChanged(sender As Object, e As EventArgs) Handles LB_weak2.SelectedValueChanged
        changeWeak()
    End Sub

    Private Sub LB_weak2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LB_weak2.SelectedIndexChanged

    End Sub

    Private Sub CB_monsterName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_monsterName.SelectedIndexChanged

    End Sub
End Class
