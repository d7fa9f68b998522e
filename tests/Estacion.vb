Imports MELROLIX

''' <summary>
''' Parte 002: los pasos de arranque del programa hasta FrLicencia, y FrMain abierto detrás de la
''' comprobación de la licencia tras esos mismos pasos.
''' </summary>
Public Class Estacion
    Implements IDisposable

    Public Sub New()
        Vigilar()
        Arrancar()
    End Sub

    ''' <summary>Los pasos de arranque de My.Application: registro, conexión (otra, como al volver a
    ''' arrancar) y código de bloqueo.</summary>
    Friend Shared Sub Arrancar()
        Invocar(New MELROLIX.My.MyApplication(), "MyApplication_Startup", Nothing, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Friend Shared Function Consultar(Sql As String) As Object
        FbComando.Parameters.Clear()
        FbComando.CommandText = Sql
        Return FbComando.ExecuteScalar()
    End Function

    ''' <summary>FrLicencia muestra el código de bloqueo de esta máquina y la fecha de prueba.</summary>
    <Fact>
    Public Sub FrLicencia_muestra_codigo_de_bloqueo_y_fecha()
        Assert.Equal(CodigoBloqueo, Consultar("SELECT CODIGO FROM LICENCIA"))
        Using Forma As New FrLicencia
            Forma.Show()
            Assert.Equal(CodigoBloqueo, Forma.LbCodigoBloqueo.Text)
            Assert.Equal(Desencriptar(Consultar("SELECT FECHA FROM LICENCIA")), Forma.LbFecha.Text)
            Assert.Equal(Forma.LbFecha.Text, FechaUso)
            Assert.True(Forma.Visible)
        End Using
    End Sub

    ''' <summary>Una clave corta, o de 24 caracteres que no da el código de bloqueo, se rechaza.</summary>
    <Theory>
    <InlineData("ABC123")>
    <InlineData("OTRA MAQUINA")>
    <InlineData("0123456789ABCDEFGHIJKLMN")>
    Public Sub Una_clave_incorrecta_se_rechaza(Clave As String)
        If Clave = "OTRA MAQUINA" Then Clave = Encriptar(Clave)
        Dim Guardada = Consultar("SELECT ACTIVACION FROM LICENCIA")
        Using Forma As New FrLicencia
            Forma.Show()
            Forma.TxtCodigoActivacion.Text = Clave
            Forma.OK_Button.PerformClick()
            Esperar(Function() Mensajes.Count > 0)
            Assert.True(Forma.Visible)
        End Using
        Assert.Equal({"¡ CLAVE DE ACTIVACION INCORRECTO !" & vbCrLf & "VUELVA A INTENTARLO"}, Mensajes)
        Assert.Equal(Guardada, Consultar("SELECT ACTIVACION FROM LICENCIA"))
        Assert.False(MELROLIX.My.MySettings.Default.Activado)
    End Sub

    ''' <summary>FrMain carga parámetros, el formato elegido, el lote de hoy y la impresora.</summary>
    <Fact>
    Public Sub FrMain_carga_los_datos_de_demostracion()
        Dim Cajas = Consultar("SELECT COUNT(*) FROM CAJAS WHERE LOTE='" & Format(Today, "ddMMyy") & "'")
        Using Forma As New FrMain
            Forma.Show()
            Assert.Empty(Mensajes)
            Assert.Equal("01", Sucursal)
            Assert.Equal(Consultar("SELECT COUNT(*) FROM FTOETIQUETA WHERE ETIQUETA=" & Val(FtoEtiqueta) + 1), Forma.SYSDBA.Tables("FtoEtiqueta").Rows.Count)
            Assert.Equal(CStr(Cajas), Forma.LbNumCajas.Text)
            Assert.Equal("PDF", Forma.ToolStripStatusLabel2.Text)
            Assert.True(Forma.mnuOpciones_Báscula.Enabled)
            Assert.True(Forma.mnuOpciones_Plataforma.Enabled)
        End Using
    End Sub

    ''' <summary>Abre FrMain detrás de la comprobación, tras los pasos de arranque.</summary>
    Private Function AbrirEstacion() As FrMain
        Dim Forma As New FrMain
        Forma.Show()
        Return Forma
    End Function

    Private Shared Function Cajas() As Integer
        Return CInt(Consultar("SELECT COUNT(*) FROM CAJAS WHERE LOTE='" & Format(Today, "ddMMyy") & "'"))
    End Function

    ''' <summary>Los PDF que deja la cola PDF de CUPS.</summary>
    Private Shared Function Impresos() As String()
        Dim Carpeta = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Return If(IO.Directory.Exists(Carpeta), IO.Directory.GetFiles(Carpeta, "*.pdf"), New String() {})
    End Function

    ''' <summary>El texto de un PDF impreso (pdftotext).</summary>
    Private Shared Function TextoPdf(Archivo As String) As String
        Dim Proceso = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Archivo & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Texto = Proceso.StandardOutput.ReadToEnd()
        Proceso.WaitForExit()
        Return Texto
    End Function

    ''' <summary>El alimentador de stubs/: un par de pseudoterminales en Puerto y los pesos por su entrada.</summary>
    Private Shared Function Alimentador(Puerto As String) As Process
        Dim Raiz = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(Raiz, "stubs"))
            Raiz = IO.Path.GetDirectoryName(Raiz.TrimEnd("/"c))
        Loop
        Dim Proceso = Process.Start(New ProcessStartInfo("python3", IO.Path.Combine(Raiz, "stubs", "alimentador_bascula.py") & " --puerto " & Puerto) With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        Proceso.StandardOutput.ReadLine()
        Return Proceso
    End Function

    Private Shared Sub Terminar(Proceso As Process)
        Proceso.StandardInput.Close()
        Proceso.WaitForExit()
    End Sub

    ''' <summary>Producto por su código (Enter) y desde FrConsulta; tara desde FrTara.</summary>
    <Fact>
    Public Sub Producto_por_codigo_y_de_la_lista_y_tara()
        Dim Forma = AbrirEstacion()
        Forma.TxtNumPlu.Text = "102"
        Invocar(Forma.TxtNumPlu, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("PECHUGA DE POLLO", Forma.TxtDescripcion.Text)
        Assert.Equal("1", Forma.TxtNumPiezas.Text)

        Forma.TxtNumPlu.Text = "103"
        Dim Listados As Integer
        AlAbrir(Of FrConsulta)(Sub(f)
                                   Listados = f.ListView1.Items.Count
                                   f.ListView1.Items(0).Selected = True
                                   f.OK_Button.PerformClick()
                               End Sub)
        Forma.Button3.PerformClick()
        Assert.Equal(1, Listados)
        Assert.Equal("MUSLO DE POLLO", Forma.TxtDescripcion.Text)

        AlAbrir(Of FrTara)(Sub(f)
                               f.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "2").Selected = True
                               f.OK_Button.PerformClick()
                           End Sub)
        Forma.Button6.PerformClick()
        Assert.Equal("2", Forma.TxtIDTara.Text)
        Assert.Equal(1.2, Val(Forma.TxtPesoTara.Text))
        Assert.Empty(Mensajes)
    End Sub

    ''' <summary>Las dos fechas desde el calendario.</summary>
    <Fact>
    Public Sub Fechas_desde_el_calendario()
        Dim Forma = AbrirEstacion()
        Forma.Button1.PerformClick()
        Assert.True(Forma.MonthCalendar1.Visible)
        Forma.MonthCalendar1.SetDate(New Date(2026, 12, 20))
        Forma.Button1.PerformClick()
        Assert.False(Forma.MonthCalendar1.Visible)
        Forma.Button2.PerformClick()
        Forma.MonthCalendar1.SetDate(New Date(2027, 1, 19))
        Assert.Equal("20/12/2026", Forma.TxtFechaEmpacado.Text)
        Assert.Equal("19/01/2027", Forma.TxtFechaCaducidad.Text)
    End Sub

    ''' <summary>ACEPTAR guarda la caja con el número siguiente del lote, imprime la etiqueta y
    ''' renueva la cuenta; la siguiente lleva el número que sigue, también tras volver a arrancar.</summary>
    <Fact>
    Public Sub Aceptar_guarda_la_caja_imprime_y_cuenta()
        Dim Forma = AbrirEstacion()
        Dim Antes = Cajas()
        Dim PdfAntes = Impresos()
        Forma.TxtNumPlu.Text = "101"
        Invocar(Forma.TxtNumPlu, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Forma.TxtIDTara.Text = "1" : Forma.TxtPesoTara.Text = "0.80"
        Forma.TxtPesoBascula.Text = "10.80" : Forma.TxtPesoNeto.Text = "10.00"
        Forma.cmdAceptar.PerformClick()
        Assert.Empty(Mensajes)
        Assert.Equal(Antes + 1, Cajas())
        Assert.Equal(CStr(Antes + 1), Forma.LbNumCajas.Text)
        Assert.Equal(Antes + 1, Consultar("SELECT MAX(CAJA) FROM CAJAS WHERE LOTE='" & Format(Today, "ddMMyy") & "'"))
        Assert.Equal("10.00", Consultar("SELECT PESONETO FROM CAJAS WHERE CAJA=" & Antes + 1 & " AND LOTE='" & Format(Today, "ddMMyy") & "'"))
        Assert.True(Esperar(Function() Impresos().Length > PdfAntes.Length, 30))
        Dim Pdf = Impresos().Except(PdfAntes).Single()
        Esperar(Function() TextoPdf(Pdf).Contains("POLLO ENTERO"), 10)
        Assert.Contains("POLLO ENTERO", TextoPdf(Pdf))
        Assert.Contains("NETO: 10.00 KG", TextoPdf(Pdf))

        Forma.Close()
        Arrancar()
        Forma = AbrirEstacion()
        Assert.Equal(CStr(Antes + 1), Forma.LbNumCajas.Text)
        Forma.TxtNumPlu.Text = "104"
        Invocar(Forma.TxtNumPlu, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Forma.cmdAceptar.PerformClick()
        Assert.Equal(CStr(Antes + 2), Forma.LbNumCajas.Text)
        Assert.Equal(Antes + 2, Consultar("SELECT CAJA FROM CAJAS WHERE IDPROD='104' AND LOTE='" & Format(Today, "ddMMyy") & "' ORDER BY IDCAJA DESC ROWS 1"))
    End Sub

    ''' <summary>Cada ACEPTAR en la misma ventana manda su propia etiqueta a la impresora, con su
    ''' número de caja, aunque el logo del formato no esté en LOGOS. Sin producto, o si la caja no se
    ''' guarda, no hay caja ni etiqueta.</summary>
    <Fact>
    Public Sub Cada_Aceptar_imprime_su_etiqueta()
        Dim Forma = AbrirEstacion()
        Dim Antes = Cajas(), PdfInicio = Impresos()
        Forma.cmdAceptar.PerformClick()
        Assert.Equal(Antes, Cajas())
        Assert.Equal({"SE REQUIERE IDENTIFICAR EL PRODUCTO, VUELVA A INTENTARLO"}, Mensajes)
        Forma.TxtNumPlu.Text = "102"
        Invocar(Forma.TxtNumPlu, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' Un lote más largo que la columna LOTE: la base no guarda la caja.
        Forma.TxtNumLote.Text = "LOTE ESPECIAL DE DICIEMBRE"
        Forma.cmdAceptar.PerformClick()
        Assert.Equal(2, Mensajes.Count)
        Mensajes.Clear()
        Forma.TxtNumLote.Text = Format(Today, "ddMMyy")
        For Each Fila As DataRow In Forma.SYSDBA.Tables("FtoEtiqueta").Rows
            If Fila(3).ToString = "{IMG:LOGO}" Then Fila(3) = "{IMG:NO EXISTE}"
        Next
        For Each Neto In {"3.00", "4.00"}
            Dim PdfAntes = Impresos()
            Forma.TxtPesoNeto.Text = Neto
            Forma.cmdAceptar.PerformClick()
            Assert.True(Esperar(Function() Impresos().Length > PdfAntes.Length, 30), "sin PDF de la caja " & NumCaja)
            Dim Pdf = Impresos().Except(PdfAntes).Single()
            Esperar(Function() TextoPdf(Pdf).Contains("NETO: " & Neto), 10)
            Assert.Contains("CAJA: " & NumCaja & vbLf, TextoPdf(Pdf))
            Assert.Contains("NETO: " & Neto, TextoPdf(Pdf))
        Next
        Assert.Empty(Mensajes)
        Assert.Equal(Antes + 2, NumCaja)
        Esperar(Function() False, 2)
        Assert.Equal(2, Impresos().Except(PdfInicio).Count())
    End Sub

    ''' <summary>El peso llega por el puerto de la báscula; con impresión automática, un
    ''' peso nuevo guarda e imprime una caja.</summary>
    <Fact>
    Public Sub Bascula_y_impresion_automatica()
        Dim Bascula = Alimentador(PtoBascula)
        Try
            Dim Forma = AbrirEstacion()
            Forma.TxtNumPlu.Text = "101"
            Invocar(Forma.TxtNumPlu, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Forma.TxtPesoTara.Text = "0.80"
            Forma.mnuOpciones_Báscula.PerformClick()
            Assert.Equal("Conectado - Báscula", Forma.ToolStripStatusLabel4.Text)
            Assert.True(Esperar(Function() Forma.TxtPesoBascula.Text = "0.00"))
            Bascula.StandardInput.WriteLine("12.5") : Bascula.StandardInput.Flush()
            Assert.True(Esperar(Function() Forma.TxtPesoBascula.Text = "  12.50"))
            Assert.Equal("11.70", Forma.TxtPesoNeto.Text)

            Dim Antes = Cajas()
            Forma.ChkImpAutomatica.Checked = True
            Bascula.StandardInput.WriteLine("8.4") : Bascula.StandardInput.Flush()
            Assert.True(Esperar(Function() Cajas() = Antes + 1, 20))
            Esperar(Function() False, 2)
            Assert.Equal(Antes + 1, Cajas())
            Assert.Equal("7.60", Consultar("SELECT PESONETO FROM CAJAS WHERE CAJA=" & Antes + 1 & " AND LOTE='" & Format(Today, "ddMMyy") & "'"))
            Assert.Equal("0.00", Forma.TxtPesoBascula.Text)
            ' La caja sigue en la báscula, que vuelve a mandar su peso: no es otra caja.
            Bascula.StandardInput.WriteLine("8.4") : Bascula.StandardInput.Flush()
            Assert.True(Esperar(Function() Forma.TxtPesoBascula.Text = "   8.40"))
            Esperar(Function() False, 2)
            Assert.Equal(Antes + 1, Cajas())
            ' Vacía la báscula, otra caja del mismo peso sí se guarda.
            Bascula.StandardInput.WriteLine("0") : Bascula.StandardInput.Flush()
            Assert.True(Esperar(Function() Forma.TxtPesoBascula.Text = "   0.00"))
            Bascula.StandardInput.WriteLine("8.4") : Bascula.StandardInput.Flush()
            Assert.True(Esperar(Function() Cajas() = Antes + 2, 20))
            Forma.mnuOpciones_Báscula.PerformClick()
            Assert.Equal("Desconectado", Forma.ToolStripStatusLabel4.Text)
            Assert.Empty(Mensajes)
        Finally
            Terminar(Bascula)
        End Try
    End Sub

    ''' <summary>Opciones > Plataforma abre el puerto de la plataforma, y la báscula lo deja.</summary>
    <Fact>
    Public Sub Plataforma_abre_su_puerto()
        Dim Plataforma = Alimentador(PtoPlataforma)
        Try
            Dim Forma = AbrirEstacion()
            Forma.mnuOpciones_Plataforma.PerformClick()
            Assert.True(Forma.mnuOpciones_Plataforma.Checked)
            Assert.Equal("Conectado - Plataforma", Forma.ToolStripStatusLabel4.Text)
            Plataforma.StandardInput.WriteLine("250") : Plataforma.StandardInput.Flush()
            Assert.True(Esperar(Function() Forma.TxtPesoBascula.Text = " 250.00"))
            Forma.mnuOpciones_Plataforma.PerformClick()
            Assert.False(Forma.mnuOpciones_Plataforma.Checked)
            Assert.Equal("Desconectado", Forma.ToolStripStatusLabel4.Text)
            Assert.Empty(Mensajes)
        Finally
            Terminar(Plataforma)
        End Try
    End Sub

    ''' <summary>Ver > Listado muestra las cajas del lote, Ver > Etiqueta la vista previa;
    ''' Salir pregunta y con No sigue abierto.</summary>
    <Fact>
    Public Sub Listado_etiqueta_y_salir()
        Dim Forma = AbrirEstacion()
        Forma.TxtNumPlu.Text = "101"
        Forma.TxtDescripcion.Text = "POLLO ENTERO"
        Forma.cmdAceptar.PerformClick()
        Forma.ListadoToolStripMenuItem.PerformClick()
        Forma.ListadoToolStripMenuItem.PerformClick()
        Assert.Equal(Cajas(), Forma.ListView1.Items.Count)
        Assert.True(Forma.ListView1.Items.Count > 0)
        Assert.Equal(Format(Today, "ddMMyy"), Forma.ListView1.Items(0).SubItems(8).Text)
        Forma.EtiquetaToolStripMenuItem.PerformClick()
        Assert.Empty(Forma.ListView1.Items)
        Assert.True(Forma.EtiquetaToolStripMenuItem.Checked)

        Contestar(DialogResult.No)
        Forma.mnuOpciones_Salir.PerformClick()
        Assert.Equal({"¿ESTA SEGURO DE SALIR DEL PROGRAMA?"}, Mensajes)
        Assert.True(Forma.Visible)
    End Sub

    ''' <summary>RefCodBarras rellena el código, el peso y la caja con las cifras de PARAMETROS.</summary>
    <Fact>
    Public Sub RefCodBarras_usa_las_cifras_de_los_parametros()
        Dim Forma = AbrirEstacion()
        Forma.TxtNumPlu.Text = "7" : Forma.TxtPesoNeto.Text = "1.5"
        NumCaja = 5
        Assert.Equal("2" & "007" & "0" & "0001500", Forma.RefCodBarras("1"))
        Assert.Equal("01-007-0005", Forma.RefCodBarras("3"))
        Assert.Equal("10" & Format(Today, "ddMMyy") & "0005", Forma.RefCodBarras("7"))
    End Sub

    ''' <summary>El peso es el que trae la última trama de la báscula; menos de 13 caracteres no cuenta.</summary>
    <Fact>
    Public Sub El_peso_sale_de_la_ultima_trama_de_la_bascula()
        Dim Forma = AbrirEstacion()
        Forma.TxtPesoTara.Text = "0.25"
        Forma.RTBDisplay.Text = "   3.25 kg
"
        Assert.Equal("", Forma.TxtPesoBascula.Text)
        Forma.RTBDisplay.Text = "ST,GS,  12.50 kg" & vbLf & "ST,GS,   3.25 kg" & vbLf
        Assert.Equal("   3.25", Forma.TxtPesoBascula.Text)
        Assert.Equal("3.00", Forma.TxtPesoNeto.Text)
    End Sub
End Class
