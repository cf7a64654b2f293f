Imports System.IO
Imports Microsoft.Win32
Imports System.Xml
Imports System.Threading.Tasks

Partial Public Class mt

    ''' <summary>
    ''' Creates every missing folder along a backslash-separated path and treats the last segment as
    ''' a file name, so it is never made a folder; for "C:\a\b\c.txt" it checks and creates "C:\",
    ''' "C:\a\" and "C:\a\b\" in turn. A path ending in "\" leaves an empty last segment, so all of
    ''' its folders are built. Nothing happens if a file already exists at the path.
    ''' </summary>
    Public Sub CreateDirectory(path As String)
        If Not File.Exists(path) Then
            Dim dirArray() As String = path.Split("\")
            Dim dirTemp As String = String.Empty
            Dim i As Integer = 0
            ' The upper bound of Length - 2 is what skips the final segment; each segment is
            ' trimmed before it is joined.
            For i = 0 To dirArray.Length - 2
                dirTemp = dirTemp & dirArray(i).Trim & "\"
                If System.IO.Directory.Exists(dirTemp) = False Then System.IO.Directory.CreateDirectory(dirTemp)

            Next i
        End If
    End Sub
    ''选择石数目完成
    Private Sub CB_stone_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles CB_stone.SelectedValueChanged
        ' SelectedValue is a 1-based position in SBS0, and 0 or less means nothing is chosen; a
        ' value of 3 reads SBS0(2) and shows its SMAX column.
        If CB_stone.SelectedValue > 0 Then
            L_stoneMAX.Text = "上限 " & SBS0(CB_stone.SelectedValue - 1).row("SMAX")
        Else
            L_stoneMAX.Text = ""
        End If

    End Sub
    ''选择珠完成
    Private Sub CB_ball_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles CB_ball.SelectedValueChanged
        If CB_ball.SelectedValue > 0 Then
            ' The same 1-based offset applies to BBS0: the selected value minus one picks the row
            ' whose columns fill the four labels.
            Dim row = BBS0(CB_ball.SelectedValue - 1)
            L_ballData.Text = "属性：" & row.row("s1") & "+" & row.row("d1")
            ' The second attribute is optional and is appended only when its d2 column is not
            ' DBNull.
            If Not IsDBNull(row.row("d2")) Then
                L_ballData.Text = L_ballData.Text & " " & row.row("s2") & "-" & row.row("d2")
            End If
            L_cl1.Text = row.row("cl") & "*" & row.row("clNUM")
            L_cl2.Text = row.row("yz")

            ' The coupon line appears only for a positive quan count; otherwise the label is
            ' emptied.
            If row.row("quan") > 0 Then
                L_cl3.Text = "高级技能珠素材券*" & row.row("quan")
            Else
                L_cl3.Text = ""
            End If
        Else
            ' All four labels are cleared so that details from the previous ball don't linger when
            ' the selection is removed.
            L_ballData.Text = ""
            L_cl1.Text = ""
            L_cl2.Text = ""
            L_cl3.Text = ""
        End If
    End Sub


    
    Private Sub 武器查询ToolStripMenuItem_Click(sender As Object, e As System.EventArgs)
        weapon.Visible = True
    End Sub

    Private Sub DGV_cl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGV_cl.MouseUp
        DGV_cl.ClearSelection()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled before the check, so the tick runs the update check only once.
        Timer1.Enabled = False
        '软件更新，延迟2秒再检测
        dlUpfile()
    End Sub

    ''下载并更新程序到主页面时使用
    Public Sub dlUpfile()
        ' dlStart = 1 tells webClient_DownloadFileCompleted that the next finished download is the
        ' version XML. The old XML is deleted first, so FileTrue in checkVer passes only for a
        ' freshly downloaded copy.
        dlStart = 1
        File.Delete(XmlFilePath)
        Task.Factory.StartNew(Sub()
                                  downloadFile(XmlFileUrl, XmlFilePath)
                              End Sub)
    End Sub

    Public Sub downloadFile(ByVal uri As String, ByVal fileName As String)
        ' DownloadFileAsync returns at once, and its result arrives later through the
        ' DownloadFileCompleted event handled below.
        webClient.DownloadFileAsync(New Uri(uri), fileName)
    End Sub

    Private Sub webClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles webClient.DownloadFileCompleted
        If e.Error Is Nothing Then
            ' In state 1 the XML has arrived, and checkVer may start the updater download. dlStart
            ' becomes 2 only after checkVer returns, and that download finishes asynchronously, so
            ' its completion is handled as the updater file.
            If dlStart = 1 Then
                checkVer()
                dlStart = 2
            ElseIf String.Equals(fileMD5(upFilePath), upFileMD5.Trim(), StringComparison.OrdinalIgnoreCase) Then
                checkVer2()
            Else
                Try
                    File.Delete(upFilePath)
                Catch ex As Exception
                End Try
                verInto = "[离线]"
                setTitle()
            End If
        Else
            ' Any download error, whether for the XML or for the updater, leaves the title marked
            ' offline.
            verInto = "[离线]"
            setTitle()
        End If
    End Sub

    ''' <summary>
    ''' Hashes the file's bytes and removes BitConverter's dashes, so "0A-1B-…" becomes "0A1B…" in
    ''' upper case. Any exception, such as a missing file, returns String.Empty instead of throwing.
    ''' </summary>
    Private Function fileMD5(ByVal path As String) As String
        Try
            Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
                Using fs As FileStream = File.OpenRead(path)
                    Return BitConverter.ToString(md5.ComputeHash(fs)).Replace("-", "")
                End Using
            End Using
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    '先检测版本信息，然后更新软件
    Public Sub checkVer()
        If FileTrue(XmlFilePath) = False Then
            verInto = "[离线]"
            '标题后面显示
            setTitle()
            Exit Sub
        End If
        Try
            Dim xml As New XmlDocument() '创建新实例xml
            ' With the resolver set to Nothing, loading fetches no external DTDs or entities.
            xml.XmlResolver = Nothing
            xml.Load(XmlFilePath)
            ' Each field is the first node at its path. A missing node makes Item(0) Nothing, and
            ' reading InnerText then throws into the Catch below, which marks the title offline.
            verNew = xml.SelectNodes("/Xml/Version").Item(0).InnerText
            upFileVerNew = xml.SelectNodes("/Xml/VerUp").Item(0).InnerText
            upFileMD5 = xml.SelectNodes("/Xml/MD5Up").Item(0).InnerText
            upFileUrl = dlUrl & xml.SelectNodes("/Xml/RunUp").Item(0).InnerText
            ' The XML is deleted once it has been read, so the next check must download it again.
            File.Delete(XmlFilePath)

            Dim verUpFile As String = "1.0.0.0"
            If FileTrue(upFilePath) Then
                Dim myVersion As FileVersionInfo = _
                   FileVersionInfo.GetVersionInfo(upFilePath)
                verUpFile = myVersion.FileVersion
            End If

            ''如果有新版
            If Version.Parse(verNew) > Version.Parse(Application.ProductVersion) Then
                isNewVer = True
            End If
            ''如果下载的升级文件有新版
            If Version.Parse(verUpFile) < Version.Parse(upFileVerNew) Then
                ''下载软件
                downloadFile(upFileUrl, upFilePath)
                ' Leaving before checkVer2 defers the update prompt until the updater has
                ' downloaded and passed the MD5 check in the completion handler.
                Exit Sub
            End If
            '标题后面显示
            checkVer2()
        Catch ex As Exception
            ' Malformed version text, such as an input that Version.Parse rejects, also ends here
            ' as offline.
            verInto = "[离线]"
            setTitle()
        End Try
    End Sub


    '检测有没有新版本
    Public Sub checkVer2()
        If isNewVer = True Then
            verInto = "[有新版]"
            setTitle()
            ' If the user confirms, the updater is launched with the argument "1". BeginInvoke
            ' queues closeForm on the form's thread, which matters because this can run from the
            ' download completion event.
            If MsgBox("检测到新版，是否马上关闭装配器进行更新？", MsgBoxStyle.OkCancel, "更新提示") = MsgBoxResult.Ok Then
                Process.Start(upFilePath, "1")
                Me.BeginInvoke(New myInvoke(AddressOf closeForm))
            End If
        Else
            verInto = "[最新版]"
            '标题后面显示
            setTitle()
        End If
    End Sub

    ''' <summary>
    ''' The delegate matches closeForm's parameterless signature so that it can be passed to
    ''' BeginInvoke.
    ''' </summary>
    Public Delegate Sub myInvoke()
    Private Sub closeForm()
        Me.Close()
    End Sub

    ''文件不存在 文件大小为0 返回错误
    Function FileTrue(ByVal str As String) As Boolean
        ' Returns True only for a file that exists and has a length above zero.
        Try
            If System.IO.File.Exists(str) Then
                Dim fi As New System.IO.FileInfo(str)

                '检查文件的大小   
                If fi.Length <= 0 Then '文件大小为0   
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Catch ex As ApplicationException '捕获异常   
            Return False
        End Try
    End Function


    
    Private Sub 关于ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        about.Show()
    End Sub

    Private Sub 自动装配器ToolStripMenuItem_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 自动装配器ToolStripMenuItem.MouseUp
        ' Only a right-click on this menu item opens the auto form.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            F_auto.Visible = True
        End If
    End Sub

    Private Sub 武器查询ToolStripMenuItem_Click_1(sender As Object, e As System.EventArgs) Handles 武器查询ToolStripMenuItem.Click
        weapon.Visible = True
    End Sub

    Private Sub 素材查询ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 素材查询ToolStripMenuItem.Click
        ' All three query menus open the same F_search form and differ only in the tab index they
        ' select: 0, 1 or 2.
        F_search.Visible = True
        F_search.TabControl1.SelectedIndex = 0
    End Sub

    Private Sub 护石上限查询ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 护石上限查询ToolStripMenuItem.Click
        F_search.Visible = True
        F_search.TabControl1.SelectedIndex = 1
    End Sub

    Private Sub T_weapon_LostFocus(sender As Object, e As System.EventArgs) Handles T_weapon.LostFocus
        ' The suggestion list is hidden only when focus has not moved into it, so clicking a
        ' suggestion still works.
        If LB_weapon.Focused = False Then LB_weapon.Visible = False
    End Sub

    Private Sub T_weapon_TextChanged(sender As Object, e As System.EventArgs) Handles T_weapon.TextChanged
        Dim filterText As String = F_auto.LikeText(T_weapon.Text)
        ' Builds a LIKE filter with a trailing %, so a row matches when either its name or its PY
        ' column starts with the processed text.
        BS_Weapon.Filter = "name like '" & filterText & "%' or PY like '" & filterText & "%'"
        LB_weapon.Visible = True
    End Sub

    Private Sub LB_weapon_Click(sender As Object, e As System.EventArgs) Handles LB_weapon.Click
        ' Setting the text fires TextChanged, which re-filters and shows the list again, so the
        ' list must be hidden after this line.
        T_weapon.Text = LB_weapon.Text
        LB_weapon.Visible = False
    End Sub

    Private Sub 关联配方文件ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 关联配方文件ToolStripMenuItem.Click
        If MsgBox("关联配方文件后，双击配方文件即可打开。确定关联吗？", MsgBoxStyle.OkCancel, "提示") <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        Try
            ' The command is the quoted exe path plus %1, so the shell passes the path of the
            ' double-clicked file as the argument.
            Dim exepath As String = """" & My.Application.Info.DirectoryPath & "\" & Process.GetCurrentProcess().ProcessName & ".exe" & """" & " %1"
            Dim regkey As RegistryKey, filekey As RegistryKey
            With Registry.ClassesRoot
                ' Maps the .mt extension to the "mhotool" class, whose shell\open\command runs
                ' this exe. Writing under HKEY_CLASSES_ROOT usually needs administrator rights,
                ' which is why the failure message asks for them.
                regkey = .CreateSubKey(".mt")
                regkey.SetValue("", "mhotool")
                regkey.Close()
                filekey = .CreateSubKey("mhotool\shell\open\command")
                filekey.SetValue("", exepath)
                filekey.Close()
            End With
            MsgBox("关联成功。", MsgBoxStyle.OkOnly, "提示")
        Catch ex As Exception
            MsgBox("关联失败。" & ex.Message & "请用管理员身份运行。如果还是失败请联系开发者。")
        End Try
    End Sub

    Private Sub 怪物肉质查询ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 怪物肉质查询ToolStripMenuItem.Click
        F_search.Visible = True
        F_search.TabControl1.SelectedIndex = 2
    End Sub



    Private Sub 窗口始终在最前面ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 窗口始终在最前面ToolStripMenuItem.Click
        If 窗口始终在最前面ToolStripMenuItem.Checked = True Then
            窗口始终在最前面ToolStripMenuItem.Checked = False
            Me.TopMost = False
        Else
            窗口始终在最前面ToolStripMenuItem.Checked = True
            Me.TopMost = True
        End If
    End Sub

    Private Sub 退出ToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles 退出ToolStripMenuItem1.Click
        Application.Exit()
    End Sub

    Private Sub 窗口始终在最前面ToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles 窗口始终在最前面ToolStripMenuItem1.Click
        ' Both menu items are flipped together from the first item's state, so the two stay in
        ' step with TopMost.
        If 窗口始终在最前面ToolStripMenuItem.Checked = True Then
            窗口始终在最前面ToolStripMenuItem.Checked = False
            窗口始终在最前面ToolStripMenuItem1.Checked = False
            Me.TopMost = False
        Else
            窗口始终在最前面ToolStripMenuItem.Checked = True
            窗口始终在最前面ToolStripMenuItem1.Checked = True
            Me.TopMost = True
        End If
    End Sub

    Private Sub DGV_cl_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_cl.CellMouseClick
        '获取鼠标所在的单元格所在的行
        Dim x As Integer = e.ColumnIndex
        Dim y As Integer = e.RowIndex
        ' Clicks on headers report an index of -1 and are ignored.
        If x < 0 Or y < 0 Then Exit Sub
        '判断单元格的值
        If DGV_cl(x, y).Value = "" Then Exit Sub
        Dim temp() As String = Split(DGV_cl(x, y).Value, "*")
        '显示素材查询界面
        F_search.Visible = True
        '弹出素材查询
        F_search.TabControl1.SelectedIndex = 0
        '选择素材名单选
        F_search.RB_materialName.Checked = True
        '素材名称填入素材名称
        F_search.T_materialName.Text = temp(0)
    End Sub

    Private Sub L_cl1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles L_cl1.LinkClicked
        If L_cl1.Text = "" Then Exit Sub
        F_search.Visible = True
        F_search.TabControl1.SelectedIndex = 0
        F_search.RB_materialName.Checked = True
        ' L_cl1 was filled as cl & "*" & clNUM, so splitting at "*" recovers the cl part.
        F_search.T_materialName.Text = Split(L_cl1.Text, "*")(0)
    End Sub

    Private Sub DGV_cl_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_cl.CellContentClick
        DGV_cl.ClearSelection()
    End Sub

    Private Sub DGV_E1_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_E1.CellMouseEnter, DGV_E5.CellMouseEnter, DGV_E4.CellMouseEnter, DGV_E3.CellMouseEnter, DGV_E2.CellMouseEnter
        '编辑悬浮显示信息
        '获取鼠标所在的单元格所在的行
        Dim x As Integer = e.ColumnIndex
        Dim y As Integer = e.RowIndex
        ' Header cells give a negative index and get no tooltip.
        If x < 0 Or y < 0 Then Exit Sub
        '悬浮显示
        sender.Item(x, y).ToolTipText = sender.Item(0, y).Value & " " & sender.Item(2, y).Value & sender.Item(7, y).Value & " " & sender.Item(3, y).Value & sender.Item(8, y).Value & " " & sender.Item(4, y).Value & sender.Item(9, y).Value & " " & sender.Item(5, y).Value & sender.Item(10, y).Value & " " & sender.Item(6, y).Value & sender.Item(11, y).Value & " 孔" & sender.Item(12, y).Value
    End Sub

    Private Sub DGV_E1_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_E1.CellMouseClick, DGV_E5.CellMouseClick, DGV_E4.CellMouseClick, DGV_E3.CellMouseClick, DGV_E2.CellMouseClick
        Dim x As Integer = e.ColumnIndex
        Dim y As Integer = e.RowIndex
        If x < 0 Or y < 0 Then Exit Sub
        ' Each grid's Tag holds its slot id, which tells changeEquip which grid was clicked.
        changeEquip(sender.Tag)
    End Sub


    Private Sub DGV_E1_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DGV_E1.DataBindingComplete, DGV_E5.DataBindingComplete, DGV_E4.DataBindingComplete, DGV_E3.DataBindingComplete, DGV_E2.DataBindingComplete
        ' The values are refilled after every rebinding, using the grid's Tag as its slot id.
        setValue(sender.Tag)
    End Sub

    Public Sub setValue(esID As Long)
        ' Does nothing until start is True or when ES(esID) is empty. Row i of the grid
        ' DGV_E(esID) gets getValue of ES(esID)(i) in column 1, so grid rows must line up with the
        ' list entries by index.
        If start = False Then Exit Sub
        If ES(esID).Count <= 0 Then Exit Sub
        For i As Integer = 0 To ES(esID).Count - 1
            DGV_E(esID)(1, i).Value = getValue(ES(esID)(i))
        Next
    End Sub

End Class
