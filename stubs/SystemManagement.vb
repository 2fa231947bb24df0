' Stand-in for WMI (System.Management), which Mono can't query. It answers the classes the
' program asks for from this machine (/proc, /sys, the host name); a class with nothing to
' report has no instances. Every instance has a Caption, as in WMI.
Namespace Global.System.Management

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class PropertyData
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As New List(Of PropertyData)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                For Each p In Properties
                    If String.Equals(p.Name, propertyName, StringComparison.OrdinalIgnoreCase) Then Return p.Value
                Next
                Throw New ManagementException("Not found: " & propertyName)
            End Get
        End Property

        Friend Sub Add(ByVal name As String, ByVal value As Object)
            Properties.Add(New PropertyData(name, value))
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Implements IDisposable
        Private ReadOnly query As String

        Public Sub New(ByVal queryString As String)
            query = queryString
        End Sub

        ''' <summary>
        ''' The scope argument is ignored here, so every query is answered from this machine,
        ''' whereas WMI runs the query in the namespace the scope names.
        ''' </summary>
        Public Sub New(ByVal scope As String, ByVal queryString As String)
            query = queryString
        End Sub

        ' "SELECT * FROM Win32_X" answers the instances of Win32_X.
        Public Function [Get]() As ManagementObjectCollection
            ' Only the word after FROM is used, so a column list or a WHERE clause has no effect
            ' here, unlike WMI, which filters by it.
            Dim words = query.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim at = Array.FindIndex(words, Function(w) w.Equals("from", StringComparison.OrdinalIgnoreCase))
            If at < 0 OrElse at = words.Length - 1 Then Throw New ManagementException("Invalid query")
            Dim result As New ManagementObjectCollection
            ' A class not named below gives an empty collection here, where WMI raises an
            ' invalid-class error.
            Select Case words(at + 1).ToLowerInvariant()
                Case "win32_computersystem"
                    Dim o = NewObject(Environment.MachineName)
                    o.Add("Name", Environment.MachineName)
                    o.Add("NumberOfProcessors", Environment.ProcessorCount)
                    result.Add(o)
                Case "win32_processor"
                    Dim info = CpuInfo()
                    Dim family = Val(info("cpu family")), model = Val(info("model")), stepping = Val(info("stepping"))
                    Dim o = NewObject(String.Format("{0} Family {1} Model {2} Stepping {3}", If(Environment.Is64BitOperatingSystem, "Intel64", "x86"), family, model, stepping))
                    o.Add("Name", info("model name"))
                    o.Add("Manufacturer", info("vendor_id"))
                    ' ProcessorId is packed from the cpuinfo family, model and stepping only, not
                    ' from the CPUID values WMI reports.
                    o.Add("ProcessorId", (CLng(family) << 8 Or CLng(model) << 4 Or CLng(stepping)).ToString("X16"))
                    o.Add("NumberOfLogicalProcessors", Environment.ProcessorCount)
                    o.Add("CurrentClockSpeed", CInt(Val(info("cpu MHz"))))
                    result.Add(o)
                Case "win32_networkadapter"
                    For Each entry In SysEntries("/sys/class/net")
                        Dim o = NewObject(IO.Path.GetFileName(entry))
                        Dim mac = ReadSys(entry & "/address").ToUpperInvariant()
                        o.Add("MACAddress", If(mac = "" OrElse mac = "00:00:00:00:00:00", Nothing, mac))
                        result.Add(o)
                    Next
                Case "win32_diskdrive", "win32_physicalmedia"
                    For Each entry In SysEntries("/sys/block")
                        If IO.File.Exists(entry & "/device/model") OrElse IO.File.Exists(entry & "/device/serial") Then
                            Dim o = NewObject(IO.Path.GetFileName(entry) & " " & ReadSys(entry & "/device/model"))
                            Dim serial = ReadSys(entry & "/device/serial")
                            o.Add("SerialNumber", If(serial = "", Nothing, serial))
                            o.Add("Size", Val(ReadSys(entry & "/size")) * 512)
                            result.Add(o)
                        End If
                    Next
                Case "win32_bios", "win32_baseboard"
                    Dim part = If(words(at + 1).ToLowerInvariant() = "win32_bios", "bios", "board")
                    Dim vendor = ReadSys("/sys/class/dmi/id/" & part & "_vendor")
                    If vendor <> "" Then
                        Dim o = NewObject(vendor & " " & ReadSys("/sys/class/dmi/id/" & part & "_" & If(part = "bios", "version", "name")))
                        o.Add("Manufacturer", vendor)
                        o.Add("SerialNumber", ReadSys("/sys/class/dmi/id/" & part & "_serial"))
                        result.Add(o)
                    End If
            End Select
            Return result
        End Function

        Private Shared Function NewObject(ByVal caption As String) As ManagementObject
            Dim o As New ManagementObject
            o.Add("Caption", caption.Trim())
            Return o
        End Function

        Private Shared Function SysEntries(ByVal folder As String) As String()
            If Not IO.Directory.Exists(folder) Then Return New String() {}
            Dim entries = IO.Directory.GetFileSystemEntries(folder)
            Array.Sort(entries, StringComparer.Ordinal)
            Return entries
        End Function

        Private Shared Function ReadSys(ByVal file As String) As String
            Try
                Return IO.File.ReadAllText(file).Trim()
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ' The first processor's "name : value" lines of /proc/cpuinfo.
        Private Shared Function CpuInfo() As Dictionary(Of String, String)
            Dim info As New Dictionary(Of String, String)
            For Each line In IO.File.ReadAllLines("/proc/cpuinfo")
                If line.Trim() = "" Then Exit For
                Dim colon = line.IndexOf(":"c)
                If colon > 0 Then info(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
            Next
            For Each key In {"cpu family", "model", "stepping", "model name", "vendor_id", "cpu MHz"}
                If Not info.ContainsKey(key) Then info(key) = ""
            Next
            Return info
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
