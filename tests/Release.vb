Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Reflection.Emit

''' <summary>
''' A release folder served by the stand-in update server on 127.0.0.1, with both programs' update
''' URL pointed at it while it lives.
''' </summary>
Class Release
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "mhotool-release-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Server As UpdateServer.ReleaseServer

    ''' <summary>A version of Nothing serves the program as built; another serves a program of that version that records its arguments.</summary>
    Sub New(ByVal mainVersion As String, ByVal updaterVersion As String)
        Directory.CreateDirectory(Folder)
        Place("MHOTOOL", mainVersion)
        Place("MHOTOOL_Updater", updaterVersion)
        File.Copy(Path.Combine(MainWindowTests.Folder, "stubs", "mtUnzip.exe"), Package)
        File.WriteAllText(Path.Combine(Folder, "更新内容.txt"), "修正了配方读取")
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Server = New UpdateServer.ReleaseServer(port, Folder)
        Server.Start()
        mhoTool.My.MySettings.Default("dlUrl") = Server.Url
        AutoUpdater.My.MySettings.Default("dlUrl") = Server.Url
    End Sub

    ReadOnly Property Package As String
        Get
            Return Path.Combine(Folder, "mtUnzip.exe")
        End Get
    End Property

    Private Sub Place(ByVal name As String, ByVal version As String)
        If version Is Nothing Then
            File.Copy(Path.Combine(MainWindowTests.Folder, name & ".exe"), Path.Combine(Folder, name & ".exe"))
        Else
            Recorder(Folder, name, version)
        End If
    End Sub

    ''' <summary>Writes dir\name.exe of that file version, whose Main writes its arguments to name.ran in the folder it was started from.</summary>
    Shared Sub Recorder(ByVal dir As String, ByVal name As String, ByVal version As String)
        Dim builder As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName(name) With {.Version = New Version(version)}, AssemblyBuilderAccess.Save, dir)
        builder.SetCustomAttribute(New CustomAttributeBuilder(GetType(AssemblyFileVersionAttribute).GetConstructor({GetType(String)}), {version}))
        builder.DefineVersionInfoResource()
        Dim type As TypeBuilder = builder.DefineDynamicModule(name & ".exe", name & ".exe").DefineType("Program")
        Dim main As MethodBuilder = type.DefineMethod("Main", MethodAttributes.Public Or MethodAttributes.Static, Nothing, {GetType(String())})
        Dim il As ILGenerator = main.GetILGenerator()
        il.Emit(OpCodes.Ldstr, name & ".ran")
        il.Emit(OpCodes.Ldstr, " ")
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Call, GetType(String).GetMethod("Join", {GetType(String), GetType(String())}))
        il.Emit(OpCodes.Call, GetType(File).GetMethod("WriteAllText", {GetType(String), GetType(String)}))
        il.Emit(OpCodes.Ret)
        type.CreateType()
        builder.SetEntryPoint(main)
        builder.Save(name & ".exe")
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
        mhoTool.My.MySettings.Default.Reload()
        AutoUpdater.My.MySettings.Default.Reload()
        Directory.Delete(Folder, True)
    End Sub
End Class
