' Stand-in for the framework's System.Management (WMI) off Windows, where WMI and the ACPI
' thermal sensor cannot be had. It holds only what AsToyBox calls (FormMain.TimerInterval_Tick):
' the "root\WMI" query "SELECT * FROM MSAcpi_ThermalZoneTemperature", answered from the
' machine's thermal zones: each <folder>/thermal_zone*/temp (millidegrees Celsius) becomes one
' object whose CurrentTemperature is in tenths of a kelvin, as WMI gives it. The folder is
' /sys/class/thermal, or the one named by the environment variable ASTOYBOX_THERMAL_PATH.
' Another scope or query throws ManagementException, as WMI does.
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO

Namespace System.Management

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal name As String, ByVal value As Object)
            Properties(name) = value
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If Not Properties.ContainsKey(propertyName) Then Throw New ManagementException("Not found")
                Return Properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly Objects As List(Of ManagementObject)

        Friend Sub New(ByVal objects As List(Of ManagementObject))
            Me.Objects = objects
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Objects.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Scope As String
        Private ReadOnly Query As String

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            Me.Scope = scope
            Query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            If Not String.Equals(Scope, "root\WMI", StringComparison.OrdinalIgnoreCase) Then
                Throw New ManagementException("Invalid namespace")
            End If
            If Not String.Equals(String.Join(" ", Query.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)),
                                 "SELECT * FROM MSAcpi_ThermalZoneTemperature", StringComparison.OrdinalIgnoreCase) Then
                Throw New ManagementException("Invalid query")
            End If

            Dim Folder As String = If(Environment.GetEnvironmentVariable("ASTOYBOX_THERMAL_PATH"), "/sys/class/thermal")
            Dim Zones As New List(Of ManagementObject)
            If Directory.Exists(Folder) Then
                For Each Zone As String In Directory.GetDirectories(Folder, "thermal_zone*")
                    Dim Millidegrees As Integer
                    Dim TempFile As String = Path.Combine(Zone, "temp")
                    If File.Exists(TempFile) AndAlso Integer.TryParse(File.ReadAllText(TempFile).Trim(), Millidegrees) Then
                        Zones.Add(New ManagementObject("CurrentTemperature", CUInt(Millidegrees \ 100 + 2732)))
                    End If
                Next
            End If
            Return New ManagementObjectCollection(Zones)
        End Function
    End Class

End Namespace
