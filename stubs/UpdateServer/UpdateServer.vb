' Stand-in for the update server that the two programs name, which can't be reached from here.
' It serves a release folder over HTTP on 127.0.0.1 and answers the version file with what it
' computes from the files in that folder.
Imports System.Diagnostics
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

Module Program
    ''' <summary>UpdateServer PORT FOLDER: serves FOLDER on http://127.0.0.1:PORT/ until it is stopped.</summary>
    Sub Main(ByVal args As String())
        Dim server As New ReleaseServer(CInt(args(0)), args(1))
        server.Start()
        Console.WriteLine("Serving " & Path.GetFullPath(args(1)) & " on " & server.Url)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module

''' <summary>
''' The release folder holds MHOTOOL.exe, MHOTOOL_Updater.exe, the package mtUnzip.exe and the
''' update text 更新内容.txt. Any request for a .xml file gets the version file; any other
''' request gets the file of that name, or 404.
''' </summary>
Public Class ReleaseServer
    Public ReadOnly Url As String
    Private ReadOnly folder As String
    Private ReadOnly listener As New HttpListener()

    Public Sub New(ByVal port As Integer, ByVal folder As String)
        Me.folder = folder
        Url = "http://127.0.0.1:" & port & "/"
        listener.Prefixes.Add(Url)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As HttpListenerException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            ' A request that fails (a release file missing, a client that dropped its download) gets
            ' 500 while nothing is sent yet, else its connection is closed; the next one is served.
            Try
                Dim name As String = Uri.UnescapeDataString(context.Request.Url.AbsolutePath.TrimStart("/"c))
                Dim file As String = Path.Combine(folder, Path.GetFileName(name))
                Dim body As Byte() = Nothing
                If name.EndsWith(".xml", StringComparison.OrdinalIgnoreCase) Then
                    body = Encoding.UTF8.GetBytes(VersionFile())
                ElseIf IO.File.Exists(file) Then
                    body = IO.File.ReadAllBytes(file)
                Else
                    context.Response.StatusCode = 404
                End If
                If body IsNot Nothing Then
                    context.Response.ContentLength64 = body.Length
                    context.Response.OutputStream.Write(body, 0, body.Length)
                End If
                context.Response.Close()
            Catch ex As Exception
                Try
                    context.Response.StatusCode = 500
                    context.Response.Close()
                Catch
                    context.Response.Abort()
                End Try
            End Try
        Loop
    End Sub

    ''' <summary>The fields that the main program and the updater read, from the files served.</summary>
    Public Function VersionFile() As String
        Dim updateText As String = Path.Combine(folder, "更新内容.txt")
        Dim xml As New XElement("Xml",
            New XElement("Version", FileVersion("MHOTOOL.exe")),
            New XElement("VerUp", FileVersion("MHOTOOL_Updater.exe")),
            New XElement("MD5Up", MD5("MHOTOOL_Updater.exe")),
            New XElement("RunUp", "MHOTOOL_Updater.exe"),
            New XElement("smUnzip", "mtUnzip.exe"),
            New XElement("MD5zip", MD5("mtUnzip.exe")),
            New XElement("Con", If(IO.File.Exists(updateText), IO.File.ReadAllText(updateText), "")))
        Return xml.ToString()
    End Function

    Private Function FileVersion(ByVal name As String) As String
        Return FileVersionInfo.GetVersionInfo(Path.Combine(folder, name)).FileVersion
    End Function

    ''' <summary>Upper-case hex, as the programs compute it.</summary>
    Private Function MD5(ByVal name As String) As String
        Using hash As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Return BitConverter.ToString(hash.ComputeHash(IO.File.ReadAllBytes(Path.Combine(folder, name)))).Replace("-", "")
        End Using
    End Function
End Class
