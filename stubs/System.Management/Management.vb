' STAND-IN for the framework assembly System.Management (WMI).
' Mono's implementation throws NotImplementedException, so the program's hardware queries
' failed. This replacement has only the types and members the program calls and answers its
' queries from this machine: Win32_Processor (NumberOfCores, CurrentClockSpeed, MaxClockSpeed,
' Name) from /proc/cpuinfo and /sys/devices/system/cpu/cpu*/cpufreq, and Win32_VideoController
' (Name, AdapterCompatibility, DeviceID) from /sys/class/drm/card*/device. Nothing is made up:
' a value this machine does not offer is left out (asking for it raises ManagementException,
' as WMI does for a property it doesn't have), and with no adapter found the collection is
' empty. Only the plain "SELECT a, b FROM Win32_X [WHERE p = 'v']" form is understood.
' It has no strong name, so it loads from the program folder.

Imports System.Collections
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementException
        Inherits SystemException

        Public Sub New()
        End Sub

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    ''' <summary>One row of a query's answer: property names and their values.</summary>
    Public Class ManagementBaseObject
        Private ReadOnly _properties As Dictionary(Of String, Object)
        Private ReadOnly _className As String

        Friend Sub New(className As String, properties As Dictionary(Of String, Object))
            _className = className
            _properties = properties
        End Sub

        Public Function GetPropertyValue(propertyName As String) As Object
            Dim value As Object = Nothing
            ' A null name raises ManagementException here, while System.Management's
            ' GetPropertyValue raises ArgumentNullException for a null property name.
            If propertyName Is Nothing OrElse Not _properties.TryGetValue(propertyName, value) Then
                Throw New ManagementException("Not found")
            End If
            Return value
        End Function

        Default Public Property Item(propertyName As String) As Object
            Get
                Return GetPropertyValue(propertyName)
            End Get
            Set(value As Object)
                ' Setting a name this row lacks adds it here, while System.Management raises
                ' ManagementException ("Not found") when a property the object does not have is
                ' set.
                _properties(propertyName) = value
            End Set
        End Property

        Public ReadOnly Property ClassName As String
            Get
                Return _className
            End Get
        End Property
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject

        Friend Sub New(className As String, properties As Dictionary(Of String, Object))
            MyBase.New(className, properties)
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements ICollection, IEnumerable, IDisposable

        Private ReadOnly _items As List(Of ManagementBaseObject)

        Friend Sub New(items As List(Of ManagementBaseObject))
            _items = items
        End Sub

        Public ReadOnly Property Count As Integer Implements ICollection.Count
            Get
                Return _items.Count
            End Get
        End Property

        Public ReadOnly Property IsSynchronized As Boolean Implements ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SyncRoot As Object Implements ICollection.SyncRoot
            Get
                Return Me
            End Get
        End Property

        Public Sub CopyTo(array As Array, index As Integer) Implements ICollection.CopyTo
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        ''' <summary>
        ''' Nothing is released here, while System.Management's collection releases the WMI
        ''' enumerator it holds.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private ReadOnly _query As String

        Public Sub New(queryString As String)
            _query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim m As Match = Regex.Match(If(_query, ""),
                "^\s*SELECT\s+(?<props>.+?)\s+FROM\s+(?<cls>\w+)(\s+WHERE\s+(?<wp>\w+)\s*=\s*(?:'(?<wv>[^']*)'|""(?<wv>[^""]*)""|(?<wv>\S+)))?\s*$",
                RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            ' Malformed queries fail here, inside Get(). System.Management usually returns from
            ' Get() at once and raises "Invalid query" or "Invalid class" only when the collection
            ' is enumerated or counted.
            If Not m.Success Then Throw New ManagementException("Invalid query")

            Dim className As String = m.Groups("cls").Value
            Dim rows As List(Of Dictionary(Of String, Object))
            If String.Equals(className, "Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
                rows = MachineInfo.Processors()
            ElseIf String.Equals(className, "Win32_VideoController", StringComparison.OrdinalIgnoreCase) Then
                rows = MachineInfo.VideoControllers()
            Else
                ' Like the malformed query above, an unknown class fails here inside Get(), not
                ' during enumeration as in System.Management.
                Throw New ManagementException("Invalid class")
            End If

            Dim wanted As New List(Of String)
            Dim all As Boolean = False
            For Each p As String In m.Groups("props").Value.Split(","c)
                Dim name As String = p.Trim()
                If name = "*" Then
                    all = True
                ElseIf name <> "" Then
                    wanted.Add(name)
                End If
            Next

            Dim result As New List(Of ManagementBaseObject)
            For Each row In rows
                If m.Groups("wp").Success Then
                    Dim v As Object = Nothing
                    If Not row.TryGetValue(m.Groups("wp").Value, v) OrElse v Is Nothing Then Continue For
                    If Not String.Equals(Convert.ToString(v, CultureInfo.InvariantCulture), m.Groups("wv").Value, StringComparison.OrdinalIgnoreCase) Then Continue For
                End If
                Dim selected As Dictionary(Of String, Object)
                If all Then
                    selected = row
                Else
                    selected = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For Each name As String In wanted
                        Dim v As Object = Nothing
                        If row.TryGetValue(name, v) Then selected(name) = v
                    Next
                End If
                ' Each row holds only the values gathered from this machine, without the WMI
                ' system properties such as __CLASS or __PATH that System.Management objects
                ' carry. ClassName gives the class name as written in the query, not the name as
                ' WMI stores it.
                result.Add(New ManagementObject(className, selected))
            Next
            Return New ManagementObjectCollection(result)
        End Function

        ''' <summary>
        ''' Nothing is released here, while System.Management's searcher, a component, releases its
        ''' WMI resources on Dispose.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Reads the answers from this machine's /proc and /sys.</summary>
    Friend NotInheritable Class MachineInfo

        Private Sub New()
        End Sub

        Private Shared Function ReadText(path As String) As String
            Try
                If File.Exists(path) Then Return File.ReadAllText(path).Trim()
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        Private Shared Function NewRow() As Dictionary(Of String, Object)
            Return New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        End Function

        ''' <summary>One row per physical processor package, as WMI gives one per socket.</summary>
        Friend Shared Function Processors() As List(Of Dictionary(Of String, Object))
            Dim rows As New List(Of Dictionary(Of String, Object))
            Dim text As String = ReadText("/proc/cpuinfo")
            If text Is Nothing Then Return rows

            ' Each logical processor is a block of "key : value" lines.
            Dim blocks As New List(Of Dictionary(Of String, String))
            For Each block As String In Regex.Split(text, "\n\s*\n")
                Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In block.Split(ControlChars.Lf)
                    Dim i As Integer = line.IndexOf(":"c)
                    If i > 0 Then d(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
                Next
                If d.ContainsKey("processor") Then blocks.Add(d)
            Next
            If blocks.Count = 0 Then Return rows

            ' Group the logical processors by package ("physical id"; all in one if absent).
            Dim packages As New List(Of String)
            Dim members As New Dictionary(Of String, List(Of Dictionary(Of String, String)))
            For Each b In blocks
                Dim id As String = Nothing
                If Not b.TryGetValue("physical id", id) Then id = "0"
                If Not members.ContainsKey(id) Then
                    packages.Add(id)
                    members(id) = New List(Of Dictionary(Of String, String))
                End If
                members(id).Add(b)
            Next

            For Each id As String In packages
                Dim cpus = members(id)
                Dim first = cpus(0)
                Dim row = NewRow()
                row("DeviceID") = "CPU" & packages.IndexOf(id)

                Dim name As String = Nothing
                If Not first.TryGetValue("model name", name) Then first.TryGetValue("Processor", name)
                If Not String.IsNullOrEmpty(name) Then row("Name") = name

                ' Cores: "cpu cores", else the distinct "core id"s, else one per logical processor.
                Dim cores As UInteger = 0
                Dim v As String = Nothing
                If first.TryGetValue("cpu cores", v) AndAlso UInteger.TryParse(v, cores) AndAlso cores > 0 Then
                    row("NumberOfCores") = cores
                Else
                    Dim coreIds As New HashSet(Of String)
                    For Each c In cpus
                        Dim cid As String = Nothing
                        If c.TryGetValue("core id", cid) Then coreIds.Add(cid)
                    Next
                    row("NumberOfCores") = CUInt(If(coreIds.Count > 0, coreIds.Count, cpus.Count))
                End If

                ' Clock speeds in MHz: cpufreq of the package's first logical processor (kHz),
                ' else the "cpu MHz" line of cpuinfo.
                Dim cpuNumber As String = first("processor")
                Dim freqDir As String = "/sys/devices/system/cpu/cpu" & cpuNumber & "/cpufreq/"
                Dim mhz As Double
                Dim cpuinfoMhz As Object = Nothing
                If first.TryGetValue("cpu MHz", v) AndAlso Double.TryParse(v, NumberStyles.Float, CultureInfo.InvariantCulture, mhz) AndAlso mhz > 0 Then
                    cpuinfoMhz = CUInt(Math.Round(mhz))
                End If
                Dim current As Object = KHzToMHz(ReadText(freqDir & "scaling_cur_freq"))
                If current Is Nothing Then current = KHzToMHz(ReadText(freqDir & "cpuinfo_cur_freq"))
                If current Is Nothing Then current = cpuinfoMhz
                If current IsNot Nothing Then row("CurrentClockSpeed") = current
                Dim max As Object = KHzToMHz(ReadText(freqDir & "cpuinfo_max_freq"))
                If max Is Nothing Then max = KHzToMHz(ReadText(freqDir & "scaling_max_freq"))
                If max Is Nothing Then max = cpuinfoMhz
                If max IsNot Nothing Then row("MaxClockSpeed") = max

                rows.Add(row)
            Next
            Return rows
        End Function

        Private Shared Function KHzToMHz(text As String) As Object
            Dim khz As Double
            If text IsNot Nothing AndAlso Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, khz) AndAlso khz > 0 Then
                Return CUInt(Math.Round(khz / 1000))
            End If
            Return Nothing
        End Function

        ''' <summary>Makers of the few well-known display adapter vendor ids, as WMI names them.</summary>
        Private Shared Function VendorName(vendorId As String) As String
            Select Case vendorId.ToLowerInvariant()
                Case "0x10de" : Return "NVIDIA"
                Case "0x1002", "0x1022" : Return "Advanced Micro Devices, Inc."
                Case "0x8086" : Return "Intel Corporation"
                Case "0x15ad" : Return "VMware, Inc."
                Case "0x80ee" : Return "Oracle Corporation"
                Case "0x1af4" : Return "Red Hat, Inc."
                Case "0x1234" : Return "QEMU"
                Case "0x1414" : Return "Microsoft Corporation"
                Case "0x102b" : Return "Matrox Electronic Systems Ltd."
                Case "0x1a03" : Return "ASPEED Technology, Inc."
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' Looks a PCI vendor/device up in this machine's PCI id list, if one is installed
        ''' (pciutils/hwdata). Returns Nothing when there is no list or no entry.
        ''' </summary>
        Private Shared Function PciIdsName(vendorId As String, deviceId As String, wantDevice As Boolean) As String
            Dim vendor As String = vendorId.ToLowerInvariant().Replace("0x", "")
            Dim device As String = If(deviceId, "").ToLowerInvariant().Replace("0x", "")
            For Each path As String In {"/usr/share/hwdata/pci.ids", "/usr/share/misc/pci.ids", "/usr/share/pci.ids"}
                If Not File.Exists(path) Then Continue For
                Try
                    Dim inVendor As Boolean = False
                    For Each line As String In File.ReadLines(path)
                        If line.Length = 0 OrElse line(0) = "#"c Then Continue For
                        If line(0) <> ControlChars.Tab Then
                            If inVendor Then Exit For
                            If line.StartsWith(vendor & "  ", StringComparison.OrdinalIgnoreCase) Then
                                If Not wantDevice Then Return line.Substring(vendor.Length).Trim()
                                inVendor = True
                            End If
                        ElseIf inVendor AndAlso line.Length > 1 AndAlso line(1) <> ControlChars.Tab Then
                            If line.Substring(1).StartsWith(device & "  ", StringComparison.OrdinalIgnoreCase) Then
                                Return line.Substring(1 + device.Length).Trim()
                            End If
                        End If
                    Next
                Catch ex As Exception
                End Try
                Return Nothing
            Next
            Return Nothing
        End Function

        ''' <summary>One row per DRM card (card0, card1...), numbered VideoController1, 2...</summary>
        Friend Shared Function VideoControllers() As List(Of Dictionary(Of String, Object))
            Dim rows As New List(Of Dictionary(Of String, Object))
            Const drm As String = "/sys/class/drm"
            If Not Directory.Exists(drm) Then Return rows
            Dim cards As New List(Of Integer)
            For Each entry As String In Directory.GetFileSystemEntries(drm)
                Dim m As Match = Regex.Match(Path.GetFileName(entry), "^card(\d+)$")
                If m.Success Then cards.Add(Integer.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture))
            Next
            cards.Sort()

            For Each n As Integer In cards
                Dim dev As String = drm & "/card" & n & "/device/"
                Dim vendorId As String = ReadText(dev & "vendor")
                Dim deviceId As String = ReadText(dev & "device")
                Dim driver As String = Nothing
                Dim uevent As String = ReadText(dev & "uevent")
                If uevent IsNot Nothing Then
                    Dim dm As Match = Regex.Match(uevent, "^DRIVER=(.+)$", RegexOptions.Multiline)
                    If dm.Success Then driver = dm.Groups(1).Value.Trim()
                End If

                Dim row = NewRow()
                row("DeviceID") = "VideoController" & (rows.Count + 1)

                Dim maker As String = Nothing
                If vendorId IsNot Nothing Then
                    maker = VendorName(vendorId)
                    If maker Is Nothing Then maker = PciIdsName(vendorId, Nothing, False)
                End If
                If maker IsNot Nothing Then row("AdapterCompatibility") = maker

                ' The adapter's name: the device's entry in the PCI id list, else its label, else
                ' its maker and ids, else the name of the driver that runs it.
                Dim name As String = Nothing
                If vendorId IsNot Nothing AndAlso deviceId IsNot Nothing Then
                    name = PciIdsName(vendorId, deviceId, True)
                    If name IsNot Nothing AndAlso maker IsNot Nothing Then name = maker & " " & name
                End If
                If name Is Nothing Then name = ReadText(dev & "label")
                If name Is Nothing AndAlso vendorId IsNot Nothing AndAlso deviceId IsNot Nothing Then
                    name = If(maker, "PCI") & " [" & vendorId.Replace("0x", "") & ":" & deviceId.Replace("0x", "") & "]"
                End If
                If name Is Nothing Then name = driver
                If Not String.IsNullOrEmpty(name) Then row("Name") = name

                rows.Add(row)
            Next
            Return rows
        End Function
    End Class

End Namespace
