' STAND-IN for WMI (Windows Management Instrumentation), which this machine lacks: Mono's
' System.Management throws NotImplementedException. It holds only what Lottra's getCPU_ID calls.
' For "Win32_Processor" it yields one processor whose ProcessorId is 16 upper-case hex digits
' computed from this machine's processor identity lines in /proc/cpuinfo, so one machine always
' gives the same ID. Any other WMI class has no instances here. Nothing here holds a handle, so
' Dispose has nothing to release.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Namespace System.Management

Public Class ManagementClass
    Inherits ManagementObject

    Private ReadOnly stringClassName As String

    Public Sub New(ByVal stringPath As String)
        stringClassName = stringPath
    End Sub

    Public Function GetInstances() As ManagementObjectCollection
        Dim listObjects As New List(Of ManagementObject)
        If String.Equals(stringClassName, "Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
            Dim objectProcessor As New ManagementObject()
            objectProcessor.Properties.Add("ProcessorId", funcProcessorId(File.ReadAllLines("/proc/cpuinfo")))
            listObjects.Add(objectProcessor)
        End If
        Return New ManagementObjectCollection(listObjects)
    End Function

    ' The first processor's identity lines (x86: vendor, family, model, stepping; Arm: implementer,
    ' part, variant, revision), hashed to 16 hex digits. Lines that change at run time are left out.
    Friend Shared Function funcProcessorId(ByVal stringCpuInfoLines() As String) As String
        Dim stringIdentityNames() As String = {"vendor_id", "cpu family", "model", "stepping",
                                               "CPU implementer", "CPU part", "CPU variant", "CPU revision"}
        Dim builderIdentity As New StringBuilder()
        For Each stringLine As String In stringCpuInfoLines
            If stringLine.Trim().Length = 0 AndAlso builderIdentity.Length > 0 Then Exit For
            Dim int32Colon As Int32 = stringLine.IndexOf(":"c)
            If int32Colon > 0 AndAlso Array.IndexOf(stringIdentityNames, stringLine.Substring(0, int32Colon).Trim()) >= 0 Then
                builderIdentity.AppendLine(stringLine.Trim())
            End If
        Next
        Dim byteHash() As Byte = MD5.Create().ComputeHash(Encoding.ASCII.GetBytes(builderIdentity.ToString()))
        Return BitConverter.ToString(byteHash, 0, 8).Replace("-", "")
    End Function
End Class

Public Class ManagementObjectCollection
    Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)
    Implements IDisposable

    Friend Sub New(ByVal listObjects As IList(Of ManagementObject))
        MyBase.New(listObjects)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class ManagementObject
    Implements IDisposable

    Public ReadOnly Property Properties As New PropertyDataCollection()

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class PropertyDataCollection
    Private ReadOnly dictionaryProperties As New Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

    Friend Sub Add(ByVal stringName As String, ByVal objectValue As Object)
        dictionaryProperties(stringName) = New PropertyData(objectValue)
    End Sub

    Default Public ReadOnly Property Item(ByVal stringName As String) As PropertyData
        Get
            Return dictionaryProperties(stringName)
        End Get
    End Property
End Class

Public Class PropertyData
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal objectValue As Object)
        Value = objectValue
    End Sub
End Class

End Namespace
