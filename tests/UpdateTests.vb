Imports System.IO
Imports mhoTool

''' <summary>The update check of the main program (M9) and the updater (U1, U2), against the stand-in server.</summary>
Public Class UpdateTests

    ''' <summary>
    ''' The tests run against the built programs in the shared test folder, so any test that
    ''' replaces one of them moves or copies the built file aside first and puts it back in a
    ''' Finally block for the tests that follow.
    ''' </summary>
    Private Shared ReadOnly Folder As String = MainWindowTests.Folder
    ''' <summary>Programs started by the two programs inherit this folder, and record there that they ran.</summary>
    Private Shared ReadOnly Started As String = Environment.CurrentDirectory

    ''' <summary>
    ''' Three startups run in order: first before any Release exists, then against a release of the
    ''' built versions, then against a newer main program whose prompt is accepted, which closes the
    ''' form and starts the updater.
    ''' </summary>
    <Fact>
    Sub M9_TheTitleSaysOfflineLatestOrNewerAndTheUpdaterIsStartedWithOne()
        Dim updater As String = Path.Combine(Folder, "MHOTOOL_Updater.exe")
        ' No Release exists yet, so the dlUrl settings keep their stored values and the title is
        ' expected to end in the offline suffix.
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim f As mt = MainWindowTests.Start()
                       Assert.True(Ui.WaitFor(Function() f.Text.EndsWith(" - [离线]")))
                   End Using
               End Sub)
        ' Nothing for both versions copies the built programs into the release folder, so the
        ' server offers exactly the versions that are running.
        Using release As New Release(Nothing, Nothing)
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes()
                           Dim f As mt = MainWindowTests.Start()
                           Assert.True(Ui.WaitFor(Function() f.Text.EndsWith(" - [最新版]")))
                       End Using
                   End Sub)
        End Using
        ' The test host has the built updater loaded: it is moved aside, not written over, and an
        ' older updater of the recording kind stands beside the exe instead; 1.10 is newer than 1.9.
        File.Move(updater, updater & ".built")
        ' The recorder's Main writes its arguments, joined by spaces, to MHOTOOL_Updater.ran in
        ' its current directory, which is why the assertions below read that file from Started.
        Release.Recorder(Folder, "MHOTOOL_Updater", "1.9.0.0")
        Try
            Using release As New Release("1.1.0.0", "1.10.0.0")
                Ui.Run(Sub()
                           ' OK accepts the prompt, after which the downloaded updater must equal
                           ' the served one byte for byte and must have been started.
                           Using boxes As New MessageBoxes(DialogResult.OK)
                               Dim f As mt = MainWindowTests.Start()
                               Assert.True(Ui.WaitFor(Function() f.IsDisposed))
                               Assert.True(boxes.Has("检测到新版，是否马上关闭装配器进行更新？"))
                               Assert.Equal(File.ReadAllBytes(Path.Combine(release.Folder, "MHOTOOL_Updater.exe")), File.ReadAllBytes(updater))
                               Assert.True(Ui.WaitFor(Function() File.Exists(Path.Combine(Started, "MHOTOOL_Updater.ran"))))
                               ' Because the recorder joins arguments with spaces, exactly "1"
                               ' means the updater got a single argument, 1.
                               Assert.Equal("1", File.ReadAllText(Path.Combine(Started, "MHOTOOL_Updater.ran")))
                           End Using
                       End Sub)
            End Using
        Finally
            ' The file here is deleted first because File.Move throws when its destination already
            ' exists.
            File.Delete(updater)
            File.Move(updater & ".built", updater)
            ' Removing the record keeps a later run from passing on a stale .ran file.
            File.Delete(Path.Combine(Started, "MHOTOOL_Updater.ran"))
        End Try
    End Sub

    <Fact>
    Sub M9_ANewerVersionIsShownInTheTitleWhenTheUserWaits()
        Using release As New Release("1.1.0.0", Nothing)
            Ui.Run(Sub()
                       ' Cancel declines the prompt, so the form must stay open while its title
                       ' shows the newer-version suffix.
                       Using boxes As New MessageBoxes(DialogResult.Cancel)
                           Dim f As mt = MainWindowTests.Start()
                           Assert.True(Ui.WaitFor(Function() f.Text.EndsWith(" - [有新版]") AndAlso boxes.Has("检测到新版")))
                           Assert.False(f.IsDisposed)
                       End Using
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub M9_AnUpdaterWhoseMD5IsWrongIsDeletedAndTheTitleSaysOffline()
        Dim updater As String = Path.Combine(Folder, "MHOTOOL_Updater.exe")
        ' Overwrite is allowed so that a copy left behind by an earlier run does not stop this
        ' one; the Finally moves the copy back because the test expects the updater to be deleted.
        File.Copy(updater, updater & ".copy", True)
        Try
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes()
                           Dim f As mt = MainWindowTests.Start()
                           ' The result is not asserted; the wait only lets the startup check
                           ' finish before private fields are overwritten.
                           Ui.WaitFor(Function() f.Text.EndsWith(" - [离线]"))
                           ' As the updater download ends: the version file named another MD5.
                           Dim field = Sub(name As String, value As Object) GetType(mt).GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, value)
                           ' dlStart, upFileMD5 and verInto are set by name through reflection, so
                           ' renaming any of them in mt breaks this test at run time, not at
                           ' compile time.
                           field("dlStart", 2L)
                           field("upFileMD5", "00000000000000000000000000000000")
                           field("verInto", "")
                           ' The completion handler is called directly with no error and no
                           ' cancellation, as a finished download would raise it.
                           Ui.CallPrivate(f, "webClient_DownloadFileCompleted", f.webClient, New ComponentModel.AsyncCompletedEventArgs(Nothing, False, Nothing))
                           Assert.False(File.Exists(updater))
                           Assert.True(Ui.WaitFor(Function() f.Text.EndsWith(" - [离线]")))
                       End Using
                   End Sub)
        Finally
            File.Move(updater & ".copy", updater)
        End Try
    End Sub

    ''' <summary>
    ''' The form is returned after Show so the caller can poll its controls while its own version
    ''' check proceeds.
    ''' </summary>
    Private Shared Function StartUpdater() As AutoUpdater.Form1
        Dim u As New AutoUpdater.Form1()
        u.Show()
        Return u
    End Function

    <Fact>
    Sub U1_SameVersionOffersToStartTheMainProgram()
        Using release As New Release(Nothing, Nothing)
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes(DialogResult.Cancel)
                           Dim u As AutoUpdater.Form1 = StartUpdater()
                           Assert.True(Ui.WaitFor(Function() u.downloadButton.Text = "启动"))
                           Assert.True(boxes.Has("当前版本'1.0.0.0'已经是最新版"))
                           Assert.True(u.downloadButton.Enabled)
                           Assert.True(u.B_over.Enabled)
                       End Using
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub U1_ANewerVersionShowsWhatIsNewAndWithAnArgumentUpdatesAtOnce()
        ' An old log is removed first so the later wait can only succeed on a log this run
        ' produced.
        File.Delete(Path.Combine(Started, "mtUnzip.log"))
        Using release As New Release("1.10.0.0", Nothing)
            ' The main program beside the updater is 1.9.0.0 here, older than the server's 1.10.0.0.
            Dim main As String = Path.Combine(Folder, "MHOTOOL.exe")
            File.Move(main, main & ".built")
            Release.Recorder(Folder, "MHOTOOL", "1.9.0.0")
            Try
                Ui.Run(Sub()
                           Using boxes As New MessageBoxes()
                               Dim u As AutoUpdater.Form1 = StartUpdater()
                               ' The test host has arguments of its own, so the download starts at once.
                               Assert.True(Ui.WaitFor(Function() u.IsDisposed OrElse Not u.Visible))
                               Assert.Contains("检测到有新的版本：1.10.0.0。", u.TB_info.Text)
                               Assert.Contains("修正了配方读取", u.TB_info.Text)
                               Assert.True(Ui.WaitFor(Function() File.Exists(Path.Combine(Started, "mtUnzip.log"))))
                               ' This automatic path must not show any message box.
                               Assert.Empty(boxes.Texts)
                           End Using
                       End Sub)
            Finally
                ' The recorder is deleted before the built program returns, since File.Move will
                ' not overwrite.
                File.Delete(main)
                File.Move(main & ".built", main)
            End Try
        End Using
    End Sub

    <Fact>
    Sub U2_TheUpdateButtonDownloadsChecksRunsThePackageAndExits()
        File.Delete(Path.Combine(Started, "mtUnzip.log"))
        Using release As New Release(Nothing, Nothing)
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes(DialogResult.Cancel)
                           Dim u As AutoUpdater.Form1 = StartUpdater()
                           Assert.True(Ui.WaitFor(Function() u.B_over.Enabled))
                           u.B_over.PerformClick()
                           ' This is asserted immediately after the click, without waiting, so the
                           ' label must change inside the click handler itself.
                           Assert.Equal("停止", u.downloadButton.Text)
                           Assert.True(Ui.WaitFor(Function() u.IsDisposed OrElse Not u.Visible))
                           Assert.Equal(100, u.downloadProgressBar.Value)
                           ' The package served from the release folder and the copy downloaded
                           ' beside the programs must match byte for byte.
                           Assert.Equal(File.ReadAllBytes(release.Package), File.ReadAllBytes(Path.Combine(Folder, "mtUnzip.exe")))
                           Assert.True(Ui.WaitFor(Function() File.Exists(Path.Combine(Started, "mtUnzip.log"))))
                       End Using
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub U2_APackageThatChangedOnTheServerFailsItsMD5AndAMissingOneFailsTheDownload()
        File.Delete(Path.Combine(Started, "mtUnzip.log"))
        Using release As New Release(Nothing, Nothing)
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes(DialogResult.Cancel)
                           Dim u As AutoUpdater.Form1 = StartUpdater()
                           Assert.True(Ui.WaitFor(Function() u.B_over.Enabled))
                           ' Appending after the updater is ready changes the package's bytes on
                           ' the server, so the downloaded file fails the MD5 check.
                           File.AppendAllText(release.Package, "changed")
                           u.B_over.PerformClick()
                           Assert.True(Ui.WaitFor(Function() u.TB_info.Text.Contains("更新文件验证错误，请重新下载或者联系开发者。")))
                           ' After a failed check the button is back on its update label, so the
                           ' same button retries.
                           Assert.Equal("更新", u.downloadButton.Text)
                           Assert.False(File.Exists(Path.Combine(Started, "mtUnzip.log")))

                           ' With the package gone the server cannot serve it, so the retry must
                           ' show the download-failed box and the updater then closes.
                           File.Delete(release.Package)
                           u.downloadButton.PerformClick()
                           Assert.True(Ui.WaitFor(Function() boxes.Has("下载失败")))
                           Assert.True(Ui.WaitFor(Function() u.IsDisposed OrElse Not u.Visible))
                       End Using
                   End Sub)
        End Using
    End Sub
End Class
