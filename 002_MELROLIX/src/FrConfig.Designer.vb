<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrConfig
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtPtoComm = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtContraseña = New System.Windows.Forms.TextBox()
        Me.TxtUsuario = New System.Windows.Forms.TextBox()
        Me.TxtBaseDatos = New System.Windows.Forms.TextBox()
        Me.TxtServidor = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TxtQryTaras = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtQryProductos = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtBascula = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtSucursal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumDigPiezas = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumDigCaja = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumDigLote = New System.Windows.Forms.NumericUpDown()
        Me.CBFtoEtiqueta = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumDigTara = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumDigPeso = New System.Windows.Forms.NumericUpDown()
        Me.NumDigPlu = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CBImpresora = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ListViewDatos = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TxtRefCodBarras = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CBTipo = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmdGuardar = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CBStoPlataforma = New System.Windows.Forms.ComboBox()
        Me.CBBitPlataforma = New System.Windows.Forms.ComboBox()
        Me.CBParPlataforma = New System.Windows.Forms.ComboBox()
        Me.CBBauPlataforma = New System.Windows.Forms.ComboBox()
        Me.CBPtoPlataforma = New System.Windows.Forms.ComboBox()
        Me.ChkUsarPlataforma = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CBStoBascula = New System.Windows.Forms.ComboBox()
        Me.CBBitBascula = New System.Windows.Forms.ComboBox()
        Me.CBParBascula = New System.Windows.Forms.ComboBox()
        Me.CBBauBascula = New System.Windows.Forms.ComboBox()
        Me.CBPtoBascula = New System.Windows.Forms.ComboBox()
        Me.ChkUsarBascula = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TxtNomImagen = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SYSDBA = New MELROLIX.DataSetFirebird()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumDigPiezas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumDigCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumDigLote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumDigTara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumDigPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumDigPlu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.SYSDBA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(349, 337)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(195, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Aceptar"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(101, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(89, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancelar"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 330)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(552, 301)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Base de Datos"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(372, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 141)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo de Conexión:"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 106)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(64, 20)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "ODBC"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 78)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(70, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "MySQL"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Firebird"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(95, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "SQL Server"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtPtoComm)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtContraseña)
        Me.GroupBox1.Controls.Add(Me.TxtUsuario)
        Me.GroupBox1.Controls.Add(Me.TxtBaseDatos)
        Me.GroupBox1.Controls.Add(Me.TxtServidor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(358, 141)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inicio de Sesión:"
        '
        'TxtPtoComm
        '
        Me.TxtPtoComm.Location = New System.Drawing.Point(298, 21)
        Me.TxtPtoComm.Name = "TxtPtoComm"
        Me.TxtPtoComm.Size = New System.Drawing.Size(54, 22)
        Me.TxtPtoComm.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Contraseña:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(54, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Usuario:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Base de Datos:"
        '
        'TxtContraseña
        '
        Me.TxtContraseña.Location = New System.Drawing.Point(118, 105)
        Me.TxtContraseña.Name = "TxtContraseña"
        Me.TxtContraseña.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.TxtContraseña.Size = New System.Drawing.Size(234, 22)
        Me.TxtContraseña.TabIndex = 4
        '
        'TxtUsuario
        '
        Me.TxtUsuario.Location = New System.Drawing.Point(118, 77)
        Me.TxtUsuario.Name = "TxtUsuario"
        Me.TxtUsuario.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.TxtUsuario.Size = New System.Drawing.Size(234, 22)
        Me.TxtUsuario.TabIndex = 3
        '
        'TxtBaseDatos
        '
        Me.TxtBaseDatos.Location = New System.Drawing.Point(118, 49)
        Me.TxtBaseDatos.Name = "TxtBaseDatos"
        Me.TxtBaseDatos.Size = New System.Drawing.Size(234, 22)
        Me.TxtBaseDatos.TabIndex = 2
        '
        'TxtServidor
        '
        Me.TxtServidor.Location = New System.Drawing.Point(118, 21)
        Me.TxtServidor.Name = "TxtServidor"
        Me.TxtServidor.Size = New System.Drawing.Size(174, 22)
        Me.TxtServidor.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Servidor:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(552, 301)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Importar"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TxtQryTaras)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(3, 154)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(546, 144)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Consulta de taras:"
        '
        'TxtQryTaras
        '
        Me.TxtQryTaras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtQryTaras.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQryTaras.Location = New System.Drawing.Point(3, 18)
        Me.TxtQryTaras.Multiline = True
        Me.TxtQryTaras.Name = "TxtQryTaras"
        Me.TxtQryTaras.Size = New System.Drawing.Size(540, 123)
        Me.TxtQryTaras.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TxtQryProductos)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(546, 151)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Consulta de articulos:"
        '
        'TxtQryProductos
        '
        Me.TxtQryProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtQryProductos.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQryProductos.Location = New System.Drawing.Point(3, 18)
        Me.TxtQryProductos.Multiline = True
        Me.TxtQryProductos.Name = "TxtQryProductos"
        Me.TxtQryProductos.Size = New System.Drawing.Size(540, 130)
        Me.TxtQryProductos.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.TxtBascula)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TxtSucursal)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.NumDigPiezas)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.NumDigCaja)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.NumDigLote)
        Me.TabPage2.Controls.Add(Me.CBFtoEtiqueta)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.NumDigTara)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.NumDigPeso)
        Me.TabPage2.Controls.Add(Me.NumDigPlu)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.CBImpresora)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(552, 301)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Impresión"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(345, 131)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(195, 24)
        Me.ComboBox1.TabIndex = 22
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(275, 134)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 16)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "Logotipo:"
        '
        'TxtBascula
        '
        Me.TxtBascula.Location = New System.Drawing.Point(345, 103)
        Me.TxtBascula.Name = "TxtBascula"
        Me.TxtBascula.Size = New System.Drawing.Size(195, 22)
        Me.TxtBascula.TabIndex = 20
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(279, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 16)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Báscula:"
        '
        'TxtSucursal
        '
        Me.TxtSucursal.Location = New System.Drawing.Point(345, 74)
        Me.TxtSucursal.Name = "TxtSucursal"
        Me.TxtSucursal.Size = New System.Drawing.Size(195, 22)
        Me.TxtSucursal.TabIndex = 18
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(276, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 16)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Sucursal:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 16)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Digitos Piezas:"
        '
        'NumDigPiezas
        '
        Me.NumDigPiezas.Location = New System.Drawing.Point(128, 185)
        Me.NumDigPiezas.Name = "NumDigPiezas"
        Me.NumDigPiezas.Size = New System.Drawing.Size(60, 22)
        Me.NumDigPiezas.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(38, 159)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 16)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Digitos Caja:"
        '
        'NumDigCaja
        '
        Me.NumDigCaja.Location = New System.Drawing.Point(128, 157)
        Me.NumDigCaja.Name = "NumDigCaja"
        Me.NumDigCaja.Size = New System.Drawing.Size(60, 22)
        Me.NumDigCaja.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(40, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Digitos Lote:"
        '
        'NumDigLote
        '
        Me.NumDigLote.Location = New System.Drawing.Point(128, 129)
        Me.NumDigLote.Name = "NumDigLote"
        Me.NumDigLote.Size = New System.Drawing.Size(60, 22)
        Me.NumDigLote.TabIndex = 11
        '
        'CBFtoEtiqueta
        '
        Me.CBFtoEtiqueta.FormattingEnabled = True
        Me.CBFtoEtiqueta.Location = New System.Drawing.Point(345, 44)
        Me.CBFtoEtiqueta.Name = "CBFtoEtiqueta"
        Me.CBFtoEtiqueta.Size = New System.Drawing.Size(195, 24)
        Me.CBFtoEtiqueta.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(279, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Etiqueta:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Digitos Tara:"
        '
        'NumDigTara
        '
        Me.NumDigTara.Location = New System.Drawing.Point(128, 101)
        Me.NumDigTara.Name = "NumDigTara"
        Me.NumDigTara.Size = New System.Drawing.Size(60, 22)
        Me.NumDigTara.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Digitos Peso:"
        '
        'NumDigPeso
        '
        Me.NumDigPeso.Location = New System.Drawing.Point(128, 73)
        Me.NumDigPeso.Name = "NumDigPeso"
        Me.NumDigPeso.Size = New System.Drawing.Size(60, 22)
        Me.NumDigPeso.TabIndex = 4
        '
        'NumDigPlu
        '
        Me.NumDigPlu.Location = New System.Drawing.Point(128, 45)
        Me.NumDigPlu.Name = "NumDigPlu"
        Me.NumDigPlu.Size = New System.Drawing.Size(60, 22)
        Me.NumDigPlu.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(47, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Digitos Plu:"
        '
        'CBImpresora
        '
        Me.CBImpresora.FormattingEnabled = True
        Me.CBImpresora.Location = New System.Drawing.Point(128, 11)
        Me.CBImpresora.Name = "CBImpresora"
        Me.CBImpresora.Size = New System.Drawing.Size(412, 24)
        Me.CBImpresora.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Imp. de Etiquetas:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ListViewDatos)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(552, 301)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Código de Barras"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ListViewDatos
        '
        Me.ListViewDatos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListViewDatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewDatos.FullRowSelect = True
        Me.ListViewDatos.GridLines = True
        Me.ListViewDatos.Location = New System.Drawing.Point(3, 69)
        Me.ListViewDatos.Name = "ListViewDatos"
        Me.ListViewDatos.Size = New System.Drawing.Size(546, 229)
        Me.ListViewDatos.TabIndex = 1
        Me.ListViewDatos.UseCompatibleStateImageBehavior = False
        Me.ListViewDatos.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Número"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Tipo"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Referencia"
        Me.ColumnHeader3.Width = 400
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TxtRefCodBarras)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.CBTipo)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.cmdGuardar)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(546, 66)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Referencia de Códigos de Barras:"
        '
        'TxtRefCodBarras
        '
        Me.TxtRefCodBarras.Location = New System.Drawing.Point(210, 26)
        Me.TxtRefCodBarras.Name = "TxtRefCodBarras"
        Me.TxtRefCodBarras.Size = New System.Drawing.Size(249, 22)
        Me.TxtRefCodBarras.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(157, 29)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 16)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Datos:"
        '
        'CBTipo
        '
        Me.CBTipo.FormattingEnabled = True
        Me.CBTipo.Items.AddRange(New Object() {"EAN13", "BARCODECODABAR", "CODE39", "CODE128", "PDF417", "DATAMATRIX", "EAN128", "QR"})
        Me.CBTipo.Location = New System.Drawing.Point(51, 26)
        Me.CBTipo.Name = "CBTipo"
        Me.CBTipo.Size = New System.Drawing.Size(100, 24)
        Me.CBTipo.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 29)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 16)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Tipo:"
        '
        'cmdGuardar
        '
        Me.cmdGuardar.Location = New System.Drawing.Point(465, 25)
        Me.cmdGuardar.Name = "cmdGuardar"
        Me.cmdGuardar.Size = New System.Drawing.Size(75, 23)
        Me.cmdGuardar.TabIndex = 0
        Me.cmdGuardar.Text = "&Guardar"
        Me.cmdGuardar.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(552, 301)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Básculas"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.CBStoPlataforma)
        Me.GroupBox7.Controls.Add(Me.CBBitPlataforma)
        Me.GroupBox7.Controls.Add(Me.CBParPlataforma)
        Me.GroupBox7.Controls.Add(Me.CBBauPlataforma)
        Me.GroupBox7.Controls.Add(Me.CBPtoPlataforma)
        Me.GroupBox7.Controls.Add(Me.ChkUsarPlataforma)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox7.Location = New System.Drawing.Point(289, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(260, 295)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Parámetros Plataforma:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 170)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Bits de parada:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(30, 140)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 16)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Bits de datos:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(60, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 16)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Paridad:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(58, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 16)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Baudios:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(69, 50)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 16)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Puerto:"
        '
        'CBStoPlataforma
        '
        Me.CBStoPlataforma.Enabled = False
        Me.CBStoPlataforma.FormattingEnabled = True
        Me.CBStoPlataforma.Location = New System.Drawing.Point(125, 167)
        Me.CBStoPlataforma.Name = "CBStoPlataforma"
        Me.CBStoPlataforma.Size = New System.Drawing.Size(121, 24)
        Me.CBStoPlataforma.TabIndex = 15
        '
        'CBBitPlataforma
        '
        Me.CBBitPlataforma.Enabled = False
        Me.CBBitPlataforma.FormattingEnabled = True
        Me.CBBitPlataforma.Location = New System.Drawing.Point(125, 137)
        Me.CBBitPlataforma.Name = "CBBitPlataforma"
        Me.CBBitPlataforma.Size = New System.Drawing.Size(121, 24)
        Me.CBBitPlataforma.TabIndex = 14
        '
        'CBParPlataforma
        '
        Me.CBParPlataforma.Enabled = False
        Me.CBParPlataforma.FormattingEnabled = True
        Me.CBParPlataforma.Location = New System.Drawing.Point(125, 107)
        Me.CBParPlataforma.Name = "CBParPlataforma"
        Me.CBParPlataforma.Size = New System.Drawing.Size(121, 24)
        Me.CBParPlataforma.TabIndex = 13
        '
        'CBBauPlataforma
        '
        Me.CBBauPlataforma.Enabled = False
        Me.CBBauPlataforma.FormattingEnabled = True
        Me.CBBauPlataforma.Location = New System.Drawing.Point(125, 77)
        Me.CBBauPlataforma.Name = "CBBauPlataforma"
        Me.CBBauPlataforma.Size = New System.Drawing.Size(121, 24)
        Me.CBBauPlataforma.TabIndex = 12
        '
        'CBPtoPlataforma
        '
        Me.CBPtoPlataforma.Enabled = False
        Me.CBPtoPlataforma.FormattingEnabled = True
        Me.CBPtoPlataforma.Location = New System.Drawing.Point(125, 47)
        Me.CBPtoPlataforma.Name = "CBPtoPlataforma"
        Me.CBPtoPlataforma.Size = New System.Drawing.Size(121, 24)
        Me.CBPtoPlataforma.TabIndex = 11
        '
        'ChkUsarPlataforma
        '
        Me.ChkUsarPlataforma.AutoSize = True
        Me.ChkUsarPlataforma.Location = New System.Drawing.Point(6, 21)
        Me.ChkUsarPlataforma.Name = "ChkUsarPlataforma"
        Me.ChkUsarPlataforma.Size = New System.Drawing.Size(203, 20)
        Me.ChkUsarPlataforma.TabIndex = 1
        Me.ChkUsarPlataforma.Text = "Activar conexion a plataforma"
        Me.ChkUsarPlataforma.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.CBStoBascula)
        Me.GroupBox6.Controls.Add(Me.CBBitBascula)
        Me.GroupBox6.Controls.Add(Me.CBParBascula)
        Me.GroupBox6.Controls.Add(Me.CBBauBascula)
        Me.GroupBox6.Controls.Add(Me.CBPtoBascula)
        Me.GroupBox6.Controls.Add(Me.ChkUsarBascula)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(260, 295)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Parámetros Báscula:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(28, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 16)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Bits de parada:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(38, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Bits de datos:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(68, 110)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 16)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Paridad:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(66, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 16)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Baudios:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(77, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 16)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Puerto:"
        '
        'CBStoBascula
        '
        Me.CBStoBascula.Enabled = False
        Me.CBStoBascula.FormattingEnabled = True
        Me.CBStoBascula.Location = New System.Drawing.Point(133, 167)
        Me.CBStoBascula.Name = "CBStoBascula"
        Me.CBStoBascula.Size = New System.Drawing.Size(121, 24)
        Me.CBStoBascula.TabIndex = 5
        '
        'CBBitBascula
        '
        Me.CBBitBascula.Enabled = False
        Me.CBBitBascula.FormattingEnabled = True
        Me.CBBitBascula.Location = New System.Drawing.Point(133, 137)
        Me.CBBitBascula.Name = "CBBitBascula"
        Me.CBBitBascula.Size = New System.Drawing.Size(121, 24)
        Me.CBBitBascula.TabIndex = 4
        '
        'CBParBascula
        '
        Me.CBParBascula.Enabled = False
        Me.CBParBascula.FormattingEnabled = True
        Me.CBParBascula.Location = New System.Drawing.Point(133, 107)
        Me.CBParBascula.Name = "CBParBascula"
        Me.CBParBascula.Size = New System.Drawing.Size(121, 24)
        Me.CBParBascula.TabIndex = 3
        '
        'CBBauBascula
        '
        Me.CBBauBascula.Enabled = False
        Me.CBBauBascula.FormattingEnabled = True
        Me.CBBauBascula.Location = New System.Drawing.Point(133, 77)
        Me.CBBauBascula.Name = "CBBauBascula"
        Me.CBBauBascula.Size = New System.Drawing.Size(121, 24)
        Me.CBBauBascula.TabIndex = 2
        '
        'CBPtoBascula
        '
        Me.CBPtoBascula.Enabled = False
        Me.CBPtoBascula.FormattingEnabled = True
        Me.CBPtoBascula.Location = New System.Drawing.Point(133, 47)
        Me.CBPtoBascula.Name = "CBPtoBascula"
        Me.CBPtoBascula.Size = New System.Drawing.Size(121, 24)
        Me.CBPtoBascula.TabIndex = 1
        '
        'ChkUsarBascula
        '
        Me.ChkUsarBascula.AutoSize = True
        Me.ChkUsarBascula.Location = New System.Drawing.Point(6, 21)
        Me.ChkUsarBascula.Name = "ChkUsarBascula"
        Me.ChkUsarBascula.Size = New System.Drawing.Size(187, 20)
        Me.ChkUsarBascula.TabIndex = 0
        Me.ChkUsarBascula.Text = "Activar conexion a báscula"
        Me.ChkUsarBascula.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ListView1)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(552, 301)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Imagenes"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(3, 59)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(283, 239)
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Número"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Referencia"
        Me.ColumnHeader5.Width = 200
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureBox1)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox9.Location = New System.Drawing.Point(286, 59)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(263, 239)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Vista Previa"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(257, 218)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.TxtNomImagen)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox5.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(546, 56)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Seleccionar Imagen"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(346, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "&Eliminar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(289, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TxtNomImagen
        '
        Me.TxtNomImagen.Location = New System.Drawing.Point(6, 21)
        Me.TxtNomImagen.Name = "TxtNomImagen"
        Me.TxtNomImagen.Size = New System.Drawing.Size(277, 22)
        Me.TxtNomImagen.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SYSDBA
        '
        Me.SYSDBA.DataSetName = "DataSetFirebird"
        Me.SYSDBA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(552, 301)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Opciones"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'FrConfig
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(560, 388)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrConfig"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configuración"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumDigPiezas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumDigCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumDigLote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumDigTara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumDigPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumDigPlu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.SYSDBA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtContraseña As System.Windows.Forms.TextBox
    Friend WithEvents TxtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents TxtBaseDatos As System.Windows.Forms.TextBox
    Friend WithEvents TxtServidor As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CBImpresora As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumDigPeso As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumDigPlu As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CBFtoEtiqueta As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumDigTara As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumDigLote As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumDigPiezas As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumDigCaja As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkUsarPlataforma As System.Windows.Forms.CheckBox
    Friend WithEvents ChkUsarBascula As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CBStoBascula As System.Windows.Forms.ComboBox
    Friend WithEvents CBBitBascula As System.Windows.Forms.ComboBox
    Friend WithEvents CBParBascula As System.Windows.Forms.ComboBox
    Friend WithEvents CBBauBascula As System.Windows.Forms.ComboBox
    Friend WithEvents CBPtoBascula As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CBStoPlataforma As System.Windows.Forms.ComboBox
    Friend WithEvents CBBitPlataforma As System.Windows.Forms.ComboBox
    Friend WithEvents CBParPlataforma As System.Windows.Forms.ComboBox
    Friend WithEvents CBBauPlataforma As System.Windows.Forms.ComboBox
    Friend WithEvents CBPtoPlataforma As System.Windows.Forms.ComboBox
    Friend WithEvents ListViewDatos As System.Windows.Forms.ListView
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TxtRefCodBarras As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CBTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmdGuardar As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TxtBascula As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtSucursal As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtNomImagen As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SYSDBA As MELROLIX.DataSetFirebird
    Friend WithEvents TxtPtoComm As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 as System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 as System.Windows.Forms.GroupBox
    Friend WithEvents TxtQryTaras as System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 as System.Windows.Forms.GroupBox
    Friend WithEvents TxtQryProductos as System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As TabPage
End Class
