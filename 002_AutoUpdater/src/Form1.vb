Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Net
Imports System.IO
Imports System.Xml
Imports System.Security.Cryptography

Public Class Form1

    ''' <summary>
    ''' 关闭正在运行的进程
    ''' </summary>
    ''' <param name="n">进程名</param>
    ''' <remarks></remarks>
    Public Sub killProcess(ByVal n As String)
        ' Kills every running process whose name matches n, so the target program no longer holds
        ' its executable while the update runs.
        For Each p As Process In Process.GetProcessesByName(n)
            p.Kill()
        Next
    End Sub

    Dim processName As String
    Dim AppPath As String
    Dim XmlFileName As String
    Dim XmlFilePath As String
    Dim XmlFileUrl As String
    Dim exeFileName As String
    Dim exeFilePath As String

    Dim unzipFileName As String
    Dim unzipFilePath As String
    Dim unzipFileUrl As String
    Dim unzipFileMD5 As String

    Dim UpDateXml As XmlDocument = New XmlDocument
    Dim dlUrl As String
    Dim verNow As String
    Dim verNew As String
    Dim isNewVer As Boolean
    ''' <summary>
    ''' Makes DoUpDate a toggle: true while the update package is downloading, so the next call
    ''' cancels instead of starting again.
    ''' </summary>
    Dim isBusy As Boolean '判定下载状态
    ''' <summary>
    ''' Records which download is in flight: 1 for the version XML, 2 for the update package;
    ''' webClient_DownloadFileCompleted branches on this value.
    ''' </summary>
    Dim dlStart As Long

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & "  V" & Application.ProductVersion & " QQ群：123456789"
        processName = "MHOTOOL"  '需自动更新的程序进程名
        AppPath = My.Application.Info.DirectoryPath & "\"
        dlUrl = My.Settings.dlUrl
        XmlFileName = "updata_MHOTOOL.xml"
        XmlFileUrl = dlUrl & XmlFileName
        XmlFilePath = AppPath & XmlFileName

        exeFileName = "MHOTOOL.exe"
        exeFilePath = AppPath & exeFileName

        unzipFileName = "mtUnzip.exe"
        unzipFilePath = AppPath & unzipFileName

        ' Fallback version for when the executable is missing or empty (FileTrue is false for
        ' zero-length files), so Version.Parse in checkVer still gets a valid string.
        verNow = "1.0.0.0"  '获取当前版本号
        If FileTrue(exeFilePath) Then
            Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(exeFilePath)
            verNow = fvi.FileVersion
        End If
        killProcess(processName)    '关闭进程
        dlStart = 1 '更新标记 
        ' Removes any stale XML so that checkVer only finds the freshly downloaded copy.
        File.Delete(XmlFilePath)
        ' Returns at once; the work continues in webClient_DownloadFileCompleted, which calls
        ' checkVer because dlStart is 1.
        downloadFile(XmlFileUrl, XmlFilePath)
    End Sub

    Public Sub checkVer()  '检查新版本
        If Not FileTrue(XmlFilePath) Then
            MsgBox("未找到更新配置文件，请重试。")
            Application.Exit()
            Exit Sub
        End If

        Try
            UpDateXml.Load(XmlFilePath)
            ' Version, smUnzip and MD5zip are required: if a node is absent, Item(0) is Nothing,
            ' and the resulting exception is shown by the outer Catch.
            verNew = UpDateXml.SelectNodes("/Xml/Version").Item(0).InnerText '获取最新版本号
            unzipFileUrl = dlUrl & UpDateXml.SelectNodes("/Xml/smUnzip").Item(0).InnerText '获取文件下载地址
            unzipFileMD5 = UpDateXml.SelectNodes("/Xml/MD5zip").Item(0).InnerText '获取文件MD5值

            Dim updateCon As String = ""
            ' Con is optional; if it is absent, the update notes stay empty.
            Try
                updateCon = UpDateXml.SelectNodes("/Xml/Con").Item(0).InnerText
            Catch ex As Exception

            End Try
            File.Delete(XmlFilePath)  '无论失败成功，都会删除文件

            If Version.Parse(verNew) <= Version.Parse(verNow) Then
                Dim cs As MsgBoxResult
                cs = MsgBox("当前版本'" & verNow & "'已经是最新版,无需更新。请点确认启动程序，或点取消返回。", MsgBoxStyle.OkCancel)
                If cs = MsgBoxResult.Ok Then
                    Startexe()
                End If
                downloadButton.Text = "启动"
                isNewVer = True
                B_over.Enabled = True
            Else
                upInfo("检测到有新的版本：" & verNew & "。" & vbCrLf & "更新内容：" & vbCrLf & updateCon)
                Dim argv() As String = Environment.GetCommandLineArgs
                ' Any command-line argument starts the download without a click.
                If argv.Length > 1 Then  '自动下载更新
                    DoUpDate()
                End If
            End If
            downloadButton.Enabled = True '无论如何都允许下载
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Public Sub downloadFile(ByVal uri As String, ByVal fileName As String) '下载文件
        downloadProgressBar.Value = 0  '初始化进度条
        webClient.DownloadFileAsync(New System.Uri(uri), fileName) '下载文件到目录
    End Sub

    Public Sub DoUpDate()  '通知更新
        If isBusy Then
            ' Stops the package download; dlStart stays 2, so the completion handler still runs
            ' with it set.
            webClient.CancelAsync() '取消下载
            isBusy = False
            downloadButton.Text = "更新"
        Else
            Try
                File.Delete(unzipFilePath) '先删除下载目录下是否有mtUnzip.exe，有则删除
                downloadFile(unzipFileUrl, unzipFilePath) '下载文件到目录
                downloadButton.Text = "停止"
                isBusy = True
                ' Sends the next completed download to unzip instead of checkVer.
                dlStart = 2
            Catch ex As System.UriFormatException
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Public Sub unzip() '解压文件
        If Not File.Exists(unzipFilePath) Then
            upInfo("更新文件未找到，请重试")
            downloadButton.Text = "更新"
            Return
        End If

        ' FileToMD5 yields uppercase hex, and <> compares case-sensitively, so MD5zip in the XML
        ' must be written in uppercase to match.
        If FileToMD5(unzipFilePath) <> unzipFileMD5 Then
            upInfo("更新文件验证错误，请重新下载或者联系开发者。")
            downloadButton.Text = "更新"
        Else
            ' Runs the verified downloaded executable, then closes this updater.
            Process.Start(unzipFilePath)
            Application.Exit()
        End If
    End Sub

    Private Sub downloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloadButton.Click
        ' The button caption doubles as state: checkVer sets "启动" only when no newer version
        ' exists.
        If downloadButton.Text = "启动" Then
            Startexe()
        Else
            DoUpDate()
        End If
    End Sub

    Private Sub webClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles webClient.DownloadFileCompleted
        ' Cleared before branching, so a failed check or failed verification lets the next
        ' DoUpDate start a fresh download.
        isBusy = False
        If e.Error Is Nothing Then
            If dlStart = 1 Then
                checkVer()
            Else
                unzip()
            End If
        Else
            MessageBox.Show("下载失败: " + e.Error.Message)
            ' Any download error, for the XML or the package, shows the message and ends the
            ' updater.
            Application.Exit()
        End If
    End Sub

    Private Sub webClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles webClient.DownloadProgressChanged
        downloadProgressBar.Value = e.ProgressPercentage
    End Sub

    Public Sub upInfo(ByVal str As String) '提示信息
        TB_info.Text &= vbCrLf & str '添加提示信息
        TB_info.Focus()  '光标
        ' Puts the caret after the last character so that ScrollToCaret shows the newest line.
        TB_info.SelectionStart = TB_info.TextLength '设置文本的选中文本（从头部开始）指定为文本长度
        TB_info.SelectionLength = 0  '指定文本的选中文本中的字符数设置为0
        TB_info.ScrollToCaret()     '滚动到控件中的插入符号位置
    End Sub

    ''' <summary>
    ''' 【操作】判断文件是否存在，同时只能判断文件
    ''' </summary>
    ''' <param name="str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileTrue(ByVal str As String) As Boolean
        Try
            If System.IO.File.Exists(str) Then
                Dim file As FileInfo = New FileInfo(str)
                ' A zero-length file is reported as absent, so an empty download is handled like a
                ' missing one.
                If file.Length <= 0 Then
                    FileTrue = False
                Else
                    FileTrue = True
                End If
                file = Nothing
                Exit Try
            End If
            FileTrue = False
        Catch ex As ApplicationException
            FileTrue = False
        End Try
        GC.Collect() '强制回收
    End Function

    Private Sub B_over_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_over.Click
        ' Enabled only after the installed version was found current, letting the user download
        ' and reinstall the package anyway.
        DoUpDate()
    End Sub

    Private Sub Startexe() '启动程序
        Try
            Process.Start(exeFilePath)
        Catch ex As Exception
            MessageBox.Show("无法启动,需手动启动[" & exeFilePath & "]软件!")
        End Try
        ' Exits whether or not the start succeeded; on failure the message gives the path for a
        ' manual start.
        Application.Exit()
    End Sub

    Function FileToMD5(ByVal Path As String) As String '判断文件md5
        Dim fs As New FileStream(Path, FileMode.Open, FileAccess.Read)
        Dim md5 As New MD5CryptoServiceProvider
        Dim result As Byte() = md5.ComputeHash(fs)
        fs.Close()
        Dim MD5_str As String = ""
        For i As Integer = 0 To result.Length - 1
            ' Hex gives no leading zero, so a byte of 10 becomes "A" and is padded to "0A". Each
            ' byte then yields exactly two characters, making a 32-character string.
            If Hex(result(i)).Length = 1 Then
                MD5_str &= "0" & Hex(result(i))
            Else
                MD5_str &= Hex(result(i))
            End If
        Next
        Return MD5_str
    End Function

End Class
