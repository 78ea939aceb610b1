' Stand-in for Windows Management Instrumentation (WMI), which GetObject("winmgmts:...") cannot
' reach off Windows. Compiled into 002 only off Windows, this GetObject shadows the runtime's and
' answers the two questions ProCheck asks from this machine's /proc/cpuinfo and /sys/class/dmi/id.
Imports System.IO

Namespace Global
    Friend Module WmiStandIn
        Function GetObject(ByVal PathName As String) As Object
            Return New WmiService()
        End Function
    End Module

    Friend Class WmiService
        ' Win32_Processor: one item per physical processor; ProcessorId is CPUID leaf 1 EDX and
        ' EAX in hex, as WMI gives it, rebuilt from the processor's flags, family, model and stepping.
        Public Function ExecQuery(ByVal query As String) As Object
            Dim edxFlags = "fpu vme de pse tsc msr pae mce cx8 apic - sep mtrr pge mca cmov pat pse36 pn clflush - dts acpi mmx fxsr sse sse2 ss ht tm ia64 pbe".Split(" "c)
            Dim items As New Dictionary(Of String, WmiItem)
            For Each block In File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim f = block.Split(ChrW(10)).Where(Function(l) l.Contains(":")).ToDictionary(Function(l) l.Split(":"c)(0).Trim(), Function(l) l.Substring(l.IndexOf(":"c) + 1).Trim())
                Dim id = If(f.ContainsKey("physical id"), f("physical id"), "0")
                If Not f.ContainsKey("cpu family") OrElse items.ContainsKey(id) Then Continue For
                Dim family = CInt(f("cpu family")), model = CInt(f("model"))
                Dim eax = CInt(f("stepping")) Or (model And 15) << 4 Or Math.Min(family, 15) << 8 Or (model >> 4) << 16 Or Math.Max(family - 15, 0) << 20
                Dim flags = f("flags").Split(" "c)
                Dim edx = Enumerable.Range(0, 32).Where(Function(b) flags.Contains(edxFlags(b))).Sum(Function(b) CLng(2 ^ b))
                items(id) = New WmiItem With {.ProcessorId = edx.ToString("X8") & eax.ToString("X8")}
            Next
            Return items.Values
        End Function

        ' Win32_BaseBoard: the board's serial number, when this machine shows one.
        Public Function InstancesOf(ByVal className As String) As Object
            Dim items As New List(Of WmiItem)
            If File.Exists("/sys/class/dmi/id/board_serial") Then items.Add(New WmiItem With {.SerialNumber = File.ReadAllText("/sys/class/dmi/id/board_serial").Trim()})
            Return items
        End Function
    End Class

    Friend Class WmiItem
        Public ProcessorId As String
        Public SerialNumber As String
    End Class
End Namespace
