Imports FbEditaEtiquetas

''' <summary>Parte 001: el editor de formatos contra la base de datos de demostración.</summary>
Public Class Editor
    Implements IDisposable

    ''' <summary>
    ''' No Estacion.Arrancar here: FrEtiquetas reads the registry and connects by itself when it
    ''' loads.
    ''' </summary>
    Public Sub New()
        Vigilar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    ''' <summary>Al cargar, FrEtiquetas lee el registro, se conecta y carga lo de la base.</summary>
    <Fact>
    Public Sub FrEtiquetas_carga_parametros_codigos_y_productos()
        Dim Forma As New FrEtiquetas
        Forma.Show()
        ' The font list is used as the sign that loading finished before the loaded data is
        ' checked.
        Esperar(Function() Forma.LstFuente.Items.Count > 0)
        Assert.Empty(Mensajes)
        Assert.Equal("PDF", Impresora)
        Assert.Equal("01", Sucursal)
        Assert.Equal("EAN13", Forma.SYSDBA.Tables("CodBarras").Rows(0)(1).ToString)
        Assert.True(Forma.SYSDBA.Tables("Productos").Rows.Count >= 4)
        ' Equal counts show BindingSourceProductos is bound to the whole Productos table.
        Assert.Equal(Forma.SYSDBA.Tables("Productos").Rows.Count, Forma.BindingSourceProductos.Count)
    End Sub

    ''' <summary>Configuración pide FrLogin; con el usuario y la contraseña correctos abre FrConfig.</summary>
    <Fact>
    Public Sub Configuracion_pide_acceso_y_abre_FrConfig()
        Dim Forma As New FrEtiquetas
        Forma.Show()
        Dim Abierta As Boolean = False
        ' The handlers are registered before the menu click, which opens FrLogin and then FrConfig
        ' in that order.
        AlAbrir(Of FrLogin)(Sub(f)
                                f.TxtUsuario.Text = Usuario
                                f.TxtContraseña.Text = Contraseña
                                f.OK_Button.PerformClick()
                            End Sub)
        AlAbrir(Of FrConfig)(Sub(f)
                                 ' FrConfig_Load fills TxtServidor from Servidor, so equality
                                 ' shows the dialog opened with the loaded values. Cancel then
                                 ' closes it without writing to the registry.
                                 Abierta = f.TxtServidor.Text = Servidor
                                 f.Cancel_Button.PerformClick()
                             End Sub)
        Forma.ConfiguraciónToolStripMenuItem.PerformClick()
        Assert.True(Abierta)
    End Sub

    <Fact>
    Public Sub FrLogin_rechaza_un_par_incorrecto_y_se_queda_abierto()
        ' Leer_Registro runs first so Usuario holds the value FrLogin compares against.
        Leer_Registro()
        Dim Resultado As DialogResult
        AlAbrir(Of FrLogin)(Sub(f)
                                f.TxtUsuario.Text = Usuario
                                f.TxtContraseña.Text = "otra"
                                f.OK_Button.PerformClick()
                                ' The wrong pair takes the Else branch of FrLogin's OK handler: a
                                ' warning, and the form stays visible.
                                Assert.True(f.Visible)
                                f.Cancel_Button.PerformClick()
                            End Sub)
        Using Dialogo As New FrLogin
            Resultado = Dialogo.ShowDialog()
        End Using
        Assert.Equal(DialogResult.Cancel, Resultado)
        ' Only the warning was shown, once.
        Assert.Equal({"USUARIO O CONTRASEÑA INCORRECTOS"}, Mensajes)
    End Sub

    ''' <summary>Lo que FrConfig guarda en el registro es lo que Leer_Registro lee después.</summary>
    <Fact>
    Public Sub FrConfig_guarda_lo_que_Leer_Registro_lee()
        ' Saves the current registry values as they decrypt, to compare after the round trip.
        Leer_Registro()
        Dim Esperados = {Servidor, BaseDatos, Usuario, Contraseña}
        Const Clave As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX"
        My.Computer.Registry.SetValue(Clave, "Servidor", "otro")
        ' Overwrites the registry but not the globals; Usuario is encrypted the way FrConfig
        ' writes it.
        My.Computer.Registry.SetValue(Clave, "Usuario", Encriptar("otro"))
        ' FrConfig loads its boxes from the globals, so pressing OK writes the old values back
        ' over the ones just changed.
        AlAbrir(Of FrConfig)(Sub(f) f.OK_Button.PerformClick())
        Using Dialogo As New FrConfig
            Assert.Equal(DialogResult.OK, Dialogo.ShowDialog())
        End Using
        ' Clearing the globals makes the final comparison depend on what Leer_Registro reads, not
        ' on values left in memory.
        Servidor = Nothing : Usuario = Nothing
        Leer_Registro()
        Assert.Equal(Esperados, {Servidor, BaseDatos, Usuario, Contraseña})
    End Sub

    ''' <summary>Abre el editor como al arrancar el programa, sin formato abierto.</summary>
    Private Function AbrirEditor() As FrEtiquetas
        ' With IdEtiqueta cleared, FrEtiquetas opens with no format, as at program start.
        IdEtiqueta = Nothing
        Dim Forma As New FrEtiquetas
        Forma.Show()
        Return Forma
    End Function

    ''' <summary>Crea un formato por FrNvoEtiq (Nuevo) y devuelve su número, como lo lista FrListaEtiquetas.</summary>
    Private Function NuevoFormato(Forma As FrEtiquetas, Descripcion As String, Optional Unidades As String = "mm", Optional Orientacion As String = "Vertical") As String
        ' The printer list is kept to check that "PDF" is offered. The numbers and descriptions
        ' are filled as strings, as a user would type them.
        Dim Impresoras As New List(Of String)
        AlAbrir(Of FrNvoEtiq)(Sub(f)
                                  Impresoras.AddRange(f.CBImpresoras.Items.Cast(Of String))
                                  f.CBImpresoras.Text = "PDF"
                                  f.TxtDescripcion.Text = Descripcion
                                  f.TxtAncho.Text = "100"
                                  f.TxtLargo.Text = "80"
                                  f.CBUnidades.Text = Unidades
                                  f.CBOrientacion.Text = Orientacion
                                  f.OK_Button.PerformClick()
                              End Sub)
        Forma.ToolStripNuevo.PerformClick()
        Assert.Contains("PDF", Impresoras)
        ' First throws if the description is not listed. Callers add a random suffix so exactly
        ' one format matches.
        Return Listar(Forma).First(Function(i) i.SubItems(1).Text = Descripcion).Text
    End Function

    ''' <summary>Abrir: los formatos que lista FrListaEtiquetas.</summary>
    Private Function Listar(Forma As FrEtiquetas) As List(Of ListViewItem)
        ' The items are copied, then Cancel closes the list without loading a format.
        Dim Lista As New List(Of ListViewItem)
        AlAbrir(Of FrListaEtiquetas)(Sub(f)
                                         Lista.AddRange(f.ListViewEtiquetas.Items.Cast(Of ListViewItem))
                                         f.Cancel_Button.PerformClick()
                                     End Sub)
        Forma.ToolStripAbrir.PerformClick()
        Return Lista
    End Function

    ''' <summary>Abrir: elige el formato en la lista y lo carga con Aceptar.</summary>
    Private Sub AbrirFormato(Forma As FrEtiquetas, Numero As String)
        AlAbrir(Of FrListaEtiquetas)(Sub(f)
                                         ' First throws InvalidOperationException if no format has
                                         ' that number.
                                         f.ListViewEtiquetas.Items.Cast(Of ListViewItem).First(Function(i) i.Text = Numero).Selected = True
                                         f.OK_Button.PerformClick()
                                     End Sub)
        Forma.ToolStripAbrir.PerformClick()
    End Sub

    Private Function Textos(Forma As FrEtiquetas) As List(Of String)
        ' Second column of each row of ListViewCampos, the text of each field.
        Return Forma.ListViewCampos.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToList()
    End Function

    ''' <summary>Dibuja la página de la etiqueta como la vista previa y la devuelve.</summary>
    Private Function Dibujar(Forma As FrEtiquetas) As Bitmap
        ' PreviewPrintController renders the page to an image instead of sending it to the
        ' printer. The printer name is set to Impresora so page settings come from that printer,
        ' "PDF" in these tests.
        Forma.PrintDocument1.PrinterSettings.PrinterName = Impresora
        Dim Controlador As New Printing.PreviewPrintController
        Forma.PrintDocument1.PrintController = Controlador
        Forma.PrintDocument1.Print()
        Return CType(Controlador.GetPreviewPageInfo()(0).Image, Bitmap)
    End Function

    ''' <summary>Cuenta los puntos oscuros de una zona de la página (un punto por centésima de pulgada).</summary>
    Private Function Oscuros(Pagina As Bitmap, X As Integer, Y As Integer, Ancho As Integer, Alto As Integer) As Integer
        ' A pixel counts as dark when its brightness is under 0.8. GetPixel throws if the area
        ' reaches past the page.
        Dim Cuenta = 0
        For i = X To X + Ancho - 1
            For j = Y To Y + Alto - 1
                If Pagina.GetPixel(i, j).GetBrightness() < 0.8 Then Cuenta += 1
            Next
        Next
        Return Cuenta
    End Function

    ''' <summary>Nuevo guarda un formato que Abrir lista; editarlo desde la lista lo cambia, y
    ''' Aceptar carga sus campos.</summary>
    <Fact>
    Public Sub Nuevo_formato_se_lista_se_edita_y_se_abre()
        Dim Forma = AbrirEditor()
        Dim Nombre = "PRUEBA " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Un ancho que no es número no se guarda: se avisa y el diálogo sigue abierto.
        Dim Abierto As Boolean
        AlAbrir(Of FrNvoEtiq)(Sub(f)
                                  ' "cien" is not a number, so the width check should fail.
                                  f.TxtDescripcion.Text = Nombre : f.TxtAncho.Text = "cien" : f.TxtLargo.Text = "80"
                                  f.OK_Button.PerformClick()
                                  Abierto = f.Visible
                                  f.Cancel_Button.PerformClick()
                              End Sub)
        Forma.ToolStripNuevo.PerformClick()
        Assert.True(Abierto)
        Assert.Single(Mensajes)
        ' Cleared so the later Assert.Empty checks only messages shown after this point.
        Mensajes.Clear()
        ' The rejected format was not saved.
        Assert.DoesNotContain(Nombre, Listar(Forma).Select(Function(i) i.SubItems(1).Text))
        Dim Numero = NuevoFormato(Forma, Nombre)
        Assert.Equal("PDF", Impresora)
        AlAbrir(Of FrListaEtiquetas)(Sub(f)
                                         f.ListViewEtiquetas.Items.Cast(Of ListViewItem).First(Function(i) i.Text = Numero).Selected = True
                                         ' Registered inside the list handler because Button1 of
                                         ' the list opens FrNvoEtiq filled with the selected
                                         ' format's description, checked and then renamed with "
                                         ' B".
                                         AlAbrir(Of FrNvoEtiq)(Sub(n)
                                                                   Assert.Equal(Nombre, n.TxtDescripcion.Text)
                                                                   n.TxtDescripcion.Text = Nombre & " B"
                                                                   n.OK_Button.PerformClick()
                                                               End Sub)
                                         f.Button1.PerformClick()
                                         ' The row is selected again after the edit before OK
                                         ' loads the format.
                                         f.ListViewEtiquetas.Items.Cast(Of ListViewItem).First(Function(i) i.Text = Numero).Selected = True
                                         f.OK_Button.PerformClick()
                                     End Sub)
        Forma.ToolStripAbrir.PerformClick()
        Assert.Equal(Nombre & " B", Listar(Forma).First(Function(i) i.Text = Numero).SubItems(1).Text)
        ' The new format is now the open one and has no fields yet.
        Assert.Equal(Numero, IdEtiqueta)
        Assert.Empty(Textos(Forma))
        ' Format 1 of the demonstration data has 14 fields, the first one a logo.
        AbrirFormato(Forma, "1")
        Assert.Equal(14, Textos(Forma).Count)
        Assert.Equal("{IMG:LOGO}", Textos(Forma)(0))
        Assert.Empty(Mensajes)
    End Sub

    ''' <summary>Agregar cada clase de campo por el menú y por el botón, editar uno y
    ''' volver a verlo igual, y borrarlo tras la pregunta.</summary>
    <Fact>
    Public Sub Agregar_editar_y_borrar_campos()
        Dim Forma = AbrirEditor()
        AbrirFormato(Forma, NuevoFormato(Forma, "CAMPOS " & Guid.NewGuid().ToString("N").Substring(0, 8)))
        ' Five options from each of two menus. Each adds one field with default text, in the order
        ' of Clases, once for each menu.
        For Each Opcion In {Forma.TextoToolStripMenuItem, Forma.ImagenToolStripMenuItem, Forma.CodigoDeBarrasToolStripMenuItem, Forma.LineaToolStripMenuItem, Forma.RecuadroToolStripMenuItem,
                            Forma.TextoToolStripMenuItem1, Forma.ImagenToolStripMenuItem1, Forma.CodigoDeBarrasToolStripMenuItem1, Forma.LineaToolStripMenuItem1, Forma.RecuadroToolStripMenuItem1}
            Opcion.PerformClick()
        Next
        Dim Clases = {"SIN USO", "{IMG:}", "{CODBARRAS1}", "{LINEA}", "{RECUADRO}"}
        Assert.Equal(Clases.Concat(Clases), Textos(Forma))

        Forma.ListViewCampos.Items(1).Selected = True
        ' Selecting a row fills the edit boxes; a new image field has width 100.
        Assert.Equal("{IMG:}", Forma.TxtMostrarTexto.Text)
        Assert.Equal("100", Forma.TxtAncho.Text)
        Forma.TxtPosX.Text = "12" : Forma.TxtPosY.Text = "34" : Forma.TxtMostrarTexto.Text = "{IMG:LOGO}"
        Forma.LstFuente.Text = "DejaVu Sans" : Forma.LstTamaño.Text = "9" : Forma.TxtAncho.Text = "64" : Forma.TxtAlto.Text = "32"
        Forma.Button1.PerformClick()
        ' Selecting another row and then this one again makes the boxes reload from the saved
        ' field, not from what was typed.
        Forma.ListViewCampos.Items(0).Selected = True
        Forma.ListViewCampos.Items(1).Selected = True
        Assert.Equal({"12", "34", "{IMG:LOGO}", "DejaVu Sans", "9", "64", "32"},
                     {Forma.TxtPosX.Text, Forma.TxtPosY.Text, Forma.TxtMostrarTexto.Text, Forma.LstFuente.Text, Forma.LstTamaño.Text, Forma.TxtAncho.Text, Forma.TxtAlto.Text})

        ' Row 4 is the first {RECUADRO}. The answer is set beforehand so the confirmation says
        ' yes.
        Forma.ListViewCampos.Items(4).Selected = True
        Contestar(DialogResult.Yes)
        Forma.EliminarToolStripMenuItem.PerformClick()
        Assert.Equal({"¿ESTA SEGURO DE BORRAR ESTE CAMPO", "PROCESO TERMINADO CON EXITO..!"}, Mensajes)
        Assert.Equal(9, Textos(Forma).Count)
        ' Nine rows remain and the first five no longer contain {RECUADRO}, so the selected field
        ' was deleted and not its twin.
        Assert.DoesNotContain("{RECUADRO}", Textos(Forma).Take(5))
    End Sub

    ''' <summary>Nuevo con un formato abierto agrega otro formato; el abierto no cambia y sigue recibiendo campos.</summary>
    <Fact>
    Public Sub Nuevo_con_un_formato_abierto_agrega_otro_y_no_lo_cambia()
        Dim Forma = AbrirEditor()
        Dim Nombre = "ABIERTO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim Abierto = NuevoFormato(Forma, Nombre)
        AbrirFormato(Forma, Abierto)
        Dim Otro = NuevoFormato(Forma, Nombre & " OTRO")
        ' Nuevo created a separate format instead of renaming the open one.
        Assert.NotEqual(Abierto, Otro)
        Assert.Equal(Nombre, Listar(Forma).First(Function(i) i.Text = Abierto).SubItems(1).Text)
        Forma.TextoToolStripMenuItem.PerformClick()
        ' The new field went to the open format, which had none.
        Assert.Equal({"SIN USO"}, Textos(Forma))
        Assert.Empty(Mensajes)
    End Sub

    ''' <summary>La lista muestra las unidades y la orientación de cada formato, y Editar las conserva.</summary>
    <Fact>
    Public Sub La_lista_muestra_y_Editar_conserva_unidades_y_orientacion()
        Dim Forma = AbrirEditor()
        Dim Numero = NuevoFormato(Forma, "PULGADAS " & Guid.NewGuid().ToString("N").Substring(0, 8), "pulg.", "Horizontal")
        AlAbrir(Of FrListaEtiquetas)(Sub(f)
                                         f.ListViewEtiquetas.Items.Cast(Of ListViewItem).First(Function(i) i.Text = Numero).Selected = True
                                         ' Editar is accepted with no changes, then the list is
                                         ' cancelled without opening a format.
                                         AlAbrir(Of FrNvoEtiq)(Sub(n) n.OK_Button.PerformClick())
                                         f.Button1.PerformClick()
                                         f.Cancel_Button.PerformClick()
                                     End Sub)
        Forma.ToolStripAbrir.PerformClick()
        Dim Fila = Listar(Forma).First(Function(i) i.Text = Numero)
        ' Columns 4 and 5 of the list hold the units and orientation.
        Assert.Equal({"pulg.", "Horizontal"}, {Fila.SubItems(4).Text, Fila.SubItems(5).Text})
    End Sub

    ''' <summary>Un campo agregado después de borrar otro del medio tiene su propia PARTIDA: editarlo
    ''' cambia solo ese campo.</summary>
    <Fact>
    Public Sub Un_campo_agregado_tras_borrar_otro_tiene_su_propia_partida()
        Dim Forma = AbrirEditor()
        AbrirFormato(Forma, NuevoFormato(Forma, "PARTIDAS " & Guid.NewGuid().ToString("N").Substring(0, 8)))
        For Each Opcion In {Forma.TextoToolStripMenuItem, Forma.LineaToolStripMenuItem, Forma.RecuadroToolStripMenuItem}
            Opcion.PerformClick()
        Next
        Forma.ListViewCampos.Items(1).Selected = True
        Contestar(DialogResult.Yes)
        Forma.EliminarToolStripMenuItem.PerformClick()
        Forma.TextoToolStripMenuItem.PerformClick()
        ' Row 2 is the field just added. Changing it leaves "SIN USO" and "{RECUADRO}" as they
        ' were, so it did not share a PARTIDA with either.
        Forma.ListViewCampos.Items(2).Selected = True
        Forma.TxtMostrarTexto.Text = "NUEVO"
        Forma.Button1.PerformClick()
        Assert.Equal({"SIN USO", "{RECUADRO}", "NUEVO"}, Textos(Forma))
    End Sub

    ''' <summary>La vista previa dibuja texto, línea, recuadro, cada código de barras y el logo.</summary>
    <Fact>
    Public Sub Vista_previa_dibuja_cada_campo()
        Dim Forma = AbrirEditor()
        Dim Pagina As Bitmap
        For Each Numero In {"1", "2"}
            AbrirFormato(Forma, Numero)
            ' The preview is opened first, as a user would, before the page is drawn.
            Forma.ToolStripVistaPrevia.PerformClick()
            Pagina = Dibujar(Forma)
            Assert.Empty(Mensajes)
            ' Columns 1 and 2 are read as position, 3 as the text, and 6 and 7 as width and
            ' height.
            For Each Campo As DataRow In Forma.SYSDBA.Tables("FtoEtiqueta").Rows
                Dim Texto = Campo(3).ToString
                If Texto.StartsWith("{CODBARRAS") OrElse Texto.StartsWith("{IMG:") Then
                    ' Barcodes and images must darken more than 50 pixels inside their own box.
                    Assert.True(Oscuros(Pagina, Campo(1), Campo(2), Campo(6), Campo(7)) > 50, Texto)
                ElseIf Texto = "{LINEA}" Then
                    ' A line is checked in a 5-pixel band starting 2 above its Y and must darken
                    ' more than half of its width. With X 10 and width 200, more than 100 dark
                    ' pixels are needed.
                    Assert.True(Oscuros(Pagina, Campo(1), Campo(2) - 2, Campo(6), 5) > Campo(6) / 2, Texto)
                ElseIf Texto <> "{RECUADRO}" Then
                    ' Text fields need more than 5 dark pixels in a 60 by 15 area at their
                    ' position. Recuadros are not checked.
                    Assert.True(Oscuros(Pagina, Campo(1), Campo(2), 60, 15) > 5, Texto)
                End If
            Next
        Next
    End Sub

    ''' <summary>Mostrar datos llena la vista previa con el producto que marca el navegador.</summary>
    <Fact>
    Public Sub Vista_previa_con_datos_recorre_los_productos()
        Dim Forma = AbrirEditor()
        AbrirFormato(Forma, "1")
        Forma.ToolStripVistaPrevia.PerformClick()
        ' ToolStripButton1 turns on data mode and shows the navigator. Campo reads "Item" to show
        ' which product the form uses.
        Forma.ToolStripButton1.PerformClick()
        Assert.True(Forma.BindingNavigator1.Visible)
        Assert.Equal(0, Campo(Forma, "Item"))
        Forma.BindingNavigatorMoveNextItem.PerformClick()
        Forma.BindingNavigatorMoveNextItem.PerformClick()
        ' Two moves from position 0 reach position 2, and the Item value follows it.
        Assert.Equal(2, Forma.BindingSourceProductos.Position)
        Assert.Equal(2, Campo(Forma, "Item"))
        Forma.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(Forma.BindingSourceProductos.Count - 1, Campo(Forma, "Item"))
        Forma.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal(0, Campo(Forma, "Item"))
        ' Drawing with product data must not show any message.
        Dibujar(Forma)
        Assert.Empty(Mensajes)
    End Sub

    ''' <summary>{CODBARRASn} toma el patrón de la fila n-1 y RefCodBarras cambia sus marcas.</summary>
    <Fact>
    Public Sub RefCodBarras_toma_el_patron_n_y_cambia_sus_marcas()
        Dim Forma = AbrirEditor()
        ' The argument picks pattern row n-1. "1" uses the first pattern, whose marks are replaced
        ' with branch, product and weight values from the demonstration data.
        Assert.Equal("2101" & "0" & "0002000", Forma.RefCodBarras("1"))
        Assert.Equal("01-101-99999", Forma.RefCodBarras("3"))
        ' Pattern 8 contains a date mark, replaced by today's date as ddMMyy, the same shape
        ' FormatoFecha builds.
        Assert.Equal("01|101|0002000|" & Format(Today, "ddMMyy") & "|99999", Forma.RefCodBarras("8"))
    End Sub

    ''' <summary>Un logo que no está en LOGOS avisa una vez y no se dibuja; los campos que le siguen sí.</summary>
    <Fact>
    Public Sub Vista_previa_de_un_logo_que_no_existe_avisa()
        Dim Forma = AbrirEditor()
        AbrirFormato(Forma, NuevoFormato(Forma, "LOGO " & Guid.NewGuid().ToString("N").Substring(0, 8)))
        Forma.ImagenToolStripMenuItem.PerformClick()
        Forma.ListViewCampos.Items(0).Selected = True
        ' A logo name that no row of LOGOS has.
        Forma.TxtMostrarTexto.Text = "{IMG:NO EXISTE}"
        Forma.Button1.PerformClick()
        Forma.TextoToolStripMenuItem.PerformClick()
        Dim Pagina = Dibujar(Forma)
        Assert.Single(Mensajes)
        ' Exactly one message, and the text field added after the logo still draws in the area
        ' checked at the page's top-left corner.
        Assert.True(Oscuros(Pagina, 0, 0, 60, 15) > 5, "SIN USO")
    End Sub
End Class
