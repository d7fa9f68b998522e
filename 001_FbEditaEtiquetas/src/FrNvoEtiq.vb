''' <summary>
''' Dialog that creates or edits one label format in the ETIQUETAS table and picks a printer for it.
''' On load it fills its fields from IdEtiqueta's companion values StrDescripcion, StrAncho,
''' StrLargo, StrUnidades, StrOrientacion and Impresora, so the caller must set these before showing
''' it, then lists the installed printers. OK runs an UPDATE when IdEtiqueta is set and an INSERT
''' otherwise, both through the shared FbComando. On success it stores the chosen printer in
''' Impresora, saves settings and returns DialogResult.OK.
''' </summary>
Public Class FrNvoEtiq

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Comparing a String with vbNullString treats Nothing and "" alike, so either one takes
        ' the insert path.
        If IdEtiqueta <> vbNullString Then
            Try
                ' The shared command may still hold parameters from an earlier use, so they are
                ' cleared before new ones are added.
                FbComando.Parameters.Clear()
                FbComando.CommandText = "UPDATE ETIQUETAS SET DESCRIPCION=@DESCRIPCION,ANCHO=@ANCHO,LARGO=@LARGO,UNIDADES=@UNIDADES,ORIENTACION=@ORIENTACION WHERE ID=@ID"
                FbComando.Parameters.AddWithValue("@DESCRIPCION", TxtDescripcion.Text)
                ' Width and length go in as text, so any conversion is left to the provider;
                ' non-numeric input fails, shows the message and keeps the dialog open.
                FbComando.Parameters.AddWithValue("@ANCHO", TxtAncho.Text)
                FbComando.Parameters.AddWithValue("@LARGO", TxtLargo.Text)
                FbComando.Parameters.AddWithValue("@UNIDADES", CBUnidades.Text)
                FbComando.Parameters.AddWithValue("@ORIENTACION", CBOrientacion.Text)
                FbComando.Parameters.AddWithValue("@ID", IdEtiqueta)
                FbDatos.UpdateCommand = FbComando
                FbComando.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error al actializar etiqueta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Finally
                ' Finally runs even after the Exit Sub in Catch, so the shared command is left
                ' without parameters on success and on failure.
                FbComando.Parameters.Clear()
            End Try
        Else
            Try
                FbComando.Parameters.Clear()
                ' With no column list, the five values bind by position to the table's columns,
                ' and ID is not supplied.
                FbComando.CommandText = "INSERT INTO ETIQUETAS VALUES(@DESCRIPCION,@ANCHO,@LARGO,@UNIDADES,@ORIENTACION)"
                FbComando.Parameters.AddWithValue("@DESCRIPCION", TxtDescripcion.Text)
                FbComando.Parameters.AddWithValue("@ANCHO", TxtAncho.Text)
                FbComando.Parameters.AddWithValue("@LARGO", TxtLargo.Text)
                FbComando.Parameters.AddWithValue("@UNIDADES", CBUnidades.Text)
                FbComando.Parameters.AddWithValue("@ORIENTACION", CBOrientacion.Text)
                FbDatos.InsertCommand = FbComando
                FbComando.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error al guardar etiqueta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Finally
                FbComando.Parameters.Clear()
            End Try
        End If

        ' A failed save shows its error and leaves the dialog open, so only a saved format gets here.
        Impresora = CBImpresoras.Text
        My.Settings.Save()

        ' The caller can treat OK as proof that the row was written.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FrNvoEtiq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Text is set before Cargar_Impresoras adds any items.
        CBImpresoras.Text = Impresora
        TxtDescripcion.Text = StrDescripcion
        TxtAncho.Text = StrAncho
        TxtLargo.Text = StrLargo
        CBUnidades.Text = StrUnidades
        CBOrientacion.Text = StrOrientacion

        Cargar_Impresoras()
    End Sub

    Public Sub Cargar_Impresoras()
        Dim I As Integer

        ' Names are appended without clearing the list, so calling this twice lists each printer
        ' twice.
        For I = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            CBImpresoras.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(I).ToString)
        Next

    End Sub

    Private Sub CBImpresoras_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBImpresoras.SelectedIndexChanged


    End Sub
End Class
