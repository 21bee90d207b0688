' Stand-in for WMI, reached through COM monikers (GetObject("winmgmts:...")), which Mono lacks.
' The program's own unchanged GetObject calls resolve to this module (namespace club6 comes before
' the imported Microsoft.VisualBasic) and get the two classes they ask for from this machine:
' Win32_BaseBoard.SerialNumber from /sys/class/dmi/id/board_serial (else /etc/machine-id) and
' Win32_Processor.ProcessorId (CPUID EDX features and EAX signature, as Windows shows it) from
' /proc/cpuinfo, one per physical processor.
Friend Module WmiStandIn

    ''' <summary>
    ''' Both arguments are ignored, so every path gives this one query service, unlike Visual
    ''' Basic's GetObject, which binds the moniker or file it is given.
    ''' </summary>
    Friend Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        Return New WmiService()
    End Function

End Module

Public Class WmiService

    Private Shared ReadOnly EdxFlags() As String = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

    Public Function InstancesOf(ByVal className As String) As Object
        Return ExecQuery("Select * from " & className)
    End Function

    ''' <summary>
    ''' Only the class name ending the query is matched, and any other class gives an empty list;
    ''' the rest of the WQL, such as a Where clause, is not evaluated as WMI would.
    ''' </summary>
    Public Function ExecQuery(ByVal query As String) As Object
        Dim items As New List(Of Object)
        If query.EndsWith("Win32_BaseBoard", StringComparison.OrdinalIgnoreCase) Then
            For Each path In {"/sys/class/dmi/id/board_serial", "/etc/machine-id"}
                If IO.File.Exists(path) Then
                    Try
                        items.Add(New Win32_BaseBoard With {.SerialNumber = IO.File.ReadAllText(path).Trim()})
                        Exit For
                    Catch ex As UnauthorizedAccessException
                    End Try
                End If
            Next
        ElseIf query.EndsWith("Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
            Dim seen As New List(Of String)
            For Each block In IO.File.ReadAllText("/proc/cpuinfo").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As New Dictionary(Of String, String)
                For Each line In block.Split(CChar(vbLf))
                    If line.Contains(":") Then fields(line.Substring(0, line.IndexOf(":")).Trim()) = line.Substring(line.IndexOf(":") + 1).Trim()
                Next
                Dim physical = If(fields.ContainsKey("physical id"), fields("physical id"), "0")
                If seen.Contains(physical) OrElse Not fields.ContainsKey("cpu family") Then Continue For
                seen.Add(physical)
                Dim family = CInt(fields("cpu family")), model = CInt(fields("model")), stepping = CInt(fields("stepping"))
                Dim eax = ((Math.Max(family - 15, 0)) << 20) Or ((model >> 4) << 16) Or (Math.Min(family, 15) << 8) Or ((model And 15) << 4) Or stepping
                Dim flags = If(fields.ContainsKey("flags"), fields("flags").Split(" "c), New String() {})
                Dim edx = 0UI
                For bit = 0 To 31
                    If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then edx = edx Or (1UI << bit)
                Next
                items.Add(New Win32_Processor With {.ProcessorId = edx.ToString("X8") & eax.ToString("X8")})
            Next
        End If
        Return items
    End Function

End Class

Public Class Win32_BaseBoard
    Public Property SerialNumber As String
End Class

Public Class Win32_Processor
    Public Property ProcessorId As String
End Class
