' Stand-in for the part of System.Management (WMI) the program calls: Mono's throws
' NotImplementedException. "SELECT * FROM Win32_DiskDrive" gives one object a disk of this
' machine, with the "Model" and "InterfaceType" (bus of its MODALIAS) read from /sys/block.
Imports System.Collections.Generic
Imports System.IO

Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly valores As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>
        ''' A property name the object does not hold gives Nothing in this stub, whereas
        ''' System.Management throws a ManagementException for it.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal nombre As String) As Object
            Get
                Dim v As Object = Nothing
                valores.TryGetValue(nombre, v)
                Return v
            End Get
        End Property
        Friend Sub Poner(ByVal nombre As String, ByVal valor As Object)
            valores(nombre) = valor
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly consulta As String
        Public Sub New(ByVal queryString As String)
            consulta = queryString
        End Sub
        Public Function [Get]() As List(Of ManagementObject)
            Dim lista As New List(Of ManagementObject)
            If consulta.IndexOf("Win32_DiskDrive", StringComparison.OrdinalIgnoreCase) < 0 OrElse Not Directory.Exists("/sys/block") Then Return lista
            For Each disco In Directory.GetDirectories("/sys/block")
                Dim dispositivo = Path.Combine(disco, "device")
                If Not Directory.Exists(dispositivo) Then Continue For
                Dim o As New ManagementObject()
                Dim modelo = Path.Combine(dispositivo, "model")
                o.Poner("Model", If(File.Exists(modelo), File.ReadAllText(modelo).Trim(), ""))
                Dim tipo = ""
                Dim uevent = Path.Combine(dispositivo, "uevent")
                If File.Exists(uevent) Then
                    For Each linea In File.ReadAllLines(uevent)
                        If linea.StartsWith("MODALIAS=") Then tipo = linea.Substring(9).Split(":"c)(0).ToUpperInvariant()
                    Next
                End If
                o.Poner("InterfaceType", tipo)
                lista.Add(o)
            Next
            Return lista
        End Function
    End Class

End Namespace
