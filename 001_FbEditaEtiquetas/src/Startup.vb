Partial Module Startup

''' <summary>
''' Loads the four connection settings that Iniciar_Sesion needs, so it must run before that
''' routine.
''' </summary>
Public Sub Leer_Registro()
    Try
        ' GetValue returns Nothing when the key or value is absent, which leaves the setting empty
        ' without raising an error.
        Servidor = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Servidor", Nothing)
        BaseDatos = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "BaseDatos", Nothing)
        Usuario = Desencriptar(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Usuario", Nothing))
        Contraseña = Desencriptar(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Contraseña", Nothing))
    Catch ex As Exception
        ' Settings read before the failing call keep their new values.
        MessageBox.Show(ex.Message(), "Leer registro de Windows", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
End Sub

End Module 
