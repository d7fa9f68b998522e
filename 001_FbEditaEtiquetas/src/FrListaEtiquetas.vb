''' <summary>
''' Shows the rows of the ETIQUETAS table in a ListView and records which label the user picks.
''' Cargar_Etiquetas fills the shared data set table "Etiquetas" through the shared command and
''' adapter, then copies each row into a list item. Selecting an item copies its six columns into
''' the shared variables IdEtiqueta, StrDescripcion, StrAncho, StrLargo, StrUnidades and
''' StrOrientacion. OK and Cancel only set DialogResult and close, so the last selection is still in
''' those variables after the dialog closes.
''' </summary>
Public Class FrListaEtiquetas
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub FrListaEtiquetas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cargar_Etiquetas()
    End Sub
    Private Sub Cargar_Etiquetas()
        Try
            ' Clearing first keeps rows from the previous fill from staying in the table when the
            ' list is reloaded.
            SYSDBA.Tables("Etiquetas").Clear()
            Me.ListViewEtiquetas.Items.Clear()

            FbComando.CommandText = "SELECT * FROM ETIQUETAS ORDER BY IDETIQUETA"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Etiquetas")
            If SYSDBA.Tables("Etiquetas").Rows.Count > 0 Then
                For t As Integer = 0 To SYSDBA.Tables("Etiquetas").Rows.Count - 1
                    Dim item As New ListViewItem
                    ' Columns are read by position from SELECT *, so the table's first six
                    ' columns must be number, description, width, height, units and orientation.
                    item.Text = SYSDBA.Tables("Etiquetas").Rows(t).Item(0).ToString
                    item.SubItems.Add(SYSDBA.Tables("Etiquetas").Rows(t).Item(1).ToString)
                    item.SubItems.Add(SYSDBA.Tables("Etiquetas").Rows(t).Item(2).ToString)
                    item.SubItems.Add(SYSDBA.Tables("Etiquetas").Rows(t).Item(3).ToString)
                    ' Units and orientation are the row's own, so Editar saves them back unchanged.
                    item.SubItems.Add(SYSDBA.Tables("Etiquetas").Rows(t).Item(4).ToString)
                    item.SubItems.Add(SYSDBA.Tables("Etiquetas").Rows(t).Item(5).ToString)
                    Me.ListViewEtiquetas.Items.Add(item)
                Next t

            End If
        Catch ex As Exception
            ' After a failure the list stays cleared or only partly filled, and the user only sees
            ' the message.
            MessageBox.Show(ex.Message, "Error al cargar listado de etiquetas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ListViewEtiquetas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEtiquetas.SelectedIndexChanged
        Define_Etiqueta()
    End Sub
    Private Sub Define_Etiqueta()
        Try
            ' SelectedIndexChanged also fires when items are deselected. With nothing selected the
            ' loop does not run, so the previous label's values stay. With several items selected,
            ' the last one wins.
            For Each item In ListViewEtiquetas.SelectedItems
                IdEtiqueta = item.SubItems(0).Text
                StrDescripcion = item.SubItems(1).Text
                StrAncho = item.SubItems(2).Text
                StrLargo = item.SubItems(3).Text
                StrUnidades = item.SubItems(4).Text
                StrOrientacion = item.SubItems(5).Text
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error seleccionar etiquetas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FRNEW As New FrNvoEtiq
        ' ShowDialog blocks until the new-label form closes. The list is then reloaded whatever
        ' its result, so an added label shows up.
        FRNEW.ShowDialog()
        FRNEW.Dispose()
        Cargar_Etiquetas()
    End Sub
End Class
