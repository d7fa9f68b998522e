' Runs a weighing and labelling station. A serial scale or platform writes readings into
' RTBDisplay, and these are parsed into the gross and net weight boxes. The Aceptar button, or
' TimerEspera when automatic printing is on, runs the same steps in order: save the box to CAJAS,
' reconnect, print the label, reload the lot, and total its weight. The PrintPage handler draws
' each FtoEtiqueta layout row, filling placeholders from the form, building barcodes from
' ds.Tables(1) through RefCodBarras, and loading logos from LOGOS. All queries share FbComando,
' FbDatos and the SYSDBA dataset, and the scale and platform share one PtoSerial.
Imports ZXing    'Referencia creada en el proyecto para generadion de Qr
Public Class FrMain
    ''' <summary>
    ''' Used only by the QR case of PrintPage, which sets its Format before each write.
    ''' </summary>
    Dim GENERADOR As New BarcodeWriter    'CLASE PARA CREAR QR 
    ''' <summary>
    ''' Serves both the scale and the platform, so only one of them can be open at a time.
    ''' </summary>
    Dim PtoSerial As New CommSerial
    Dim Logo1 As Bitmap
    ''' <summary>
    ''' ImpCadena holds the current layout row's text while PrintPage works on it. Tmp1 and Tmp2 are
    ''' scratch values reused by the barcode and logo branches.
    ''' </summary>
    Dim ImpCadena, CodBarras1, CodBarras2, CodBarras3 As String
    Dim Tmp1, Tmp2, Tmp, Tmp0 As String
    Dim Orientacion As StringFormat
    Dim NumCodBar As Integer
    ''' <summary>
    ''' Sum of column 6 of the loaded lot's rows, rebuilt from zero by each Total_Peso call.
    ''' </summary>
    Dim PesoTotal As Single
    ''' <summary>
    ''' Scale text at the moment the last automatic box was printed. It is cleared once the scale
    ''' reads 0.5 or less, so an identical later reading still counts as a new box.
    ''' </summary>
    Dim PesoImpreso As String
    Dim Nw(8) As String

#Region "Mnu Principal"
    ''' <summary>
    ''' End stops the process at once, so no form closing events run and the serial port is not
    ''' closed first.
    ''' </summary>
    Private Sub mnuOpciones_SalirDelPrograma_Click(sender As Object, e As EventArgs) Handles mnuOpciones_Salir.Click
        Dim respuesta As Single
        respuesta = MessageBox.Show("¿ESTA SEGURO DE SALIR DEL PROGRAMA?", "Sistema de Etiquetado", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If respuesta = DialogResult.Yes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Only an OK from FrLogin opens FrConfig. Parameters and the label layout are reloaded
    ''' afterwards, so the new settings apply without a restart.
    ''' </summary>
    Private Sub mnuOpciones_Configurar_Click(sender As Object, e As EventArgs) Handles mnuOpciones_Configurar.Click
        'Validar que exista contraseña o acceso
        Dim FrmLogin As New FrLogin
        If FrmLogin.ShowDialog <> DialogResult.Cancel Then
            If FrmLogin.DialogResult = DialogResult.OK Then
                Dim FrmConfig As New FrConfig
                FrmConfig.ShowDialog()
                Cargar_Parametros()  'Carga los parametros iniciales
                Cargar_Formato()
            End If
        End If

    End Sub

    Private Sub mnuOpciones_Báscula_Click(sender As Object, e As EventArgs) Handles mnuOpciones_Báscula.Click
        If mnuOpciones_Plataforma.Checked = True Then
            'Es para evitar que tenga los dos activados ay un problema con el tipo de puerto
            Desactivar_Bascula()
        End If
        ' The check mark is the only record of whether the scale is open, and it decides whether
        ' the next click opens or closes.
        If mnuOpciones_Báscula.Checked = True Then
            Desactivar_Bascula()
            mnuOpciones_Báscula.Checked = False
        Else
            Activar_Bascula()
            mnuOpciones_Báscula.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Copies the scale settings into PtoSerial and opens it. Because DisplayWindow is RTBDisplay,
    ''' incoming text reaches RTBDisplay_TextChanged, which parses the weight. Errors are shown and
    ''' not rethrown, so the status label keeps its previous text.
    ''' </summary>
    Private Sub Activar_Bascula()
        Try
            PtoSerial.DisplayWindow = RTBDisplay
            PtoSerial.PortName = PtoBascula
            PtoSerial.BaudRate = BauBascula
            ' Any other parity name leaves the previous setting in place, and the same holds for
            ' stop bits.
            Select Case ParBascula
                Case "None"
                    PtoSerial.Parity = IO.Ports.Parity.None
                Case "Even"
                    PtoSerial.Parity = IO.Ports.Parity.Even
                Case "Odd"
                    PtoSerial.Parity = IO.Ports.Parity.Odd
            End Select
            PtoSerial.DataBits = BitBascula
            Select Case StoBascula
                Case "One"
                    PtoSerial.StopBits = IO.Ports.StopBits.One
                Case "Two"
                    PtoSerial.StopBits = IO.Ports.StopBits.Two
            End Select
            'Enciende Báscula
            PtoSerial.OpenPort()
            ToolStripStatusLabel4.Image = My.Resources.network_connect
            ToolStripStatusLabel4.Text = "Conectado - Báscula"
            ' TimerBorra is one-shot: it clears the display and zeroes the weight once after the
            ' scale connects. Only this method starts it.
            TimerBorra.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Puerto serial - Báscula", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Activar_Bascula with the platform settings, but it does not start TimerBorra.
    ''' </summary>
    Private Sub Activar_Plataforma()
        Try
            PtoSerial.DisplayWindow = RTBDisplay
            PtoSerial.PortName = PtoPlataforma
            PtoSerial.BaudRate = BauPlataforma
            Select Case ParPlataforma
                Case "None"
                    PtoSerial.Parity = IO.Ports.Parity.None
                Case "Even"
                    PtoSerial.Parity = IO.Ports.Parity.Even
                Case "Odd"
                    PtoSerial.Parity = IO.Ports.Parity.Odd
            End Select
            PtoSerial.DataBits = BitPlataforma
            Select Case StoPlataforma
                Case "One"
                    PtoSerial.StopBits = IO.Ports.StopBits.One
                Case "Two"
                    PtoSerial.StopBits = IO.Ports.StopBits.Two
            End Select
            PtoSerial.OpenPort()
            ToolStripStatusLabel4.Image = My.Resources.network_connect
            ToolStripStatusLabel4.Text = "Conectado - Plataforma"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each FtoEtiqueta row is one label element: column 1 X, 2 Y, 3 text, 4 font name, 5 font
    ''' size, 6 width, 7 height. Rows are drawn in table order, so later rows paint over earlier
    ''' ones.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Formato de impresion obtenido de la tabla.
        Try
            For I As Integer = 0 To SYSDBA.Tables("FtoEtiqueta").Rows.Count - 1
                ' XPos, YPos, LgoW and LgoH receive strings and rely on implicit conversion, so a
                ' column that is not numeric raises inside the loop.
                XPos = SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(1).ToString
                YPos = SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(2).ToString
                LgoW = SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(6).ToString
                LgoH = SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(7).ToString
                ImpCadena = SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(3).ToString
                ' Text that starts with "{IMG:" marks a logo row. Every other row is text, a line,
                ' a box or a barcode.
                If Mid(ImpCadena, 1, 5) <> "{IMG:" Then
                    printFont = New System.Drawing.Font(SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(4).ToString, SYSDBA.Tables("FtoEtiqueta").Rows(I).Item(5).ToString)
                    ' Placeholders are replaced as substrings, so one row can mix literal text
                    ' with several values. For example, "CAJA {NUMCAJA}" with NumCaja 7 prints
                    ' "CAJA 7". The values appear as typed, without the padding RefCodBarras
                    ' applies.
                    ImpCadena = ImpCadena.Replace("{NUMCAJA}", NumCaja)
                    ImpCadena = ImpCadena.Replace("{NUMPLU}", TxtNumPlu.Text)
                    ImpCadena = ImpCadena.Replace("{PLU}", TxtNumPlu.Text)
                    ImpCadena = ImpCadena.Replace("{NETO}", TxtPesoNeto.Text)
                    ImpCadena = ImpCadena.Replace("{PESONETO}", TxtPesoNeto.Text)
                    ImpCadena = ImpCadena.Replace("{TEXTO1}", TxtDescripcion.Text)
                    ImpCadena = ImpCadena.Replace("{TEXTO2}", "")
                    ImpCadena = ImpCadena.Replace("{DESCRIPCION}", TxtDescripcion.Text)
                    ' {LOTE} prints the lot the box is saved under.
                    ImpCadena = ImpCadena.Replace("{LOTE}", TxtNumLote.Text)
                    ' Today is converted to text with the current culture's date format, unlike
                    ' the ddMMyy form used in barcodes.
                    ImpCadena = ImpCadena.Replace("{FECHA}", Today)
                    ImpCadena = ImpCadena.Replace("{EMPACADO}", TxtFechaEmpacado.Text)
                    ImpCadena = ImpCadena.Replace("{CADUCIDAD}", TxtFechaCaducidad.Text)
                    ' 12-hour clock with an AM/PM designator.
                    ImpCadena = ImpCadena.Replace("{HORA}", Format(Now, "hh:mm tt"))
                    ImpCadena = ImpCadena.Replace("{PESOTARA}", TxtPesoTara.Text)
                    ImpCadena = ImpCadena.Replace("{PESOBRUTO}", TxtPesoBascula.Text)
                    ImpCadena = ImpCadena.Replace("{NUMPIEZAS}", TxtNumPiezas.Text)
                    ' Matches only when the whole text is the token. Width and height then act as
                    ' offsets to the line's end: X 10, Y 50, W 200, H 0 draws a horizontal line
                    ' from (10,50) to (210,50).
                    If ImpCadena = "{LINEA}" Then
                        e.Graphics.DrawLine(New System.Drawing.Pen(Color.Black), XPos, YPos, XPos + LgoW, YPos + LgoH)
                        ' Clearing the text keeps the row from being taken for a barcode below.
                        ImpCadena = Nothing
                    End If
                    If ImpCadena = "{RECUADRO}" Then
                        e.Graphics.DrawRectangle(New System.Drawing.Pen(Color.Black), XPos, YPos, LgoW, LgoH)
                        ImpCadena = Nothing
                    End If
                    ' The token is "{CODBARRASn}", and only the single character n at position 11
                    ' is read, as a 1-based row of ds.Tables(1). For example, "{CODBARRAS2}" uses
                    ' row index 1, and a "0" gives index -1, which raises and ends the page
                    ' through the outer catch.
                    If Mid(ImpCadena, 1, 10) = "{CODBARRAS" Then
                        Tmp1 = Mid(ImpCadena, 11, 1)  'Valida el número de código
                        ' Column 1 names the symbology. It is compared in upper case, so its case
                        ' in the table does not matter, and an unrecognised name draws nothing.
                        Tmp2 = ds.Tables(1).Rows(Val(Tmp1) - 1).Item(1).ToString
                        CodBarras1 = RefCodBarras(Tmp1)
                        Dim bm As Bitmap = Nothing
                        Select Case UCase(Tmp2)
                            Case "EAN13"
                                bm = BarCode.CodeEAN13AutoGenerateChecksum(CodBarras1, True, 0.0F, True, True)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "BARCODECODABAR"
                                ' The data is wrapped in A and B as the Codabar start and stop
                                ' characters.
                                bm = BarCode.CodeCodaBar("A" & CodBarras1 & "B", True, 0.0F, True, True)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "CODE39"
                                bm = BarCode.Code39(CodBarras1, True, 0.0F, True, True)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "CODE128"
                                bm = BarCode.Code128(CodBarras1, 9, True, 0.0F, True, True)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "PDF417"
                                bm = BarCode.PDF417(CodBarras1, 1)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "DATAMATRIX"
                                bm = BarCode.DataMatrix(CodBarras1, 1)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "EAN128"
                                bm = BarCode.EAN128(CodBarras1, 10, True, 0.0F, True, True)
                                e.Graphics.DrawImage(bm, XPos, YPos, LgoW, LgoH)
                            Case "QR"
                                GENERADOR.Format = BarcodeFormat.QR_CODE
                                Try
                                    ' ZXing renders at its own size, and the second Bitmap
                                    ' rescales that image to the layout's width and height. Using
                                    ' disposes both. An error here is shown and the loop
                                    ' continues, unlike errors in other rows.
                                    Using imgOrigen As Bitmap = GENERADOR.Write(CodBarras1), imgQR As New Bitmap(imgOrigen, LgoW, LgoH)
                                        e.Graphics.DrawImage(imgQR, XPos, YPos)
                                    End Using

                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                End Try
                        End Select
                        ' Every symbology except QR leaves a bitmap in bm.
                        If bm IsNot Nothing Then bm.Dispose()
                    Else
                        e.Graphics.DrawString(ImpCadena, printFont, Brushes.Black, XPos, YPos, Orientacion)
                    End If
                Else
                    ' The logo name is characters 6 to 30. Its closing brace becomes a space that
                    ' Trim then removes, so "{IMG:LOGO1}" looks up "LOGO1", and names longer than
                    ' 25 characters are cut short.
                    Tmp1 = Mid(ImpCadena, 1, 5)
                    Tmp2 = Mid(ImpCadena, 6, 25)
                    Tmp2 = Tmp2.Replace("}", " ")
                    If Tmp1 = "{IMG:" Then
                        ' Single quotes are doubled so the name stays inside the SQL string
                        ' literal.
                        Dim LogoBDD As Image = ObtenerBitmapdeBDD("SELECT IMAGEN FROM LOGOS WHERE DESCRIPCION='" & Replace(Trim(Tmp2), "'", "''") & "'")
                        ' A missing or unreadable logo is left out, and the rows after it still print.
                        If LogoBDD IsNot Nothing Then
                            Logo1 = New Bitmap(LogoBDD)
                            e.Graphics.DrawImage(Logo1, XPos, YPos, LgoW, LgoH)
                            Logo1.Dispose()
                            LogoBDD.Dispose()
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' The catch wraps the whole loop, so one failing row (bad font, unreadable date)
            ' leaves every row after it unprinted.
            MessageBox.Show(ex.Message, "Error al imprimir etiqueta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the data for barcode n from column 2 of ds.Tables(1) row n-1. Its placeholders are
    ''' replaced with values padded by FormatoNumeros and FormatoPeso to the configured digit
    ''' counts, and dates are written as ddMMyy. CDate must be able to read the text in the packing
    ''' and expiry boxes.
    ''' </summary>
    Public Function RefCodBarras(Numero As String) As String
        RefCodBarras = Nothing
        Dim NumRegistro As Integer = 0
        '{CODIGODESDEBD} VALIDACIONES
        NumRegistro = Val(Numero) - 1
        RefCodBarras = ds.Tables(1).Rows(NumRegistro).Item(2).ToString
        RefCodBarras = RefCodBarras.Replace("{SUCURSAL}", Sucursal)
        RefCodBarras = RefCodBarras.Replace("{BASCULA}", NumBascula)
        RefCodBarras = RefCodBarras.Replace("{CAJA}", FormatoNumeros(NumCaja, DigCaja))
        RefCodBarras = RefCodBarras.Replace("{NUMCAJA}", FormatoNumeros(NumCaja, DigCaja))
        RefCodBarras = RefCodBarras.Replace("{NUMLOTE}", TxtNumLote.Text)
        RefCodBarras = RefCodBarras.Replace("{LOTE}", TxtNumLote.Text)
        RefCodBarras = RefCodBarras.Replace("{FECHA}", Format(Today, "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{EMPACADO}", Format(CDate(TxtFechaEmpacado.Text), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{CADUCIDAD}", Format(CDate(TxtFechaCaducidad.Text), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{NUMPLU}", FormatoNumeros(TxtNumPlu.Text, DigPlu))
        RefCodBarras = RefCodBarras.Replace("{PLU}", FormatoNumeros(TxtNumPlu.Text, DigPlu))
        RefCodBarras = RefCodBarras.Replace("{NETO}", FormatoPeso(TxtPesoNeto.Text, DigPeso))
        RefCodBarras = RefCodBarras.Replace("{PESONETO}", FormatoPeso(TxtPesoNeto.Text, DigPeso))
        RefCodBarras = RefCodBarras.Replace("{IDTARA}", FormatoNumeros(TxtIDTara.Text, "2"))
        RefCodBarras = RefCodBarras.Replace("{PESOTARA}", FormatoPeso(TxtPesoTara.Text, DigPeso))
        RefCodBarras = RefCodBarras.Replace("{PESOBRUTO}", FormatoPeso(TxtPesoBascula.Text, DigPeso))
        RefCodBarras = RefCodBarras.Replace("{IDTARA}", FormatoNumeros(TxtIDTara.Text, "2"))
        RefCodBarras = RefCodBarras.Replace("{PIEZAS}", FormatoPeso(TxtNumPiezas.Text, DigPiezas))
        RefCodBarras = RefCodBarras.Replace("{NUMPIEZAS}", FormatoPeso(TxtNumPiezas.Text, DigPiezas))
        Return RefCodBarras
    End Function
    ''' <summary>
    ''' Closes PtoSerial whichever device opened it, so both menu toggles use it.
    ''' </summary>
    Private Sub Desactivar_Bascula()
        Try
            PtoSerial.ClosePort()
            ToolStripStatusLabel4.Image = My.Resources.network_disconnect
            ToolStripStatusLabel4.Text = "Desconectado"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Evento Boton Aceptar // Confirma datos para impresión de etiqueta"

    ''' <summary>
    ''' The sequence is save, reconnect, print, reload, list and total. Iniciar_Programa must follow
    ''' the save because Guardar_Partida disconnects, and both the label's logo queries and
    ''' Cargar_Produccion run on FbComando.
    ''' </summary>
    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        ' Saving first sets NumCaja, which the label text and the barcodes print. A box that was not
        ' saved gets no label.
        If Guardar_Partida() = False Then Exit Sub
        Iniciar_Programa()
        Imprimir_Etiqueta()
        PrintPreviewControl1.AutoZoom = True
        ' Reloading the lot makes the new box part of the count that sets the next box number.
        Cargar_Produccion()
        If ListadoToolStripMenuItem.Checked = True Then
            Mostrar_Partidas()
        End If
        Total_Peso()
        ' Setting the text raises TxtPesoBascula_TextChanged. With automatic printing on, this
        ' restarts TimerEspera, but a reading of 0.00 cannot pass its weight test.
        TxtPesoBascula.Text = "0.00"
    End Sub

    Private Function Guardar_Partida() As Boolean
        ' No box is saved until the product is identified.
        If TxtDescripcion.Text = Nothing Or TxtNumPlu.Text = Nothing Then
            MessageBox.Show("SE REQUIERE IDENTIFICAR EL PRODUCTO, VUELVA A INTENTARLO", "Guardar partida", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Dim ArchivoLector As Integer = FreeFile()
        ' Box numbers run per lot: the rows loaded for the current lot plus one. For example, 4
        ' loaded rows make box 5. This depends on Cargar_Produccion having run for the lot now in
        ' TxtNumLote.
        NumCaja = SYSDBA.Tables("Produccion").Rows.Count + 1
        IdProd = TxtNumPlu.Text
        Try
            FbComando.Parameters.Clear()
            ' Values go in as parameters taken straight from the form's text boxes, so quotes in
            ' them need no escaping.
            FbComando.CommandText = ("INSERT INTO CAJAS(" & _
                "FECHA,HORA,LOTE,IDPROD,IDTARA,PESOTARA,PESONETO,EMPACADO,CADUCIDAD,SUCURSAL,BASCULA,PIEZAS,CAJA) VALUES(" & _
                "@FECHA,@HORA,@LOTE,@IDPROD,@IDTARA,@PESOTARA,@PESONETO,@EMPACADO,@CADUCIDAD,@SUCURSAL,@BASCULA,@PIEZAS,@CAJA)")
            FbComando.Parameters.AddWithValue("@FECHA", Format(Today, "yyyy-MM-dd"))
            FbComando.Parameters.AddWithValue("@HORA", Format(Now, "HH:mm"))
            FbComando.Parameters.AddWithValue("@LOTE", TxtNumLote.Text)
            FbComando.Parameters.AddWithValue("@IDPROD", IdProd)
            FbComando.Parameters.AddWithValue("@IDTARA", TxtIDTara.Text)
            FbComando.Parameters.AddWithValue("@PESOTARA", TxtPesoTara.Text)
            FbComando.Parameters.AddWithValue("@PESONETO", TxtPesoNeto.Text)
            FbComando.Parameters.AddWithValue("@EMPACADO", TxtFechaEmpacado.Text)
            FbComando.Parameters.AddWithValue("@CADUCIDAD", TxtFechaCaducidad.Text)
            FbComando.Parameters.AddWithValue("@SUCURSAL", Sucursal)
            FbComando.Parameters.AddWithValue("@BASCULA", NumBascula)
            FbComando.Parameters.AddWithValue("@PIEZAS", TxtNumPiezas.Text)
            FbComando.Parameters.AddWithValue("@CAJA", NumCaja)
            FbDatos.InsertCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbComando.Parameters.Clear()
            ' After the commit the connection is closed, and the caller reconnects through
            ' Iniciar_Programa before its next query.
            FbTran.Commit()
            Desconectar_Firebird()
            Return True
        Catch ex As Exception
            ' Parameters are cleared so that later queries built as plain SQL strings on the same
            ' FbComando do not carry these values.
            FbComando.Parameters.Clear()
            ' Closing the connection rolls the box back; Iniciar_Programa opens a new one.
            Desconectar_Firebird()
            Iniciar_Programa()
            MessageBox.Show(ex.Message, "Guardar partida", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Requires the same product fields as Guardar_Partida. It points the document at the
    ''' configured printer and refreshes the on-screen preview before the real print.
    ''' </summary>
    Private Sub Imprimir_Etiqueta()
        'Imprimir_Etiqueta
        If TxtDescripcion.Text <> Nothing And TxtNumPlu.Text <> Nothing Then
            PrintDocument1.PrinterSettings.PrinterName = Impresora
            PrintPreviewControl1.Document = PrintDocument1
            PrintPreviewControl1.InvalidatePreview()
            ' Mono's preview leaves its own print controller on the document after drawing, so each
            ' label gets the standard one back and goes to the printer; the preview sets its own again.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            PrintDocument1.Print()
        Else
            MessageBox.Show("SE REQUIERE IDENTIFICAR EL PRODUCTO, VUELVA A INTENTARLO", "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
#End Region

#Region "PrintDocument1_PrintPage"

#End Region

#Region "Eventos Calendario"
    ''' <summary>
    ''' Toggles the calendar for the packing date. OpcActiva tells MonthCalendar1_DateChanged which
    ''' box to fill. Pressing either date button while the calendar is open closes it instead of
    ''' switching fields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MonthCalendar1.Visible = True Then
            OpcActiva = Nothing
            MonthCalendar1.Visible = False
            Exit Sub
        End If
        OpcActiva = "EMPACADO"
        MonthCalendar1.BringToFront()
        MonthCalendar1.Visible = True
    End Sub

    Private Sub MonthCalendar1_DateChanged(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Select Case OpcActiva
            Case "EMPACADO"
                ' Written as day, month and four-digit year with no separators, the same form
                ' FrMain_Load uses.
                TxtFechaEmpacado.Text = Format(MonthCalendar1.SelectionStart, "ddMMyyyy")
            Case "CADUCIDAD"
                TxtFechaCaducidad.Text = Format(MonthCalendar1.SelectionStart, "ddMMyyyy")
        End Select
    End Sub

    ''' <summary>
    ''' Same toggle as Button1, for the expiry date.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MonthCalendar1.Visible = True Then
            OpcActiva = Nothing
            MonthCalendar1.Visible = False
            Exit Sub
        End If
        OpcActiva = "CADUCIDAD"
        MonthCalendar1.BringToFront()
        MonthCalendar1.Visible = True
    End Sub

#End Region

#Region "Plataforma"

    Private Sub mnuOpciones_Plataforma_Click(sender As Object, e As EventArgs) Handles mnuOpciones_Plataforma.Click
        ' Only one device may hold PtoSerial, so the scale is released before the platform is
        ' toggled.
        If mnuOpciones_Báscula.Checked = True Then
            Desactivar_Bascula()
        End If
        ' A checked platform means the port is open for it, so this click closes the port.
        If mnuOpciones_Plataforma.Checked = True Then
            Desactivar_Bascula()
            mnuOpciones_Plataforma.Checked = False
        Else
            Activar_Plataforma()
            mnuOpciones_Plataforma.Checked = True
        End If
    End Sub

#End Region

#Region "Menu Ver"
    ''' <summary>
    ''' Switches to the label view, and the list is emptied because it is rebuilt only on demand.
    ''' </summary>
    Private Sub EtiquetaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EtiquetaToolStripMenuItem.Click
        PrintPreviewControl1.BringToFront()
        EtiquetaToolStripMenuItem.Checked = True
        ListadoToolStripMenuItem.Checked = False
        ListView1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the lot already loaded in Produccion, without querying again.
    ''' </summary>
    Private Sub ListadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListadoToolStripMenuItem.Click
        ListView1.BringToFront()
        EtiquetaToolStripMenuItem.Checked = False
        ListadoToolStripMenuItem.Checked = True
        Mostrar_Partidas()

    End Sub
#End Region

#Region "Eventos Checkbox"
    ''' <summary>
    ''' Turning automatic printing on starts TimerEspera right away, so a reading already on the
    ''' scale can be processed.
    ''' </summary>
    Private Sub ChkImpAutomatica_CheckedChanged(sender As Object, e As EventArgs) Handles ChkImpAutomatica.CheckedChanged
        If ChkImpAutomatica.Checked = True Then
            TimerEspera.Enabled = True
        Else
            TimerEspera.Enabled = False
        End If
    End Sub
#End Region

#Region "Timer"
    Private Sub TxtPesoBascula_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtPesoBascula.MaskInputRejected

    End Sub

    Private Sub TimerEspera_Tick(sender As Object, e As EventArgs) Handles TimerEspera.Tick
        'Este evento de timer es para iniciar todo el proceso de impresión automática
        TimerEspera.Enabled = False
        ' Runs only when the reading is above 0.5 and has changed since the last box. The zero
        ' written by TimerBorra also sets BlnCambio, but it fails the weight test. A reading of
        ' an empty scale forgets the printed box, so the next box prints even at the same weight.
        If Val(TxtPesoBascula.Text) <= 0.5 And BlnCambio = True Then PesoImpreso = Nothing
        ' Runs the same steps as cmdAceptar_Click, but also brings the preview forward when the
        ' list is not shown.
        If Val(TxtPesoBascula.Text) > 0.5 And BlnCambio = True Then 'Suficiente para que inicie el proceso
            TimerEspera.Enabled = False
            ' If the save fails, the timer stays off and BlnCambio stays set, so the next change
            ' in the reading tries again.
            If Guardar_Partida() = False Then Exit Sub
            Iniciar_Programa()
            Imprimir_Etiqueta()
            PrintPreviewControl1.AutoZoom = True
            Cargar_Produccion()
            If ListadoToolStripMenuItem.Checked = True Then
                Mostrar_Partidas()
            Else
                PrintPreviewControl1.BringToFront()
            End If
            Total_Peso()
            PesoImpreso = TxtPesoBascula.Text
            ' Zeroing raises TxtPesoBascula_TextChanged, which sets BlnCambio because 0.00 differs
            ' from PesoImpreso. BlnCambio is therefore cleared only after this line. In the other
            ' order, the next tick would see a changed reading of zero and forget PesoImpreso,
            ' letting the same box print again.
            TxtPesoBascula.Text = "0.00"
            BlnCambio = False
        End If
    End Sub
#End Region

#Region "Herramientas"
    Private Sub mnuHerramientas_Editor_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the product search with the current PLU as its starting text. On OK the shared NumPlu
    ''' and Descripcion are copied in, and the pieces count resets to 1.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'From View Catálogos
        OpcActiva = "PRODUCTOS"
        Buscar = TxtNumPlu.Text
        Dim FrmConsulta As New FrConsulta
        If FrmConsulta.ShowDialog <> DialogResult.Cancel Then
            If FrmConsulta.DialogResult = DialogResult.OK Then
                TxtNumPlu.Text = NumPlu
                TxtDescripcion.Text = Descripcion
                TxtNumPiezas.Text = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' OpcActiva is set before FrMensajes opens, so that form can tell it was opened for importing.
    ''' </summary>
    Private Sub ImportarDatosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportarDatosToolStripMenuItem.Click
        OpcActiva = "IMPORTAR"
        Dim Frmsj As New FrMensajes
        Frmsj.ShowDialog()
    End Sub

    Private Sub mnuHerramientas_Reportes_Click(sender As Object, e As EventArgs)
    End Sub
#End Region

    Private Sub TxtNumPlu_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtNumPlu.MaskInputRejected

    End Sub

    Private Sub mnuAyuda_AcercaDelPrograma_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' FrTara returns the tare through the shared IdProd and TmpPeso. IdProd is also written by
    ''' Guardar_Partida.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim Frmtara As New FrTara
        If Frmtara.ShowDialog <> DialogResult.Cancel Then
            If Frmtara.DialogResult = DialogResult.OK Then
                TxtIDTara.Text = IdProd
                TxtPesoTara.Text = TmpPeso
            End If
        End If
    End Sub

    ''' <summary>
    ''' Defaults are a packing date of today, an expiry 30 days on, and a lot named after today in
    ''' ddMMyy. The lot must be set before Cargar_Produccion, which filters by it. Parameters load
    ''' before the layout because Cargar_Formato reads FtoEtiqueta.
    ''' </summary>
    Private Sub FrMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtFechaEmpacado.Text = Format(Today, "ddMMyyyy")
        TxtFechaCaducidad.Text = Format(Today.AddDays(30), "ddMMyyyy")
        TxtNumLote.Text = Format(Today, "ddMMyy")
        Cargar_Parametros()  'Carga los parametros iniciales
        CodigoBarras() 'Verifica los códigos de barras de la gbd
        Cargar_Formato()
        Cargar_Produccion()
        If ListadoToolStripMenuItem.Checked = True Then
            Total_Peso()
        Else
            PrintPreviewControl1.BringToFront()
            Total_Peso()
        End If
        ' The scale and platform menus are enabled only when the settings allow them.
        If ActBascula = True Then
            mnuOpciones_Báscula.Enabled = True
        End If
        If ActPlataforma = True Then
            mnuOpciones_Plataforma.Enabled = True
        End If
        'Cargar parametros de impresora
        ToolStripStatusLabel2.Text = Impresora
        PrintDocument1.PrinterSettings.PrinterName = Impresora
    End Sub

    ''' <summary>
    ''' Replaces the layout rows with those for label number FtoEtiqueta plus one, so a setting of
    ''' "0" loads ETIQUETA 1. If loading fails, the table stays empty and labels print nothing.
    ''' </summary>
    Private Sub Cargar_Formato()
        Try
            SYSDBA.Tables("FtoEtiqueta").Clear()
            'Carga de formato
            FbComando.CommandText = "SELECT * FROM FTOETIQUETA WHERE ETIQUETA=" & Val(FtoEtiqueta) + 1
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "FtoEtiqueta")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al cargar formato", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "D I S P L A Y   B A S C U L A"
    ''' <summary>
    ''' One-shot: it disables itself, then clears the display and the weight.
    ''' </summary>
    Private Sub TimerBorra_Tick(sender As Object, e As EventArgs) Handles TimerBorra.Tick
        TimerBorra.Enabled = False
        RTBDisplay.Text = Nothing
        TxtPesoBascula.Text = "0.00"
    End Sub
    ''' <summary>
    ''' Once the display holds more than 12 characters, 7 characters are taken starting 10 before
    ''' the end. With 20 characters, that is positions 10 to 16, leaving the last 4 out. Val skips
    ''' spaces and stops at the first non-numeric character, so "  12.50" with a tare of 1.2 gives a
    ''' net of 11.30.
    ''' </summary>
    Private Sub RTBDisplay_TextChanged(sender As Object, e As EventArgs) Handles RTBDisplay.TextChanged
        If Len(RTBDisplay.Text) > 12 Then
            TxtPesoBascula.Text = Mid(RTBDisplay.Text, Len(RTBDisplay.Text) - 10, 7)
            TxtPesoNeto.Text = Format(Val(TxtPesoBascula.Text) - Val(TxtPesoTara.Text), "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Loads the current lot's boxes, newest first, and shows their count. The list is emptied here
    ''' and refilled only by Mostrar_Partidas.
    ''' </summary>
    Private Sub Cargar_Produccion()
        Try
            SYSDBA.Tables("Produccion").Clear()
            ListView1.Items.Clear()
            ' Quotes in the lot are doubled to keep it inside the SQL literal.
            FbComando.CommandText = "SELECT * FROM VER_CAJAS WHERE LOTE='" & Replace(TxtNumLote.Text, "'", "''") & "' ORDER BY CAJA DESC"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Produccion")
            LbNumCajas.Text = SYSDBA.Tables("Produccion").Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Lote de produccion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Column 0 becomes the item text, and the remaining columns are added as subitems in the
    ''' view's column order.
    ''' </summary>
    Private Sub Mostrar_Partidas()
        Dim item As ListViewItem
        ' Listado can be chosen again while it is showing, so the list is emptied first.
        ListView1.Items.Clear()
        If SYSDBA.Tables("Produccion").Rows.Count > 0 Then
            For I As Integer = 0 To SYSDBA.Tables("Produccion").Rows.Count - 1
                item = New ListViewItem
                item.Text = SYSDBA.Tables("Produccion").Rows(I).Item(0).ToString
                For J As Integer = 1 To SYSDBA.Tables("Produccion").Columns.Count - 1
                    item.SubItems.Add(SYSDBA.Tables("Produccion").Rows(I).Item(J).ToString)
                Next
                ListView1.Items.Add(item)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Non-numeric values add 0 through Val. With no rows the label is not touched.
    ''' </summary>
    Private Sub Total_Peso()
        'Obtiene totales para mostrar en label
        PesoTotal = 0
        If SYSDBA.Tables("Produccion").Rows.Count > 0 Then
            For I As Integer = 0 To SYSDBA.Tables("Produccion").Rows.Count - 1
                PesoTotal += Val(SYSDBA.Tables("Produccion").Rows(I).Item(6).ToString)
            Next
            LbPesoTotal.Text = Format(PesoTotal, "###,##0.00") & " Kg"
        End If
    End Sub

    ''' <summary>
    ''' Runs a single-value query that must return the image bytes. A null result, a non-binary
    ''' value, or bytes that are not an image all raise inside the Try and return Nothing. The
    ''' stream is left open because the image reads from it for as long as it lives.
    ''' </summary>
    Private Function ObtenerBitmapdeBDD(StrCadena As String) As Image
        Try
            FbComando.CommandText = StrCadena
            Dim LogoArray() As Byte
            LogoArray = DirectCast(FbComando.ExecuteScalar(), Byte())
            Dim ms As New IO.MemoryStream(LogoArray)
            Return Image.FromStream(ms)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region


    Private Sub TxtPesoBascula_TextChanged(sender As Object, e As EventArgs) Handles TxtPesoBascula.TextChanged
        'Activa bandera para impresion automática y verificar si ya se proceso el ultimo dato.
        If ChkImpAutomatica.Checked = True Then
            ' The printed box's own reading, sent again while the box stays on the scale, is no change.
            If TxtPesoBascula.Text <> PesoImpreso Then BlnCambio = True
            ' The timer is started on each change while automatic printing is on, and its tick
            ' turns it off again.
            TimerEspera.Enabled = True
        End If
    End Sub

    Private Sub TxtNumPlu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNumPlu.KeyPress
        If e.KeyChar = Chr(13) Then
            Try
                SYSDBA.Tables("Productos").Clear()
                FbComando.Parameters.Clear()
                FbComando.CommandText = "SELECT CODIGO,DESCRIPCION FROM PRODUCTOS WHERE CODIGO=@CODIGO"
                FbComando.Parameters.AddWithValue("@CODIGO", TxtNumPlu.Text)
                FbDatos.SelectCommand = FbComando
                FbComando.ExecuteNonQuery()
                FbDatos.Fill(SYSDBA, "Productos")
                If SYSDBA.Tables("Productos").Rows.Count > 0 Then
                    TxtDescripcion.Text = SYSDBA.Tables("Productos").Rows(0).Item(1).ToString
                    TxtNumPiezas.Text = 1
                End If
            Catch ex As Exception

            Finally
                FbComando.Parameters.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mono's MaskedTextBox raises no KeyPress, so Enter is handed to TxtNumPlu_KeyPress from
    ''' KeyDown; the KeyPress that .NET would raise after it is suppressed.
    ''' </summary>
    Private Sub TxtNumPlu_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNumPlu.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            TxtNumPlu_KeyPress(sender, New KeyPressEventArgs(Chr(13)))
        End If
    End Sub

    Private Sub PrintPreviewControl1_Click(sender As Object, e As EventArgs) Handles PrintPreviewControl1.Click
        PrintPreviewControl1.AutoZoom = True
    End Sub

    ''' <summary>
    ''' Connects only when all four connection settings are non-empty. In VB an empty string equals
    ''' Nothing, so a blank setting skips the connection and leaves the following queries without
    ''' one.
    ''' </summary>
    Private Sub Iniciar_Programa()
        If Servidor <> Nothing And BaseDatos <> Nothing And Usuario <> Nothing And Contraseña <> Nothing Then
            Conectar_Firebird(Servidor, BaseDatos, Usuario, Contraseña)
        End If
    End Sub

End Class
