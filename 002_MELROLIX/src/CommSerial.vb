Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Threading

''' <summary>
''' Puerto serie de la báscula o la plataforma. Lo que llega se agrega a DisplayWindow en el hilo
''' de su formulario.
''' </summary>
Public Class CommSerial
    Private Puerto As SerialPort
    Private Archivo As FileStream
    Private Lector As Thread
    Private Abierto As Boolean

    Public Property DisplayWindow As RichTextBox
    Public Property PortName As String
    Public Property BaudRate As Integer = 9600
    Public Property Parity As Parity
    Public Property DataBits As Integer = 8
    Public Property StopBits As StopBits = StopBits.One

    Public Sub OpenPort()
        ClosePort()
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' En Unix el SerialPort de Mono pide las líneas del módem (DTR) al abrir, y un
            ' pseudoterminal no las tiene: la línea se configura con stty y se lee como archivo.
            Dim Paridad As String = {"-parenb", "parenb parodd", "parenb -parodd"}(Parity)
            Dim Stty = Process.Start(New ProcessStartInfo("stty", "-F " & PortName & " " & BaudRate & " cs" & DataBits & " " & Paridad & If(StopBits = StopBits.Two, " cstopb", " -cstopb") & " raw -echo") With {.UseShellExecute = False})
            Stty.WaitForExit()
            If Stty.ExitCode <> 0 Then Throw New IOException("No se pudo configurar el puerto " & PortName)
            Archivo = New FileStream(PortName, FileMode.Open, FileAccess.ReadWrite)
            Abierto = True
            Lector = New Thread(AddressOf Leer) With {.IsBackground = True}
            Lector.Start()
        Else
            Puerto = New SerialPort(PortName, BaudRate, Parity, DataBits, StopBits)
            AddHandler Puerto.DataReceived, Sub() Mostrar(Puerto.ReadExisting())
            Puerto.Open()
        End If
    End Sub

    Public Sub ClosePort()
        If Puerto IsNot Nothing AndAlso Puerto.IsOpen Then Puerto.Close()
        Abierto = False
        If Lector IsNot Nothing Then Lector.Join()
        Lector = Nothing
        If Archivo IsNot Nothing Then Archivo.Close()
        Archivo = Nothing
    End Sub

    Private Sub Mostrar(Texto As String)
        Dim Ventana As RichTextBox = DisplayWindow
        If Ventana IsNot Nothing AndAlso Ventana.IsHandleCreated Then
            Ventana.BeginInvoke(Sub() Ventana.AppendText(Texto))
        End If
    End Sub

    <StructLayout(LayoutKind.Sequential)>
    Private Structure PollFd
        Public fd As Integer
        Public events As Short
        Public revents As Short
    End Structure

    <DllImport("libc", SetLastError:=True)>
    Private Shared Function poll(ByRef fds As PollFd, nfds As UInteger, timeout As Integer) As Integer
    End Function

    ''' <summary>Espera datos de a 200 ms para poder terminar cuando se cierra el puerto.</summary>
    Private Sub Leer()
        Dim Bytes(255) As Byte
        Dim Espera As New PollFd With {.fd = Archivo.SafeFileHandle.DangerousGetHandle().ToInt32(), .events = 1}
        Do While Abierto
            If poll(Espera, 1, 200) > 0 Then
                Dim Leidos As Integer = Archivo.Read(Bytes, 0, Bytes.Length)
                If Leidos = 0 Then Exit Do
                Mostrar(Text.Encoding.ASCII.GetString(Bytes, 0, Leidos))
            End If
        Loop
    End Sub
End Class
