Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Antes de abrir FrLicencia: lee el registro, se conecta a Firebird y calcula el código de
        ''' bloqueo de esta máquina.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Leer_Registro()
            Conectar_Firebird(Servidor, BaseDatos, Usuario, Contraseña)
            CodigoBloqueo = ObtenerCodigo()
        End Sub

    End Class

End Namespace
