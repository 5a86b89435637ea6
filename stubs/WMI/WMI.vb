' Stands in for the WMI scripting service that GetObject("winmgmts:...") returns on Windows (Mono can't create it):
' Win32_Processor and Win32_BaseBoard are answered from this machine's /proc/cpuinfo and board serial.
Namespace Global.RetailPlus
    Public Module WbemMoniker
        Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
            If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then Return New WbemScripting.SWbemServices()
            Return Interaction.GetObject(PathName, [Class])
        End Function
    End Module
End Namespace

Namespace Global.WbemScripting
    Public Class SWbemServices
        Public Function ExecQuery(ByVal strQuery As String) As Object()
            ' Only the word after the last space is taken as the class, so a WHERE clause, which
            ' WMI applies, here makes the query return nothing.
            Return InstancesOf(strQuery.Substring(strQuery.LastIndexOf(" "c) + 1))
        End Function

        Public Function InstancesOf(ByVal strClass As String) As Object()
            Select Case strClass.ToLowerInvariant()
                Case "win32_processor"
                    Return Win32_Processor.All()
                Case "win32_baseboard"
                    Return New Object() {New Win32_BaseBoard()}
            End Select
            ' An unknown class gives an empty array here, where WMI raises an invalid-class error.
            Return New Object() {}
        End Function
    End Class

    Public Class Win32_BaseBoard
        Public ReadOnly Property SerialNumber As String
            Get
                Try
                    Dim serial As String = System.IO.File.ReadAllText("/sys/class/dmi/id/board_serial").Trim()
                    If serial <> "" Then Return serial
                Catch
                End Try
                Return System.IO.File.ReadAllText("/etc/machine-id").Trim()
            End Get
        End Property
    End Class

    Public Class Win32_Processor
        Private Shared ReadOnly EdxFlags As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov",
            "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

        Public ReadOnly Property ProcessorId As String

        Private Sub New(ByVal fields As Dictionary(Of String, String))
            Dim flags As String() = Field(fields, "flags").Split(" "c)
            Dim edx As UInteger = 0
            For bit As Integer = 0 To 31
                If EdxFlags(bit) <> "" AndAlso Array.IndexOf(flags, EdxFlags(bit)) >= 0 Then edx = edx Or (1UI << bit)
            Next
            Dim family As Integer = CInt(Val(Field(fields, "cpu family")))
            Dim model As Integer = CInt(Val(Field(fields, "model")))
            ' The id is rebuilt from /proc/cpuinfo rather than read through CPUID: family 6, model
            ' 158, stepping 10 gives 000906EA.
            Dim eax As Integer = CInt(Val(Field(fields, "stepping"))) Or ((model And 15) << 4) Or (Math.Min(family, 15) << 8) Or ((model >> 4) << 16) Or (Math.Max(family - 15, 0) << 20)
            ProcessorId = edx.ToString("X8") & eax.ToString("X8")
        End Sub

        Private Shared Function Field(ByVal fields As Dictionary(Of String, String), ByVal name As String) As String
            Dim value As String = ""
            fields.TryGetValue(name, value)
            Return If(value, "")
        End Function

        ' One instance per physical processor (socket), as WMI reports them.
        Friend Shared Function All() As Object()
            Dim sockets As New Dictionary(Of String, Win32_Processor)
            For Each block As String In System.IO.File.ReadAllText("/proc/cpuinfo").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As New Dictionary(Of String, String)
                For Each line As String In block.Split(CChar(vbLf))
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                Dim socket As String = Field(fields, "physical id")
                If fields.Count > 0 AndAlso Not sockets.ContainsKey(socket) Then sockets(socket) = New Win32_Processor(fields)
            Next
            Return sockets.Values.ToArray()
        End Function
    End Class
End Namespace
