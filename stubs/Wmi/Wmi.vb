' Stand-in for Windows Management Instrumentation (WMI), which these machines lack and which Visual
' Basic's GetObject cannot reach without COM. PririRio compiles this file into its root namespace,
' where its GetObject is found before Microsoft.VisualBasic.Interaction.GetObject. It holds only what
' L2_L3_Cache calls: the service's ExecQuery and, for Win32_Processor, each processor's L2CacheSize
' and L3CacheSize in KB, as Linux reports them under /sys/devices/system/cpu.
Module Wmi

    Public Function GetObject(ByVal PathName As String) As Object
        If PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
            Return New Wmi_Service()
        End If
        Return Microsoft.VisualBasic.Interaction.GetObject(PathName)
    End Function

    Public Class Wmi_Service

        Public Function ExecQuery(ByVal Query As String) As Object
            If Not Query.EndsWith(" from Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException(Query)
            End If
            Return IO.Directory.GetDirectories("/sys/devices/system/cpu", "cpu*") _
                .Where(Function(cpu) IO.Directory.Exists(IO.Path.Combine(cpu, "cache"))) _
                .Select(Function(cpu) New Win32_Processor(IO.Path.Combine(cpu, "cache"))).ToList()
        End Function

    End Class

    Public Class Win32_Processor

        Public ReadOnly L2CacheSize As Integer
        Public ReadOnly L3CacheSize As Integer

        ''' <summary>
        ''' Adds up the caches of each level; a size reads as "2048K".
        ''' </summary>
        Public Sub New(ByVal cache As String)
            For Each index As String In IO.Directory.GetDirectories(cache, "index*")
                Dim size As Integer = CInt(IO.File.ReadAllText(IO.Path.Combine(index, "size")).Trim().TrimEnd("K"c))
                Select Case IO.File.ReadAllText(IO.Path.Combine(index, "level")).Trim()
                    Case "2"
                        L2CacheSize += size
                    Case "3"
                        L3CacheSize += size
                End Select
            Next
        End Sub

    End Class

End Module
