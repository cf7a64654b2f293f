' A Windows Forms screen that loads material, rhythm and weapon tables into a typed dataset and
' shows weapons of one type as a tree of derivations. Picking a type in CB_type rebuilds TV1
' through the recursive addNodes. Picking a tree node or toggling CB_zw calls changeWeapon, which
' reads the weapon row by column position. It fills labels, a bar drawn into a shared bitmap, two
' material grids and panels specific to the weapon type. The lookup arrays filled in Load must
' exist before changeWeapon runs; clicking a material cell opens F_search preset to that
' material's name.
Imports System.ComponentModel

Public Class weapon
    ''' <summary>
    ''' g draws into this 200x14 bitmap, and PB_zw displays it, so drawing on g followed by
    ''' PB_zw.Refresh updates the picture.
    ''' </summary>
    Dim bm As New Bitmap(200, 14)
    Dim g As Graphics
    Dim gong_actType As String()
    Dim tq_type As String()
    Private Sub weapon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaterialTableAdapter.Fill(Me.MhotDataSet.material)
        Me.RhythmTableAdapter.Fill(Me.MhotDataSet.rhythm)
        Me.WeaponTableAdapter.Fill(Me.MhotDataSet.weapon)

        ' The Graphics and the image link are set once here; every later changeWeapon call redraws
        ' onto the same bitmap.
        g = Graphics.FromImage(bm)
        PB_zw.Image = bm

        ' Fixed 15-row layout: headers sit in rows 0, 5 and 10, with level rows below them;
        ' changeWeapon later fills column 1 of rows 1-4, both columns of rows 6-9, and column 1 of
        ' rows 13-14.
        For x = 0 To 14
            DGV_gong.Rows.Add()
        Next
        DGV_gong.Item(0, 0).Value = "[蓄力等级]"
        DGV_gong.Item(1, 0).Value = "[攻击类型]"
        For x = 1 To 4
            DGV_gong.Item(0, x).Value = "Lv" & x
            DGV_gong.Item(0, x + 10).Value = "Lv" & x
        Next
        DGV_gong.Item(0, 5).Value = "[瓶等级]"
        DGV_gong.Item(1, 5).Value = "[装填数量]"
        DGV_gong.Item(0, 10).Value = "[吊射等级]"
        DGV_gong.Item(1, 10).Value = "[吊射类型]"
        DGV_gong.Item(1, 11).Value = "无"
        DGV_gong.Item(1, 12).Value = "无"
        DGV_gong.ClearSelection()

        ' changeWeapon indexes gong_actType with the stored value minus one, so 1 maps to the
        ' first entry. tq_type starts with an empty entry, so stored values 1 to 3 index it
        ' directly and 0 gives blank text.
        gong_actType = Split("贯通lv1|贯通lv2|贯通lv3|贯通lv4|连射lv1|连射lv2|连射lv3|连射lv4|扩散lv1|扩散lv2|扩散lv3|扩散lv4", "|")
        tq_type = Split("|通常型|放射型|扩散型", "|")
        '设置一些引用
        pb_yf(1) = PB1
        ' Index 0 is unused; the 15 boxes form five groups of three, addressed as i*3+1 to i*3+3
        ' for melody i from 0 to 4.
        pb_yf(2) = PB2
        pb_yf(3) = PB3
        pb_yf(4) = PB4
        pb_yf(5) = PB5
        pb_yf(6) = PB6
        pb_yf(7) = PB7
        pb_yf(8) = PB8
        pb_yf(9) = PB9
        pb_yf(10) = PB10
        pb_yf(11) = PB11
        pb_yf(12) = PB12
        pb_yf(13) = PB13
        pb_yf(14) = PB14
        pb_yf(15) = PB15
        pic_yf(1) = My.Resources.red
        pic_yf(2) = My.Resources.green
        pic_yf(3) = My.Resources.blue
        pic_yf(4) = My.Resources.yellow
        pic_yf(5) = My.Resources.purple
        L_xl(1) = L_xl1
        L_xl(2) = L_xl2
        L_xl(3) = L_xl3
        L_xl(4) = L_xl4
        L_xl(5) = L_xl5
        CB_type.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Allocated when the form is constructed, before Load runs; each array is used 1-based, with
    ''' element 0 left empty.
    ''' </summary>
    Dim pb_yf(15) As PictureBox
    Dim pic_yf(5) As Bitmap
    Dim L_xl(5) As Label
    ''' <summary>
    ''' Adds a node keyed by the WID, so the node's Name holds the WID text, then recurses
    ''' depth-first into rows whose 派生武器 equals that WID. nodes is late-bound so both TV1.Nodes and
    ''' a child node's Nodes work; EnsureVisible expands every ancestor, leaving the tree fully
    ''' open.
    ''' </summary>
    Sub addNodes(WID As Long, nodes As Object)
        Dim name = MhotDataSet.weapon.Select("WID=" & WID)(0)!name
        Dim wNode = nodes.Add(WID, name)

        wNode.EnsureVisible()
        Dim childRows = MhotDataSet.weapon.Select("派生武器=" & WID)
        For i = 0 To childRows.Count - 1
            addNodes(childRows(i)!WID, wNode.Nodes)
        Next
    End Sub
    Private Sub CB_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_type.SelectedIndexChanged
        BS_weapon.Filter = "type='" & CB_type.Text & "'"

        ' Roots are weapons of the chosen type with a null or empty 派生名称; their descendants are
        ' attached by addNodes.
        Dim wNodes = MhotDataSet.weapon.Select("type='" & CB_type.Text & "'  and (派生名称 IS NULL or 派生名称='')")
        TV1.Nodes.Clear()
        For i = 0 To wNodes.Count - 1
            addNodes(wNodes(i)!WID.ToString, TV1.Nodes)
        Next
        ' Shows the first root right after the tree is rebuilt.
        changeWeapon(TV1.Nodes(0).Name)
    End Sub
    Dim wid_old As Long
    ''' <summary>
    ''' Reads the row by column ordinal, so the dataset's column order must match these indices; the
    ''' WID is kept so CB_zw can redraw the same weapon.
    ''' </summary>
    Sub changeWeapon(WID As Long)
        wid_old = WID
        Dim qd = MhotDataSet.weapon.Select("WID=" & WID)(0)
        L_name.Text = qd(2)
        L_type.Text = "武器类型：" & qd(3)
        L_lv.Text = "武器等级：" & qd(115)
        L_userlv.Text = "角色等级：" & qd(8)
        L_gj.Text = "攻击力：" & qd(6)
        L_hx.Text = "会心等级：" & qd(7)
        L_tg.Text = ""
        Dim strTmp As String
        ' Shows only the first of columns 9-16 whose value is not 0, labelled with its column
        ' name; if all are 0 the label stays empty.
        For i = 9 To 16
            strTmp = qd(i).ToString
            If strTmp = "0" Then Continue For
            L_tg.Text = qd.Table.Columns(i).ColumnName & "：" & qd(i)
            Exit For
        Next

        If IsDBNull(qd(23)) Then
        Else
            Dim zwValue(6) As Single
            For i = 0 To 5
                ' Columns 23 down to 18 become pixel widths: 5,000,000 / 25000 = 200, the full
                ' bar.
                zwValue(i) = qd(23 - i) / 25000

            Next
            If CB_zw.Checked Then
                ' With CB_zw checked the end marker moves by 500000 / 25000 = 20 px; e.g.
                ' 3,000,000 gives 120 px unchecked, 140 px checked.
                zwValue(6) = (qd(17) + 500000) / 25000
            Else
                zwValue(6) = qd(17) / 25000
            End If

        g.Clear(Color.Black)         '绘制背景
        g.FillRectangle(Brushes.Purple, 0, 0, 200, 8)
            ' Every rectangle starts at x=0, so each later one paints over the earlier ones and a
            ' colour stays visible only beyond the next width drawn.
            g.FillRectangle(Brushes.White, 0, 0, zwValue(0), 8)           '按当前斩味百分比绘制
            g.FillRectangle(Brushes.Blue, 0, 0, zwValue(1), 8)           '按当前斩味百分比绘制
            g.FillRectangle(Brushes.Green, 0, 0, zwValue(2), 8)           '按当前斩味百分比绘制
            g.FillRectangle(Brushes.Yellow, 0, 0, zwValue(3), 8)           '按当前斩味百分比绘制
            g.FillRectangle(Brushes.Orange, 0, 0, zwValue(4), 8)           '按当前斩味百分比绘制
            g.FillRectangle(Brushes.OrangeRed, 0, 0, zwValue(5), 8)           '按当前斩味百分比绘制
            ' Blacks out everything right of the end marker.
            g.FillRectangle(Brushes.Black, zwValue(6), 0, 200 - zwValue(6), 8)           '按当前斩味百分比绘制

            PB_zw.Refresh()         '刷新斩味表
        End If

        DGV_dz.Rows.Clear() '清空数据表
        DGV_ps.Rows.Clear() '清空数据表
        Dim str As String
        ' i takes 95, 98, ... 110: the name is at i and the count at i+1. The "name*count" text is
        ' split on "*" when clicked.
        For i = 95 To 110 Step 3
            If IsDBNull(qd(i)) Then Continue For
            DGV_dz.Rows.Add()
            DGV_dz.Item(0, DGV_dz.Rows.Count - 1).Value = qd(i) & "*" & qd(i + 1)
            Dim mater = MhotDataSet.material.Select("name='" & qd(i) & "'")
            If mater.Count < 1 Then
                MsgBox("无法找到‘" & qd(i) & "’，此为游戏bug。可联系开发者确认。")
            Else
                str = mater(0)!part.ToString
                ' A material with a non-empty part value is shown in orange-red.
                If str <> "" Then DGV_dz.Rows.Item(DGV_dz.Rows.Count - 1).Cells(0).Style.ForeColor = Color.OrangeRed
            End If
        Next
        ' Here the name is at i and the count at i-1, the reverse of the loop above.
        For i = 118 To 136 Step 3
            If IsDBNull(qd(i)) Then Continue For
            DGV_ps.Rows.Add()
            DGV_ps.Item(0, DGV_ps.Rows.Count - 1).Value = qd(i) & "*" & qd(i - 1)
            Dim mater = MhotDataSet.material.Select("name='" & qd(i) & "'")
            If mater.Count < 1 Then
                MsgBox("无法找到‘" & qd(i) & "’，此为游戏bug。可联系开发者确认。")
            Else
                str = mater(0)!part.ToString
                If str <> "" Then DGV_ps.Rows.Item(DGV_ps.Rows.Count - 1).Cells(0).Style.ForeColor = Color.OrangeRed
            End If
        Next
        DGV_dz.ClearSelection()
        DGV_ps.ClearSelection()

        ' The bar panel is shown by default and hidden again below for 弩 and 弓.
        P_zw.Visible = True
        If qd(3) <> "弩" Then
            P_nu.Visible = False
        Else
            P_nu.Visible = True
            P_zw.Visible = False
            L_ztSpeed.Text = "装填速度：" & qd(28)
            DGV_nu.Rows.Clear()
            ' Up to ten ammo entries, four columns each starting at 31; the loop stops at the
            ' first null.
            For i = 0 To 9
                If IsDBNull(qd(31 + i * 4)) Then Exit For
                DGV_nu.Rows.Add()
                DGV_nu.Item(0, i).Value = qd(31 + i * 4)
                DGV_nu.Item(1, i).Value = qd(32 + i * 4)
                DGV_nu.Item(2, i).Value = qd(33 + i * 4).ToString
                DGV_nu.Item(3, i).Value = qd(34 + i * 4)
            Next
            ' Column 2 holds strings, so this sort is textual.
            DGV_nu.Sort(DGV_nu.Columns(2), ListSortDirection.Ascending)
            DGV_nu.ClearSelection()

        End If

        If qd(3) <> "弓" Then
            P_gong.Visible = False
        Else
            P_gong.Visible = True
            P_zw.Visible = False
            L_gp.Text = "满槽弓瓶用量：" & qd(75)
            ' Columns 71-74 give the four attack types; columns 79-86 give four value pairs for
            ' rows 6-9.
            For i = 0 To 3
                DGV_gong.Item(1, 1 + i).Value = gong_actType(qd(71 + i) - 1)
                DGV_gong.Item(0, 6 + i).Value = qd(79 + i * 2)
                DGV_gong.Item(1, 6 + i).Value = qd(80 + i * 2)
            Next
            DGV_gong.Item(1, 13).Value = qd(77)
            DGV_gong.Item(1, 14).Value = qd(78)

        End If
        If qd(3) <> "狩猎笛" Then
            P_xl.Visible = False
        Else
            P_xl.Visible = True
            For i = 0 To 4
                If IsDBNull(qd(i + 144)) = False Then
                    ' Each of columns 144-148 holds a rhythm ID; L1 to L3 from that row index
                    ' pic_yf, and a null L3 leaves the third box empty.
                    Dim xlrow As Object = MhotDataSet.rhythm.Select("ID=" & CLng(qd(i + 144)))(0)

                    pb_yf(i * 3 + 1).Image = pic_yf(xlrow("L1"))
                    pb_yf(i * 3 + 2).Image = pic_yf(xlrow("L2"))
                    If IsDBNull(xlrow("L3")) = False Then
                        pb_yf(i * 3 + 3).Image = pic_yf(xlrow("L3"))
                    Else
                        pb_yf(i * 3 + 3).Image = Nothing
                    End If
                    L_xl(i + 1).Text = xlrow("skillName")
                Else
                    '设置为无旋律
                    pb_yf(i * 3 + 1).Image = Nothing
                    pb_yf(i * 3 + 2).Image = Nothing
                    pb_yf(i * 3 + 3).Image = Nothing
                    L_xl(i + 1).Text = ""
                End If

            Next
        End If
        If qd(3) <> "铳枪" Then
            P_cq.Visible = False
        Else
            P_cq.Visible = True
            ' Column 138 indexes tq_type.
            L_cq1.Text = "炮击类型：" & tq_type(qd(138))
            L_cq2.Text = "炮击等级：" & qd(139)
        End If
    End Sub

    Private Sub BS_weapon_CurrentChanged(sender As Object, e As EventArgs) Handles BS_weapon.CurrentChanged

    End Sub

    Private Sub TV1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TV1.AfterSelect
        ' The node's Name is the WID text given in addNodes.
        changeWeapon(e.Node.Name)
    End Sub

    Private Sub DGV_dz_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_dz.CellMouseUp
        DGV_dz.ClearSelection()
    End Sub

    Private Sub DGV_ps_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_ps.CellContentClick
        DGV_ps.ClearSelection()
    End Sub

    ''' <summary>
    ''' Shared by both material grids, so sender is used late-bound; negative indices mean a header
    ''' was clicked.
    ''' </summary>
    Private Sub DGV_dz_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_dz.CellMouseClick, DGV_ps.CellMouseClick
        Dim colNow As Integer = e.ColumnIndex
        Dim rowNow As Integer = e.RowIndex
        If colNow < 0 Or rowNow < 0 Then
            Exit Sub
        End If
        If sender.Item(colNow, rowNow).Value = "" Then
            Exit Sub
        End If
        ' Takes the material name before the "*" added by changeWeapon.
        Dim str = Split(sender.Item(colNow, rowNow).Value, "*")(0)
        F_search.Visible = True '打开搜索页面
        F_search.TabControl1.SelectedIndex = 0 '锁定物品页面
        F_search.RB_materialName.Checked = True     '锁定方式为按名称搜索
        F_search.T_materialName.Text = str  '设置搜索文本
    End Sub

    Private Sub CB_zw_CheckedChanged(sender As Object, e As EventArgs) Handles CB_zw.CheckedChanged
        ' Redraws the current weapon so the bar reflects the new CB_zw state.
        changeWeapon(wid_old)
    End Sub
End Class
