Imports Mono.Data.Sqlite

Namespace mhotDataSetTableAdapters

    ''' <summary>
    ''' Fills a table of mhotDataSet from the table of the same name in mhot.db, the SQLite file
    ''' beside the exe.
    ''' </summary>
    Public Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When True, Fill empties the table first; otherwise the rows already in it stay and the
        ''' fetched rows are added to them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim dbPath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "mhot.db")
            ' FailIfMissing makes opening throw when mhot.db is absent instead of creating an
            ' empty database, and Read Only keeps Fill from writing to it.
            Using connection As New SqliteConnection("Data Source=" & dbPath & ";Read Only=True;FailIfMissing=True")
                ' The DataTable's TableName picks the SQLite table, so each table of the set must
                ' carry the name of its table in mhot.db.
                Using adapter As New SqliteDataAdapter("SELECT * FROM [" & dataTable.TableName & "]", connection)
                    ' Fill opens the closed connection itself, closes it again, and returns the
                    ' number of rows it loaded.
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function
    End Class

    ''' <summary>
    ''' The adapter subclasses add nothing; which table they fill depends only on the DataTable
    ''' passed to Fill.
    ''' </summary>
    Public Class rhythmTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class sCapTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class equipTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class weaponTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class weakTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class weak2TableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class ballTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class materialTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Public Class skillTableAdapter
        Inherits SqliteTableAdapter
    End Class

End Namespace
