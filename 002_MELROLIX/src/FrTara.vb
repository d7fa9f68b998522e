''' <summary>
''' A dialog that loads every TARA row into ListView1 when it opens, and copies the first two
''' columns of the selected row into the shared StartUp.IdProd and StartUp.TmpPeso as the selection
''' changes; OK or Cancel closes it with the matching DialogResult.
''' </summary>
Public Class FrTara

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        Define_Tara()
    End Sub

    Private Sub Define_Tara()
        ' If several rows are selected, each pass overwrites the shared values, so the last one
        ' wins; clearing the selection keeps the earlier values.
        For Each Articulo As Object In ListView1.SelectedItems
            StartUp.IdProd = Articulo.SubItems(0).Text
            StartUp.TmpPeso = Articulo.SubItems(1).Text
        Next
    End Sub

    Private Sub FrTara_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cargar_Taras()
    End Sub

    Private Sub Cargar_Taras()
        Try
            StartUp.FbComando.CommandText = "SELECT * FROM TARA"
            StartUp.FbDatos.SelectCommand = StartUp.FbComando
            StartUp.FbComando.ExecuteNonQuery()
            ' Fill adds to any Taras table SYSDBA already holds, and the loop lists all rows of
            ' that table.
            StartUp.FbDatos.Fill(SYSDBA, "Taras")
            If SYSDBA.Tables("Taras").Rows.Count > 0 Then
                For I = 0 To SYSDBA.Tables("Taras").Rows.Count - 1
                    Dim Listed As New ListViewItem
                    ' Column 0 becomes the item text, which Define_Tara reads back as SubItems(0).
                    Listed.Text = SYSDBA.Tables("Taras").Rows(I).Item(0).ToString
                    Listed.SubItems.Add(SYSDBA.Tables("Taras").Rows(I).Item(1).ToString)
                    Listed.SubItems.Add(SYSDBA.Tables("Taras").Rows(I).Item(2).ToString)
                    ListView1.Items.Add(Listed)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Taras", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
