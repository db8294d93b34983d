' A stand-in for System.Management (WMI), whose Mono build throws NotImplementedException. It
' answers only the class the program asks for, Win32_Processor, with this machine's processor id,
' worked out from /proc/cpuinfo as the processor's CPUID signature and feature bits.
Imports System.Collections
Imports System.IO

Namespace System.Management

    Public Class ManagementClass
        Private ReadOnly _path As String

        Public Sub New(ByVal path As String)
            _path = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Dim instances As New List(Of ManagementObject)
            ' Only Win32_Processor gives an instance, and only where /proc/cpuinfo exists; any
            ' other class, or a machine without that file, gives an empty collection, whereas WMI
            ' queries the class asked for and answers on Windows.
            If String.Equals(_path, "Win32_Processor", StringComparison.OrdinalIgnoreCase) AndAlso File.Exists("/proc/cpuinfo") Then
                instances.Add(New ManagementObject(New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {{"ProcessorID", ProcessorId(File.ReadAllLines("/proc/cpuinfo"))}}))
            End If
            Return New ManagementObjectCollection(instances)
        End Function

        ''' <summary>The feature bits (EDX) and signature (EAX) of CPUID leaf 1, as WMI shows them,
        ''' read from the first processor's entry.</summary>
        Private Shared Function ProcessorId(ByVal lines() As String) As String
            Dim fields As New Dictionary(Of String, String)
            For Each line As String In lines
                If line.Trim() = "" AndAlso fields.Count > 0 Then Exit For
                Dim colon As Integer = line.IndexOf(":"c)
                If colon > 0 AndAlso Not fields.ContainsKey(line.Substring(0, colon).Trim()) Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
            Next
            Dim number = Function(name As String) If(fields.ContainsKey(name), CInt(Val(fields(name))), 0)
            Dim family As Integer = number("cpu family"), model As Integer = number("model")
            ' Unlike WMI, which reads CPUID, this rebuilds the signature from the text fields:
            ' family 6, model 158, stepping 10 give A, E0, 600 and 90000, so 000906EA.
            Dim signature As Integer = (number("stepping") And &HF) Or ((model And &HF) << 4) Or (Math.Min(family, 15) << 8) Or
                ((model >> 4) << 16) Or (Math.Max(family - 15, 0) << 20)
            Dim edxBits() As String = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov",
                "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}
            Dim flags As New HashSet(Of String)(If(fields.ContainsKey("flags"), fields("flags"), "").Split(" "c))
            Dim features As UInteger = 0
            For bit As Integer = 0 To edxBits.Length - 1
                If edxBits(bit) <> "" AndAlso flags.Contains(edxBits(bit)) Then features = features Or (1UI << bit)
            Next
            Return features.ToString("X8") & signature.ToString("X8")
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly _objects As List(Of ManagementObject)

        Friend Sub New(ByVal objects As List(Of ManagementObject))
            _objects = objects
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _objects.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _objects.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As PropertyDataCollection

        Friend Sub New(ByVal values As Dictionary(Of String, Object))
            Properties = New PropertyDataCollection(values)
        End Sub
    End Class

    Public Class PropertyDataCollection
        Private ReadOnly _values As Dictionary(Of String, Object)

        Friend Sub New(ByVal values As Dictionary(Of String, Object))
            _values = values
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As PropertyData
            Get
                If Not _values.ContainsKey(propertyName) Then Throw New ManagementException("Not found")
                Return New PropertyData(propertyName, _values(propertyName))
            End Get
        End Property
    End Class

    Public Class PropertyData
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object

        Friend Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class
End Namespace
