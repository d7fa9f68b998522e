Imports System.IO.Ports

''' <summary>
''' Puerto serie de la báscula o la plataforma. El texto que llega se agrega a DisplayWindow en el
''' hilo de su formulario.
''' </summary>
Public Class CommSerial
    Private Puerto As SerialPort

    Public Property DisplayWindow As RichTextBox
    Public Property PortName As String
    Public Property BaudRate As Integer = 9600
    ''' <summary>0 None, 1 Odd, 2 Even.</summary>
    Public Property Parity As Integer
    Public Property DataBits As Integer = 8
    ''' <summary>1 One, 2 Two.</summary>
    Public Property StopBits As Integer = 1

    Public Sub OpenPort()
        ClosePort()
        Puerto = New SerialPort(PortName, BaudRate, CType(Parity, IO.Ports.Parity), DataBits, CType(StopBits, IO.Ports.StopBits))
        AddHandler Puerto.DataReceived, AddressOf Puerto_DataReceived
        Puerto.Open()
    End Sub

    Public Sub ClosePort()
        If Puerto IsNot Nothing AndAlso Puerto.IsOpen Then Puerto.Close()
    End Sub

    Private Sub Puerto_DataReceived(sender As Object, e As SerialDataReceivedEventArgs)
        Dim Texto As String = Puerto.ReadExisting()
        Dim Ventana As RichTextBox = DisplayWindow
        If Ventana IsNot Nothing AndAlso Ventana.IsHandleCreated Then
            Ventana.BeginInvoke(Sub() Ventana.AppendText(Texto))
        End If
    End Sub
End Class
