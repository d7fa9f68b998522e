''' <summary>
''' Handles activating the program against a lock code, using the shared command FbComando, adapter
''' FbDatos, dataset SYSDBA and the globals CodigoBloqueo and FechaUso. On load it reads the
''' LICENCIA row for the lock code. If its stored code decrypts to the lock code, the form marks the
''' program activated, opens FrMain and closes. Otherwise it shows the decrypted date from that row
''' and keeps it in FechaUso. OK accepts a typed or file-loaded code and saves it, while Cancel
''' continues unactivated only before that date.
''' </summary>
Public Class FrLicencia
    Dim CntReg As Integer
    Dim Tmp As String
    Dim TmpFecha As String
    Dim TmpCodigo As String
    Dim Inicio As String
    Dim Dias_Prueba As String
    Dim Fecha As Date
    Dim Activa As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A code must be exactly 24 characters before decryption is tried; empty text or any other
        ' length gets the same warning as a wrong code.
        If TxtCodigoActivacion.Text <> Nothing And Len(TxtCodigoActivacion.Text) = 24 Then
            Try
                ' A code that cannot be decrypted throws, and that is reported as a wrong code.
                Tmp = Desencriptar(TxtCodigoActivacion.Text)
            Catch ex As Exception
                MessageBox.Show("¡ CLAVE DE ACTIVACION INCORRECTO !" & vbCrLf & "VUELVA A INTENTARLO", "Licencia de uso del programa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try
            ' A code is accepted only when it decrypts to the lock code shown on the form.
            If Tmp = LbCodigoBloqueo.Text Then
                '******************** ACTUALIZANDO LICENCIA *****************************
                FbComando.CommandText = "UPDATE LICENCIA SET ACTIVACION=@ACTIVACION WHERE " _
                                            & "CODIGO=@CODIGO"
                FbComando.Parameters.Clear()
                ' The encrypted text is stored as entered, because Load decrypts this column on
                ' the next start to decide whether to skip the form.
                FbComando.Parameters.AddWithValue("@ACTIVACION", TxtCodigoActivacion.Text)
                FbComando.Parameters.AddWithValue("@CODIGO", LbCodigoBloqueo.Text)
                FbDatos.UpdateCommand = FbComando
                FbComando.ExecuteNonQuery()
                FbComando.Parameters.Clear()

                My.Settings.Activado = True
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Dim frmRecuento As FrMain = New FrMain
                frmRecuento.Show()

                Me.Close()

            Else
                MessageBox.Show("¡ CLAVE DE ACTIVACION INCORRECTO !" & vbCrLf & "VUELVA A INTENTARLO", "Licencia de uso del programa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            MessageBox.Show("¡ CLAVE DE ACTIVACION INCORRECTO !" & vbCrLf & "VUELVA A INTENTARLO", "Licencia de uso del programa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Whole days from today to FechaUso: one day before that date gives 1 and continues, while
        ' the date itself gives 0 and ends the program.
        If DateDiff("d", Today, CDate(FechaUso)) > 0 Then
            My.Settings.Activado = False
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Dim frmRecuento As FrMain = New FrMain
            frmRecuento.Show()
            Me.Close()
        Else
            MessageBox.Show("EL PROGRAMA NO PUEDE CONTINUAR, PONGASE EN CONTACTO CON EL ADMINISTRADOR DEL SISTEMA.", "Activación del programa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If
    End Sub

    Private Sub FrLicencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LbCodigoBloqueo.Text = CodigoBloqueo
        Try
            'Seleccionando los datos de la licencia
            FbComando.CommandText = "SELECT * FROM LICENCIA WHERE CODIGO=@CODIGO"
            FbComando.Parameters.Clear()
            FbComando.Parameters.AddWithValue("@CODIGO", CodigoBloqueo)
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            ' Fill returns the number of rows loaded into the Licencia table of SYSDBA, which is
            ' then read by column position.
            CntReg = FbDatos.Fill(SYSDBA, "Licencia")
        Catch ex As Exception
        Finally
            FbComando.Parameters.Clear()
        End Try

        ' Column 3 holds the activation code, so the column order of LICENCIA matters here.
        Tmp = SYSDBA.Tables("Licencia").Rows(0)(3).ToString
        TmpCodigo = Desencriptar(Tmp)
        If TmpCodigo = LbCodigoBloqueo.Text Then
            'Programa activado
            My.Settings.Activado = True
            Dim frmRecuento As FrMain = New FrMain
            frmRecuento.Show()
            Close()
        Else
            ' Column 4 holds the encrypted date that Cancel later compares with today through
            ' FechaUso.
            TmpFecha = Desencriptar(SYSDBA.Tables("Licencia").Rows(0)(4).ToString)
            LbFecha.Text = TmpFecha
            FechaUso = TmpFecha
        End If

    End Sub


    Private Sub cmdExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExaminar.Click
        Dim strEntrada As String = vbNullString
        Try
            If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                ' File number 69 is reused in the Catch so the file gets closed when reading
                ' fails.
                FileOpen(69, OpenFileDialog1.FileName, OpenMode.Input, OpenAccess.Read)
                ' Each line overwrites strEntrada, so only the last line of the file becomes the
                ' code; an empty file leaves the box empty.
                Do While Not EOF(69)
                    strEntrada = LineInput(69)
                Loop
                TxtCodigoActivacion.Text = strEntrada
                FileClose(69)
            End If
        Catch Ex As Exception
            FileClose(69)
            MessageBox.Show(Ex.Message, "Error en clave de activacion",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
