Imports MELROLIX
Imports FirebirdSql.Data.FirebirdClient

''' <summary>
''' Parte 002: configuración e importación de datos, en FrMain abierto detrás de la
''' comprobación de la licencia tras los pasos de arranque del programa.
''' </summary>
Public Class Configuracion
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so Vigilar and Estacion.Arrancar run before each
    ''' one and Dispose, which calls Limpiar, runs after it.
    ''' </summary>
    Public Sub New()
        Vigilar()
        Estacion.Arrancar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    ''' <summary>
    ''' Shares FbComando and FbDatos with Reponer, so parameters left on the command are cleared
    ''' first; otherwise they would be sent with this plain SELECT. The returned table is a snapshot
    ''' that the Finally blocks hand back to Reponer.
    ''' </summary>
    Private Shared Function Tabla(Sql As String) As DataTable
        Dim Datos As New DataTable
        FbComando.Parameters.Clear()
        FbComando.CommandText = Sql
        FbDatos.SelectCommand = FbComando
        FbDatos.Fill(Datos)
        Return Datos
    End Function

    ''' <summary>Vuelve a poner filas guardadas antes de la prueba (datos de demostración).</summary>
    Private Shared Sub Reponer(Nombre As String, Filas As DataTable)
        ' Empties the table, then inserts each saved row. An empty Filas leaves the table empty.
        Estacion.Consultar("DELETE FROM " & Nombre)
        For Each Fila As DataRow In Filas.Rows
            ' Placeholders are named after the columns and listed in the order SELECT * returned
            ' them, so VALUES lines up with the table's column order without naming the columns.
            FbComando.CommandText = "INSERT INTO " & Nombre & " VALUES(" & String.Join(",", Filas.Columns.Cast(Of DataColumn).Select(Function(c) "@" & c.ColumnName)) & ")"
            FbComando.Parameters.Clear()
            For Each Columna As DataColumn In Filas.Columns
                FbComando.Parameters.AddWithValue("@" & Columna.ColumnName, Fila(Columna))
            Next
            FbComando.ExecuteNonQuery()
        Next
        ' Cleared again so the shared command reaches the next caller without these parameters.
        FbComando.Parameters.Clear()
        ' CommitRetaining commits the restored rows but keeps the same transaction open for the
        ' code that shares FbTran.
        FbTran.CommitRetaining()
    End Sub

    ''' <summary>Opciones > Configurar: FrLogin con el usuario y la contraseña, luego FrConfig.</summary>
    Private Shared Sub Configurar(Forma As FrMain, Accion As Action(Of FrConfig))
        ' Both handlers are registered before the menu click that opens the forms. FrLogin gets
        ' the values Leer_Registro read, so its check passes.
        AlAbrir(Of FrLogin)(Sub(f)
                                f.TxtUsuario.Text = Usuario
                                f.TxtContraseña.Text = Contraseña
                                f.OK_Button.PerformClick()
                            End Sub)
        AlAbrir(Of FrConfig)(Sub(f)
                                 Accion(f)
                                 ' Accion may already have closed FrConfig; OK is pressed only if
                                 ' it is still showing.
                                 If f.Visible Then f.OK_Button.PerformClick()
                             End Sub)
        Forma.mnuOpciones_Configurar.PerformClick()
    End Sub

    ''' <summary>
    ''' Setting Text alone does not run the handlers that act when the control loses focus, so
    ''' OnLostFocus is invoked by name, as if the user had left the box.
    ''' </summary>
    Private Shared Sub Cambiar(Control As Control, Valor As String)
        Control.Text = Valor
        Invocar(Control, "OnLostFocus", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Writes a solid PNG of Ancho by 20 pixels and returns its path. The caller passes 400 for the
    ''' red image, so it is larger than the 40-wide green one that later replaces it.
    ''' </summary>
    Private Shared Function Imagen(Archivo As String, Color As Color, Optional Ancho As Integer = 40) As String
        Using Dibujo As New Bitmap(Ancho, 20)
            Graphics.FromImage(Dibujo).Clear(Color)
            Dibujo.Save(Archivo, Imaging.ImageFormat.Png)
        End Using
        Return Archivo
    End Function

    ''' <summary>FrConfig muestra PARAMETROS; lo cambiado sigue ahí al volver a arrancar.</summary>
    <Fact>
    Public Sub Configuracion_muestra_y_guarda_los_parametros()
        ' Snapshot of PARAMETROS; the Finally block puts it back even when an assertion fails.
        Dim Antes = Tabla("SELECT * FROM PARAMETROS")
        Try
            Dim Forma As New FrMain
            Forma.Show()
            Dim Mostrado As New List(Of String)
            Configurar(Forma, Sub(f)
                                  ' Read in the same order as the first expected array, then the
                                  ' first pattern's text is added.
                                  Mostrado.AddRange({f.TxtSucursal.Text, f.CBPtoBascula.Text, f.CBImpresora.Text, f.NumDigPeso.Text, f.CBFtoEtiqueta.Text, f.ComboBox1.Text, f.TxtQryTaras.Text})
                                  Mostrado.Add(f.ListViewDatos.Items(0).SubItems(1).Text)
                                  ' Editar el primer patrón lo cambia en su lugar; se deja como estaba.
                                  Dim Filas = f.ListViewDatos.Items.Count
                                  ' The barcode patterns are edited on TabPage3 by selecting the
                                  ' row and saving with cmdGuardar.
                                  f.TabControl1.SelectedTab = f.TabPage3
                                  f.ListViewDatos.Items(0).Selected = True
                                  Dim Patron = f.TxtRefCodBarras.Text
                                  f.TxtRefCodBarras.Text = "9{PLU}"
                                  f.cmdGuardar.PerformClick()
                                  ' Records the pattern in the first row plus the change in row
                                  ' count. The expected "9{PLU} 0" means the save replaced that
                                  ' row in place and added none.
                                  Mostrado.Add(f.ListViewDatos.Items(0).SubItems(2).Text & " " & (f.ListViewDatos.Items.Count - Filas))
                                  f.ListViewDatos.Items(0).Selected = True
                                  ' The original pattern goes back the same way, which is why row
                                  ' 0 of ds.Tables(1) is checked against its old value afterwards.
                                  f.TxtRefCodBarras.Text = Patron
                                  f.cmdGuardar.PerformClick()
                                  ' These changes are the ones checked after restarting: printer,
                                  ' scale port, piece digits, label format index 1 (read back as
                                  ' "1") and the platform switch turned off.
                                  Cambiar(f.CBImpresora, "OTRA")
                                  Cambiar(f.CBPtoBascula, "/tmp/ttyOTRA")
                                  Cambiar(f.NumDigPiezas, "5")
                                  f.CBFtoEtiqueta.SelectedIndex = 1
                                  ' Setting SelectedIndex from code does not take focus away, so
                                  ' the lost-focus step is run by hand, as for the other boxes.
                                  Invocar(f.CBFtoEtiqueta, "OnLostFocus", EventArgs.Empty)
                                  f.ChkUsarPlataforma.Checked = False
                              End Sub)
            Assert.Equal({"01", "/tmp/ttyBASCULA", "PDF", "7", "CAJA 100 X 80", "LOGO", "SELECT IDTARA, PESO, DESCRIPCION FROM TARAS ORDER BY IDTARA", "EAN13", "9{PLU} 0"}, Mostrado)
            Assert.Equal("2{PLU}0{NETO}", ds.Tables(1).Rows(0)(2))
            Assert.Empty(Mensajes)
            Forma.Close()

            ' Restarting and reloading the globals from the database shows the values were saved,
            ' not only left in memory by FrConfig.
            Estacion.Arrancar()
            Cargar_Parametros()
            Assert.Equal({"OTRA", "/tmp/ttyOTRA", "5", "1"}, {Impresora, PtoBascula, CStr(DigPiezas), FtoEtiqueta})
            Assert.False(ActPlataforma)
        Finally
            Reponer("PARAMETROS", Antes)
            ' Reloading after the restore returns the globals to the saved parameters for the next
            ' test.
            Cargar_Parametros()
        End Try
    End Sub

    ''' <summary>Logos agregados desde un archivo, reemplazados y borrados, en la lista y la imagen,
    ''' y así siguen al volver a arrancar.</summary>
    <Fact>
    Public Sub Logos_se_agregan_reemplazan_y_borran()
        ' A random six-character name keeps each run's logo apart from rows left by earlier runs.
        ' The folder is created from the same name.
        Dim Nombre = "logo" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".png"
        Dim Carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "logos_" & Nombre)).FullName
        Dim Rojo = Imagen(IO.Path.Combine(Carpeta, Nombre), Drawing.Color.Red, 400)
        Dim Verde = Imagen(IO.Path.Combine(Carpeta, "verde.png"), Drawing.Color.Green)
        Dim Forma As New FrMain
        Forma.Show()
        Dim Config As New FrConfig
        Config.Show()
        ' The tab that holds Button1 is selected through its parent chain before the dialog is
        ' used.
        Config.TabControl1.SelectedTab = CType(Config.Button1.Parent.Parent, TabPage)
        Config.OpenFileDialog1.InitialDirectory = Carpeta
        ' SingleOrDefault throws if two rows carry the name, so loading the same file name a
        ' second time must replace the logo, not add another row.
        Dim Logo = Function() Config.ListView1.Items.Cast(Of ListViewItem).SingleOrDefault(Function(i) i.SubItems(1).Text = Nombre)
        ' Colour of one pixel of the preview, which changes when a list row is selected.
        Dim Pixel = Function() CType(Config.PictureBox1.Image, Bitmap).GetPixel(5, 5).ToArgb()
        ElegirArchivo(Config.OpenFileDialog1, Rojo)
        Config.Button1.PerformClick()
        Logo().Selected = True
        Assert.Equal(Drawing.Color.Red.ToArgb(), Pixel())
        ElegirArchivo(Config.OpenFileDialog1, Verde)
        Config.Button1.PerformClick()
        ' Deselecting and selecting again raises the selection change once more, so the preview
        ' reloads the replaced image.
        Logo().Selected = False
        Logo().Selected = True
        Assert.Equal(Drawing.Color.Green.ToArgb(), Pixel())
        Config.Close()
        Estacion.Arrancar()
        Assert.NotNull(Estacion.Consultar("SELECT IDLOGO FROM LOGOS WHERE DESCRIPCION='" & Nombre & "'"))
        ' La imagen más chica se guarda sin los bytes de la anterior.
        Assert.Equal(IO.File.ReadAllBytes(Verde), Estacion.Consultar("SELECT IMAGEN FROM LOGOS WHERE DESCRIPCION='" & Nombre & "'"))

        ' A new FrConfig reads the list again after the restart, so the delete works on the stored
        ' row.
        Config = New FrConfig
        Config.Show()
        Config.TabControl1.SelectedTab = CType(Config.Button3.Parent.Parent, TabPage)
        Logo().Selected = True
        ' The answer for the confirmation is set before Button3 is pressed, so the delete goes
        ' ahead and both messages are recorded.
        Contestar(DialogResult.Yes)
        Config.Button3.PerformClick()
        Assert.Null(Logo())
        Assert.Equal({"¿ESTA SEGURO DE ELIMINAR ESTA IMAGEN?", "PROCESO TERMINADO CON EXITO..!"}, Mensajes)
        Estacion.Arrancar()
        ' After another restart the row is gone from LOGOS as well as from the list.
        Assert.Null(Estacion.Consultar("SELECT IDLOGO FROM LOGOS WHERE DESCRIPCION='" & Nombre & "'"))
    End Sub

    ''' <summary>Herramientas > Importar datos, por FrMensajes; devuelve lo que mostró.</summary>
    Private Shared Function Importar(Forma As FrMain) As String
        ' Captured from the handler; if FrMensajes never opens, Mensaje stays Nothing and reading
        ' RTBDisplay throws NullReferenceException.
        Dim Mensaje As FrMensajes = Nothing
        AlAbrir(Of FrMensajes)(Sub(f) Mensaje = f)
        Forma.ImportarDatosToolStripMenuItem.PerformClick()
        Return Mensaje.RTBDisplay.Text
    End Function

    ''' <summary>Herramientas > Importar datos; Antes corre con FrMensajes abierta. Dice si la ventana
    ''' se cerró sola en los segundos dados; si no, la cierra.</summary>
    Private Shared Function ImportarHastaCerrar(Forma As FrMain, Segundos As Integer, Optional Antes As Action(Of FrMensajes) = Nothing) As Boolean
        ' The FormClosing handler is attached before Antes runs, so a close during Antes also
        ' counts. If the window has not closed after Segundos, the test closes it and returns
        ' False. Because Cerrada is set before that Close, the forced close does not count as
        ' closing by itself.
        Dim Cerrada As Boolean
        AlAbrir(Of FrMensajes)(Sub(f)
                                   Dim Sola As Boolean
                                   AddHandler f.FormClosing, Sub() Sola = True
                                   If Antes IsNot Nothing Then Antes(f)
                                   Cerrada = Esperar(Function() Sola, Segundos)
                                   If Not Cerrada Then f.Close()
                               End Sub)
        Forma.ImportarDatosToolStripMenuItem.PerformClick()
        Return Cerrada
    End Function

    ''' <summary>Productos y taras se reemplazan con los de MySQL y siguen ahí al volver a arrancar.</summary>
    <Fact>
    Public Sub Importar_productos_y_taras_de_MySQL()
        ' Both tables are saved because the import replaces both, and both are put back in
        ' Finally.
        Dim Productos = Tabla("SELECT * FROM PRODUCTOS"), Taras = Tabla("SELECT * FROM TARA")
        Try
            Dim Forma As New FrMain
            Forma.Show()
            ' The message text lists each product as "Código:" plus a four-digit code and each
            ' tare with two decimals and "Kg". The stored weight 1.5 shows as 1.50Kg.
            Dim Texto = Importar(Forma)
            Assert.Contains("Código:0201-PIERNA DE CERDO", Texto)
            Assert.Contains("Código Tara:0012-1.50Kg", Texto)
            Assert.Empty(Mensajes)
            Estacion.Arrancar()
            ' Rows are joined by "|" in column order and compared with exactly these three, so the
            ' products that were there before the import did not stay.
            Assert.Equal({"201|201|PIERNA DE CERDO", "202|202|LOMO DE CERDO", "203|203|COSTILLA DE CERDO"},
                         Tabla("SELECT IDPROD, CODIGO, DESCRIPCION FROM PRODUCTOS ORDER BY IDPROD").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
            Assert.Equal({"11|0.95|CAJA DE CARTON", "12|1.5|CAJA GRANDE"},
                         Tabla("SELECT IDTARA, PESO, DESCRIPCION FROM TARA ORDER BY IDTARA").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Finally
            Reponer("PRODUCTOS", Productos)
            Reponer("TARA", Taras)
        End Try
    End Sub

    ''' <summary>Si el servidor de origen no responde, la importación se detiene, la ventana se
    ''' cierra sola y los productos siguen ahí.</summary>
    <Fact>
    Public Sub Sin_servidor_de_origen_no_se_borran_los_productos()
        Dim Productos = Tabla("SELECT * FROM PRODUCTOS")
        Try
            Dim Forma As New FrMain
            Forma.Show()
            ' Runs once with SQL Server and once with MySQL as the source. Each time the server
            ' settings are changed so the source cannot be reached.
            For Each ConSql In {True, False}
                UsarSQL = ConSql : UsarMySQL = Not ConSql
                IServidor = If(ConSql, "localhost,1", "localhost") : PtoComm = "1"
                Assert.True(ImportarHastaCerrar(Forma, 30))
                ' Commits what the shared transaction holds before counting, so the count sees the
                ' table as the import left it.
                FbTran.CommitRetaining()
                ' The same number of products as before means the failed import stopped before
                ' deleting anything.
                Assert.Equal(Productos.Rows.Count, CInt(Estacion.Consultar("SELECT COUNT(*) FROM PRODUCTOS")))
            Next
        Finally
            Reponer("PRODUCTOS", Productos)
            ' The parameters are read again from the database, replacing the values this test set
            ' by hand.
            Cargar_Parametros()
        End Try
    End Sub

    ''' <summary>Con QRYPRODUCTOS y QRYTARAS vacías no se importa nada.</summary>
    <Fact>
    Public Sub Sin_consultas_no_se_importa_nada()
        ' No Try/Finally block here: with both queries empty nothing should change, so the count
        ' alone is compared.
        Dim Productos = Estacion.Consultar("SELECT COUNT(*) FROM PRODUCTOS")
        Dim Forma As New FrMain
        Forma.Show()
        QryProductos = "" : QryTaras = ""
        AlAbrir(Of FrMensajes)(Sub(f)
                                   ' Closes the window once TimerConecta has stopped.
                                   Esperar(Function() Not f.TimerConecta.Enabled)
                                   f.Close()
                               End Sub)
        Forma.ImportarDatosToolStripMenuItem.PerformClick()
        Estacion.Arrancar()
        ' Restarts before counting so the count reflects what is stored.
        Assert.Equal(Productos, Estacion.Consultar("SELECT COUNT(*) FROM PRODUCTOS"))
    End Sub

    ''' <summary>Con USARSQL, los productos vienen del servidor SQL (el sustituto TDS de stubs/).</summary>
    <Fact>
    Public Sub Importar_productos_de_SQL_Server()
        Dim Productos = Tabla("SELECT * FROM PRODUCTOS")
        Try
            Dim Forma As New FrMain
            Forma.Show()
            UsarSQL = True : UsarMySQL = False
            Dim Texto As String = Nothing
            ' Como en MySQL, la ventana se cierra sola al terminar; si no, la prueba la cierra y falla.
            Assert.True(ImportarHastaCerrar(Forma, 10, Sub(f)
                                                           Esperar(Function() f.RTBDisplay.Text.Contains("Proceso finalizado"), 20)
                                                           Texto = f.RTBDisplay.Text
                                                       End Sub))
            Assert.Contains("Código:0301-FILETE DE RES", Texto)
            Assert.Empty(Mensajes)
            Estacion.Arrancar()
            ' Ordered by CODIGO and compared with exactly two rows, so the SQL Server products
            ' replaced the earlier ones.
            Assert.Equal({"301|FILETE DE RES", "302|CARNE MOLIDA"},
                         Tabla("SELECT CODIGO, DESCRIPCION FROM PRODUCTOS ORDER BY CODIGO").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Finally
            Reponer("PRODUCTOS", Productos)
            Cargar_Parametros()
        End Try
    End Sub
End Class
