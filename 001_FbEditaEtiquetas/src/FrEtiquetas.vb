' Edits and previews label formats kept in a database. A format is the set of FTOETIQUETA rows
' sharing one ETIQUETA; each row is a field with its own PARTIDA. The form lists those rows, shows
' the selected one for editing, and adds, updates or deletes rows, calling Cargar_Formato after
' each change so the list and the SYSDBA table stay in step. PrintDocument1_PrintPage walks the
' loaded rows and draws each one as text, a line, a rectangle, a barcode built from a CodBarras
' template, or a logo read from LOGOS. All queries share FbComando and SYSDBA, so each method that
' binds parameters clears them before and after its statement.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Text
Public Class FrEtiquetas
    ' Generador de códigos QR para Windows Forms
    Private GENERADOR As New ZXing.BarcodeWriter()
    ''' <summary>
    ''' Row index in the FtoEtiqueta table of the selected field, used by Ver_Datos.
    ''' </summary>
    Private NumReg As Integer ' NUMERO DE FILAS
    Private NumCodBar As Integer
    ''' <summary>
    ''' PARTIDA of the selected field; together with IdEtiqueta it is the key used when saving or
    ''' deleting.
    ''' </summary>
    Private Partida As Integer
    ''' <summary>
    ''' Zero-based row in the Productos table whose data fills the text tags while VistaPrevia is
    ''' True.
    ''' </summary>
    Private Item As Integer
    Dim printFont As New Font("Consolas", 12, FontStyle.Bold)
    Dim FontBarCode As New Font("Consolas", 8, FontStyle.Bold)
    Dim Xpos As Single
    Dim Ypos As Single
    Dim ImpCadena As String ' DATOS A IMPRIMIR
    Dim LgoH As Integer
    Dim LgoW As Integer
    Dim Logo1 As Bitmap
    Dim Img As Image
    Dim CodBarras1 As String
    Dim CodBarras2 As String
    Dim CodBarras3 As String
    Dim Tmp1 As String
    Dim Tmp2 As String
    Dim NumPlu As String
    Dim Descripcion As String
    Dim Orientacion As StringFormat ' ROTAR
    Dim Tara As String
    Dim Peso As String
    ''' <summary>
    ''' True fills text tags with product and sample values. False draws the tags exactly as stored.
    ''' </summary>
    Dim VistaPrevia As Boolean = False
    Dim font_family As FontFamily
    Dim installed_fonts As New InstalledFontCollection

    Private Sub Nuevo_Formato(sender As Object, e As EventArgs) Handles ToolStripNuevo.Click, NuevoToolStripMenuItem.Click
        Dim formdialog As New FrNvoEtiq
        ' FrNvoEtiq updates the row in IdEtiqueta when it is set, so the open format is set aside
        ' for the dialog: Nuevo always adds a row, and the open format stays open.
        Dim Abierta As String = IdEtiqueta
        ' With IdEtiqueta cleared, FrNvoEtiq sees no format to update.
        IdEtiqueta = vbNullString
        formdialog.ShowDialog()
        formdialog.Dispose()
        IdEtiqueta = Abierta
    End Sub

    Private Sub Abrir_Formato(sender As Object, e As EventArgs) Handles ToolStripAbrir.Click, AbrirToolStripMenuItem.Click
        Dim formdialog As New FrListaEtiquetas
        ' Only an OK result reloads; Cancel and any other result leave the open format as it is.
        If formdialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            If formdialog.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The barcode definitions are reloaded as well, because PrintPage indexes
                ' CodBarras rows by the digit in each {CODBARRASn} tag.
                Call Cargar_Formato()
                Call Cargar_CodigoBarras()
            End If
        End If
    End Sub
    Private Sub Cargar_Formato()
        Try
            ' Both the table and the list are emptied first, so a reload replaces their contents
            ' and does not append duplicates.
            SYSDBA.Tables("FtoEtiqueta").Clear()
            Me.ListViewCampos.Items.Clear()
            ' SELECT TODAS LAS 
            FbComando.Parameters.Clear()
            FbComando.CommandText = "SELECT * FROM FTOETIQUETA WHERE ETIQUETA=@ETIQUETA ORDER BY PARTIDA"
            FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "FtoEtiqueta")
            FbComando.Parameters.Clear()
            If SYSDBA.Tables("FtoEtiqueta").Rows.Count > 0 Then
                ' List items are added in the same order as the table rows. An item's index
                ' therefore equals its row index, which Define_Campo relies on.
                For Fila As Integer = 0 To SYSDBA.Tables("FtoEtiqueta").Rows.Count - 1
                    Dim Item As New ListViewItem
                    ' Column 10 becomes the item text and is read back as the field's PARTIDA by
                    ' Siguiente_Partida and Define_Campo; column 3, the text or tag, is shown
                    ' beside it.
                    Item.Text = Me.SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(10).ToString
                    Item.SubItems.Add(Me.SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(3).ToString)
                    Me.ListViewCampos.Items.Add(Item)
                Next
            End If
            ' Saving, adding fields and previewing become available only after a format has loaded
            ' successfully.
            ToolStripGuardar.Enabled = True
            ToolStripSplitAgregar.Enabled = True
            ToolStripVistaPrevia.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al cargar formato", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Cargar_CodigoBarras()
        Try
            SYSDBA.Tables("CodBarras").Clear()

            FbComando.CommandText = "SELECT * FROM CODBARRAS"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "CodBarras")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al cargar codigos de barras", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub FrEtiquetas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Parameters load before products and barcodes. Impresora, Sucursal and NumBascula are
        ' then already set when the preview or a barcode template needs them.
        Call Leer_Registro()
        Call Iniciar_Sesion()
        Call Cargar_Parametros()
        Call Cargar_CodigoBarras()
        Call Cargar_Productos()

        SplitContainer1.SplitterDistance = 280
        Descripcion = My.Settings.Descripcion
        NumPlu = My.Settings.NumPlu
        Tara = My.Settings.Tara
        Peso = My.Settings.Peso
        'Cargar combo
        Me.LstFuente.Items.Clear()
        ' Every installed font family name goes into the font list, so a field's stored font can
        ' be shown and picked by name.
        For Each font_family In FontFamily.Families
            Me.LstFuente.Items.Add(font_family.Name)
        Next font_family
    End Sub

    Private Sub Agregar_Texto(sender As Object, e As EventArgs) Handles TextoToolStripMenuItem.Click, TextoToolStripMenuItem1.Click
        Try
            FbComando.Parameters.Clear()
            ' A new text field holds the placeholder 'SIN USO' until it is edited. Its position,
            ' font and size come from whatever the table gives the columns not named.
            FbComando.CommandText = "INSERT INTO FTOETIQUETA(ETIQUETA,TEXTO,PARTIDA) VALUES(@ETIQUETA,'SIN USO',@PARTIDA)"
            FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
            ' PARTIDA is the next number after the last listed field's, so it stays unique after a
            ' delete: fields 1, 2 and 4 give "5".
            FbComando.Parameters.AddWithValue("@PARTIDA", Siguiente_Partida())
            FbDatos.InsertCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbComando.Parameters.Clear()
            ' The reload makes the new row selectable and moves the next PARTIDA forward.
            Call Cargar_Formato()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al agregar campo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The list is in PARTIDA order, so its last item holds the highest PARTIDA of the format.
    ''' </summary>
    Private Function Siguiente_Partida() As String
        If ListViewCampos.Items.Count = 0 Then Return "1"
        ' Val reads the leading number of the item text. An item text of "7" gives "8".
        Return CStr(Val(ListViewCampos.Items(ListViewCampos.Items.Count - 1).Text) + 1)
    End Function

    Private Sub ToolStripSplitAgregar_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripSplitAgregar.ButtonClick

    End Sub

    Private Sub ConfiguraciónToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfiguraciónToolStripMenuItem.Click
        Dim FrAccesos As New FrLogin
        If FrAccesos.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            Dim formConf As New FrConfig
            formConf.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Starts the filled-in preview. The navigator shows positions from 1, so position 3 selects
    ''' Productos row 2.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        BindingNavigator1.Visible = True
        VistaPrevia = True
        Item = Val(BindingNavigatorPositionItem.Text) - 1
        'Mostrar datos
        PrintDocument1.PrinterSettings.PrinterName = Impresora
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview()
        PrintPreviewControl1.Refresh()
    End Sub

    ' The navigator moves the position after the buttons' own Click handlers run, so the product
    ' is taken once the position has changed.
    Private Sub BindingSourceProductos_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourceProductos.PositionChanged
        ' Position is already zero-based, so it is used as the row index directly.
        Item = BindingSourceProductos.Position
        PrintDocument1.PrinterSettings.PrinterName = Impresora
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview()
        PrintPreviewControl1.Refresh()
    End Sub

    Private Sub Agregar_Imagen(sender As Object, e As EventArgs) Handles ImagenToolStripMenuItem1.Click, ImagenToolStripMenuItem.Click
        FbComando.Parameters.Clear()
        ' A new image field starts at 100 by 100. Its text must keep the "{IMG:" prefix for
        ' PrintPage to treat it as a logo.
        FbComando.CommandText = "INSERT INTO FTOETIQUETA(ETIQUETA,TEXTO,PARTIDA,LARGO,ALTO) VALUES(@ETIQUETA,'{IMG:}',@PARTIDA,100,100)"
        FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
        FbComando.Parameters.AddWithValue("@PARTIDA", Siguiente_Partida())
        FbDatos.InsertCommand = FbComando
        FbComando.ExecuteNonQuery()
        FbComando.Parameters.Clear()
        Call Cargar_Formato()
    End Sub

    Private Sub Agregar_CodigoBarras(sender As Object, e As EventArgs) Handles CodigoDeBarrasToolStripMenuItem1.Click, CodigoDeBarrasToolStripMenuItem.Click
        FbComando.Parameters.Clear()
        ' The tag ends in digit 1, so the field uses the first CodBarras row until the tag is
        ' edited. The tag names a row from 1 to 9, since only one character after the prefix is
        ' read.
        FbComando.CommandText = "INSERT INTO FTOETIQUETA(ETIQUETA,TEXTO,PARTIDA,LARGO,ALTO) VALUES(@ETIQUETA,'{CODBARRAS1}',@PARTIDA,100,50)"
        FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
        FbComando.Parameters.AddWithValue("@PARTIDA", Siguiente_Partida())
        FbDatos.InsertCommand = FbComando
        FbComando.ExecuteNonQuery()
        FbComando.Parameters.Clear()
        Call Cargar_Formato()
    End Sub

    Private Sub Agregar_Linea(sender As Object, e As EventArgs) Handles LineaToolStripMenuItem1.Click, LineaToolStripMenuItem.Click
        FbComando.Parameters.Clear()
        ' The width and height start at 0, so the line has no length until the field is edited.
        FbComando.CommandText = "INSERT INTO FTOETIQUETA(ETIQUETA,TEXTO,PARTIDA,LARGO,ALTO) VALUES(@ETIQUETA,'{LINEA}',@PARTIDA,0,0)"
        FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
        FbComando.Parameters.AddWithValue("@PARTIDA", Siguiente_Partida())
        FbDatos.InsertCommand = FbComando
        FbComando.ExecuteNonQuery()
        FbComando.Parameters.Clear()
        Call Cargar_Formato()
    End Sub

    Private Sub Agregar_Recuadro(sender As Object, e As EventArgs) Handles RecuadroToolStripMenuItem.Click, RecuadroToolStripMenuItem1.Click
        FbComando.Parameters.Clear()
        ' The rectangle also starts at 0 by 0 and has no visible size until it is edited.
        FbComando.CommandText = "INSERT INTO FTOETIQUETA(ETIQUETA,TEXTO,PARTIDA,LARGO,ALTO) VALUES(@ETIQUETA,'{RECUADRO}',@PARTIDA,0,0)"
        FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
        FbComando.Parameters.AddWithValue("@PARTIDA", Siguiente_Partida())
        FbDatos.InsertCommand = FbComando
        FbComando.ExecuteNonQuery()
        FbComando.Parameters.Clear()
        Call Cargar_Formato()
    End Sub

    Private Sub Define_Campo()
        ' With several items selected, the last one in the loop decides NumReg and Partida. With
        ' no selection the loop does nothing, and the previous field stays current.
        For Each lvi As Object In ListViewCampos.SelectedItems
            NumReg = lvi.index
            ' SubItems(0) is the item's own text, which is column 10 of the row.
            Partida = lvi.SubItems(0).Text
        Next
    End Sub

    Private Sub Ver_Datos()
        ' ASIGNA VALORES DE LOS CAMPOS
        TxtPosX.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(1).ToString
        TxtPosY.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(2).ToString
        TxtMostrarTexto.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(3).ToString
        LstFuente.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(4).ToString
        LstTamaño.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(5).ToString
        TxtAncho.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(6).ToString
        TxtAlto.Text = SYSDBA.Tables("FtoEtiqueta").Rows(NumReg)(7).ToString
    End Sub

    Private Sub ListViewCampos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewCampos.SelectedIndexChanged
        Call Define_Campo()
        Call Ver_Datos()
    End Sub

    Private Sub ToolStripVistaPrevia_Click(sender As Object, e As EventArgs) Handles ToolStripVistaPrevia.Click
        ' The stored tags are shown unfilled here; the button enabled here is the one that
        ' switches to filled values.
        ToolStripButton1.Enabled = True
        VistaPrevia = False
        PrintDocument1.PrinterSettings.PrinterName = Impresora
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview()
        PrintPreviewControl1.Refresh()
    End Sub

    Private Sub SalirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Every loaded row is drawn in PARTIDA order, so later fields draw over earlier ones
            ' where they overlap.
            For Fila As Integer = 0 To SYSDBA.Tables("FtoEtiqueta").Rows.Count - 1
                ' Implicit conversion from the stored text. A value that cannot be converted
                ' throws, and the Catch below ends the whole page, so later fields are not drawn.
                Xpos = SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(1).ToString
                Ypos = SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(2).ToString
                LgoW = SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(6).ToString
                LgoH = SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(7).ToString
                ImpCadena = SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(3).ToString
                If Mid(ImpCadena, 1, 5) <> "{IMG:" Then

                    Orientacion = New StringFormat
                    ' The text is turned vertical only when the setting reads "Horizontal" and the
                    ' field's column 3 value is exactly "0".
                    If My.Settings.RotEtiqueta = "Horizontal" And SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(3).ToString = "0" Then
                        Orientacion.FormatFlags = StringFormatFlags.DirectionVertical
                    End If
                    ' A new font is built per field from the family in column 4 and the size in
                    ' column 5, with the size text converted to a number.
                    printFont = New Font(SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(4).ToString, SYSDBA.Tables("FtoEtiqueta").Rows(Fila)(5).ToString)

                    ' IMPRIME VISTA PREVIA
                    If VistaPrevia = True Then
                        ' The box number and the weights are fixed samples; the codes and
                        ' descriptions come from the product at Item. The dates are relative to
                        ' today, for example expiry is today plus 30 days.
                        ImpCadena = ImpCadena.Replace("{NUMCAJA}", "99999")
                        ' {NUMPLU} is replaced before {PLU}, and its longer tag does not contain
                        ' "{PLU}", so the two do not clash.
                        ImpCadena = ImpCadena.Replace("{NUMPLU}", FormatoNumero(SYSDBA.Tables("Productos").Rows(Item)(3).ToString, 3))
                        ImpCadena = ImpCadena.Replace("{CODIGO}", FormatoNumero(SYSDBA.Tables("Productos").Rows(Item)(2).ToString, 3))
                        ImpCadena = ImpCadena.Replace("{PLU}", FormatoNumero(SYSDBA.Tables("Productos").Rows(Item)(3).ToString, 3))
                        ImpCadena = ImpCadena.Replace("{PESOKG}", "24.20")
                        ImpCadena = ImpCadena.Replace("{NETO}", "24.20")
                        ImpCadena = ImpCadena.Replace("{PESONETO}", "24.20")
                        ImpCadena = ImpCadena.Replace("{PESOTARA}", "0.80")
                        ImpCadena = ImpCadena.Replace("{TEXTO1}", SYSDBA.Tables("Productos").Rows(Item)(1).ToString)
                        ImpCadena = ImpCadena.Replace("{TEXTO2}", "")
                        ImpCadena = ImpCadena.Replace("{DESCRIPCION}", SYSDBA.Tables("Productos").Rows(Item)(1).ToString)
                        ImpCadena = ImpCadena.Replace("{LOTE}", Format(Today(), "yyyyMMdd"))
                        ImpCadena = ImpCadena.Replace("{NUMLOTE}", Format(Today(), "yyyyMMdd"))
                        ImpCadena = ImpCadena.Replace("{FECHA}", Today())
                        ImpCadena = ImpCadena.Replace("{EMPACADO}", Today())
                        ImpCadena = ImpCadena.Replace("{HORA}", Format(Now(), "hh:mm tt"))
                        ImpCadena = ImpCadena.Replace("{CADUCIDAD}", Today().AddDays(30))
                        ImpCadena = ImpCadena.Replace("{SACRIFICIO}", Today().AddDays(-1))
                    End If

                    'IMPRIME LINEAS  
                    If ImpCadena = "{LINEA}" Then
                        e.Graphics.DrawLine(New Pen(Color.Black), Xpos, Ypos, Xpos + LgoW, Ypos + LgoH)
                        ' Clearing the string stops the barcode test below from matching the
                        ' shape's tag.
                        ImpCadena = Nothing
                    End If
                    If ImpCadena = "{RECUADRO}" Then
                        e.Graphics.DrawRectangle(New Pen(Color.Black), Xpos, Ypos, LgoW, LgoH)
                        ImpCadena = Nothing
                    End If
                    'IMPRIME CODIGO DE BARRAS
                    If Mid(ImpCadena, 1, 10) = "{CODBARRAS" Then
                        ' The 11th character is the template number: "{CODBARRAS2}" gives "2",
                        ' which selects CodBarras row 1. Column 1 of that row holds the symbology
                        ' name, and RefCodBarras fills column 2.
                        Tmp1 = Mid(ImpCadena, 11, 1)

                        Tmp2 = SYSDBA.Tables("CodBarras").Rows(Val(Tmp1) - 1)(1).ToString
                        CodBarras1 = RefCodBarras(Tmp1)
                        Dim Codbar1 As Bitmap = Nothing
                        Select Case Tmp2
                            Case "EAN13"
                                Codbar1 = BarCode.CodeEAN13AutoGenerateChecksum(CodBarras1, True, 0, True, True)
                            Case "BARCODECODABAR"
                                ' Codabar data is wrapped in the start character A and the stop
                                ' character B.
                                Codbar1 = BarCode.CodeCodaBar("A" & CodBarras1 & "B", True, 0, True, True)
                            Case "CODE39"
                                Codbar1 = BarCode.Code39(CodBarras1, True, 0, True, True)
                            Case "CODE128"
                                Codbar1 = BarCode.Code128(CodBarras1, 9, True, 0, True, True)
                                ' Code 128 uses the generated bitmap's own size instead of the
                                ' field's stored width and height.
                                LgoW = Codbar1.Width ' OBTIENE EL ANCHO DEL CODIGO DE BARRAS PARA CENTRAR EN LA ETIQUETA
                                LgoH = Codbar1.Height ' OBTIENE EL ALTO DEL CODIGO DE BARRAS PARA CENTRAR EN LA ETIQUETA
                                e.Graphics.DrawImage(Codbar1, Xpos, Ypos, LgoW, LgoH)
                            Case "PDF417"
                                Codbar1 = BarCode.PDF417(CodBarras1, 1)
                            Case "DATAMATRIX"
                                Codbar1 = BarCode.DataMatrix(CodBarras1, 1)
                            Case "EAN128"
                                Codbar1 = BarCode.EAN128(CodBarras1, 10, True, 0, True, True)
                            Case "QR"
                                GENERADOR.Format = ZXing.BarcodeFormat.QR_CODE
                                Try
                                    ' The QR bitmap is resized to the field's width and height and
                                    ' drawn here. Codbar1 stays Nothing, so the shared draw below
                                    ' skips it.
                                    Using qrOrigen As Bitmap = GENERADOR.Write(CodBarras1), qrEscalado As Bitmap = New Bitmap(qrOrigen, LgoW, LgoH)
                                        e.Graphics.DrawImage(qrEscalado, Xpos, Ypos)
                                    End Using
                                Catch ex1 As Exception
                                    MsgBox(ex1.Message)
                                End Try
                        End Select
                        ' The symbologies that only build a bitmap are drawn here at the field's
                        ' position and stored size.
                        If Codbar1 IsNot Nothing Then e.Graphics.DrawImage(Codbar1, Xpos, Ypos, LgoW, LgoH)
                    Else
                        'IMPRIME TEXTO
                        e.Graphics.DrawString(ImpCadena, printFont, Brushes.Black, Xpos, Ypos, Orientacion)
                    End If
                Else
                    ' IMPRIME IMAGENES
                    Tmp1 = Mid(ImpCadena, 1, 5)
                    ' Up to 25 characters after the prefix form the logo name. "{IMG:LOGO}" gives
                    ' "LOGO}", then "LOGO " after the brace is replaced, and Trim gives "LOGO".
                    Tmp2 = Mid(ImpCadena, 6, 25)
                    Tmp2 = Tmp2.Replace("}", " ")
                    If Tmp1 = "{IMG:" Then
                        ' BUSCA LA IMAGEN EN LA BASE DE DATOS
                        Dim StrSql As String = "SELECT IMAGEN FROM LOGOS WHERE DESCRIPCION=@DESCRIPCION"
                        FbComando.Parameters.Clear()
                        FbComando.Parameters.AddWithValue("@DESCRIPCION", Trim(Tmp2))
                        ' The lookup uses the @DESCRIPCION value bound just above, because the
                        ' function runs FbComando with its current parameters.
                        Dim LogoBDD As Image = ObtenerBitmapdeBDD(StrSql)
                        FbComando.Parameters.Clear()
                        ' A logo that can't be read has been reported and is skipped, so the
                        ' remaining fields still draw.
                        If LogoBDD IsNot Nothing Then
                            ' A copy of the loaded image is drawn, then both images are disposed
                            ' so each field frees its own.
                            Logo1 = New Bitmap(LogoBDD)
                            'CARGA LA IMAGEN
                            e.Graphics.DrawImage(Logo1, Xpos, Ypos, LgoW, LgoH)
                            Logo1.Dispose()
                            LogoBDD.Dispose()
                        End If
                    End If

                End If
            Next
        Catch ex As Exception
            ' A single failing field ends the page; the fields before it have already been drawn.
            MessageBox.Show(ex.Message, "Error al imprimir documento", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

#Region "Funciones"

    ''' <summary>
    ''' Fills the template in column 2 of CodBarras row Numero − 1 ("1" reads row 0). Branch and
    ''' scale numbers are filled from the loaded parameters. All other tags get fixed sample values,
    ''' and date tags use today in ddMMyy form, six digits.
    ''' </summary>
    Function RefCodBarras(Numero As String) As String
        RefCodBarras = Nothing
        Dim I As Integer = 0
        I = Val(Numero) - 1 ' Arreglo empieza en 0
        RefCodBarras = SYSDBA.Tables("CodBarras").Rows(I)(2).ToString
        'PRIMERO REMPLAZA SYSTEM
        RefCodBarras = RefCodBarras.Replace("{SUCURSAL}", Sucursal)
        RefCodBarras = RefCodBarras.Replace("{BASCULA}", NumBascula)
        'SEGUNDO REMPLAZA POR SUJETO A CAMBIO
        RefCodBarras = RefCodBarras.Replace("{CAJA}", "99999")
        ' ORIGINAL
        RefCodBarras = RefCodBarras.Replace("{NUMCAJA}", "99999")
        RefCodBarras = RefCodBarras.Replace("{NUMLOTE}", Format(Today(), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{LOTE}", Format(Today(), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{FECHA}", Format(Today(), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{EMPACADO}", Format(Today(), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{CADUCIDAD}", Format(Today().AddDays(30), "ddMMyy"))
        RefCodBarras = RefCodBarras.Replace("{NUMPLU}", "101")
        RefCodBarras = RefCodBarras.Replace("{PLU}", "101")
        ' The sample weights are already zero-padded to seven digits, so the barcode data keeps a
        ' fixed length.
        RefCodBarras = RefCodBarras.Replace("{NETO}", "0002000")
        RefCodBarras = RefCodBarras.Replace("{PESONETO}", "0002000")
        RefCodBarras = RefCodBarras.Replace("{IDTARA}", "2")
        RefCodBarras = RefCodBarras.Replace("{PESOTARA}", "0000080")
        RefCodBarras = RefCodBarras.Replace("{PIEZAS}", "1")
        RefCodBarras = RefCodBarras.Replace("{NUMPIEZAS}", "1")
        Return RefCodBarras
    End Function
#End Region

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' After a save the preview goes back to showing unfilled tags.
            VistaPrevia = False
            FbComando.Parameters.Clear()
            ' The row is found by ETIQUETA and the PARTIDA that Define_Campo took from the
            ' selected item. With no field selected, Partida keeps its last value.
            FbComando.CommandText = "UPDATE FTOETIQUETA SET XPOS=@XPOS,YPOS=@YPOS,FUENTE=@FUENTE,TAMANO=@TAMANO,TEXTO=@TEXTO,ALTO=@ALTO,LARGO=@LARGO WHERE ETIQUETA=@ETIQUETA AND PARTIDA=@PARTIDA"
            FbComando.Parameters.AddWithValue("@XPOS", TxtPosX.Text)
            FbComando.Parameters.AddWithValue("@YPOS", TxtPosY.Text)
            FbComando.Parameters.AddWithValue("@FUENTE", LstFuente.Text)
            FbComando.Parameters.AddWithValue("@TAMANO", LstTamaño.Text)
            FbComando.Parameters.AddWithValue("@TEXTO", TxtMostrarTexto.Text)
            ' TxtAncho is bound to ALTO and TxtAlto to LARGO.
            FbComando.Parameters.AddWithValue("@ALTO", TxtAncho.Text)
            FbComando.Parameters.AddWithValue("@LARGO", TxtAlto.Text)
            FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
            FbComando.Parameters.AddWithValue("@PARTIDA", Partida)
            FbDatos.UpdateCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbComando.Parameters.Clear()
            Call Cargar_Formato()
        Catch ex As Exception
            FbComando.Parameters.Clear()
            MessageBox.Show(ex.Message, "Error al guardar campo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarToolStripMenuItem.Click
        ' DialogResult is held as a number and compared with Yes below.
        Dim R As Single
        R = MessageBox.Show("¿ESTA SEGURO DE BORRAR ESTE CAMPO", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If R = Windows.Forms.DialogResult.Yes Then
            Try
                FbComando.Parameters.Clear()
                ' Only the selected field is removed. Other fields keep their PARTIDA, and
                ' Siguiente_Partida still counts from the last remaining one.
                FbComando.CommandText = "DELETE FROM FTOETIQUETA WHERE ETIQUETA=@ETIQUETA AND PARTIDA=@PARTIDA"
                FbComando.Parameters.AddWithValue("@ETIQUETA", IdEtiqueta)
                FbComando.Parameters.AddWithValue("@PARTIDA", Partida)
                FbDatos.DeleteCommand = FbComando
                FbComando.ExecuteNonQuery()
                FbComando.Parameters.Clear()
                MessageBox.Show("PROCESO TERMINADO CON EXITO..!", "Eliminar Campo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call Cargar_Formato()
            Catch ex As Exception
                FbComando.Parameters.Clear()
                MessageBox.Show(ex.Message, "Eliminar campo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Public Sub Cargar_Parametros()
        ' Indexes 0 to 2 hold the three columns of the current row.
        Dim PARAMETRO(2) As String
        Try
            FbComando.CommandText = "SELECT * FROM PARAMETROS"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Parametros")
            If SYSDBA.Tables("Parametros").Rows.Count > 0 Then
                For I As Integer = 0 To SYSDBA.Tables("Parametros").Rows.Count - 1
                    PARAMETRO(0) = SYSDBA.Tables("Parametros").Rows(I)(0).ToString
                    PARAMETRO(1) = SYSDBA.Tables("Parametros").Rows(I)(1).ToString
                    PARAMETRO(2) = SYSDBA.Tables("Parametros").Rows(I)(2).ToString
                    ' Parameter names match in any letter case, and names not listed are ignored.
                    ' If one name appears twice, the later row wins.
                    Select Case UCase(PARAMETRO(1))
                        Case "IMPRESORA"
                            Impresora = PARAMETRO(2)
                        Case "LOGO"
                            Logotipo = PARAMETRO(2)
                        Case "SUCURSAL"
                            Sucursal = PARAMETRO(2)
                        Case "BASCULA"
                            NumBascula = PARAMETRO(2)
                        Case "DIGPLU"
                            DigPlu = PARAMETRO(2)
                        Case "DIGPESO"
                            DigPeso = PARAMETRO(2)
                        Case "DIGTARA"
                            DigTara = PARAMETRO(2)
                        Case "DIGLOTE"
                            DigLote = PARAMETRO(2)
                        Case "DIGCAJA"
                            DigCaja = PARAMETRO(2)
                        Case "DIGPIEZAS"
                            DigPiezas = PARAMETRO(2)
                    End Select
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar parametros", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function ObtenerBitmapdeBDD(ByVal StrCadena As String) As Image
        Try
            FbComando.CommandText = StrCadena
            ' Any failure, including no matching logo, is shown and leaves the function result as
            ' Nothing.
            Dim Bytes() As Byte = DirectCast(FbComando.ExecuteScalar(), Byte())
            ' The image is read from this stream, and the caller copies it into a Bitmap before
            ' drawing it.
            Dim Ms As New MemoryStream(Bytes)
            ObtenerBitmapdeBDD = Image.FromStream(Ms)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar imagen", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Function
    Private Sub Cargar_Productos()
        Try
            ' The product rows are replaced, and Item and the navigator position index into them.
            SYSDBA.Tables("Productos").Clear()
            FbComando.CommandText = "SELECT * FROM PRODUCTOS ORDER BY IDPROD"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(SYSDBA, "Productos")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar productos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
