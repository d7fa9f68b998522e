Imports MELROLIX

''' <summary>
''' Parte 002: los pasos de arranque del programa hasta FrLicencia, y FrMain abierto detrás de la
''' comprobación de la licencia tras esos mismos pasos.
''' </summary>
Public Class Estacion
    Implements IDisposable

    Public Sub New()
        Vigilar()
        ' Los pasos de arranque de My.Application: registro, conexión y código de bloqueo.
        Invocar(New MELROLIX.My.MyApplication(), "MyApplication_Startup", Nothing, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Shared Function Consultar(Sql As String) As Object
        FbComando.Parameters.Clear()
        FbComando.CommandText = Sql
        Return FbComando.ExecuteScalar()
    End Function

    ''' <summary>M1: FrLicencia muestra el código de bloqueo de esta máquina y la fecha de prueba.</summary>
    <Fact>
    Public Sub M1_FrLicencia_muestra_codigo_de_bloqueo_y_fecha()
        Assert.Equal(CodigoBloqueo, Consultar("SELECT CODIGO FROM LICENCIA"))
        Using Forma As New FrLicencia
            Forma.Show()
            Assert.Equal(CodigoBloqueo, Forma.LbCodigoBloqueo.Text)
            Assert.Equal(Desencriptar(Consultar("SELECT FECHA FROM LICENCIA")), Forma.LbFecha.Text)
            Assert.Equal(Forma.LbFecha.Text, FechaUso)
            Assert.True(Forma.Visible)
        End Using
    End Sub

    ''' <summary>Una clave corta, o de 24 caracteres que no da el código de bloqueo, se rechaza.</summary>
    <Theory>
    <InlineData("ABC123")>
    <InlineData("OTRA MAQUINA")>
    <InlineData("0123456789ABCDEFGHIJKLMN")>
    Public Sub M1_una_clave_incorrecta_se_rechaza(Clave As String)
        If Clave = "OTRA MAQUINA" Then Clave = Encriptar(Clave)
        Dim Guardada = Consultar("SELECT ACTIVACION FROM LICENCIA")
        Using Forma As New FrLicencia
            Forma.Show()
            Forma.TxtCodigoActivacion.Text = Clave
            Forma.OK_Button.PerformClick()
            Esperar(Function() Mensajes.Count > 0)
            Assert.True(Forma.Visible)
        End Using
        Assert.Equal({"¡ CLAVE DE ACTIVACION INCORRECTO !" & vbCrLf & "VUELVA A INTENTARLO"}, Mensajes)
        Assert.Equal(Guardada, Consultar("SELECT ACTIVACION FROM LICENCIA"))
        Assert.False(MELROLIX.My.MySettings.Default.Activado)
    End Sub

    ''' <summary>M2: FrMain carga parámetros, el formato elegido, el lote de hoy y la impresora.</summary>
    <Fact>
    Public Sub M2_FrMain_carga_los_datos_de_demostracion()
        Dim Cajas = Consultar("SELECT COUNT(*) FROM CAJAS WHERE LOTE='" & Format(Today, "ddMMyy") & "'")
        Using Forma As New FrMain
            Forma.Show()
            Assert.Empty(Mensajes)
            Assert.Equal("01", Sucursal)
            Assert.Equal(Consultar("SELECT COUNT(*) FROM FTOETIQUETA WHERE ETIQUETA=" & Val(FtoEtiqueta) + 1), Forma.SYSDBA.Tables("FtoEtiqueta").Rows.Count)
            Assert.Equal(CStr(Cajas), Forma.LbNumCajas.Text)
            Assert.Equal("PDF", Forma.ToolStripStatusLabel2.Text)
            Assert.True(Forma.mnuOpciones_Báscula.Enabled)
            Assert.True(Forma.mnuOpciones_Plataforma.Enabled)
        End Using
    End Sub
End Class
