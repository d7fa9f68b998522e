<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrMain))
        Me.SkinEngine1 = New Sunisoft.IrisSkin.SkinEngine(CType(Me, System.ComponentModel.Component))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuOpciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpciones_Configurar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOpciones_Báscula = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpciones_Plataforma = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOpciones_Salir = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogos_Productos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogos_Clientes = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtiquetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHerramientas = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarDatosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAyuda = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAyuda_Contenido = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAyuda_AcercaDelPrograma = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtPesoNeto = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtPesoBascula = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtPesoTara = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TxtIDTara = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtNumPiezas = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TxtFechaCaducidad = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtFechaEmpacado = New System.Windows.Forms.MaskedTextBox()
        Me.TxtNumPlu = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtDescripcion = New System.Windows.Forms.TextBox()
        Me.ChkImpAutomatica = New System.Windows.Forms.CheckBox()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtNumLote = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LbPesoTotal = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LbNumCajas = New System.Windows.Forms.Label()
        Me.RTBDisplay = New System.Windows.Forms.RichTextBox()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TimerEspera = New System.Windows.Forms.Timer(Me.components)
        Me.SYSDBA = New MELROLIX.DataSetFirebird()
        Me.TimerBorra = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SYSDBA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SkinEngine1
        '
        Me.SkinEngine1.ResSysMenuClose = "&Cerrar"
        Me.SkinEngine1.ResSysMenuMax = "Max&imizar"
        Me.SkinEngine1.ResSysMenuMin = "Mi&nimizar"
        Me.SkinEngine1.SerialNumber = "YOUR_IRISSKIN_SERIAL_NUMBER"
        Me.SkinEngine1.SkinFile = "C:\DePaso\Librerias\SKIN NET 2010 WIN 7\SkinVS.NET\MP10\MP10.ssk"
        Me.SkinEngine1.SkinStreamMain = CType(resources.GetObject("SkinEngine1.SkinStreamMain"), System.IO.Stream)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpciones, Me.mnuCatalogos, Me.VerToolStripMenuItem, Me.mnuHerramientas, Me.mnuAyuda})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1032, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuOpciones
        '
        Me.mnuOpciones.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpciones_Configurar, Me.ToolStripMenuItem1, Me.mnuOpciones_Báscula, Me.mnuOpciones_Plataforma, Me.ToolStripMenuItem2, Me.mnuOpciones_Salir})
        Me.mnuOpciones.Name = "mnuOpciones"
        Me.mnuOpciones.Size = New System.Drawing.Size(69, 20)
        Me.mnuOpciones.Text = "&Opciones"
        '
        'mnuOpciones_Configurar
        '
        Me.mnuOpciones_Configurar.Name = "mnuOpciones_Configurar"
        Me.mnuOpciones_Configurar.Size = New System.Drawing.Size(149, 22)
        Me.mnuOpciones_Configurar.Text = "&Configurar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(146, 6)
        '
        'mnuOpciones_Báscula
        '
        Me.mnuOpciones_Báscula.Enabled = False
        Me.mnuOpciones_Báscula.Name = "mnuOpciones_Báscula"
        Me.mnuOpciones_Báscula.Size = New System.Drawing.Size(149, 22)
        Me.mnuOpciones_Báscula.Text = "1 - Báscula"
        '
        'mnuOpciones_Plataforma
        '
        Me.mnuOpciones_Plataforma.Enabled = False
        Me.mnuOpciones_Plataforma.Name = "mnuOpciones_Plataforma"
        Me.mnuOpciones_Plataforma.Size = New System.Drawing.Size(149, 22)
        Me.mnuOpciones_Plataforma.Text = "2 - Plataforma"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(146, 6)
        '
        'mnuOpciones_Salir
        '
        Me.mnuOpciones_Salir.Name = "mnuOpciones_Salir"
        Me.mnuOpciones_Salir.Size = New System.Drawing.Size(149, 22)
        Me.mnuOpciones_Salir.Text = "&Salir"
        '
        'mnuCatalogos
        '
        Me.mnuCatalogos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCatalogos_Productos, Me.mnuCatalogos_Clientes})
        Me.mnuCatalogos.Name = "mnuCatalogos"
        Me.mnuCatalogos.Size = New System.Drawing.Size(72, 20)
        Me.mnuCatalogos.Text = "&Catálogos"
        '
        'mnuCatalogos_Productos
        '
        Me.mnuCatalogos_Productos.Name = "mnuCatalogos_Productos"
        Me.mnuCatalogos_Productos.Size = New System.Drawing.Size(128, 22)
        Me.mnuCatalogos_Productos.Text = "&Productos"
        '
        'mnuCatalogos_Clientes
        '
        Me.mnuCatalogos_Clientes.Name = "mnuCatalogos_Clientes"
        Me.mnuCatalogos_Clientes.Size = New System.Drawing.Size(128, 22)
        Me.mnuCatalogos_Clientes.Text = "&Clientes"
        '
        'VerToolStripMenuItem
        '
        Me.VerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EtiquetaToolStripMenuItem, Me.ListadoToolStripMenuItem})
        Me.VerToolStripMenuItem.Name = "VerToolStripMenuItem"
        Me.VerToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.VerToolStripMenuItem.Text = "&Ver"
        '
        'EtiquetaToolStripMenuItem
        '
        Me.EtiquetaToolStripMenuItem.Checked = True
        Me.EtiquetaToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EtiquetaToolStripMenuItem.Name = "EtiquetaToolStripMenuItem"
        Me.EtiquetaToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EtiquetaToolStripMenuItem.Text = "&Etiqueta"
        '
        'ListadoToolStripMenuItem
        '
        Me.ListadoToolStripMenuItem.Name = "ListadoToolStripMenuItem"
        Me.ListadoToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ListadoToolStripMenuItem.Text = "&Listado"
        '
        'mnuHerramientas
        '
        Me.mnuHerramientas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportarDatosToolStripMenuItem})
        Me.mnuHerramientas.Name = "mnuHerramientas"
        Me.mnuHerramientas.Size = New System.Drawing.Size(90, 20)
        Me.mnuHerramientas.Text = "&Herramientas"
        '
        'ImportarDatosToolStripMenuItem
        '
        Me.ImportarDatosToolStripMenuItem.Name = "ImportarDatosToolStripMenuItem"
        Me.ImportarDatosToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ImportarDatosToolStripMenuItem.Text = "&Importar datos"
        '
        'mnuAyuda
        '
        Me.mnuAyuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAyuda_Contenido, Me.ToolStripMenuItem3, Me.mnuAyuda_AcercaDelPrograma})
        Me.mnuAyuda.Name = "mnuAyuda"
        Me.mnuAyuda.Size = New System.Drawing.Size(53, 20)
        Me.mnuAyuda.Text = "&Ayuda"
        '
        'mnuAyuda_Contenido
        '
        Me.mnuAyuda_Contenido.Name = "mnuAyuda_Contenido"
        Me.mnuAyuda_Contenido.Size = New System.Drawing.Size(184, 22)
        Me.mnuAyuda_Contenido.Text = "&Contenido"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 6)
        '
        'mnuAyuda_AcercaDelPrograma
        '
        Me.mnuAyuda_AcercaDelPrograma.Name = "mnuAyuda_AcercaDelPrograma"
        Me.mnuAyuda_AcercaDelPrograma.Size = New System.Drawing.Size(184, 22)
        Me.mnuAyuda_AcercaDelPrograma.Text = "&Acerca del programa"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 699)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1032, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(79, 17)
        Me.ToolStripStatusLabel1.Text = "Impresora:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(790, 17)
        Me.ToolStripStatusLabel2.Spring = True
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel3.Text = "Estado:"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Image = My.Resources.Resources.network_disconnect
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(98, 17)
        Me.ToolStripStatusLabel4.Text = "Desconectado"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.MonthCalendar1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.RTBDisplay)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PrintPreviewControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1032, 675)
        Me.SplitContainer1.SplitterDistance = 342
        Me.SplitContainer1.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPesoNeto, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPesoBascula, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPesoTara, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtIDTara, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtNumPiezas, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtFechaCaducidad, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtFechaEmpacado, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtNumPlu, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtDescripcion, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ChkImpAutomatica, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdAceptar, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtNumLote, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 15
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(338, 671)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(3, 560)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(94, 50)
        Me.Label22.TabIndex = 39
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(301, 520)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 40)
        Me.Label21.TabIndex = 38
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(103, 520)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(192, 40)
        Me.Label20.TabIndex = 37
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(3, 520)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 40)
        Me.Label19.TabIndex = 36
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(301, 480)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 40)
        Me.Label18.TabIndex = 35
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(301, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 80)
        Me.Label14.TabIndex = 30
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(301, 360)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 40)
        Me.Label13.TabIndex = 29
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtPesoNeto
        '
        Me.TxtPesoNeto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtPesoNeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPesoNeto.Location = New System.Drawing.Point(103, 363)
        Me.TxtPesoNeto.Name = "TxtPesoNeto"
        Me.TxtPesoNeto.Size = New System.Drawing.Size(192, 38)
        Me.TxtPesoNeto.TabIndex = 28
        Me.TxtPesoNeto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(3, 360)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 40)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "PESO NETO:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(301, 320)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 40)
        Me.Label11.TabIndex = 26
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtPesoBascula
        '
        Me.TxtPesoBascula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtPesoBascula.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPesoBascula.Location = New System.Drawing.Point(103, 323)
        Me.TxtPesoBascula.Name = "TxtPesoBascula"
        Me.TxtPesoBascula.Size = New System.Drawing.Size(192, 38)
        Me.TxtPesoBascula.TabIndex = 25
        Me.TxtPesoBascula.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(3, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 40)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "PESO BASCULA:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(301, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 40)
        Me.Label9.TabIndex = 23
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtPesoTara
        '
        Me.TxtPesoTara.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtPesoTara.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPesoTara.Location = New System.Drawing.Point(103, 283)
        Me.TxtPesoTara.Name = "TxtPesoTara"
        Me.TxtPesoTara.Size = New System.Drawing.Size(192, 38)
        Me.TxtPesoTara.TabIndex = 22
        Me.TxtPesoTara.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 40)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "PESO TARA:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(301, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 40)
        Me.Label7.TabIndex = 20
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Location = New System.Drawing.Point(301, 243)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(34, 34)
        Me.Button6.TabIndex = 19
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TxtIDTara
        '
        Me.TxtIDTara.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtIDTara.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDTara.Location = New System.Drawing.Point(103, 243)
        Me.TxtIDTara.Mask = "000000"
        Me.TxtIDTara.Name = "TxtIDTara"
        Me.TxtIDTara.Size = New System.Drawing.Size(192, 38)
        Me.TxtIDTara.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(3, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 40)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "ID TARA:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNumPiezas
        '
        Me.TxtNumPiezas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtNumPiezas.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumPiezas.Location = New System.Drawing.Point(103, 203)
        Me.TxtNumPiezas.Mask = "000000"
        Me.TxtNumPiezas.Name = "TxtNumPiezas"
        Me.TxtNumPiezas.Size = New System.Drawing.Size(192, 38)
        Me.TxtNumPiezas.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 40)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "NUMERO DE PIEZAS:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(301, 83)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 34)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 40)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "NÚMERO DE CÓDIGO:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(301, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(34, 34)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TxtFechaCaducidad
        '
        Me.TxtFechaCaducidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtFechaCaducidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFechaCaducidad.Location = New System.Drawing.Point(103, 43)
        Me.TxtFechaCaducidad.Mask = "00/00/0000"
        Me.TxtFechaCaducidad.Name = "TxtFechaCaducidad"
        Me.TxtFechaCaducidad.Size = New System.Drawing.Size(192, 38)
        Me.TxtFechaCaducidad.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 40)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "FECHA DE CADUCIDAD:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FECHA DE EMPACADO:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtFechaEmpacado
        '
        Me.TxtFechaEmpacado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtFechaEmpacado.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFechaEmpacado.Location = New System.Drawing.Point(103, 3)
        Me.TxtFechaEmpacado.Mask = "00/00/0000"
        Me.TxtFechaEmpacado.Name = "TxtFechaEmpacado"
        Me.TxtFechaEmpacado.Size = New System.Drawing.Size(192, 38)
        Me.TxtFechaEmpacado.TabIndex = 1
        '
        'TxtNumPlu
        '
        Me.TxtNumPlu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtNumPlu.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumPlu.Location = New System.Drawing.Point(103, 83)
        Me.TxtNumPlu.Mask = "000000"
        Me.TxtNumPlu.Name = "TxtNumPlu"
        Me.TxtNumPlu.Size = New System.Drawing.Size(192, 38)
        Me.TxtNumPlu.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 80)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "PRODUCTO:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDescripcion
        '
        Me.TxtDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtDescripcion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtDescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescripcion.Location = New System.Drawing.Point(103, 123)
        Me.TxtDescripcion.Multiline = True
        Me.TxtDescripcion.Name = "TxtDescripcion"
        Me.TxtDescripcion.Size = New System.Drawing.Size(192, 74)
        Me.TxtDescripcion.TabIndex = 10
        '
        'ChkImpAutomatica
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChkImpAutomatica, 2)
        Me.ChkImpAutomatica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChkImpAutomatica.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkImpAutomatica.Location = New System.Drawing.Point(3, 483)
        Me.ChkImpAutomatica.Name = "ChkImpAutomatica"
        Me.ChkImpAutomatica.Size = New System.Drawing.Size(292, 34)
        Me.ChkImpAutomatica.TabIndex = 34
        Me.ChkImpAutomatica.Text = "IMPRESIÓN AUTOMÁTICA"
        Me.ChkImpAutomatica.UseVisualStyleBackColor = True
        '
        'cmdAceptar
        '
        Me.cmdAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.Location = New System.Drawing.Point(103, 563)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(192, 44)
        Me.cmdAceptar.TabIndex = 40
        Me.cmdAceptar.Text = "ACEPTAR"
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(3, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 40)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "NÚMERO DE LOTE:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNumLote
        '
        Me.TxtNumLote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtNumLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumLote.Location = New System.Drawing.Point(103, 403)
        Me.TxtNumLote.Name = "TxtNumLote"
        Me.TxtNumLote.Size = New System.Drawing.Size(192, 38)
        Me.TxtNumLote.TabIndex = 42
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(301, 400)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 40)
        Me.Label23.TabIndex = 43
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(301, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 34)
        Me.Button1.TabIndex = 44
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(682, 601)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "NÚM."
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "CÓDIGO"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "DESCRIPCION"
        Me.ColumnHeader3.Width = 300
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "EMPACADO"
        Me.ColumnHeader4.Width = 130
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "CADUCIDAD"
        Me.ColumnHeader5.Width = 130
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "TARA"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "NETO"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "PIEZAS"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 80
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(0, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 4
        Me.MonthCalendar1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 601)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(682, 70)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LbPesoTotal, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LbNumCajas, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(682, 70)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'LbPesoTotal
        '
        Me.LbPesoTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbPesoTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPesoTotal.Location = New System.Drawing.Point(464, 0)
        Me.LbPesoTotal.Name = "LbPesoTotal"
        Me.LbPesoTotal.Size = New System.Drawing.Size(215, 35)
        Me.LbPesoTotal.TabIndex = 3
        Me.LbPesoTotal.Text = "0"
        Me.LbPesoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(344, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 35)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "TOTAL:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(114, 35)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "CAJAS:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LbNumCajas
        '
        Me.LbNumCajas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbNumCajas.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbNumCajas.Location = New System.Drawing.Point(123, 0)
        Me.LbNumCajas.Name = "LbNumCajas"
        Me.LbNumCajas.Size = New System.Drawing.Size(215, 35)
        Me.LbNumCajas.TabIndex = 1
        Me.LbNumCajas.Text = "0"
        Me.LbNumCajas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RTBDisplay
        '
        Me.RTBDisplay.Location = New System.Drawing.Point(2000, 2000)
        Me.RTBDisplay.Name = "RTBDisplay"
        Me.RTBDisplay.Size = New System.Drawing.Size(682, 671)
        Me.RTBDisplay.TabIndex = 3
        Me.RTBDisplay.Text = ""
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(682, 671)
        Me.PrintPreviewControl1.TabIndex = 2
        '
        'TimerEspera
        '
        Me.TimerEspera.Interval = 500
        '
        'SYSDBA
        '
        Me.SYSDBA.DataSetName = "DataSetFirebird"
        Me.SYSDBA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimerBorra
        '
        Me.TimerBorra.Interval = 1000
        '
        'FrMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 721)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SISTEMA DE ETIQUETADO"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.SYSDBA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SkinEngine1 As Sunisoft.IrisSkin.SkinEngine
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuOpciones As ToolStripMenuItem
    Friend WithEvents mnuOpciones_Configurar As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents mnuOpciones_Báscula As ToolStripMenuItem
    Friend WithEvents mnuOpciones_Plataforma As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents mnuOpciones_Salir As ToolStripMenuItem
    Friend WithEvents mnuCatalogos As ToolStripMenuItem
    Friend WithEvents mnuCatalogos_Productos As ToolStripMenuItem
    Friend WithEvents mnuCatalogos_Clientes As ToolStripMenuItem
    Friend WithEvents VerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EtiquetaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListadoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuHerramientas As ToolStripMenuItem
    Friend WithEvents mnuAyuda As ToolStripMenuItem
    Friend WithEvents mnuAyuda_Contenido As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents mnuAyuda_AcercaDelPrograma As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As ToolStripStatusLabel
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TxtPesoNeto As MaskedTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TxtPesoBascula As MaskedTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtPesoTara As MaskedTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents TxtIDTara As MaskedTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtNumPiezas As MaskedTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents TxtFechaCaducidad As MaskedTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtFechaEmpacado As MaskedTextBox
    Friend WithEvents TxtNumPlu As MaskedTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtDescripcion As TextBox
    Friend WithEvents ChkImpAutomatica As CheckBox
    Friend WithEvents cmdAceptar As Button
    Friend WithEvents PrintPreviewControl1 As PrintPreviewControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LbPesoTotal As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents LbNumCajas As Label
    Friend WithEvents RTBDisplay As RichTextBox
    Friend WithEvents ImportarDatosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label17 As Label
    Friend WithEvents TxtNumLote As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents TimerEspera As Timer
    Friend WithEvents SYSDBA As DataSetFirebird
    Friend WithEvents Button1 As Button
    Friend WithEvents MonthCalendar1 As MonthCalendar
    Friend WithEvents TimerBorra As Timer
End Class
