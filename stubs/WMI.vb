' Stand-in for System.Management (WMI), which Mono does not implement: it answers the three
' queries that ObtenerCodigo makes from this machine, Win32_Processor.CurrentClockSpeed from
' /proc/cpuinfo (MHz), Win32_ComputerSystem.TotalPhysicalMemory from /proc/meminfo (bytes) and
' Win32_OperatingSystem.CSName from the host name. Only the members ObtenerCodigo calls are here.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly Propiedades As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        Default Public ReadOnly Property Item(Nombre As String) As Object
            Get
                ' An unknown name throws KeyNotFoundException here, whereas System.Management
                ' throws ManagementException.
                Return Propiedades(Nombre)
            End Get
        End Property

        Friend Sub Agregar(Nombre As String, Valor As Object)
            Propiedades(Nombre) = Valor
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Clase As String

        Public Sub New(Consulta As String)
            Clase = Regex.Match(Consulta, "\bFROM\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
        End Sub

        ''' <summary>
        ''' Only the class after FROM is used; the selected columns and any WHERE clause are
        ''' ignored, and one object is always returned.
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim Objeto As New ManagementObject
            Select Case Clase.ToUpperInvariant()
                Case "WIN32_PROCESSOR"
                    Dim Mhz = Regex.Match(File.ReadAllText("/proc/cpuinfo"), "^cpu MHz\s*:\s*([0-9.]+)", RegexOptions.Multiline)
                    Objeto.Agregar("CurrentClockSpeed", CUInt(Math.Round(Double.Parse(Mhz.Groups(1).Value, Globalization.CultureInfo.InvariantCulture))))
                Case "WIN32_COMPUTERSYSTEM"
                    Dim Kb = Regex.Match(File.ReadAllText("/proc/meminfo"), "^MemTotal:\s*(\d+)", RegexOptions.Multiline)
                    Objeto.Agregar("TotalPhysicalMemory", CULng(Kb.Groups(1).Value) * 1024UL)
                Case "WIN32_OPERATINGSYSTEM"
                    Objeto.Agregar("CSName", Environment.MachineName)
                Case Else
                    Throw New ManagementException("Clase no disponible: " & Clase)
            End Select
            Return New ManagementObjectCollection From {Objeto}
        End Function
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(Mensaje As String)
            MyBase.New(Mensaje)
        End Sub
    End Class

End Namespace
