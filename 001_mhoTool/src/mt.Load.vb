' On load, the form quits if the data file is missing next to the executable, derives update file
' paths, and fills the dataset tables. It maps numbered designer controls into arrays and seeds
' the equipment and material grids with five slot rows. It then optionally loads a formula file
' passed on the command line and calls dlUpfile. changeEquip writes the selected item for slot a
' into row a-1 of both grids, colouring matched skills and locked materials, and then recounts
' skills.
Imports System.IO
Imports System.Data.OleDb
Imports System.Xml

Partial Public Class mt

    Private Sub mt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The check runs before any table adapter fills, so nothing touches the database when the
        ' file is absent.
        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\mhot.db") Then
            MsgBox("未找到数据文件 mhot.db，请确认文件是否存在。请将解压包完全解压后再执行本程序。", MsgBoxStyle.OkOnly, "读取数据错误")
            Application.Exit()
            Exit Sub
        End If

        '防止程序在启动时显示的界面未刷新完我们直接关闭程序
        Visible = False
        ' maindir ends with a backslash, but dlUrl is joined straight to the file name, so the
        ' setting must already end with its own separator.
        Dim maindir As String = My.Application.Info.DirectoryPath + "\"
        dlUrl = My.Settings.dlUrl
        XmlFileName = "updata_MHOTOOL.xml"
        XmlFileUrl = dlUrl + XmlFileName
        XmlFilePath = maindir + XmlFileName
        upFileName = "MHOTOOL_Updater.exe"
        upFilePath = maindir + upFileName
        unzipFilePath = maindir + "mtUnzip.exe"

        L_title.Text = "MHOTOOL " + Application.ProductVersion
        WeaponTableAdapter.Fill(MhotDataSet.weapon)
        MaterialTableAdapter.Fill(MhotDataSet.material)
        CTA.Fill(MhotDataSet.sCap)
        BTA.Fill(MhotDataSet.ball)


        STA1.Fill(MhotDataSet.skill)

        STA3.Fill(MhotDataSet.skill)


        ETA1.Fill(MhotDataSet.equip)

        ETA2.Fill(MhotDataSet.equip)
        ETA3.Fill(MhotDataSet.equip)
        ETA4.Fill(MhotDataSet.equip)
        ETA4.Fill(MhotDataSet.equip)
        ' These arrays are used from index 1, so slot number a matches the control suffix, and
        ' index 0 stays unset.
        B_S(1) = B_S1 : B_S(2) = B_S2
        NUD_S(1) = NUD_S1 : NUD_S(2) = NUD_S2

        sbs(1) = SBS1 : sbs(2) = SBS2 : sbs(3) = SBS3 : sbs(4) = SBS4
        CB_skill(1) = CB_skill1 : CB_skill(2) = CB_skill2 : CB_skill(3) = CB_skill3 : CB_skill(4) = CB_skill4
        CB_S(1) = CB_S1 : CB_S(2) = CB_S2 : CB_S(3) = CB_S3 : CB_S(4) = CB_S4


        ES(1) = ES1 : ES(2) = ES2 : ES(3) = ES3 : ES(4) = ES4 : ES(5) = ES5

        DGV_E(1) = DGV_E1 : DGV_E(2) = DGV_E2 : DGV_E(3) = DGV_E3 : DGV_E(4) = DGV_E4 : DGV_E(5) = DGV_E5
        bb(1) = B_b1 : bb(2) = B_b2 : bb(3) = B_b3 : bb(4) = B_b4 : bb(5) = B_b5 : bb(6) = B_b6 : bb(7) = B_b7
        nb(1) = NUD_b1 : nb(2) = NUD_b2 : nb(3) = NUD_b3 : nb(4) = NUD_b4 : nb(5) = NUD_b5 : nb(6) = NUD_b6 : nb(7) = NUD_b7



        ' Grid row i holds slot i+1, which is why changeEquip writes to row a-1; partName must
        ' supply indexes 0 to 4.
        For i As Integer = 0 To 4 '导入字段
            DGV_equip.Rows.Add() : DGV_cl.Rows.Add()
            DGV_equip(0, i).Value = partName(i)
            DGV_cl(0, i).Value = partName(i)
        Next
        DGV_equip.ClearSelection()
        DGV_sCap.ClearSelection()
        DGV_cl.ClearSelection()
        changeSkill()
        ' start becomes True only after controls are mapped and grid rows exist, just before
        ' setValue runs for slots 1 to 5.
        start = True
        For i As Integer = 1 To 5 : setValue(i) : Next
        getSkillCount()

        fTitle = Application.ProductName + " V" + Application.ProductVersion + "　Design：Dranelor　QQ群：100000 / 100000001"
        CreateDirectory(formulaPath)

        Me.Text = fTitle

        setTitle()
        Dim args() As String
        args = System.Environment.GetCommandLineArgs()
        ' args(0) is the executable itself, so a second element is treated as a formula file path
        ' and resolved to a full path first.
        If args.Length > 1 Then
            Dim file As New System.IO.FileInfo(args(1))
            loadFormula(file.FullName)

        End If
        ' The form is shown only after any formula has loaded, and the update download is started
        ' last.
        Visible = True
        dlUpfile()
    End Sub

    '为每个装备格子写装备数据
    Sub changeEquip(ByVal a As Int16)
        ' b is read before the Count check but only used when the source has rows.
        Dim b = ES(a).Current
        If ES(a).Count > 0 Then

            For i As Integer = 1 To 5 '判定是否相同类型的装备
                If Not i = a And equip(i) > 0 Then
                    Dim penDisName = Strings.Left(DGV_equip(0, i - 1).Value, 1)
                    If b.row("dis") <> penDisName Then '不是同类型的装备,直接忽略
                        If MsgBox("您选择的防具职业和防具表里其他防具的职业不同，确定要添加吗？", MsgBoxStyle.YesNo, "警告") = MsgBoxResult.No Then
                            Exit Sub
                        Else
                            Exit For
                        End If

                    End If
                End If
            Next

            equip(a) = b.row("id")

            DGV_equip(0, a - 1).Value = b.row("dis") & "-" & b.row("part")

            DGV_equip(1, a - 1).Value = b.row("name")

            For i As Integer = 1 To 5
                DGV_equip(i + 1, a - 1).Value = b.row("s" & i) & " " & b.row("n" & i)
                If Not IsDBNull(b.row("s" & i)) Then
                    ' And binds tighter than Or, so each test pairs a selector's text with its
                    ' checkbox. Null skills leave the cell's previous colour.
                    If CB_S1.Text = b.row("s" & i) And CB_skill1.Checked Or CB_S2.Text = b.row("s" & i) And CB_skill2.Checked Or CB_S3.Text = b.row("s" & i) And CB_skill3.Checked Or CB_S4.Text = b.row("s" & i) And CB_skill4.Checked Then
                        DGV_equip.Rows(a - 1).Cells(i + 1).Style.ForeColor = Color.Blue
                    Else
                        DGV_equip.Rows(a - 1).Cells(i + 1).Style.ForeColor = Color.Black
                    End If
                End If
            Next
            DGV_equip(7, a - 1).Value = b.row("hole")
            DGV_equip(8, a - 1).Value = getValue(b)
            ' Material name and count sit at ordinals 19+2i and 20+2i, with the ID at 31+i. For
            ' i=2 this reads columns 23 and 24 and ID 33 into grid column 3.
            For i As Integer = 0 To 5
                If Not IsDBNull(b.row(19 + i * 2)) Then
                    DGV_cl(i + 1, a - 1).Value = b.row(19 + i * 2) & "*" & b.row(20 + i * 2)
                    Dim mitemID = b.row(31 + i)
                    ' The filter narrows BS_M to one material so its lock flag decides red text;
                    ' it stays applied after the loop.
                    BS_M.Filter = "ID=" & mitemID
                    If BS_M.Current.row("lock") = True Then
                        DGV_cl.Rows(a - 1).Cells(i + 1).Style.ForeColor = Color.Red
                    Else
                        DGV_cl.Rows(a - 1).Cells(i + 1).Style.ForeColor = Color.Black
                    End If
                Else
                    DGV_cl(i + 1, a - 1).Value = ""
                End If
            Next
            getSkillCount()
        End If
    End Sub
End Class
