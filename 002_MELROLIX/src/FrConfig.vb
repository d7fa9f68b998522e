' A settings form that shows the program's configuration and writes each change to the PARAMETROS
' table through Guardar_Cambios. FrConfig_Load copies shared values into the controls. It then
' fills lists of barcode patterns from ds.Tables(1), logos from the LOGOS table, label formats
' from ETIQUETAS, and installed printers. Most controls save their own value as soon as they lose
' focus; OK writes the six SI/NO flags. Picking a row sets Item (a barcode pattern, edited only in
' memory) or ItemLogo (a logo image stored as bytes), and the buttons then act on that row. All
' database work shares FbComando, FbDatos and FbTran, and every write is committed at once with
' CommitRetaining.
Imports System.Data.OleDb
Imports FirebirdSql.Data.FirebirdClient
Imports System.IO

Public Class FrConfig
    ''' <summary>
    ''' Position of the row in ds.Tables(1) picked in ListViewDatos; -1 means none is picked, so
    ''' cmdGuardar adds a row rather than overwriting one.
    ''' </summary>
    Dim Item As Short = -1
    ''' <summary>
    ''' IDLOGO of the logo picked in ListView1, set by Define_Logo. While it holds its starting 0,
    ''' Button1 inserts a new logo; any other value makes Button1 replace that logo's image.
    ''' </summary>
    Dim ItemLogo As Short
    Dim Imagen As Bitmap
    ''' <summary>
    ''' Reused for every image file read in Button1; its length is reset to each file's size before
    ''' the bytes are copied in.
    ''' </summary>
    Dim ms As New MemoryStream   'Almacenamiento en memoria

    ''' <summary>
    ''' Each flag is written by its own Guardar_Cambios call with its own commit, so one failure
    ''' shows its error and the remaining flags are still saved.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        'Guardamos cambios
        If RadioButton1.Checked = True Then
            ' Each radio button sets only its own flag; none of these branches reads the other
            ' buttons.
            Guardar_Cambios("USARSQL", "SI", "CADENA")
        Else
            Guardar_Cambios("USARSQL", "NO", "CADENA")
        End If
        If RadioButton2.Checked = True Then
            Guardar_Cambios("USARFIREBIRD", "SI", "CADENA")
        Else
            Guardar_Cambios("USARFIREBIRD", "NO", "CADENA")
        End If
        If RadioButton3.Checked = True Then
            Guardar_Cambios("USARMYSQL", "SI", "CADENA")
        Else
            Guardar_Cambios("USARMYSQL", "NO", "CADENA")
        End If
        If RadioButton4.Checked = True Then
            Guardar_Cambios("USARODBC", "SI", "CADENA")
        Else
            Guardar_Cambios("USARODBC", "NO", "CADENA")
        End If
        If ChkUsarBascula.Checked = True Then
            Guardar_Cambios("ACTBASCULA", "SI", "CADENA")
        Else
            Guardar_Cambios("ACTBASCULA", "NO", "CADENA")
        End If
        If ChkUsarPlataforma.Checked = True Then
            Guardar_Cambios("ACTPLATAFORMA", "SI", "CADENA")
        Else
            Guardar_Cambios("ACTPLATAFORMA", "NO", "CADENA")
        End If
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' Closing discards nothing, because every LostFocus handler has already committed its value.
    ''' </summary>
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub


    ''' <summary>
    ''' Cargar_Imagenes and Cargar_Etiquetas must run before ComboBox1 and CBFtoEtiqueta get their
    ''' SelectedIndex, because those calls fill the items. A saved index at or beyond the item count
    ''' makes the setter throw ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub FrConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        'SIC
        If UsarSQL = True Then
            RadioButton1.Checked = True
        End If
        If UsarFirebird = True Then
            RadioButton2.Checked = True
        End If
        If UsarMySQL = True Then
            RadioButton3.Checked = True
        End If
        If UsarODBC = True Then
            RadioButton4.Checked = True
        End If
        TxtPtoComm.Text = PtoComm
        TxtSucursal.Text = Sucursal
        TxtBascula.Text = NumBascula
        'SQL
        TxtServidor.Text = IServidor
        TxtBaseDatos.Text = IBaseDatos
        TxtUsuario.Text = IUsuario
        TxtContraseña.Text = IClave
        TxtQryProductos.Text = QryProductos
        TxtQryTaras.Text = QryTaras
        'BASCULA
        If ActBascula = True Then
            ChkUsarBascula.Checked = True
        End If
        CBPtoBascula.Text = PtoBascula
        CBBauBascula.Text = BauBascula
        CBParBascula.Text = ParBascula
        CBBitBascula.Text = BitBascula
        CBStoBascula.Text = StoBascula
        CBImpresora.Text = Impresora
        'PLATAFORMA
        If ActPlataforma = True Then
            ChkUsarPlataforma.Checked = True
        End If
        CBPtoPlataforma.Text = PtoPlataforma
        CBBauPlataforma.Text = BauPlataforma
        CBParPlataforma.Text = ParPlataforma
        CBBitPlataforma.Text = BitPlataforma
        CBStoPlataforma.Text = StoPlataforma
        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the saved digit count lies
        ' outside the control's Minimum to Maximum range.
        NumDigPlu.Value = DigPlu
        NumDigPeso.Value = DigPeso
        NumDigTara.Value = DigTara
        NumDigLote.Value = DigLote
        NumDigCaja.Value = DigCaja
        NumDigPiezas.Value = DigPiezas
        'SIC

        Cargar_Imagenes()
        Mostrar_Codigos()
        Cargar_Etiquetas()
        CBFtoEtiqueta.SelectedIndex = FtoEtiqueta
        ComboBox1.SelectedIndex = Logotipo
        ' The printer names are appended to CBImpresora after its text was set from Impresora
        ' above.
        For i = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            CBImpresora.Items.Add(Printing.PrinterSettings.InstalledPrinters.Item(i).ToString())
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds ListViewDatos from ds.Tables(1) in row order, putting column 0 as the item text and
    ''' the type and pattern as sub-items. Define_Datos relies on this order, since it uses a list
    ''' index as a row index.
    ''' </summary>
    Private Sub Mostrar_Codigos()
        ListViewDatos.Items.Clear()
        If ds.Tables(1).Rows.Count > 0 Then
            For i = 0 To ds.Tables(1).Rows.Count - 1
                Dim tmp As New ListViewItem
                tmp.Text = ds.Tables(1).Rows(i).Item(0).ToString
                tmp.SubItems.Add(ds.Tables(1).Rows(i).Item(1).ToString)
                tmp.SubItems.Add(ds.Tables(1).Rows(i).Item(2).ToString)
                ListViewDatos.Items.Add(tmp)
            Next
        End If
    End Sub
    ''' <summary>
    ''' The SELECT runs once through ExecuteNonQuery and again inside Fill; only Fill's rows are
    ''' used. Column 1 of each row becomes a CBFtoEtiqueta entry. The entry's position, not its
    ''' text, is what ETIQUETA stores.
    ''' </summary>
    Private Sub Cargar_Etiquetas()
        Try
            FbComando.CommandText = "SELECT * FROM ETIQUETAS"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Etiquetas")
            For i = 0 To SYSDBA.Tables("Etiquetas").Rows.Count - 1
                CBFtoEtiqueta.Items.Add(SYSDBA.Tables("Etiquetas").Rows(i).Item(1).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Etiquetas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the five platform port settings editable only while the platform is switched on.
    ''' </summary>
    Private Sub ChkUsarPlataforma_CheckedChanged(sender As Object, e As EventArgs) Handles ChkUsarPlataforma.CheckedChanged
        If ChkUsarPlataforma.Checked = True Then
            CBPtoPlataforma.Enabled = True
            CBBauPlataforma.Enabled = True
            CBParPlataforma.Enabled = True
            CBBitPlataforma.Enabled = True
            CBStoPlataforma.Enabled = True
        Else
            CBPtoPlataforma.Enabled = False
            CBBauPlataforma.Enabled = False
            CBParPlataforma.Enabled = False
            CBBitPlataforma.Enabled = False
            CBStoPlataforma.Enabled = False
        End If
    End Sub

    Private Sub ChkUsarBascula_CheckedChanged(sender As Object, e As EventArgs) Handles ChkUsarBascula.CheckedChanged
        If ChkUsarBascula.Checked = True Then
            CBPtoBascula.Enabled = True
            CBBauBascula.Enabled = True
            CBParBascula.Enabled = True
            CBBitBascula.Enabled = True
            CBStoBascula.Enabled = True
        Else
            CBPtoBascula.Enabled = False
            CBBauBascula.Enabled = False
            CBParBascula.Enabled = False
            CBBitBascula.Enabled = False
            CBStoBascula.Enabled = False
        End If
    End Sub
    Private Sub ListViewDatos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewDatos.SelectedIndexChanged
        Define_Datos()
    End Sub
    ''' <summary>
    ''' With several rows selected, the last one wins. When the selection is cleared the loop does
    ''' not run, so Item keeps the old index and the next save still overwrites that row.
    ''' </summary>
    Private Sub Define_Datos()
        For Each itm In ListViewDatos.SelectedItems
            Item = itm.Index
            CBTipo.Text = itm.SubItems(1).text
            TxtRefCodBarras.Text = itm.SubItems(2).text
        Next
    End Sub
    Private Sub cmdGuardar_Click(sender As Object, e As EventArgs) Handles cmdGuardar.Click
        Try
            ' An Item of -1 (no row picked) adds a new row to the patterns in ds.Tables(1). Any
            ' other value overwrites that row and goes back to -1, and the type is stored in upper
            ' case.
            If Item = -1 Then
                ' Only the type and pattern are supplied; column 0 is passed Nothing.
                ds.Tables(1).Rows.Add(Nothing, UCase(CBTipo.Text), TxtRefCodBarras.Text)
                Mostrar_Codigos()
                CBTipo.Text = Nothing
                TxtRefCodBarras.Text = Nothing
            Else
                ' Item is used directly as a row number, which holds because Mostrar_Codigos lists
                ' rows in table order. For example, picking the third list entry sets Item to 2
                ' and updates ds.Tables(1).Rows(2).
                ds.Tables(1).Rows(Item).Item(1) = UCase(CBTipo.Text)
                ds.Tables(1).Rows(Item).Item(2) = TxtRefCodBarras.Text
                Item = -1
                Mostrar_Codigos()
                CBTipo.Text = Nothing
                TxtRefCodBarras.Text = Nothing
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        Define_Logo()
    End Sub
    ''' <summary>
    ''' MessageBox.Show returns a DialogResult, held here in a Single; DialogResult.Yes and vbYes
    ''' share the same value, so the comparison detects a Yes click.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Rpta As Single
        Rpta = MessageBox.Show("¿ESTA SEGURO DE ELIMINAR ESTA IMAGEN?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Rpta = vbYes Then
            Try
                ' ItemLogo is not reset after the delete, so it still holds the removed id; with
                ' no logo picked it is 0.
                FbComando.CommandText = "DELETE FROM LOGOS WHERE IDLOGO=" & ItemLogo
                FbDatos.DeleteCommand = FbComando
                FbComando.ExecuteNonQuery()
                FbTran.CommitRetaining()
                MessageBox.Show("PROCESO TERMINADO CON EXITO..!", "Eliminar logo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                TxtNomImagen.Text = Nothing
                Cargar_Imagenes()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Elominar imagen", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' ItemLogo is converted from the first column's text, so non-numeric text throws outside any
    ''' Try. The image is fetched again even when the selection was cleared, and then it is the
    ''' previous logo's image.
    ''' </summary>
    Private Sub Define_Logo()
        For Each itm In ListView1.SelectedItems
            ItemLogo = itm.SubItems(0).text
            TxtNomImagen.Text = itm.SubItems(1).text
        Next
        ' When the lookup fails, ObtenerBitmapdeBDD returns Nothing, which empties PictureBox1.
        PictureBox1.Image = ObtenerBitmapdeBDD("SELECT IMAGEN FROM LOGOS WHERE IDLOGO='" & ItemLogo & "'")
    End Sub
    ''' <summary>
    ''' Reads the chosen file into bytes and either adds it as a new logo named after the file or
    ''' replaces the picked logo's image. The logo list is reloaded whether or not a file was
    ''' chosen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.Filter = "Archivo de Imagen|*.bmp;*.jpg;*.gif;*.png|Todos los archivos|*.*"
        OpenFileDialog1.FilterIndex = 1
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            Dim imageStream As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            ' SetLength makes the stream exactly as long as the file, growing its buffer when
            ' needed, so GetBuffer can be filled in place. For example, after a 60,000-byte file,
            ' a 40,000-byte file sets the length to 40,000.
            ms.SetLength(imageStream.Length)
            imageStream.Read(ms.GetBuffer, 0, CInt(imageStream.Length))
            ' ToArray takes only the file's bytes; the buffer may be longer from a larger image.
            Dim byteimagen As Byte() = ms.ToArray
            ms.Flush()
            imageStream.Close()
            Try
                If ItemLogo = 0 Then
                    ' FbComando is shared, so parameters left by an earlier command must be
                    ' cleared before these are added.
                    FbComando.Parameters.Clear()
                    FbComando.CommandText = "INSERT INTO LOGOS(DESCRIPCION,IMAGEN) VALUES(@descripcion,@imagen)"
                    FbComando.Parameters.Add("@descripcion", FbDbType.VarChar).Value = OpenFileDialog1.SafeFileName
                    FbComando.Parameters.Add("@imagen", FbDbType.Binary).Value = byteimagen
                    FbDatos.InsertCommand = FbComando
                    FbComando.ExecuteNonQuery()
                    FbTran.CommitRetaining()
                Else
                    FbComando.Parameters.Clear()
                    ' Only IMAGEN changes; the logo keeps its stored DESCRIPCION, not the new
                    ' file's name.
                    FbComando.CommandText = "UPDATE LOGOS SET IMAGEN= @imagen WHERE IDLOGO=" & ItemLogo & ""
                    FbComando.Parameters.Add("@imagen", FbDbType.Binary).Value = byteimagen
                    FbComando.ExecuteNonQuery()
                    FbTran.CommitRetaining()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        Cargar_Imagenes()
    End Sub
    ''' <summary>
    ''' The cached Logos table is cleared first so Fill does not append a second copy of every row.
    ''' If SYSDBA has no "Logos" table yet, Clear throws and the error is shown. ListView1 and
    ''' ComboBox1 get the same rows in the same order, so a ComboBox1 index matches a row position,
    ''' which is what LOGO stores.
    ''' </summary>
    Private Sub Cargar_Imagenes()
        Try
            SYSDBA.Tables.Item("Logos").Clear()
            ListView1.Items.Clear()
            ComboBox1.Items.Clear()
            FbComando.CommandText = "SELECT * FROM LOGOS"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Logos")
            If SYSDBA.Tables("Logos").Rows.Count > 0 Then
                For i = 0 To SYSDBA.Tables("Logos").Rows.Count - 1
                    Dim tmp As New ListViewItem
                    tmp.Text = SYSDBA.Tables("Logos").Rows(i).Item(0).ToString
                    tmp.SubItems.Add(SYSDBA.Tables("Logos").Rows(i).Item(1).ToString)
                    ComboBox1.Items.Add(SYSDBA.Tables("Logos").Rows(i).Item(1).ToString)
                    ListView1.Items.Add(tmp)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Imagenes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the given query and decodes the first column of its first row as an image. No row, a
    ''' null value or bytes that are not an image all end in the Catch and return Nothing. The
    ''' MemoryStream stays open on purpose, because Image.FromStream needs its stream for the
    ''' image's whole life.
    ''' </summary>
    Private Function ObtenerBitmapdeBDD(ByVal StrCadena As String) As Image
        Try
            FbComando.CommandText = StrCadena
            Dim bytesImagen As Byte() = FbComando.ExecuteScalar()
            Dim streamimagen As New MemoryStream(bytesImagen)
            Return Image.FromStream(streamimagen)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sets VALOR on the PARAMETROS row whose PARAMETRO matches; a name with no row updates nothing
    ''' and raises no error. Parameters are cleared both before and after, since later commands such
    ''' as SELECT * FROM LOGOS reuse FbComando without clearing it. Errors are shown but not
    ''' rethrown, so callers carry on.
    ''' </summary>
    Private Sub Guardar_Cambios(Parametro As String, Valor As String, Tipo As String)
        Try
            FbComando.Parameters.Clear()
            FbComando.CommandText = "UPDATE PARAMETROS SET VALOR=@valor WHERE PARAMETRO=@parametro"
            FbComando.Parameters.AddWithValue("@valor", Valor)
            FbComando.Parameters.AddWithValue("@parametro", Parametro)
            FbDatos.UpdateCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbComando.Parameters.Clear()
            FbTran.CommitRetaining()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al guardar cambios", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' These handlers save every time focus leaves, even when the value did not change. They write
    ''' only the table; none of them assigns the shared values that FrConfig_Load reads.
    ''' </summary>
    Private Sub CBBauBascula_LostFocus(sender As Object, e As EventArgs) Handles CBBauBascula.LostFocus
        Guardar_Cambios("BAUBASCULA", CBBauBascula.Text, "CADENA")
    End Sub

    Private Sub CBBauPlataforma_LostFocus(sender As Object, e As EventArgs) Handles CBBauPlataforma.LostFocus
        Guardar_Cambios("BAUPLATAFORMA", CBBauPlataforma.Text, "CADENA")
    End Sub

    Private Sub CBBitBascula_LostFocus(sender As Object, e As EventArgs) Handles CBBitBascula.LostFocus
        Guardar_Cambios("BITBASCULA", CBBitBascula.Text, "CADENA")
    End Sub

    Private Sub CBBitPlataforma_LostFocus(sender As Object, e As EventArgs) Handles CBBitPlataforma.LostFocus
        Guardar_Cambios("BITPLATAFORMA", CBBitPlataforma.Text, "CADENA")
    End Sub

    Private Sub CBFtoEtiqueta_LostFocus(sender As Object, e As EventArgs) Handles CBFtoEtiqueta.LostFocus
        ' SelectedIndex is an Integer passed as the String Valor, so it is stored as text; the
        ' third entry is saved as "2", and no selection as "-1".
        Guardar_Cambios("ETIQUETA", CBFtoEtiqueta.SelectedIndex, "CADENA")
    End Sub

    Private Sub CBImpresora_LostFocus(sender As Object, e As EventArgs) Handles CBImpresora.LostFocus
        Guardar_Cambios("IMPRESORA", CBImpresora.Text, "CADENA")
    End Sub

    Private Sub CBParBascula_LostFocus(sender As Object, e As EventArgs) Handles CBParBascula.LostFocus
        Guardar_Cambios("PARBASCULA", CBParBascula.Text, "CADENA")
    End Sub

    Private Sub CBParPlataforma_LostFocus(sender As Object, e As EventArgs) Handles CBParPlataforma.LostFocus
        Guardar_Cambios("PARPLATAFORMA", CBParPlataforma.Text, "CADENA")
    End Sub

    Private Sub CBPtoBascula_LostFocus(sender As Object, e As EventArgs) Handles CBPtoBascula.LostFocus
        Guardar_Cambios("PTOBASCULA", CBPtoBascula.Text, "CADENA")
    End Sub

    Private Sub CBPtoPlataforma_LostFocus(sender As Object, e As EventArgs) Handles CBPtoPlataforma.LostFocus
        Guardar_Cambios("PTOPLATAFORMA", CBPtoPlataforma.Text, "CADENA")
    End Sub

    Private Sub CBStoBascula_LostFocus(sender As Object, e As EventArgs) Handles CBStoBascula.LostFocus
        Guardar_Cambios("STOBASCULA", CBStoBascula.Text, "CADENA")
    End Sub

    Private Sub CBStoPlataforma_LostFocus(sender As Object, e As EventArgs) Handles CBStoPlataforma.LostFocus
        Guardar_Cambios("STOPLATAFORMA", CBStoPlataforma.Text, "CADENA")
    End Sub


    Private Sub NumDigCaja_LostFocus(sender As Object, e As EventArgs) Handles NumDigCaja.LostFocus
        ' The control's Text, the digits it shows, is saved rather than its Value.
        Guardar_Cambios("DIGCAJA", NumDigCaja.Text, "CADENA")
    End Sub

    Private Sub NumDigLote_LostFocus(sender As Object, e As EventArgs) Handles NumDigLote.LostFocus
        Guardar_Cambios("DIGLOTE", NumDigLote.Text, "CADENA")
    End Sub

    Private Sub NumDigPeso_LostFocus(sender As Object, e As EventArgs) Handles NumDigPeso.LostFocus
        Guardar_Cambios("DIGPESO", NumDigPeso.Text, "CADENA")
    End Sub

    Private Sub NumDigPiezas_LostFocus(sender As Object, e As EventArgs) Handles NumDigPiezas.LostFocus
        Guardar_Cambios("DIGPIEZAS", NumDigPiezas.Text, "CADENA")
    End Sub

    Private Sub ComboBox1_LostFocus(sender As Object, e As EventArgs) Handles ComboBox1.LostFocus
        ' Like the label format, the logo is stored as its index in the list.
        Guardar_Cambios("LOGO", ComboBox1.SelectedIndex, "CADENA")
    End Sub

    Private Sub TxtServidor_LostFocus(sender As Object, e As EventArgs) Handles TxtServidor.LostFocus
        Guardar_Cambios("IMP_SERVIDOR", TxtServidor.Text, "CADENA")
    End Sub

    Private Sub TxtBaseDatos_LostFocus(sender As Object, e As EventArgs) Handles TxtBaseDatos.LostFocus
        Guardar_Cambios("IMP_BASEDATOS", TxtBaseDatos.Text, "CADENA")
    End Sub

    Private Sub TxtUsuario_LostFocus(sender As Object, e As EventArgs) Handles TxtUsuario.LostFocus
        Guardar_Cambios("IMP_USUARIO", TxtUsuario.Text, "CADENA")
    End Sub

    Private Sub TxtContraseña_LostFocus(sender As Object, e As EventArgs) Handles TxtContraseña.LostFocus
        Guardar_Cambios("IMP_CLAVE", TxtContraseña.Text, "CADENA")
    End Sub

    Private Sub TxtQryProductos_LostFocus(sender As Object, e As EventArgs) Handles TxtQryProductos.LostFocus
        Guardar_Cambios("QRYPRODUCTOS", TxtQryProductos.Text, "CADENA")
    End Sub

    Private Sub TxtSucursal_LostFocus(sender As Object, e As EventArgs) Handles TxtSucursal.LostFocus
        Guardar_Cambios("SUCURSAL", TxtSucursal.Text, "CADENA")
    End Sub

    Private Sub TxtBascula_LostFocus(sender As Object, e As EventArgs) Handles TxtBascula.LostFocus
        Guardar_Cambios("BASCULA", TxtBascula.Text, "CADENA")
    End Sub

    Private Sub NumDigPlu_LostFocus(sender As Object, e As EventArgs) Handles NumDigPlu.LostFocus
        Guardar_Cambios("DIGPLU", NumDigPlu.Text, "CADENA")
    End Sub

    Private Sub NumDigTara_LostFocus(sender As Object, e As EventArgs) Handles NumDigTara.LostFocus
        Guardar_Cambios("DIGTARA", NumDigTara.Text, "CADENA")
    End Sub

    Private Sub TxtQryTaras_LostFocus(sender As Object, e As EventArgs) Handles TxtQryTaras.LostFocus
        Guardar_Cambios("QRYTARAS",TxtQryTaras.Text, "CADENA")
    End Sub

    Private Sub TxtPtoComm_LostFocus(sender As Object, e As EventArgs) Handles TxtPtoComm.LostFocus
        Guardar_Cambios("PTOCOMM",TxtPtoComm.Text, "CADENA")
    End Sub
End Class
