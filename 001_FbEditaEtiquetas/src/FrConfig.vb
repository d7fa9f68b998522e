''' <summary>
''' Conexión a la base de datos: los cuatro valores que Leer_Registro lee, guardados en la misma
''' clave del registro; usuario y contraseña van cifrados con Encriptar.
''' </summary>
Public Class FrConfig
    Const Clave As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX"

    Private Sub FrConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtServidor.Text = Servidor
        TxtBaseDatos.Text = BaseDatos
        TxtUsuario.Text = Usuario
        TxtContraseña.Text = Contraseña
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            My.Computer.Registry.SetValue(Clave, "Servidor", TxtServidor.Text)
            My.Computer.Registry.SetValue(Clave, "BaseDatos", TxtBaseDatos.Text)
            My.Computer.Registry.SetValue(Clave, "Usuario", Encriptar(TxtUsuario.Text))
            My.Computer.Registry.SetValue(Clave, "Contraseña", Encriptar(TxtContraseña.Text))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Guardar configuración", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
