Imports System.IO
Imports mhoTool
Imports Mono.Data.Sqlite

''' <summary>The jobs of the main window, on the rows of mhot.db, through mt as the program makes it.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' The test host's base folder, where mhot.db, the help texts and MHOTOOL.exe are expected.
    ''' </summary>
    Friend Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Shows the main window as the program's start does; its Load fills the tables.</summary>
    Friend Shared Function Start() As mt
        Dim f As New mt()
        f.Show()
        Return f
    End Function

    Friend Shared Function RowsInDatabase(ByVal table As String) As Long
        ' The count comes from a fresh connection to the file, independent of what the window
        ' loaded. SQLite cannot bind a table name as a parameter, so the name is placed inside
        ' brackets.
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "mhot.db"))
            connection.Open()
            Using command As New SqliteCommand("SELECT COUNT(*) FROM [" & table & "]", connection)
                Return CLng(command.ExecuteScalar())
            End Using
        End Using
    End Function

    <Fact>
    Sub M1_StartFillsEveryTableFromTheDatabaseAndShowsTheWindow()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       Assert.True(f.Visible)
                       ' Each of the six tables must be non-empty in the file and hold exactly as
                       ' many rows in the DataSet.
                       For Each table As DataTable In {f.MhotDataSet.weapon, f.MhotDataSet.material, f.MhotDataSet.sCap, f.MhotDataSet.ball, f.MhotDataSet.skill, f.MhotDataSet.equip}
                           Assert.NotEqual(0L, RowsInDatabase(table.TableName))
                           Assert.Equal(RowsInDatabase(table.TableName), CLng(table.Rows.Count))
                       Next
                       ' A successful start shows no message that mentions mhot.db.
                       Assert.False(boxes.Has("mhot.db"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M1_WithoutTheDatabaseItSaysSoAndQuits()
        Dim db As String = Path.Combine(Folder, "mhot.db")
        ' The database is renamed away for this test only. Finally moves it back even when an
        ' assertion fails, so every later test still finds it.
        File.Move(db, db & ".away")
        Try
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes()
                           Dim f As mt = Start()
                           Assert.True(boxes.Has("未找到数据文件 mhot.db"))
                           ' The window has to close or hide by itself after the message; WaitFor
                           ' polls for that.
                           Assert.True(Ui.WaitFor(Function() f.IsDisposed OrElse Not f.Visible))
                           ' The load never fills the tables, so equip stays empty.
                           Assert.Equal(0, f.MhotDataSet.equip.Count)
                       End Using
                   End Sub)
        Finally
            File.Move(db & ".away", db)
        End Try
    End Sub

    ''' <summary>Ticks skill box n and picks the skill with that id, as a user does in the window.</summary>
    Friend Shared Sub PickSkill(ByVal f As mt, ByVal n As Integer, ByVal id As Short)
        ' The combo's SelectedValue is typed Short, matching the id column. changeSkill is called
        ' after both the pick and the tick, so the part lists are rebuilt with both in place.
        Dim box As ComboBox = {f.CB_S1, f.CB_S2, f.CB_S3, f.CB_S4}(n - 1)
        box.SelectedValue = id
        Dim tick As CheckBox = {f.CB_skill1, f.CB_skill2, f.CB_skill3, f.CB_skill4}(n - 1)
        tick.Checked = True
        f.changeSkill()
    End Sub

    Friend Shared Function Names(ByVal list As BindingSource) As String()
        ' Names come out in the BindingSource's current order, so the filters' sorting is part of
        ' every comparison that uses them.
        Return Enumerable.Range(0, list.Count).Select(Function(i) CStr(list(i)("name"))).ToArray()
    End Function

    ''' <summary>Clicks the piece at row of part list n, as a left click on that list does.</summary>
    Friend Shared Sub PickPiece(ByVal f As mt, ByVal n As Integer, ByVal row As Integer)
        ' Position is set before the click so that the handler finds the clicked row as the list's
        ' current item.
        Dim grid As DataGridView = {f.DGV_E1, f.DGV_E2, f.DGV_E3, f.DGV_E4, f.DGV_E5}(n - 1)
        Dim list As BindingSource = {f.ES1, f.ES2, f.ES3, f.ES4, f.ES5}(n - 1)
        list.Position = row
        Ui.CallPrivate(f, "DGV_E1_CellMouseClick", grid, Ui.CellMouse(0, row))
    End Sub

    <Fact>
    Sub M2_ArmourSearchBySkillsClassNameAndSlots()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       ' A typed wildcard is matched as typed.
                       f.T_s1.Text = "g*j"
                       Assert.Equal(0, f.SBS1.Count)
                       f.T_s1.Text = "gj"
                       Assert.Equal("攻击", f.CB_S1.Text)
                       PickSkill(f, 1, 1)
                       PickSkill(f, 2, 4)
                       Assert.Equal({"河狸远头盔", "速龙远头盔", "野猪远头盔", "怪鸟远头盔", "铁甲远头盔"}, Names(f.ES1))
                       ' The value column: 攻击+2 and 会心+1 over v1=1, plus one slot worth v1/v1 for the one-hole piece.
                       Assert.Equal(4.0!, CSng(f.DGV_E1(1, 0).Value))
                       ' RB_jj shortens the leg list to two pieces for the same two ticked skills.
                       f.RB_jj.Checked = True
                       Assert.Equal({"河狸远护腿", "铁甲远护腿"}, Names(f.ES5))
                       ' CB_hole3 keeps only pieces with three slots, leaving one chest.
                       f.CB_hole3.Checked = True
                       Assert.Equal({"野猪远铠甲"}, Names(f.ES2))
                       f.CB_hole3.Checked = False
                       ' Like the skill box, the name filter accepts the letters tj and takes %
                       ' literally.
                       f.T_equipName.Text = "tj"
                       f.CB_equipName.Checked = True
                       Assert.Equal({"铁甲远腕甲"}, Names(f.ES3))
                       f.T_equipName.Text = "t%j"
                       Assert.Empty(Names(f.ES3))
                       ' Answer is set to No before the class changes, so the question about the
                       ' class change is declined. The waist list is then empty until another
                       ' skill and RB_bj are picked.
                       boxes.Answer = DialogResult.No
                       f.CB_equipName.Checked = False
                       f.RB_jc.Checked = True
                       Assert.True(boxes.Has("您变更了职业"))
                       Assert.Empty(Names(f.ES4))
                       PickSkill(f, 3, 2)
                       f.RB_bj.Checked = True
                       Assert.Equal({"河狸近腰甲", "怪鸟近腰甲"}, Names(f.ES4))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M3_BuildASetWithMaterialsAndAClassWarning()
        Ui.Run(Sub()
                   ' Every question in this test is answered No unless Answer is changed later.
                   Using boxes As New MessageBoxes(DialogResult.No)
                       Dim f As mt = Start()
                       PickSkill(f, 1, 1)
                       ' Picking head row 0 fills row 0 of the set table with the part, the name
                       ' and its skill points as "攻击 2".
                       PickPiece(f, 1, 0)
                       Assert.Equal("远-头", f.DGV_equip(0, 0).Value)
                       Assert.Equal("河狸远头盔", f.DGV_equip(1, 0).Value)
                       Assert.Equal("攻击 2", f.DGV_equip(2, 0).Value)
                       ' In the materials grid the first material is black and the second red, so
                       ' the colour differs per material.
                       Assert.Equal("铁矿石*2", f.DGV_cl(1, 0).Value)
                       Assert.Equal(Color.Black, f.DGV_cl.Rows(0).Cells(1).Style.ForeColor)
                       Assert.Equal("河狸兽的皮*1", f.DGV_cl(2, 0).Value)
                       Assert.Equal(Color.Red, f.DGV_cl.Rows(0).Cells(2).Style.ForeColor)

                       ' Switching to 近 and picking a chest asks about mixing classes. With No,
                       ' row 1 shows only its part label.
                       f.RB_jc.Checked = True
                       PickSkill(f, 2, 2)
                       PickPiece(f, 2, 0)
                       Assert.True(boxes.Has("您选择的防具职业和防具表里其他防具的职业不同"))
                       Assert.Equal("胸", f.DGV_equip(0, 1).Value)
                       ' With Yes the same pick goes through and the name appears.
                       boxes.Answer = DialogResult.Yes
                       PickPiece(f, 2, 0)
                       Assert.Equal("河狸近铠甲", f.DGV_equip(1, 1).Value)

                       ' A right click on row 0 of the set table empties the piece and also its
                       ' material cell.
                       Ui.CallPrivate(f, "DGV_equip_CellMouseClick", f.DGV_equip, Ui.CellMouse(1, 0, MouseButtons.Right))
                       Assert.Equal("", f.DGV_equip(1, 0).Value)
                       Assert.Equal("", f.DGV_cl(1, 0).Value)

                       ' Clicking material row 1, column 1 opens the search on that material's
                       ' name, with one match.
                       Ui.CallPrivate(f, "DGV_cl_CellMouseClick", f.DGV_cl, Ui.CellMouse(1, 1))
                       Dim search As F_search = mhoTool.My.MyProject.Forms.F_search
                       Assert.True(search.Visible)
                       Assert.Equal("河狸兽的鳞片", search.T_materialName.Text)
                       Assert.Equal(1, search.BS_Material.Count)
                   End Using
               End Sub)
    End Sub

    Private Shared Function Totals(ByVal f As mt) As Dictionary(Of String, String)
        ' Each row becomes skill name to "total activated"; an unactivated skill ends in a space,
        ' as in "5 ". ToDictionary throws if a skill name appears twice.
        Return f.DGV1.Rows.Cast(Of DataGridViewRow)().ToDictionary(Function(r) CStr(r.Cells(0).Value), Function(r) CStr(r.Cells(8).Value & " " & r.Cells(9).Value))
    End Function

    <Fact>
    Sub M4_SkillTotalsNameTheActivatedSkillAndShowTheLevels()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       PickSkill(f, 1, 1)
                       ' Row 0 of each of the five part lists is taken.
                       For part As Integer = 1 To 5
                           PickPiece(f, part, 0)
                       Next
                       Dim sums = Totals(f)
                       ' A total of 10 攻击 activates 攻击力UP【小】, while 5 会心 activates nothing.
                       Assert.Equal("10 攻击力UP【小】", sums("攻击"))
                       Assert.Equal("10 体力+20", sums("体力"))
                       Assert.Equal("5 ", sums("会心"))

                       Dim row As Integer = f.DGV1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "攻击").Index
                       ' Clicking the 攻击 row lists its cap entries: three rows, whose first cell
                       ' names the cap 攻击力.
                       Ui.CallPrivate(f, "DGV1_CellMouseClick", f.DGV1, Ui.CellMouse(0, row))
                       Assert.Equal(3, f.DGV_sCap.Rows.Count)
                       Assert.Equal("攻击力", f.DGV_sCap(0, 0).Value)
                       Assert.Equal({"攻击力UP【小】", "攻击力UP【中】", "攻击力DOWN【小】"}, f.DGV_sCap.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToArray())
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M5_JewelsArePickedPlacedCountedAndCleared()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       PickSkill(f, 1, 1)
                       PickPiece(f, 1, 0)
                       ' The jewel box takes a star literally too; gjz finds two jewels.
                       f.T_ball.Text = "g*jz"
                       Assert.Equal(0, f.BBS1.Count)
                       f.T_ball.Text = "gjz"
                       Assert.Equal(2, f.BBS1.Count)
                       ' Choosing jewel 2 shows its points and its materials in the link labels.
                       f.CB_ball.SelectedValue = CShort(2)
                       Assert.Equal("属性：攻击+3 防御-1", f.L_ballData.Text)
                       Assert.Equal("河狸兽的皮*1", f.L_cl1.Text)
                       Assert.Equal("高级技能珠素材券*1", f.L_cl3.Text)

                       ' Following the first material link opens the search on that material.
                       Ui.CallPrivate(f, "L_cl1_LinkClicked", f.L_cl1, New LinkLabelLinkClickedEventArgs(Nothing))
                       Dim search As F_search = mhoTool.My.MyProject.Forms.F_search
                       Assert.True(search.Visible)
                       Assert.Equal("河狸兽的皮", search.T_materialName.Text)

                       ' Jewel 2 goes into B_b1. The group title reads 2/1 and turns red, and 攻击
                       ' rises from the head's 2 to 5 with the jewel's +3.
                       Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b1, Ui.Mouse(MouseButtons.Left))
                       Assert.Equal("攻击珠【2】", f.B_b1.Text)
                       Assert.Equal("技能珠(2/1)", f.GB_ball.Text)
                       Assert.Equal(Color.Red, f.GB_ball.ForeColor)
                       ' Only the number before the space is compared, whatever skill is
                       ' activated.
                       Assert.Equal("5 ", Totals(f)("攻击").Split(" "c)(0) & " ")

                       f.CB_ball.SelectedValue = CShort(1)
                       ' The shared handler puts jewel 1 into B_b2, and its count is set to 2. A
                       ' right MouseUp on B_b1 then clears jewel 2.
                       Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b2, Ui.Mouse(MouseButtons.Left))
                       f.NUD_b2.Value = 2
                       Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b1, Ui.Mouse(MouseButtons.Right))
                       Assert.Equal("", f.B_b1.Text)
                       Assert.Equal("技能珠(2/1)", f.GB_ball.Text)
                       ' 攻击 is now 4: the head's 2 plus two copies of jewel 1 at +1 each. The
                       ' title still reads 2/1.
                       Assert.Equal("4 ", Totals(f)("攻击").Split(" "c)(0) & " ")
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M6_TalismanSkillsArePlacedWithAValueAndCleared()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       ' The talisman box follows the same matching: h*x finds nothing and hx
                       ' finds 会心 with its cap of 6.
                       f.T_stone.Text = "h*x"
                       Assert.Equal(0, f.SBS5.Count)
                       f.T_stone.Text = "hx"
                       Assert.Equal("会心", f.CB_stone.Text)
                       Assert.Equal("上限 6", f.L_stoneMAX.Text)
                       ' Placing the skill sets NUD_S1's Maximum to that cap.
                       Ui.CallPrivate(f, "B_S1_MouseUp", f.B_S1, Ui.Mouse(MouseButtons.Left))
                       Assert.Equal("会心", f.B_S1.Text)
                       Assert.Equal(6D, f.NUD_S1.Maximum)
                       f.NUD_S1.Value = 5
                       Assert.Equal("5 ", Totals(f)("会心"))
                       f.T_stone.Text = "gj"
                       Ui.CallPrivate(f, "B_S2_MouseUp", f.B_S2, Ui.Mouse(MouseButtons.Left))
                       ' Talisman points add straight into the totals: 攻击 at 7 shows 7 with no
                       ' skill activated.
                       f.NUD_S2.Value = 7
                       Assert.Equal("7 ", Totals(f)("攻击"))
                       ' A right MouseUp clears the slot, and a skill with no points left drops
                       ' out of the totals.
                       Ui.CallPrivate(f, "B_S1_MouseUp", f.B_S1, Ui.Mouse(MouseButtons.Right))
                       Assert.Equal("", f.B_S1.Text)
                       Assert.False(Totals(f).ContainsKey("会心"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M7_WeaponBoxSuggestsByNameOrPinyin()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       ' The weapon box matches the same way: p*s finds nothing, while ps shows
                       ' the suggestion list with two weapons.
                       f.T_weapon.Text = "p*s"
                       Assert.Equal(0, f.BS_Weapon.Count)
                       f.T_weapon.Text = "ps"
                       Assert.True(f.LB_weapon.Visible)
                       Assert.Equal(2, f.BS_Weapon.Count)
                       f.T_weapon.Text = "大剑"
                       Assert.Equal(1, f.BS_Weapon.Count)
                       ' A click on the list copies the one suggestion into the box and hides the
                       ' list.
                       Ui.CallPrivate(f, "LB_weapon_Click", f.LB_weapon, EventArgs.Empty)
                       Assert.Equal("大剑·铁", f.T_weapon.Text)
                       Assert.False(f.LB_weapon.Visible)
                   End Using
               End Sub)
    End Sub

    Private Shared Function TempFolder() As String
        ' A new GUID gives each test its own folder, so the saved files never clash.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mhotool-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>A set with two pieces, jewels in slots 1 and 6, a talisman skill and its texts.</summary>
    Private Shared Sub BuildSet(ByVal f As mt)
        ' Head row 0 and chest row 2 are picked, jewel 1 goes into slot 1 twice, and jewel 5 goes
        ' into slot 6 through the shared handler. The talisman gets 攻击 at 3.
        PickSkill(f, 1, 1)
        PickPiece(f, 1, 0)
        PickPiece(f, 2, 2)
        f.CB_ball.SelectedValue = CShort(1)
        Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b1, Ui.Mouse(MouseButtons.Left))
        f.NUD_b1.Value = 2
        f.CB_ball.SelectedValue = CShort(5)
        Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b6, Ui.Mouse(MouseButtons.Left))
        f.T_stone.Text = "gj"
        Ui.CallPrivate(f, "B_S1_MouseUp", f.B_S1, Ui.Mouse(MouseButtons.Left))
        f.NUD_S1.Value = 3
        f.T_name.Text = "测试配方"
        f.T_user.Text = "猎人"
        f.T_cap.Text = "说明"
    End Sub

    <Fact>
    Sub M8_RecipeFilesAreSavedAsNewedLoadedAndSaved()
        Dim dir As String = TempFolder()
        Dim file As String = Path.Combine(dir, "测试配方.mt")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       BuildSet(f)
                       ' FileName is set once and used for both the save and the load below.
                       boxes.FileName = file
                       f.另存为ToolStripMenuItem.PerformClick()
                       Assert.True(IO.File.Exists(file))
                       Assert.True(boxes.Has("保存成功"))
                       ' After saving, the window title must begin with the file name.
                       Assert.True(Ui.WaitFor(Function() f.Text.Contains("测试配方.mt - ")))

                       ' A new set clears the pieces and the jewels and retitles the window.
                       f.新建配方ToolStripMenuItem.PerformClick()
                       Assert.Equal("", f.DGV_equip(1, 0).Value)
                       Assert.Equal("", f.B_b1.Text)
                       Assert.True(Ui.WaitFor(Function() f.Text.StartsWith("新配方 - ")))

                       ' Loading the same file must restore the texts, pieces, material colours,
                       ' jewels with their counts, and the talisman.
                       f.读取ToolStripMenuItem.PerformClick()
                       Assert.True(boxes.Has("配方读取完毕。"))
                       Assert.Equal("测试配方", f.T_name.Text)
                       Assert.Equal("河狸远头盔", f.DGV_equip(1, 0).Value)
                       Assert.Equal("野猪远铠甲", f.DGV_equip(1, 1).Value)
                       Assert.Equal("大野猪王的毛皮*1", f.DGV_cl(1, 1).Value)
                       Assert.Equal(Color.Red, f.DGV_cl.Rows(1).Cells(1).Style.ForeColor)
                       Assert.Equal("攻击珠【1】", f.B_b1.Text)
                       Assert.Equal(2D, f.NUD_b1.Value)
                       Assert.Equal("防御珠【1】", f.B_b6.Text)
                       Assert.Equal("攻击", f.B_S1.Text)
                       Assert.Equal(3D, f.NUD_S1.Value)
                       Assert.Equal("10 攻击力UP【小】", Totals(f)("攻击"))

                       f.T_name.Text = "改过的配方"
                       f.保存ToolStripMenuItem.PerformClick()
                       ' Field 1 of the file holds the set name. Save writes back to the path it
                       ' already has without asking.
                       Assert.Equal("改过的配方", IO.File.ReadAllText(file).Split("|"c)(1))
                   End Using
               End Sub)
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Sub M8_ATalismanValueOverTheSkillsCapIsSavedAndLoadedAtTheCap()
        Dim dir As String = TempFolder()
        Dim file As String = Path.Combine(dir, "上限配方.mt")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       ' NUD_S1 is set to 10 before 攻击 is placed. After the save and reload it
                       ' holds 7, the cap that 攻击 also reached in the talisman test.
                       f.NUD_S1.Value = 10
                       f.T_stone.Text = "gj"
                       Ui.CallPrivate(f, "B_S1_MouseUp", f.B_S1, Ui.Mouse(MouseButtons.Left))
                       boxes.FileName = file
                       f.另存为ToolStripMenuItem.PerformClick()
                       f.读取ToolStripMenuItem.PerformClick()
                       Assert.True(boxes.Has("配方读取完毕。"))
                       Assert.Equal(7D, f.NUD_S1.Value)
                       Assert.Equal("7 ", Totals(f)("攻击"))
                   End Using
               End Sub)
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Sub M8_AFileGivenOnTheCommandLineOpensAtStart()
        Dim dir As String = TempFolder()
        Dim file As String = Path.Combine(dir, "命令行配方.mt")
        ' The file has 24 fields, the layout without jewels 6 and 7.
        IO.File.WriteAllText(file, "头|命令行配方|猎人||说明|1|0|0|0|0|0|1|0|1|0|1|0|1|0|1|0|0|0|0")
        ' The program runs under mono from the test folder with the file as its one argument.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", "MHOTOOL.exe """ & file & """") With {.WorkingDirectory = Folder, .UseShellExecute = False})
        Try
            Dim windows As String = ""
            Dim until As Date = Now.AddSeconds(40)
            ' Every half second, for up to 40 seconds, the X window tree is listed until it shows
            ' a window named "提醒" and a title containing the file name.
            Do While Now < until And Not (windows.Contains("""提醒""") And windows.Contains("命令行配方.mt - "))
                Threading.Thread.Sleep(500)
                Dim lister As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                windows = lister.StandardOutput.ReadToEnd()
                lister.WaitForExit()
            Loop
            Assert.Contains("""提醒""", windows)
            Assert.Contains("命令行配方.mt - ", windows)
        Finally
            ' The program is killed and the folder deleted even when a window never appeared.
            program.Kill()
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Sub LoadingAMissingRecipeFileSaysSoAndKeepsTheSet()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       BuildSet(f)
                       ' Only the growth of this count is checked, since messages may already
                       ' exist before the call.
                       Dim missing = Function() boxes.Texts.Where(Function(t) t.Contains("未找到配方文件，请确认文件是否存在。")).Count()
                       ' The test host's own arguments already reach Load as a file name, so count from here.
                       Dim before As Integer = missing()
                       f.loadFormula(Path.Combine(Folder, "没有这个配方.mt"))
                       ' A missing file gives exactly one message and leaves the built set and its
                       ' name untouched.
                       Assert.Equal(before + 1, missing())
                       Assert.Equal("河狸远头盔", f.DGV_equip(1, 0).Value)
                       Assert.Equal("测试配方", f.T_name.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub TheRecipeFileKeepsItsFieldOrderAndOlderFilesWithoutJewelsSixAndSevenLoad()
        Dim dir As String = TempFolder()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       BuildSet(f)
                       Dim fields As String() = f.saveData().Split("|"c)
                       ' saveData yields 28 fields. Fields 1 to 4 are texts and 5 to 9 hold the
                       ' piece ids per part (head 1, chest 8). Fields 10 to 19 are id/count pairs
                       ' for jewels 1 to 5, fields 20 to 23 are talisman skill/value pairs, and
                       ' fields 24 to 27 are pairs for jewels 6 and 7.
                       Assert.Equal(28, fields.Length)
                       Assert.Equal({"测试配方", "猎人", "", "说明"}, fields.Skip(1).Take(4).ToArray())
                       Assert.Equal({"1", "8", "0", "0", "0"}, fields.Skip(5).Take(5).ToArray())
                       Assert.Equal({"1", "2", "0", "0"}, fields.Skip(10).Take(4).ToArray())
                       Assert.Equal({"1", "3", "0", "0"}, fields.Skip(20).Take(4).ToArray())
                       Assert.Equal({"5", "1", "0", "0"}, fields.Skip(24).Take(4).ToArray())

                       Dim older As String = Path.Combine(dir, "旧配方.mt")
                       ' The first 24 fields make a file in the older layout. Loading it still
                       ' restores jewel 1 and the talisman, and jewel 6 stays empty.
                       IO.File.WriteAllText(older, String.Join("|", fields.Take(24)))
                       f.loadFormula(older)
                       Assert.Equal("攻击珠【1】", f.B_b1.Text)
                       Assert.Equal("", f.B_b6.Text)
                       Assert.Equal("攻击", f.B_S1.Text)
                   End Using
               End Sub)
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Sub M10_MenusOpenTheLookupsKeepTheWindowOnTopAssociateAndExit()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       Dim forms = mhoTool.My.MyProject.Forms
                       f.武器查询ToolStripMenuItem.PerformClick()
                       Assert.True(forms.weapon.Visible)
                       ' Select pairs each menu item with its index, which must equal the search
                       ' tab it opens.
                       For Each item In {f.素材查询ToolStripMenuItem, f.护石上限查询ToolStripMenuItem, f.怪物肉质查询ToolStripMenuItem}.Select(Function(m, i) New With {m, i})
                           item.m.PerformClick()
                           Assert.True(forms.F_search.Visible)
                           Assert.Equal(item.i, forms.F_search.TabControl1.SelectedIndex)
                       Next
                       Ui.CallPrivate(f, "自动装配器ToolStripMenuItem_MouseUp", f.自动装配器ToolStripMenuItem, Ui.Mouse(MouseButtons.Right))
                       Assert.True(forms.F_auto.Visible)
                       f.关于ToolStripMenuItem.PerformClick()
                       Assert.True(forms.about.Visible)

                       ' One item sets TopMost and the other clears it and stays unchecked.
                       f.窗口始终在最前面ToolStripMenuItem.PerformClick()
                       Assert.True(f.TopMost)
                       f.窗口始终在最前面ToolStripMenuItem1.PerformClick()
                       Assert.False(f.TopMost)
                       Assert.False(f.窗口始终在最前面ToolStripMenuItem1.Checked)

                       f.关联配方文件ToolStripMenuItem.PerformClick()
                       Assert.True(boxes.Has("关联成功。"))
                       ' Associating writes "mhotool" as the default value of the .mt key under
                       ' ClassesRoot.
                       Assert.Equal("mhotool", Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(".mt").GetValue(""))

                       f.退出ToolStripMenuItem.PerformClick()
                       ' Exit must close or hide the window.
                       Assert.True(Ui.WaitFor(Function() f.IsDisposed OrElse Not f.Visible))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M10_HelpOpensTheTwoTextsThatShipBesideTheExe()
        For Each name In {"使用环境和使用方法.txt", "更新日志.txt"}
            Assert.NotEmpty(IO.File.ReadAllText(Path.Combine(Folder, name)))
        Next
        Assert.Contains("V1.0.0.0", IO.File.ReadAllText(Path.Combine(Folder, "更新日志.txt")))
        ' The test host's own folder is Application.StartupPath here, and it holds neither text, so
        ' each menu item reports the file that it tried to open.
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       f.使用说明ToolStripMenuItem.PerformClick()
                       f.更新履历ToolStripMenuItem.PerformClick()
                       Assert.True(boxes.Has(Application.StartupPath & "\使用环境和使用方法.txt]"))
                       Assert.True(boxes.Has(Application.StartupPath & "\更新日志.txt]"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub GetSPFStepsTotalsToFivesAndDropsTotalsUnderTen()
        Ui.Run(Sub()
                   Dim f As New mt()
                   ' 13 and 19 become 10 and 15, and -12 becomes -10: the total is cut toward zero
                   ' to a multiple of 5. Totals from -9 to 9 give 0.
                   Assert.Equal({10L, 15L, -10L, 0L, 0L, 0L}, {13L, 19L, -12L, -7L, 9L, -9L}.Select(Function(total) f.getSPF(total)).ToArray())
               End Sub)
    End Sub

    <Fact>
    Sub GetValueAddsTheWantedSkillsAndTheBestSlotOnce()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       PickSkill(f, 1, 1)
                       PickSkill(f, 2, 3)
                       ' 怪鸟远头盔: 攻击+2, 体力+3 and no slot.
                       Assert.Equal(5.0!, f.getValue(f.ES1(3)))
                       ' 野猪远头盔: 攻击+3, 体力+2 and three slots, each skill's v3/v1 is 5: counted once.
                       Assert.Equal(10.0!, f.getValue(f.ES1(2)))
                       PickSkill(f, 3, 5)
                       ' Ticking a third skill takes the same piece from 10 to 8, so a piece's
                       ' value depends on the whole set of ticked skills.
                       Assert.Equal(8.0!, f.getValue(f.ES1(2)))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub CheckBallFitsJewelsByLevelAndBySize()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       PickSkill(f, 1, 1)
                       PickPiece(f, 1, 1)
                       PickPiece(f, 2, 0)
                       ' Pieces with two slots and one slot: room for three, but no level-3 slot.
                       f.CB_ball.SelectedValue = CShort(4)
                       Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b1, Ui.Mouse(MouseButtons.Left))
                       ' With jewel 4 in slot 1, checkBall fails and the group turns red.
                       Assert.False(f.checkBall())
                       Assert.Equal(Color.Red, f.GB_ball.ForeColor)
                       ' Jewel 2 replaces jewel 4, and jewel 1 goes into slot 2; this fits and the
                       ' colour returns to black.
                       f.CB_ball.SelectedValue = CShort(2)
                       Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b1, Ui.Mouse(MouseButtons.Left))
                       f.CB_ball.SelectedValue = CShort(1)
                       Ui.CallPrivate(f, "B_b1_MouseUp", f.B_b2, Ui.Mouse(MouseButtons.Left))
                       Assert.True(f.checkBall())
                       Assert.Equal(Color.Black, f.GB_ball.ForeColor)
                       ' A count of 2 for jewel 1 no longer fits, until a third piece from leg row
                       ' 2 adds room.
                       f.NUD_b2.Value = 2
                       Assert.False(f.checkBall())
                       PickPiece(f, 3, 2)
                       Assert.True(f.checkBall())
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub TheSkillFilterJoinsTickedSkillsByUnionOrIntersection()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = Start()
                       PickSkill(f, 1, 2)
                       PickSkill(f, 2, 4)
                       ' The two ticked skills are joined as a union, giving three heads. RB_jj
                       ' gives their intersection, which is empty.
                       Assert.Equal({"河狸远头盔", "速龙远头盔", "铁甲远头盔"}, Names(f.ES1))
                       f.RB_jj.Checked = True
                       Assert.Empty(Names(f.ES1))
                       ' Unticking a box drops that skill from the join. With nothing ticked the
                       ' list is empty, and h* matches no name either.
                       f.CB_skill1.Checked = False
                       Assert.Equal({"河狸远头盔", "铁甲远头盔"}, Names(f.ES1))
                       f.CB_skill2.Checked = False
                       Assert.Empty(Names(f.ES1))
                       f.CB_equipName.Checked = True
                       f.T_equipName.Text = "h*"
                       Assert.Empty(Names(f.ES1))
                   End Using
               End Sub)
    End Sub
End Class
