' Sets up the equipment planner window and keeps its equipment grid in step with five equipment
' binding sources. On load it fills the data set tables, puts the binding sources, buttons and
' numeric controls into arrays indexed 1 to 5, and adds one grid row per slot. It then refreshes
' skills and counts and sets the window title. changeEquip copies the current record of slot a's
' binding source into grid row a-1, stores its id, and recounts skills.
Partial Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CTA.Fill(Me.MhotDataSet.sCap)
        Me.BTA.Fill(Me.MhotDataSet.ball)
        Me.STA1.Fill(Me.MhotDataSet.skill)
        Me.STA3.Fill(Me.MhotDataSet.skill)
        Me.ETA1.Fill(Me.MhotDataSet.equip)
        Me.ETA2.Fill(Me.MhotDataSet.equip)
        Me.ETA3.Fill(Me.MhotDataSet.equip)
        Me.ETA4.Fill(Me.MhotDataSet.equip)
        Me.ETA4.Fill(Me.MhotDataSet.equip)


        ' Index 0 of ES, bb and nb stays unused, so slot numbers 1 to 5 index these arrays
        ' directly.
        ES(1) = ES1
        ES(2) = ES2
        ES(3) = ES3
        ES(4) = ES4
        ES(5) = ES5

        bb(1) = B_b1
        bb(2) = B_b2
        bb(3) = B_b3
        bb(4) = B_b4
        bb(5) = B_b5

        nb(1) = NUD_b1
        nb(2) = NUD_b2
        nb(3) = NUD_b3
        nb(4) = NUD_b4
        nb(5) = NUD_b5

        ' changeEquip writes slot a into row a-1, so these five rows must exist before it runs.
        For r As Integer = 1 To 5
            DGV_equip.Rows.Add()
        Next

        DGV_equip(0, 0).Value = "头"
        DGV_equip(0, 1).Value = "胸"
        DGV_equip(0, 2).Value = "腕"
        DGV_equip(0, 3).Value = "腰"
        DGV_equip(0, 4).Value = "腿"


        DGV_equip.ClearSelection()
        DGV_sCap.ClearSelection()

        CB_type.SelectedIndex = 0

        changeSkill()

        start = True

        getSkillCount()

        fTitle = Application.ProductName + " V" + Application.ProductVersion + "　Design：Author　QQ群：100000000"

        CreateDirectory(formulaPath)

        Me.Text = fTitle
        setTitle()

    End Sub
    Public Sub changeEquip(ByVal a As Int16)
        Dim t As Object = ES(a).Current
        ' An empty binding source leaves the slot's stored id and grid row unchanged.
        If (ES(a).Count > 0) Then
            equip(a) = CLng(t.row("id"))
            DGV_equip(0, a - 1).Value = t.row("dis") & "-" & t.row("part")
            DGV_equip(1, a - 1).Value = t.row("name")
            For r As Integer = 1 To 5
                ' Columns 2 to 6 hold the skill pairs; for example r = 3 writes s3 and n3, joined
                ' by a space, into column 4.
                DGV_equip(r + 1, a - 1).Value = t.row("s" & r) & " " & t.row("n" & r)
            Next
            DGV_equip(7, a - 1).Value = t.row("hole")
            DGV_equip(8, a - 1).Value = getValue(t)
            getSkillCount()
        End If
    End Sub
End Class
