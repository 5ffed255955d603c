' Stand-in for System.Management's WMI classes: Mono has no WMI service. The class
' win32_processor gives one object per processor listed in /proc/cpuinfo, whose processorID is
' computed from that processor's identification fields there.
Namespace System.Management

    Public Class ManagementClass
        Private ReadOnly path As String

        Public Sub New(path As String)
            Me.path = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            ' Any other class name throws here, unlike WMI, which looks up whatever class is
            ' named.
            If Not String.Equals(path, "win32_processor", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("No stand-in for WMI class " & path)
            End If
            Dim processors As New ManagementObjectCollection
            For Each block As String In IO.File.ReadAllText("/proc/cpuinfo").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In block.Split(ControlChars.Lf)
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                If fields.ContainsKey("processor") Then
                    Dim processor As New ManagementObject
                    processor.Properties.Add("processorID", ProcessorId(fields))
                    processors.Add(processor)
                End If
            Next
            Return processors
        End Function

        ' Bits of CPUID leaf 1's EDX register, in order, by their /proc/cpuinfo flag names.
        Private Shared ReadOnly EdxFlags As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

        ''' <summary>
        ''' x86: CPUID leaf 1's EDX feature bits then its EAX signature (family, model, stepping),
        ''' as 16 hex digits. Arm: the main ID register built from the implementer, variant,
        ''' architecture, part and revision fields, as 16 hex digits.
        ''' </summary>
        Private Shared Function ProcessorId(fields As Dictionary(Of String, String)) As String
            If fields.ContainsKey("cpu family") Then
                Dim family As Integer = CInt(fields("cpu family"))
                Dim model As Integer = CInt(fields("model"))
                Dim stepping As Integer = If(fields.ContainsKey("stepping"), CInt(Val(fields("stepping"))), 0)
                Dim signature As Long = stepping Or (model And &HF) << 4 Or Math.Min(family, 15) << 8
                If family = 6 OrElse family >= 15 Then signature = signature Or (model >> 4) << 16
                If family >= 15 Then signature = signature Or (family - 15) << 20
                Dim flags As New List(Of String)(If(fields.ContainsKey("flags"), fields("flags"), "").Split(" "c))
                Dim features As Long = 0
                For bit As Integer = 0 To EdxFlags.Length - 1
                    If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then features = features Or (1L << bit)
                Next
                Return features.ToString("X8") & signature.ToString("X8")
            End If
            Dim mainId As Long = ArmField(fields, "CPU implementer") << 24 Or ArmField(fields, "CPU variant") << 20 Or
                If(ArmField(fields, "CPU architecture") >= 8, &HF, ArmField(fields, "CPU architecture")) << 16 Or
                ArmField(fields, "CPU part") << 4 Or ArmField(fields, "CPU revision")
            Return mainId.ToString("X16")
        End Function

        Private Shared Function ArmField(fields As Dictionary(Of String, String), name As String) As Long
            If Not fields.ContainsKey(name) Then Return 0
            Dim text As String = fields(name)
            Return If(text.StartsWith("0x"), Convert.ToInt64(text.Substring(2), 16), CLng(Val(text)))
        End Function
    End Class

    ''' <summary>
    ''' As a List this collection can be indexed, as in GetInstances()(0). The real
    ''' ManagementObjectCollection has no indexer and can only be enumerated.
    ''' </summary>
    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As New PropertyDataCollection
    End Class

    Public Class PropertyDataCollection
        Private ReadOnly values As New Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(name As String) As PropertyData
            Get
                ' An unknown name throws KeyNotFoundException here, where the real collection
                ' throws a ManagementException.
                Return values(name)
            End Get
        End Property

        Public Sub Add(name As String, value As Object)
            values(name) = New PropertyData With {.Value = value}
        End Sub
    End Class

    Public Class PropertyData
        Public Property Value As Object
    End Class
End Namespace
