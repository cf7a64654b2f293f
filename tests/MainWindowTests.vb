Imports System.IO
Imports mhoTool
Imports Mono.Data.Sqlite

''' <summary>The jobs of the main window, on the rows of mhot.db, through mt as the program makes it.</summary>
Public Class MainWindowTests

    Friend Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Shows the main window as the program's start does; its Load fills the tables.</summary>
    Friend Shared Function Start() As mt
        Dim f As New mt()
        f.Show()
        Return f
    End Function

    Friend Shared Function RowsInDatabase(ByVal table As String) As Long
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
                       For Each table As DataTable In {f.MhotDataSet.weapon, f.MhotDataSet.material, f.MhotDataSet.sCap, f.MhotDataSet.ball, f.MhotDataSet.skill, f.MhotDataSet.equip}
                           Assert.NotEqual(0L, RowsInDatabase(table.TableName))
                           Assert.Equal(RowsInDatabase(table.TableName), CLng(table.Rows.Count))
                       Next
                       Assert.False(boxes.Has("mhot.db"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub M1_WithoutTheDatabaseItSaysSoAndQuits()
        Dim db As String = Path.Combine(Folder, "mhot.db")
        File.Move(db, db & ".away")
        Try
            Ui.Run(Sub()
                       Using boxes As New MessageBoxes()
                           Dim f As mt = Start()
                           Assert.True(boxes.Has("未找到数据文件 mhot.db"))
                           Assert.True(Ui.WaitFor(Function() f.IsDisposed OrElse Not f.Visible))
                           Assert.Equal(0, f.MhotDataSet.equip.Count)
                       End Using
                   End Sub)
        Finally
            File.Move(db & ".away", db)
        End Try
    End Sub
End Class
