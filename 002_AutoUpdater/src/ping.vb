' Checks network reachability in three independent ways and reports the machine's address and
' adapter details. IsConnectedByLAN asks WinINet whether any connection exists.
' isConnectToInternet and isConnectToServer each send one ICMP echo with the same payload and
' timeout: the first to a fixed address, the second to a host the caller gives. getIP downloads a
' web page and returns the text between its brackets. getTCPIP_info writes adapter properties into
' a ListView as plain text rows.
Imports System.Runtime.InteropServices
Module ping
    Public IP As String

    Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef Description As Integer, ByVal ReservedValue As Integer) As Boolean
    Function IsConnectedByLAN() As Boolean
        Dim dwDesc As Integer
        ' Only the Boolean result is used and the flags written into dwDesc are discarded, so any
        ' kind of connection the API reports gives True.
        Return InternetGetConnectedState(dwDesc, 0)
    End Function

    Function isConnectToInternet() As Boolean
        Dim pingSender As New System.Net.NetworkInformation.Ping
        Dim Options As New System.Net.NetworkInformation.PingOptions()
        ' The echo payload is the 31 ASCII bytes of the string below (25 letters plus 6 digits),
        ' sent with the don't-fragment flag set.
        Options.DontFragment = True
        Dim data As String = "abcdefghijklmnopqrstuvwxy123456"
        Dim buffer As Byte() = System.Text.Encoding.ASCII.GetBytes(data)
        Try
            ' Send waits up to 4000 ms. A timeout comes back as a non-Success status, which gives
            ' False, while errors such as an unreachable network throw and are caught below.
            Dim reply As System.Net.NetworkInformation.PingReply = pingSender.Send("115.239.210.27", 4000, buffer, Options)
            If reply.Status = Net.NetworkInformation.IPStatus.Success Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Function isConnectToServer(ByVal ip As String) As Boolean
        Dim pingSender As New System.Net.NetworkInformation.Ping
        Dim Options As New System.Net.NetworkInformation.PingOptions()
        Options.DontFragment = True
        Dim data As String = "abcdefghijklmnopqrstuvwxy123456"
        Dim buffer As Byte() = System.Text.Encoding.ASCII.GetBytes(data)
        Try
            ' This is the same probe as isConnectToInternet, aimed at the caller's host name or
            ' address. A null or unresolvable ip throws and yields False.
            Dim reply As System.Net.NetworkInformation.PingReply = pingSender.Send(ip, 4000, buffer, Options)
            If reply.Status = Net.NetworkInformation.IPStatus.Success Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function


    Function getIP() As String
        Try
            Dim ipAddress As String
            Dim loadStr As Integer
            Dim newPageStr As String
            Dim address As String = "http://www.ip138.com/ip2city.asp"
            Dim url As System.Uri
            url = New System.Uri(address)
            Dim webRequest As Net.WebRequest
            webRequest = Net.WebRequest.Create(url)
            Dim s As System.IO.Stream
            s = webRequest.GetResponse().GetResponseStream()
            ' The page is decoded with Encoding.Default, so how non-ASCII text reads depends on
            ' the platform's default encoding.
            Dim sr As System.IO.StreamReader = New System.IO.StreamReader(s, System.Text.Encoding.Default)
            Dim all As String = sr.ReadToEnd()
            sr.Close()
            ' If the response has no "[", IndexOf gives -1, so loadStr is 0 and the slice starts
            ' at the first character. The slice ends at the next "]"; with none, Substring throws
            ' and the Catch returns the fallback text.
            loadStr = all.IndexOf("[") + 1
            newPageStr = all.Substring(loadStr, all.IndexOf("]", loadStr) - loadStr)
            ipAddress = newPageStr.Replace("]", "").Replace(" ", "")
            Return ipAddress
        Catch ex As Exception
            ' Every failure, whether network, response or parsing, returns this fixed text instead
            ' of throwing, so callers must compare the string to detect it.
            Return "没有找到IP"
        End Try

    End Function


    Sub getTCPIP_info(ByVal listView As ListView)
        ' Clearing first makes a repeated call replace the list rather than append to it.
        listView.Items.Clear()
        Dim properties As System.Net.NetworkInformation.IPGlobalProperties = _
            System.Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties()
        Dim adapters As System.Net.NetworkInformation.NetworkInterface() = _
            System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        ' The header row joins host and domain with a dot, so an empty domain leaves a trailing
        ' dot.
        listView.Items.Add(String.Format("网卡信息 for {0}.{1}", properties.HostName, properties.DomainName))

        For Each adapter As System.Net.NetworkInformation.NetworkInterface In adapters
            Dim ipProperties As System.Net.NetworkInformation.IPInterfaceProperties = adapter.GetIPProperties
            Dim ipv4Statistics As System.Net.NetworkInformation.IPv4InterfaceStatistics = adapter.GetIPv4Statistics

            listView.Items.Add(adapter.Description)
            ' The row under each description is a line of "=" as long as the description text.
            listView.Items.Add(String.Empty.PadLeft(adapter.Description.Length, "="c))
            listView.Items.Add(String.Format("  接口类型 ................................ : {0}", adapter.NetworkInterfaceType))
            ' PhysicalAddress.ToString gives hex digits with no separators.
            listView.Items.Add(String.Format("  MAC地址......... ........................ : {0}", adapter.GetPhysicalAddress().ToString()))
            listView.Items.Add(String.Format("  Is receive only.......................... : {0}", adapter.IsReceiveOnly))
            listView.Items.Add(String.Format("  Multicast................................ : {0}", adapter.SupportsMulticast))
            listView.Items.Add(String.Format("  DNS suffix ............................... :{0}", ipProperties.DnsSuffix))
            listView.Items.Add(String.Format("  DNS enabled ............................. : {0}", ipProperties.IsDnsEnabled))
            listView.Items.Add(String.Format("  Dynamically configured DNS .............. : {0}", ipProperties.IsDynamicDnsEnabled))
            ' Speed is reported in bits per second.
            listView.Items.Add(String.Format("  网卡速度 .................................: {0}", adapter.Speed))
            listView.Items.Add(String.Format("  Output queue length ......................: {0}", ipv4Statistics.OutputQueueLength))
        Next
    End Sub
End Module
