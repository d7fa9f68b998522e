Imports FbEditaEtiquetas

''' <summary>Parte 001: el editor de formatos contra la base de datos de demostración.</summary>
Public Class Editor
    Implements IDisposable

    Public Sub New()
        Vigilar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    ''' <summary>E1: al cargar, FrEtiquetas lee el registro, se conecta y carga lo de la base.</summary>
    <Fact>
    Public Sub E1_FrEtiquetas_carga_parametros_codigos_y_productos()
        Dim Forma As New FrEtiquetas
        Forma.Show()
        Esperar(Function() Forma.LstFuente.Items.Count > 0)
        Assert.Empty(Mensajes)
        Assert.Equal("PDF", Impresora)
        Assert.Equal("01", Sucursal)
        Assert.Equal("EAN13", Forma.SYSDBA.Tables("CodBarras").Rows(0)(1).ToString)
        Assert.True(Forma.SYSDBA.Tables("Productos").Rows.Count >= 4)
        Assert.Equal(Forma.SYSDBA.Tables("Productos").Rows.Count, Forma.BindingSourceProductos.Count)
    End Sub

    ''' <summary>E9: Configuración pide FrLogin; con el usuario y la contraseña correctos abre FrConfig.</summary>
    <Fact>
    Public Sub E9_Configuracion_pide_acceso_y_abre_FrConfig()
        Dim Forma As New FrEtiquetas
        Forma.Show()
        Dim Abierta As Boolean = False
        AlAbrir(Of FrLogin)(Sub(f)
                                f.TxtUsuario.Text = Usuario
                                f.TxtContraseña.Text = Contraseña
                                f.OK_Button.PerformClick()
                            End Sub)
        AlAbrir(Of FrConfig)(Sub(f)
                                 Abierta = f.TxtServidor.Text = Servidor
                                 f.Cancel_Button.PerformClick()
                             End Sub)
        Forma.ConfiguraciónToolStripMenuItem.PerformClick()
        Assert.True(Abierta)
    End Sub

    <Fact>
    Public Sub FrLogin_rechaza_un_par_incorrecto_y_se_queda_abierto()
        Leer_Registro()
        Dim Resultado As DialogResult
        AlAbrir(Of FrLogin)(Sub(f)
                                f.TxtUsuario.Text = Usuario
                                f.TxtContraseña.Text = "otra"
                                f.OK_Button.PerformClick()
                                Assert.True(f.Visible)
                                f.Cancel_Button.PerformClick()
                            End Sub)
        Using Dialogo As New FrLogin
            Resultado = Dialogo.ShowDialog()
        End Using
        Assert.Equal(DialogResult.Cancel, Resultado)
        Assert.Equal({"USUARIO O CONTRASEÑA INCORRECTOS"}, Mensajes)
    End Sub

    ''' <summary>Lo que FrConfig guarda en el registro es lo que Leer_Registro lee después.</summary>
    <Fact>
    Public Sub FrConfig_guarda_lo_que_Leer_Registro_lee()
        Leer_Registro()
        Dim Esperados = {Servidor, BaseDatos, Usuario, Contraseña}
        Const Clave As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX"
        My.Computer.Registry.SetValue(Clave, "Servidor", "otro")
        My.Computer.Registry.SetValue(Clave, "Usuario", Encriptar("otro"))
        AlAbrir(Of FrConfig)(Sub(f) f.OK_Button.PerformClick())
        Using Dialogo As New FrConfig
            Assert.Equal(DialogResult.OK, Dialogo.ShowDialog())
        End Using
        Servidor = Nothing : Usuario = Nothing
        Leer_Registro()
        Assert.Equal(Esperados, {Servidor, BaseDatos, Usuario, Contraseña})
    End Sub
End Class
