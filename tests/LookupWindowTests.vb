Imports mhoTool

''' <summary>The weapon, search, auto builder and about windows, opened from the main window's menus.</summary>
Public Class LookupWindowTests

    Private Shared Function OpenWeapons(ByVal f As mt) As weapon
        f.武器查询ToolStripMenuItem.PerformClick()
        Return mhoTool.My.MyProject.Forms.weapon
    End Function

    Private Shared Function Cells(ByVal grid As DataGridView, ByVal column As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Opening the weapon window with no selection lands on the type 片手 with its root weapon
    ''' chosen. The tree holds the base weapon as a root and the weapon derived from it as that
    ''' root's first child.
    ''' </summary>
    <Fact>
    Sub W1_ATypeShowsItsDerivationTreeAndTheDetailsOfAWeapon()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim w As weapon = OpenWeapons(MainWindowTests.Start())
                       Assert.Equal("片手", w.CB_type.Text)
                       Assert.Equal("片手·铁", w.TV1.Nodes(0).Text)
                       Assert.Equal("片手·河狸", w.TV1.Nodes(0).Nodes(0).Text)
                       Assert.Equal("片手·铁", w.L_name.Text)
                       Assert.Equal("攻击力：100", w.L_gj.Text)
                       Assert.Equal("火攻：120", w.L_tg.Text)
                       ' Column 0 of the crafting grid lists each material as name*count, in the
                       ' order the rows are stored.
                       Assert.Equal({"铁矿石*3", "大地的结晶*1"}, Cells(w.DGV_dz, 0))

                       ' Assigning SelectedNode in code raises AfterSelect as a click does, so the
                       ' labels and the DGV_ps grid must follow the child node with no further
                       ' call.
                       w.TV1.SelectedNode = w.TV1.Nodes(0).Nodes(0)
                       Assert.Equal("片手·河狸", w.L_name.Text)
                       Assert.Equal("武器等级：2", w.L_lv.Text)
                       Assert.Equal("角色等级：10", w.L_userlv.Text)
                       Assert.Equal({"河狸兽的皮*2", "河狸兽的鳞片*3"}, Cells(w.DGV_ps, 0))
                       ' The first material cell of the upgrade grid is drawn OrangeRed, so colour
                       ' is part of what this grid shows.
                       Assert.Equal(Color.OrangeRed, w.DGV_ps.Rows(0).Cells(0).Style.ForeColor)
                       ' None of the lookups made while opening and selecting may put up a box
                       ' whose text contains 无法找到.
                       Assert.Empty(boxes.Texts.Where(Function(t) t.Contains("无法找到")))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub ChangeWeaponShowsWhatEachTypeHas()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim w As weapon = OpenWeapons(MainWindowTests.Start())
                       ' The sharpness bar: red to 20 px, white to 150 px, the limit at 160 px.
                       Dim bar As Bitmap = CType(w.PB_zw.Image, Bitmap)
                       ' Pixel 10 lies in the red span and pixel 145 in the white span. Pixel 170
                       ' lies past the 160 px limit, so it stays black until CB_zw is ticked.
                       ' Because bar still points at the first Bitmap, the purple check only
                       ' passes if the checkbox handler redraws into that same image rather than
                       ' assigning a new one.
                       Assert.Equal(Color.OrangeRed.ToArgb(), bar.GetPixel(10, 4).ToArgb())
                       Assert.Equal(Color.White.ToArgb(), bar.GetPixel(145, 4).ToArgb())
                       Assert.Equal(Color.Black.ToArgb(), bar.GetPixel(170, 4).ToArgb())
                       w.CB_zw.Checked = True
                       Assert.Equal(Color.Purple.ToArgb(), bar.GetPixel(170, 4).ToArgb())

                       ' Setting Text picks the matching combo item, and the window swaps panels:
                       ' the bowgun panel shows, the sharpness panel hides, and the fire label
                       ' goes blank.
                       w.CB_type.Text = "弩"
                       Assert.True(w.P_nu.Visible)
                       Assert.False(w.P_zw.Visible)
                       Assert.Equal("装填速度：普通", w.L_ztSpeed.Text)
                       ' The ammo names are sorted and reversed before comparing, so the check
                       ' does not depend on the order the grid lists them in.
                       Assert.Equal({"通常弹lv1", "贯通弹lv1"}, Cells(w.DGV_nu, 0).OrderBy(Function(s) s).Reverse().ToArray())
                       Assert.Equal("", w.L_tg.Text)

                       w.CB_type.Text = "弓"
                       Assert.True(w.P_gong.Visible)
                       Assert.False(w.P_nu.Visible)
                       Assert.Equal("满槽弓瓶用量：10", w.L_gp.Text)
                       ' Column 1 is read with the first row skipped, then only the next four rows
                       ' are compared.
                       Assert.Equal({"贯通lv1", "连射lv1", "扩散lv1", "贯通lv2"}, Cells(w.DGV_gong, 1).Skip(1).Take(4).ToArray())
                       ' The DataGridView indexer takes (column, row), so this is column 0 of row
                       ' 6 and the next line is column 1 of row 14.
                       Assert.Equal("强击瓶", w.DGV_gong(0, 6).Value)
                       Assert.Equal("放散型", w.DGV_gong(1, 14).Value)

                       w.CB_type.Text = "狩猎笛"
                       Assert.True(w.P_xl.Visible)
                       Assert.True(w.P_zw.Visible)
                       ' Only three of the five note labels are filled for this weapon; the last
                       ' two are empty strings, not Nothing.
                       Assert.Equal({"自身强化", "攻击力强化【小】", "体力回复【小】", "", ""}, {w.L_xl1.Text, w.L_xl2.Text, w.L_xl3.Text, w.L_xl4.Text, w.L_xl5.Text})
                       ' The note pictures are set for some boxes and left Nothing for others, so
                       ' both states are checked.
                       Assert.NotNull(w.PB2.Image)
                       Assert.Null(w.PB3.Image)
                       Assert.NotNull(w.PB6.Image)
                       Assert.Null(w.PB10.Image)

                       w.CB_type.Text = "铳枪"
                       Assert.True(w.P_cq.Visible)
                       Assert.False(w.P_xl.Visible)
                       Assert.Equal("炮击类型：放射型", w.L_cq1.Text)
                       Assert.Equal("炮击等级：3", w.L_cq2.Text)

                       ' Every type's first weapon is named type & "·铁", so after each switch the
                       ' name label must follow the combo. A type that fails to reload its details
                       ' would keep the previous type's name.
                       For Each type As String In w.CB_type.Items
                           w.CB_type.Text = type
                           Assert.Equal(type & "·铁", w.L_name.Text)
                       Next
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub W2_ClickingAMaterialOpensTheMaterialSearch()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim w As weapon = OpenWeapons(MainWindowTests.Start())
                       ' The click is sent to row 1, column 0 of the crafting grid, the second
                       ' material, 大地的结晶. The search window must switch to name search with that
                       ' text and narrow to one material.
                       Ui.CallPrivate(w, "DGV_dz_CellMouseClick", w.DGV_dz, Ui.CellMouse(0, 1))
                       Dim search As F_search = mhoTool.My.MyProject.Forms.F_search
                       Assert.True(search.Visible)
                       Assert.True(search.RB_materialName.Checked)
                       Assert.Equal("大地的结晶", search.T_materialName.Text)
                       Assert.Equal(1, search.BS_Material.Count)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub S1_MaterialsByMonsterOrNameWithTheJewelsThatUseThem()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = MainWindowTests.Start()
                       f.素材查询ToolStripMenuItem.PerformClick()
                       Dim search As F_search = mhoTool.My.MyProject.Forms.F_search
                       ' Opened from the menu, the search starts on the monster 河狸兽 and lists its
                       ' materials in column 0.
                       Assert.Equal("河狸兽", search.CB_monsterName.Text)
                       Assert.Equal({"河狸兽的鳞片", "河狸兽的皮", "大怪鸟的耳"}, Cells(search.DGV1, 0))
                       ' Entries in the jewel column carry a trailing space, which the expected
                       ' strings keep.
                       Assert.Equal({"攻击珠【1】 ", "攻击珠【2】 ", "耐火珠【2】 "}, Cells(search.DGV1, 3))
                       ' Column 1 of row 1 holds 绑定 for the second material of this monster.
                       Assert.Equal("绑定", search.DGV1(1, 1).Value)
                       search.CB_monsterName.Text = "大怪鸟"
                       Assert.Equal({"大怪鸟的耳"}, Cells(search.DGV1, 0))
                       search.RB_materialName.Checked = True
                       ' The letters tks find 铁矿石, so the name filter matches on more than the
                       ' literal characters.
                       search.T_materialName.Text = "tks"
                       Assert.Equal({"铁矿石"}, Cells(search.DGV1, 0))
                       Assert.Equal({"体力珠【1】 "}, Cells(search.DGV1, 3))
                       search.T_materialName.Text = "的"
                       ' "的" is a plain substring of six material names.
                       Assert.Equal(6, search.BS_Material.Count)
                       search.T_materialName.Text = "的%皮"
                       ' "%" is not taken as a wildcard: 河狸兽的皮 would match it as a LIKE pattern,
                       ' yet nothing is found.
                       Assert.Equal(0, search.BS_Material.Count)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub S2_TheSkillListFiltersTalismanCaps()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = MainWindowTests.Start()
                       f.护石上限查询ToolStripMenuItem.PerformClick()
                       Dim search As F_search = mhoTool.My.MyProject.Forms.F_search
                       ' All six skills are listed before any text is typed.
                       Assert.Equal(6, search.BS_Skill.Count)
                       search.T_skill.Text = "hx"
                       Assert.Equal({"会心"}, Cells(search.DGV2, 0))
                       ' Columns 1 to 7 of the only row hold the skill's cap name and then six
                       ' numbers.
                       Assert.Equal({"会心率", "3", "4", "5", "6", "6", "6"}, Enumerable.Range(1, 7).Select(Function(c) CStr(search.DGV2(c, 0).Value)).ToArray())
                       search.T_skill.Text = "耐性"
                       Assert.Equal({"耐火"}, Cells(search.DGV2, 0))
                       search.T_skill.Text = "h*x"
                       ' "*" is matched as typed, so h*x finds nothing even though hx finds 会心.
                       Assert.Equal(0, search.BS_Skill.Count)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub S3_AMonstersStatusWeaknessesAndHitzones()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = MainWindowTests.Start()
                       f.怪物肉质查询ToolStripMenuItem.PerformClick()
                       Dim search As F_search = mhoTool.My.MyProject.Forms.F_search
                       ' The hitzone menu item opens the search on tab index 2.
                       Assert.Equal(2, search.TabControl1.SelectedIndex)
                       ' Row 0 of DGV_Weak2 spans columns 0 to 8 of the first monster's summary;
                       ' the last column holds a text instead of a mark.
                       Assert.Equal({"○", "◎", "○", "○", "★", "◎", "△", "×", "常见于森丘"}, Enumerable.Range(0, 9).Select(Function(c) CStr(search.DGV_Weak2(c, 0).Value)).ToArray())
                       Assert.Equal({"头部", "尾巴"}, Cells(search.DGV_Weak, 0))
                       ' A blank hitzone value shows as an empty string, not Nothing.
                       Assert.Equal("", search.DGV_Weak(8, 1).Value)
                       ' SelectedValue is given as a Double, so the list's value member must
                       ' compare equal to 3.0. Selecting that monster replaces the hitzone rows
                       ' with its own parts.
                       search.LB_weak2.SelectedValue = 3.0
                       Assert.Equal({"耳朵", "翅膀"}, Cells(search.DGV_Weak, 0))
                       Assert.Equal({"★", "◎", "★", "◎", "○", "△", "◎", "×"}, Enumerable.Range(1, 8).Select(Function(c) CStr(search.DGV_Weak(c, 0).Value)).ToArray())
                       ' The summary grid changes with the selection too: its column 7 now shows
                       ' ★.
                       Assert.Equal("★", search.DGV_Weak2(7, 0).Value)
                   End Using
               End Sub)
    End Sub

    ''' <summary>Puts the wanted skill with that sCap id into skill button n of the auto builder.</summary>
    Private Shared Sub Want(ByVal a As F_auto, ByVal n As Integer, ByVal capId As Short)
        ' The skill is chosen in the combo first. The private B_s1_MouseUp handler then receives
        ' the chosen button as sender, so one handler must serve all six buttons and act on
        ' whichever one it is given.
        a.CB_skill.SelectedValue = capId
        Dim button As Button = {a.B_s1, a.B_s2, a.B_s3, a.B_s4, a.B_s5, a.B_s6}(n - 1)
        Ui.CallPrivate(a, "B_s1_MouseUp", button, Ui.Mouse(MouseButtons.Left))
    End Sub

    <Fact>
    Sub A1_TheAutoBuilderListsMatchingSetsAndSaysWhenItCannot()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = MainWindowTests.Start()
                       ' The auto builder item must be Available before a right MouseUp on it
                       ' opens the builder.
                       Assert.True(f.自动装配器ToolStripMenuItem.Available)
                       Ui.CallPrivate(f, "自动装配器ToolStripMenuItem_MouseUp", f.自动装配器ToolStripMenuItem, Ui.Mouse(MouseButtons.Right))
                       Dim a As F_auto = mhoTool.My.MyProject.Forms.F_auto
                       Assert.True(a.Visible)
                       ' A search with no wanted skill only puts up a message.
                       a.B_search.PerformClick()
                       Assert.True(boxes.Has("请设置发动技能。"))
                       Want(a, 1, 1)
                       Assert.Equal("攻击力UP【小】", a.B_s1.Text)
                       ' With a single wanted skill the builder refuses and asks for at least two.
                       a.B_search.PerformClick()
                       Assert.True(boxes.Has("单技能搜索结果太多，请至少设置2个发动技能。"))

                       Want(a, 2, 7)
                       a.B_search.PerformClick()
                       ' Two skills give more than 500 sets, so the list stops at 500 rows and
                       ' says so.
                       Assert.True(boxes.Has("装配结果超过500个"))
                       Assert.Equal(500, a.DGV1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                       ' Columns 0 to 7 of the first result hold a row number, five piece names
                       ' and two numbers.
                       Assert.Equal({"1", "河狸远头盔", "河狸远铠甲", "河狸远腕甲", "河狸远腰甲", "河狸远护腿", "5", "20"}, Enumerable.Range(0, 8).Select(Function(c) CStr(a.DGV1(c, 0).Value)).ToArray())
                       ' A part with more than 41 matching rows: copies of the first head.
                       For n As Integer = 1 To 41
                           ' Each copy takes row 0's values with a fresh id, 1001 to 1041, so the
                           ' head part gets more than 41 matching rows. The search must still cap
                           ' the list at 500.
                           Dim copy As DataRow = a.MhotDataSet.equip.NewRow()
                           copy.ItemArray = a.MhotDataSet.equip(0).ItemArray
                           copy("id") = 1000 + n
                           a.MhotDataSet.equip.Rows.Add(copy)
                       Next
                       a.B_search.PerformClick()
                       Assert.Equal(500, a.DGV1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))

                       ' Without jewels only the pieces' own points count: 攻击+15 needs 野猪 in every part.
                       Want(a, 1, 2)
                       a.RB_useBall3.Checked = True
                       a.B_search.PerformClick()
                       ' Only one set is left, and its head and chest come from the 野猪 line.
                       Assert.Equal({"野猪远头盔", "野猪远铠甲"}, {CStr(a.DGV1(1, 0).Value), CStr(a.DGV1(2, 0).Value)})
                       Assert.Equal(1, a.DGV1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))

                       ' Going back to jewels and switching class to 近 with skill 11 as the second
                       ' wish leaves no set at all, which gets its own message.
                       a.RB_useBall1.Checked = True
                       a.RB_jc.Checked = True
                       Want(a, 2, 11)
                       a.B_search.PerformClick()
                       Assert.True(boxes.Has("找不到您这么牛B的技能要求"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub CheckBallTakesEachBranchOfTheJewelRules()
        Ui.Run(Sub()
                   ' The form is built directly instead of through My.Forms and is shown so that
                   ' its radio buttons hold their initial state.
                   Dim a As New F_auto()
                   a.Show()
                   ' Only row 1 of s is filled, with the skill id and the points still missing,
                   ' and CheckBall is asked about that row. The slot array keeps index 0 at zero,
                   ' so h1 to h3 sit at indices 1 to 3.
                   Dim fits = Function(skill As Long, shortOf As Long, h1 As Long, h2 As Long, h3 As Long) As Boolean
                                  Dim s(6, 2) As Long
                                  s(1, 1) = skill : s(1, 2) = shortOf
                                  Return a.CheckBall(s, 1, {0L, h1, h2, h3})
                              End Function
                   ' Skills 10 and 34 never take jewels.
                   Assert.False(fits(10, 1, 5, 5, 5))
                   ' One-slot jewels: the weighted slots must hold the points.
                   Assert.True(fits(3, 2, 2, 0, 0))
                   ' Two points need two weighted slots: one slot-1 hole is short by one.
                   Assert.False(fits(3, 2, 1, 0, 0))
                   ' Skills 41 and 82 take a two-slot jewel per point.
                   Assert.True(fits(41, 2, 0, 2, 0))
                   ' Three one-slot holes cannot stand in for the two-slot jewels that skill 41
                   ' needs.
                   Assert.False(fits(41, 2, 3, 0, 0))
                   ' Three-slot jewels (会心 has one) make up for what the slots lack in count.
                   Assert.True(fits(4, 8, 0, 0, 2))
                   ' Skill 4 closes an 8-point gap with two three-slot holes, but skill 3, which
                   ' has no such jewel, cannot.
                   Assert.False(fits(3, 8, 0, 0, 2))
                   ' Two-slot jewels (攻击 has one) do the same in two-hole pieces.
                   Assert.True(fits(1, 6, 0, 2, 0))
                   ' Skill 1 closes a 6-point gap with two two-slot holes, but not a 9-point gap.
                   Assert.False(fits(1, 9, 0, 2, 0))
                   ' With RB_useBall3 ticked even a small gap fails, however many holes are
                   ' offered.
                   a.RB_useBall3.Checked = True
                   Assert.False(fits(3, 1, 5, 5, 5))
               End Sub)
    End Sub

    <Fact>
    Sub B1_TheAboutWindowOpens()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = MainWindowTests.Start()
                       f.关于ToolStripMenuItem.PerformClick()
                       Dim about As about = mhoTool.My.MyProject.Forms.about
                       Assert.True(about.Visible)
                       ' The about window must have an icon once it is shown.
                       Assert.NotNull(about.Icon)
                   End Using
               End Sub)
    End Sub
End Class
