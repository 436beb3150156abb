' Stands in for WMI (System.Management), which Mono does not implement: the instances of the WMI
' classes that numserie and Jalvelix query, read from this machine's /sys and /proc. A class with no
' source on this machine (no SMBIOS tables, no disk serial) gets no instance or an empty value; the
' licensing classes have no Linux source and never have instances.
Imports System.IO

Namespace System.Management

    Friend Module Win32Classes

        Private Const DmiDir As String = "/sys/class/dmi/id/"

        Friend Function Instances(ByVal className As String) As List(Of ManagementObject)
            Select Case className.ToLowerInvariant()
                Case "win32_baseboard" : Return BaseBoards()
                Case "win32_processor" : Return Processors()
                Case "win32_bios" : Return Bioses()
                Case "win32_physicalmemory" : Return MemoryModules()
                Case "win32_diskdrive" : Return Disks(False)
                Case "win32_physicalmedia" : Return Disks(True)
                Case "win32_networkadapterconfiguration" : Return NetworkAdapters()
                Case "softwarelicensingproduct", "win32_windowsproductactivation" : Return New List(Of ManagementObject)
                Case Else : Throw New ManagementException("Invalid class")
            End Select
        End Function

        ''' <summary>The trimmed content of a /sys or /proc file, or "" when it is missing or not readable.</summary>
        Private Function ReadText(ByVal path As String) As String
            Try
                Return File.ReadAllText(path).Trim(ControlChars.NullChar, " "c, ControlChars.Lf, ControlChars.Tab)
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Private Function Instance(ByVal ParamArray nameValues As Object()) As ManagementObject
            Dim properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                properties(CStr(nameValues(i))) = nameValues(i + 1)
            Next
            Return New ManagementObject(properties)
        End Function

        ' SMBIOS type 2: the kernel shows board_* only when the firmware describes a board.
        Private Function BaseBoards() As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            If File.Exists(DmiDir & "board_vendor") OrElse File.Exists(DmiDir & "board_name") Then
                list.Add(Instance("Name", "Base Board", "Product", ReadText(DmiDir & "board_name"),
                                  "Manufacturer", ReadText(DmiDir & "board_vendor"), "SerialNumber", ReadText(DmiDir & "board_serial")))
            End If
            Return list
        End Function

        ' SMBIOS type 0; WMI's BIOS serial number is the system's (type 1).
        Private Function Bioses() As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            If File.Exists(DmiDir & "bios_vendor") OrElse File.Exists(DmiDir & "bios_version") Then
                Dim version As String = ReadText(DmiDir & "bios_version")
                list.Add(Instance("Name", version, "Version", version,
                                  "Manufacturer", ReadText(DmiDir & "bios_vendor"), "SerialNumber", ReadText(DmiDir & "product_serial")))
            End If
            Return list
        End Function

        ' EDX bits 0-31 of CPUID leaf 1, under the names /proc/cpuinfo gives them ("" = reserved bit).
        Private ReadOnly Leaf1Edx As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep",
            "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss",
            "ht", "tm", "ia64", "pbe"}

        ''' <summary>One instance per physical package ("physical id") of /proc/cpuinfo.</summary>
        Private Function Processors() As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            Dim packages As New HashSet(Of String)
            For Each block As String In ReadText("/proc/cpuinfo").Replace(vbCr, "").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim f As New Dictionary(Of String, String)
                For Each line As String In block.Split(ControlChars.Lf)
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then f(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                If Not f.ContainsKey("processor") Then Continue For
                If Not packages.Add(If(f.ContainsKey("physical id"), f("physical id"), "0")) Then Continue For

                Dim id As String = "", caption As String = ""
                If f.ContainsKey("cpu family") AndAlso f.ContainsKey("model") AndAlso f.ContainsKey("stepping") Then
                    Dim family As Integer = CInt(f("cpu family")), model As Integer = CInt(f("model")), stepping As Integer = CInt(f("stepping"))
                    ' The signature (leaf 1 EAX) as the kernel decoded it: extended family above 15, extended model for families 6 and 15.
                    Dim eax As Long = stepping Or (CLng(Math.Min(family, 15)) << 8) Or (CLng(Math.Max(family - 15, 0)) << 20)
                    If family = 6 OrElse family >= 15 Then eax = eax Or (CLng(model And 15) << 4) Or (CLng(model >> 4) << 16) Else eax = eax Or (CLng(model And 15) << 4)
                    Dim edx As Long = 0
                    Dim flags As String() = If(f.ContainsKey("flags"), f("flags").Split(" "c), New String() {})
                    For bit As Integer = 0 To 31
                        If Leaf1Edx(bit) <> "" AndAlso Array.IndexOf(flags, Leaf1Edx(bit)) >= 0 Then edx = edx Or (1L << bit)
                    Next
                    id = edx.ToString("X8") & eax.ToString("X8")
                    Dim arch As String = If(Not Environment.Is64BitOperatingSystem, "x86", If(f.ContainsKey("vendor_id") AndAlso f("vendor_id") = "GenuineIntel", "Intel64", "AMD64"))
                    caption = arch & " Family " & family & " Model " & model & " Stepping " & stepping
                End If
                list.Add(Instance("ProcessorId", id, "UniqueId", Nothing, "Caption", caption,
                                  "Name", If(f.ContainsKey("model name"), f("model name"), "")))
            Next
            Return list
        End Function

        ''' <summary>
        ''' The populated memory devices of SMBIOS (type 17, readable by root); without them one
        ''' instance for the memory /proc/meminfo reports, which has no maker or serial.
        ''' </summary>
        Private Function MemoryModules() As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            Dim entries As String() = If(Directory.Exists("/sys/firmware/dmi/entries"), Directory.GetDirectories("/sys/firmware/dmi/entries", "17-*"), New String() {})
            Array.Sort(entries)
            For Each entry As String In entries
                Dim raw As Byte()
                Try
                    raw = File.ReadAllBytes(Path.Combine(entry, "raw"))
                Catch ex As Exception
                    Continue For
                End Try
                If raw.Length < &H1B OrElse raw(1) < &H1B Then Continue For
                Dim size As Long = BitConverter.ToUInt16(raw, &HC)
                If size = 0 Then Continue For
                If size = &H7FFF AndAlso raw(1) >= &H20 Then
                    size = BitConverter.ToUInt32(raw, &H1C) * 1048576L
                ElseIf (size And &H8000) <> 0 Then
                    size = (size And &H7FFF) * 1024L
                Else
                    size = size * 1048576L
                End If
                ' The strings follow the formatted area, numbered from 1 and ended by a null each.
                Dim strings As String() = Text.Encoding.ASCII.GetString(raw, raw(1), raw.Length - raw(1)).Split(ControlChars.NullChar)
                Dim str As Func(Of Integer, String) = Function(index) If(index > 0 AndAlso index <= strings.Length, strings(index - 1).Trim(), "")
                list.Add(Instance("Name", "Physical Memory", "Model", Nothing, "Capacity", size,
                                  "Manufacturer", str(raw(&H17)), "SerialNumber", str(raw(&H18))))
            Next
            If list.Count = 0 Then
                For Each line As String In ReadText("/proc/meminfo").Split(ControlChars.Lf)
                    If line.StartsWith("MemTotal:") Then
                        list.Add(Instance("Name", "Physical Memory", "Model", Nothing, "Capacity", CLng(line.Substring(9).Replace("kB", "").Trim()) * 1024L,
                                          "Manufacturer", "", "SerialNumber", ""))
                    End If
                Next
            End If
            Return list
        End Function

        ''' <summary>The block devices of /sys/block that sit on hardware (a "device" link; loop and zram have none).</summary>
        Private Function Disks(ByVal asMedia As Boolean) As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            If Not Directory.Exists("/sys/block") Then Return list
            Dim names As String() = Directory.GetFileSystemEntries("/sys/block")
            Array.Sort(names)
            For Each dir As String In names
                If Not Directory.Exists(Path.Combine(dir, "device")) Then Continue For
                Dim serial As String = ReadText(Path.Combine(dir, "serial"))
                If serial = "" Then serial = ReadText(Path.Combine(dir, "device/serial"))
                If serial = "" AndAlso File.Exists(Path.Combine(dir, "device/vpd_pg80")) Then
                    ' SCSI inquiry page 0x80: a 4-byte header, then the unit serial number.
                    Try
                        Dim page As Byte() = File.ReadAllBytes(Path.Combine(dir, "device/vpd_pg80"))
                        If page.Length > 4 Then serial = Text.Encoding.ASCII.GetString(page, 4, page.Length - 4).Trim(ControlChars.NullChar, " "c)
                    Catch ex As Exception
                    End Try
                End If
                Dim disk As ManagementObject = Instance("Name", "/dev/" & Path.GetFileName(dir), "Model", ReadText(Path.Combine(dir, "device/model")),
                                                         "Manufacturer", ReadText(Path.Combine(dir, "device/vendor")), "SerialNumber", serial)
                ' CIM media type 29 is a hard disk: a fixed one here.
                If asMedia Then disk("MediaType") = If(ReadText(Path.Combine(dir, "removable")) = "0", CType(29US, Object), Nothing)
                list.Add(disk)
            Next
            Return list
        End Function

        ''' <summary>The network interfaces of /sys/class/net but loopback; IP is enabled on an interface that is up.</summary>
        Private Function NetworkAdapters() As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            If Not Directory.Exists("/sys/class/net") Then Return list
            Dim names As String() = Directory.GetFileSystemEntries("/sys/class/net")
            Array.Sort(names)
            For Each dir As String In names
                If ReadText(Path.Combine(dir, "type")) = "772" Then Continue For
                Dim flags As Integer = 0
                Dim flagText As String = ReadText(Path.Combine(dir, "flags"))
                If flagText.StartsWith("0x") Then flags = Convert.ToInt32(flagText.Substring(2), 16)
                Dim mac As String = ReadText(Path.Combine(dir, "address")).ToUpperInvariant()
                list.Add(Instance("IPEnabled", (flags And 1) <> 0, "MACAddress", If(mac.Replace("00", "").Replace(":", "") = "", Nothing, mac)))
            Next
            Return list
        End Function

    End Module

End Namespace
