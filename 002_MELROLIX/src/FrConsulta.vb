''' <summary>
''' Lists product codes and descriptions and lets the user pick one. On load it builds a query for
''' all products or only the one whose code equals Buscar. Cargar_Productos fills the Productos
''' table of SYSDBA and copies each row into ListView1. Selecting a row stores its code and
''' description in NumPlu and Descripcion, which stay readable after OK or a double-click returns
''' DialogResult.OK.
''' </summary>
Public Class FrConsulta

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FrConsulta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For a String, = Nothing is also true for "", so an empty search lists every product.
        If Buscar = Nothing Then
            StrCadena = "SELECT CODIGO,DESCRIPCION FROM PRODUCTOS"
        Else
            ' Single quotes in Buscar are doubled so the value stays one quoted literal.
            StrCadena = "SELECT CODIGO,DESCRIPCION FROM PRODUCTOS WHERE CODIGO='" & Replace(Buscar, "'", "''") & "'"
        End If
        Cargar_Productos()
    End Sub

    Private Sub Cargar_Productos()
        Try
            FbComando.CommandText = StrCadena
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Productos")

            If SYSDBA.Tables("Productos").Rows.Count > 0 Then
                For x As Integer = 0 To SYSDBA.Tables("Productos").Rows.Count - 1
                    Dim item As New ListViewItem()
                    ' CODIGO becomes the item text and DESCRIPCION its first subitem.
                    item.Text = SYSDBA.Tables("Productos").Rows(x).Item(0).ToString
                    item.SubItems.Add(SYSDBA.Tables("Productos").Rows(x).Item(1).ToString)
                    ListView1.Items.Add(item)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar productos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        Define_Producto()
    End Sub

    Private Sub Define_Producto()
        ' With several rows selected, the last one processed sets both values.
        For Each i In ListView1.SelectedItems
            NumPlu = i.SubItems(0).Text
            Descripcion = i.SubItems(1).Text
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
