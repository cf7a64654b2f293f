' Plain stand-in for the release package mtUnzip.exe that the updater downloads and runs: it
' unpacks nothing and only records that it ran, in mtUnzip.log in the folder it was started from.
Module Program
    Sub Main(ByVal args As String())
        System.IO.File.AppendAllText("mtUnzip.log", "ran " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
