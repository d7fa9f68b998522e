''' <summary>
''' Acceso a la configuración: solo el usuario y la contraseña que Leer_Registro leyó dan OK.
''' </summary>
Public Class FrLogin

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If TxtUsuario.Text = Usuario And TxtContraseña.Text = Contraseña Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("USUARIO O CONTRASEÑA INCORRECTOS", "Acceso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
