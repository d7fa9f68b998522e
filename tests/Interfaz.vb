Imports System.Reflection
Imports System.Threading
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Ayudas para conducir los formularios como lo haría un usuario: responde los diálogos modales y
''' los cuadros de mensaje que abre el programa, desde un temporizador del mismo hilo.
''' </summary>
Public Module Interfaz
    ''' <summary>Textos de los cuadros de mensaje contestados, en orden.</summary>
    Public Mensajes As New List(Of String)
    ''' <summary>Fallas dentro de las acciones sobre los formularios; Limpiar las informa.</summary>
    Public Errores As New List(Of Exception)
    Private ReadOnly Pendientes As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    <ThreadStatic> Private Reloj As System.Windows.Forms.Timer

    ''' <summary>Cuando se abra un formulario del tipo T, ejecuta la acción sobre él (una vez).</summary>
    Public Sub AlAbrir(Of T As Form)(accion As Action(Of T))
        Agregar(Function(f) TypeOf f Is T, Sub(f) accion(CType(f, T)))
    End Sub

    ''' <summary>Contesta el próximo cuadro de mensaje con la respuesta dada.</summary>
    Public Sub Contestar(respuesta As DialogResult)
        Agregar(Function(f) f.GetType().Name = "MessageBoxForm",
                Sub(f)
                    Mensajes.Add(TextoMensaje(f))
                    f.DialogResult = respuesta
                End Sub)
    End Sub

    Private Function TextoMensaje(f As Form) As String
        Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
    End Function

    Private Sub Agregar(condicion As Func(Of Form, Boolean), accion As Action(Of Form))
        SyncLock Pendientes
            Pendientes.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(condicion, accion))
        End SyncLock
        Vigilar()
    End Sub

    ''' <summary>
    ''' Arranca en este hilo el temporizador que atiende los formularios. Un cuadro de mensaje que
    ''' nadie esperaba se anota y se cierra con OK, para que ninguna prueba quede bloqueada.
    ''' </summary>
    Public Sub Vigilar()
        If Reloj Is Nothing Then
            Reloj = New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler Reloj.Tick, AddressOf Revisar
            Reloj.Start()
        End If
    End Sub

    Private ReadOnly Atendidos As New HashSet(Of Form)

    Private Sub Revisar(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Atendidos.Contains(f) Then Continue For
            Dim Pendiente = Pendientes.FirstOrDefault(Function(p) p.Key(f))
            If Pendiente.Value IsNot Nothing Then
                Pendientes.Remove(Pendiente)
                Atendidos.Add(f)
                Dim forma = f
                f.BeginInvoke(Sub()
                                  Try
                                      Pendiente.Value.Invoke(forma)
                                  Catch ex As Exception
                                      Errores.Add(ex)
                                      forma.Close()
                                  Finally
                                      Atendidos.Remove(forma)
                                  End Try
                              End Sub)
            ElseIf f.GetType().Name = "MessageBoxForm" Then
                Atendidos.Add(f)
                Mensajes.Add(TextoMensaje(f))
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    ''' <summary>Deja correr la cola de mensajes hasta que se cumpla la condición o pase el tiempo.</summary>
    Public Function Esperar(condicion As Func(Of Boolean), Optional segundos As Integer = 10) As Boolean
        Dim limite = Date.Now.AddSeconds(segundos)
        Do Until condicion()
            If Date.Now > limite Then Return False
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Quita lo que quedó pendiente y cierra los formularios que siguen abiertos.</summary>
    Public Sub Limpiar()
        SyncLock Pendientes
            Pendientes.Clear()
        End SyncLock
        Mensajes.Clear()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Application.DoEvents()
        If Errores.Count > 0 Then
            Dim Falla = Errores(0)
            Errores.Clear()
            Throw New Exception("Falla en un formulario: " & Falla.ToString())
        End If
    End Sub

    ''' <summary>Invoca un método privado del formulario, como lo hace su evento.</summary>
    Public Function Invocar(objeto As Object, metodo As String, ParamArray argumentos() As Object) As Object
        Return objeto.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(objeto, argumentos)
    End Function

    ''' <summary>Lee un campo privado, también de una clase base.</summary>
    Public Function Campo(objeto As Object, nombre As String) As Object
        Dim Tipo = objeto.GetType()
        Do While Tipo.GetField(nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) Is Nothing
            Tipo = Tipo.BaseType
        Loop
        Return Tipo.GetField(nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(objeto)
    End Function

    ''' <summary>Cuando se abra el diálogo de archivos, elige Ruta y lo acepta.</summary>
    Public Sub ElegirArchivo(Dialogo As FileDialog, Ruta As String)
        Agregar(Function(f) f Is Campo(Dialogo, "form"),
                Sub(f)
                    CType(Campo(Dialogo, "fileNameComboBox"), ComboBox).Text = Ruta
                    ' Como un usuario, deja que el diálogo termine de mostrar la carpeta: el hilo
                    ' de miniaturas de Mono se traba con un clic inmediato en Abrir.
                    Esperar(Function() False, 1)
                    CType(Campo(Dialogo, "openSaveButton"), Button).PerformClick()
                End Sub)
    End Sub
End Module
