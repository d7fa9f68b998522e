Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Text
Imports System.Management

''' <summary>
''' Public fields here are application-wide state. The Conectar_ methods create the connection
''' objects, Cargar_Parametros fills the settings fields from the PARAMETROS table, and other code
''' reads these fields directly, so their values depend on which of these methods ran and in what
''' order.
''' </summary>
Module Startup
    '****************************************************************
    'Variables de acceso a la base de datos
    '****************************************************************
    Public ds As New DataSet
    ''' <summary>
    ''' The table and its columns are created when the module is first used and get the DataSet's
    ''' default names, because no name is passed to Add.
    ''' </summary>
    Public Tbl1 As DataTable = ds.Tables.Add()
    Public Col1 As DataColumn = Tbl1.Columns.Add()
    Public Col2 As DataColumn = Tbl1.Columns.Add()

    Public DataSetInicio As New DataSet
    ''' <summary>
    ''' Cargar_Parametros fills this DataSet from PARAMETROS and reads the first three columns of
    ''' each row by position.
    ''' </summary>
    Public Tbl2 As DataTable = DataSetInicio.Tables.Add()
    Public Col3 As DataColumn = Tbl2.Columns.Add()
    Public Col4 As DataColumn = Tbl2.Columns.Add()
    Public Col5 As DataColumn = Tbl2.Columns.Add()

    'Variables de acceso a SQL server
    Public SQLComando As SqlClient.SqlCommand
    ''' <summary>
    ''' Conectar_SQL creates this adapter with no commands set, so a SelectCommand has to be
    ''' assigned before it can fill anything.
    ''' </summary>
    Public SQLDatos As SqlClient.SqlDataAdapter
    Public SQLConecta As SqlClient.SqlConnection

    'Variables de acceso a Firebird ADO.NET
    Public FbComando As FirebirdSql.Data.FirebirdClient.FbCommand
    ''' <summary>
    ''' Conectar_Firebird binds FbComando to FbTran, so every statement run through FbComando
    ''' executes inside that one transaction. Cargar_Parametros and CodigoBarras use FbComando and
    ''' FbDatos, so they need Conectar_Firebird to have succeeded first. Otherwise these fields are
    ''' Nothing, and the resulting error is shown in a message box.
    ''' </summary>
    Public FbDatos As FirebirdSql.Data.FirebirdClient.FbDataAdapter
    Public FbConecta As FirebirdSql.Data.FirebirdClient.FbConnection
    Public FbTran As FirebirdSql.Data.FirebirdClient.FbTransaction

    'Variables de acceso a MySQL
    Public MyComando As MySql.Data.MySqlClient.MySqlCommand
    Public MyDatos As MySql.Data.MySqlClient.MySqlDataAdapter
    Public MyConecta As MySql.Data.MySqlClient.MySqlConnection

    'Variables de acceso a ODBC
    Public OleComando As OleDb.OleDbCommand
    Public OleDatos As OleDb.OleDbDataAdapter
    Public OleConecta As OleDb.OleDbConnection

    'Variables de conexión
    Public Servidor, BaseDatos, Usuario, Contraseña As String
    ''' <summary>
    ''' The IMP_ rows of PARAMETROS fill the first four of these.
    ''' </summary>
    Public IServidor, IBaseDatos, IUsuario, IClave, sp_Productos As String
    ''' <summary>
    ''' Each Conectar_ method sets this to "Conectado" only after its connection opens; the
    ''' Desconectar_ methods here leave it unchanged.
    ''' </summary>
    Public Estado As String
    ''' <summary>
    ''' Cargar_Parametros sets each flag to True only when its value is "SI" in any letter case; any
    ''' other value, including an empty one, gives False.
    ''' </summary>
    Public UsarSQL, UsarFirebird, UsarMySQL, UsarODBC As Boolean
    ''' <summary>
    ''' These serial settings are kept as the raw text from PARAMETROS, with no conversion or check
    ''' in this module.
    ''' </summary>
    Public PtoBascula, BauBascula, ParBascula, BitBascula, StoBascula As String
    Public PtoPlataforma, BauPlataforma, ParPlataforma, BitPlataforma, StoPlataforma As String
    Public CodigoBloqueo, FechaUso As String

    'Variables de Parametros
    Public QryProductos, Logotipo, QryTaras, Sucursal, NumBascula As String
    Public ActBascula, ActPlataforma As Boolean
    Public FtoEtiqueta As String

    'Variables de Datos Protheus
    Public Buscar As String

    'Variables de menu
    Public OpcActiva As String
    Public BlnCambio As Boolean

    'Variables de DICOM
    Public PtoComm As String

    'Variables para productos
    Public DigPlu, DigPeso, DigTara, DigLote, DigCaja, DigPiezas As Short
    Public NumCaja, NumPlu As Short
    Public NumLote, CodInt, IdProd, Descripcion As String

    'Variables para impresion
    Public printFont As Font
    Public XPos As Single
    Public YPos As Single
    Public LgoH As Integer
    Public LgoW As Integer

    'Variables para procesos
    Public TmpPeso As String
    Public TmpCadena As String
    Public Impresora As String

    'Variables para ventas
    Public StrDescripcion As String
    Public StrAncho As String
    Public StrLargo As String
    Public StrUnidades As String
    Public StrOrientacion As String
    Public StrCadena As String
    Public FechaInicio, FechaFinal As Date

    'Funcion para la liberacion de memoria
    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Function SetProcessWorkingSetSize(ByVal procHandle As IntPtr, _
    ByVal min As Int32, ByVal max As Int32) As Boolean
    End Function


    ''' <summary>
    ''' Usuario and Contraseña are stored as Base64 ciphertext and decrypted here, while Servidor
    ''' and BaseDatos are stored as plain text. A missing key or value yields Nothing, and
    ''' Desencriptar then throws on it. That error is caught and shown, but Servidor and BaseDatos
    ''' have already been assigned by then, and Usuario and Contraseña keep their previous values.
    ''' </summary>
    Public Sub Leer_Registro()
        Try
            'Leo los datos de configuracion del registro
            Servidor = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Servidor", Nothing)
            BaseDatos = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "BaseDatos", Nothing)
            Usuario = Desencriptar(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Usuario", Nothing))
            Contraseña = Desencriptar(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Contraseña", Nothing))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Leer registro de Windows", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' SetValue creates the key if it is missing. The values are written one at a time, so a
    ''' failure partway through, such as a denied write to HKEY_LOCAL_MACHINE or Encriptar throwing
    ''' on a Nothing user or password, leaves the earlier values already saved.
    ''' </summary>
    Public Sub Guardar_Registro()
        Try
            'Guardo los datos de configuracion del registro
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Servidor", Servidor)
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "BaseDatos", BaseDatos)
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Usuario", Encriptar(Usuario))
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX", "Contraseña", Encriptar(Contraseña))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Guardar registro de Windows", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Persist Security Info=True keeps the password in the connection's ConnectionString after it
    ''' opens. The connection is opened at once, so a bad server or bad credentials fail here,
    ''' before any command object is created or Estado is changed.
    ''' </summary>
    Public Sub Conectar_SQL(ByVal Srv As String, ByVal DB As String, ByVal Usr As String, ByVal Clv As String)
        Try
            'Conexion a SQL Server
            SQLConecta = New SqlClient.SqlConnection("Data Source=" & Srv & ";Persist Security Info=True; Initial Catalog=" & DB & ";User Id=" & Usr & ";Password=" & Clv)
            SQLConecta.Open()

            'Creo los objetos de comando y datos
            SQLComando = New SqlClient.SqlCommand
            SQLComando.Connection = SQLConecta

            SQLDatos = New SqlClient.SqlDataAdapter

            Estado = "Conectado"
        Catch ex As Exception
            ' The import that called this stops on the error and shows it.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' If Conectar_SQL never ran, SQLConecta is Nothing; the resulting exception is caught and
    ''' shown rather than passed to the caller.
    ''' </summary>
    Public Sub Desconectar_SQL()
        Try
            SQLConecta.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Desconectarse de SQL", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the SQL and MySQL versions, this method shows errors in a message box and swallows
    ''' them, so the caller carries on with Estado unchanged and the Fb objects left as they were.
    ''' </summary>
    Public Sub Conectar_Firebird(ByVal Srv As String, ByVal DB As String, ByVal Usr As String, ByVal Clv As String)
        Try
            'Conexion a Firebird
            FbConecta = New FirebirdSql.Data.FirebirdClient.FbConnection("DATASOURCE=" & Srv & ";DATABASE=" & DB & ";USER=" & Usr & ";PASSWORD=" & Clv & ";SERVERTYPE=0")
            FbConecta.Open()

            'Inicio la transaccion
            FbTran = FbConecta.BeginTransaction()

            'Creo los objetos de comando, datos y transaccion 
            FbComando = New FirebirdSql.Data.FirebirdClient.FbCommand
            FbComando.Connection = FbConecta
            ' The transaction begun above is attached here, which is why FbComando can only be
            ' used while that connection stays open; this module never commits FbTran.
            FbComando.Transaction = FbTran

            FbDatos = New FirebirdSql.Data.FirebirdClient.FbDataAdapter

            Estado = "Conectado"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Inicio de Firebird", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The connection is closed without a Commit of FbTran anywhere in this module. When FbConecta
    ''' is Nothing, the error is shown instead of thrown.
    ''' </summary>
    Public Sub Desconectar_Firebird()
        Try
            FbConecta.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Desconectarse de Firebird", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub Conectar_MySQL(ByVal Srv As String, ByVal Port As String, ByVal DB As String, ByVal Usr As String, ByVal Clv As String)
        Try
            'Conexion a MySQL
            MyConecta = New MySql.Data.MySqlClient.MySqlConnection("SERVER=" & Srv & ";PORT=" & Port & ";UID=" & Usr & ";PWD=" & Clv & ";" + "DATABASE=" & DB)
            MyConecta.Open()

            'Creo los objetos de comando y datos
            MyComando = New MySql.Data.MySqlClient.MySqlCommand
            MyComando.Connection = MyConecta

            MyDatos = New MySql.Data.MySqlClient.MySqlDataAdapter
            Estado = "Conectado"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Inicio de MySQL", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Estado may still say "Conectado" from Firebird, so the import stops on the error itself.
            Throw
        End Try
    End Sub

    Public Sub Desconectar_MySQL()
        Try
            MyConecta.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Desconectarse de MySQL", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs SELECT * FROM PARAMETROS over the open Firebird connection and maps each row onto the
    ''' global settings fields. Column 1 of each row names the setting and column 2 holds its value.
    ''' Names are matched case-insensitively, and names that match no case are ignored. If two rows
    ''' have the same name, the later row wins. Any exception, such as CShort on non-numeric text,
    ''' ends the loop, so rows after the failing one are not applied.
    ''' </summary>
    Public Sub Cargar_Parametros()
        ' An upper bound of 2 gives three slots, indices 0 to 2, one for each column read.
        Dim Fila(2) As String

        Try
            FbComando.CommandText = "SELECT * FROM PARAMETROS"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(DataSetInicio, "Tbl2")
            If DataSetInicio.Tables("Tbl2").Rows.Count > 0 Then
                For i = 0 To DataSetInicio.Tables("Tbl2").Rows.Count - 1
                    'Leo los datos en un arreglo (Variable - Valor)
                    Fila(0) = DataSetInicio.Tables("Tbl2").Rows(i).Item(0).ToString()
                    Fila(1) = DataSetInicio.Tables("Tbl2").Rows(i).Item(1).ToString()
                    Fila(2) = DataSetInicio.Tables("Tbl2").Rows(i).Item(2).ToString()
                    'Evaluo los parametros y obtengo su valor
                    Select Case UCase(Fila(1))
                        Case "IMPRESORA"
                            Impresora = Fila(2)
                        Case "LOGO"
                            Logotipo = Fila(2)
                        Case "SUCURSAL"
                            Sucursal = Fila(2)
                        Case "BASCULA"
                            NumBascula = Fila(2)
                        Case "ACTBASCULA"
                            If UCase(Fila(2)) = "SI" Then
                                ActBascula = True
                            Else
                                ActBascula = False
                            End If
                        Case "PTOBASCULA"
                            PtoBascula = Fila(2)
                        Case "BAUBASCULA"
                            BauBascula = Fila(2)
                        Case "PARBASCULA"
                            ParBascula = Fila(2)
                        Case "BITBASCULA"
                            BitBascula = Fila(2)
                        Case "STOBASCULA"
                            StoBascula = Fila(2)
                        Case "ACTPLATAFORMA"
                            If UCase(Fila(2)) = "SI" Then
                                ActPlataforma = True
                            Else
                                ActPlataforma = False
                            End If
                        Case "PTOPLATAFORMA"
                            PtoPlataforma = Fila(2)
                        Case "BAUPLATAFORMA"
                            BauPlataforma = Fila(2)
                        Case "PARPLATAFORMA"
                            ParPlataforma = Fila(2)
                        Case "BITPLATAFORMA"
                            BitPlataforma = Fila(2)
                        Case "STOPLATAFORMA"
                            StoPlataforma = Fila(2)
                        Case "DIGPLU"
                            ' CShort rounds half to even, so "2.5" becomes 2 and "3.5" becomes 4,
                            ' and text that is not a number throws.
                            DigPlu = CShort(Fila(2))
                        Case "DIGPESO"
                            DigPeso = CShort(Fila(2))
                        Case "DIGTARA"
                            DigTara = CShort(Fila(2))
                        Case "DIGLOTE"
                            DigLote = CShort(Fila(2))
                        Case "DIGCAJA"
                            DigCaja = CShort(Fila(2))
                        Case "DIGPIEZAS"
                            DigPiezas = CShort(Fila(2))
                        Case "ETIQUETA"
                            FtoEtiqueta = Fila(2)
                        Case "PTOCOMM"
                            PtoComm = Fila(2)
                        Case "USARSQL"
                            If UCase(Fila(2)) = "SI" Then
                                UsarSQL = True
                            Else
                                UsarSQL = False
                            End If
                        Case "USARFIREBIRD"
                            If UCase(Fila(2)) = "SI" Then
                                UsarFirebird = True
                            Else
                                UsarFirebird = False
                            End If
                        Case "USARMYSQL"
                            If UCase(Fila(2)) = "SI" Then
                                UsarMySQL = True
                            Else
                                UsarMySQL = False
                            End If
                        Case "USARODBC"
                            If UCase(Fila(2)) = "SI" Then
                                UsarODBC = True
                            Else
                                UsarODBC = False
                            End If
                        Case "IMP_SERVIDOR"
                            IServidor = Fila(2)
                        Case "IMP_BASEDATOS"
                            IBaseDatos = Fila(2)
                        Case "IMP_USUARIO"
                            IUsuario = Fila(2)
                        Case "IMP_CLAVE"
                            IClave = Fila(2)
                        Case "QRYPRODUCTOS"
                            QryProductos = Fila(2)
                        Case "QRYTARAS"
                            QryTaras = Fila(2)
                    End Select
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar parametros", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the CODBARRAS table into the shared ds DataSet under the name "Tbl1". Like
    ''' Cargar_Parametros, it needs an open Firebird connection, and errors are shown rather than
    ''' thrown.
    ''' </summary>
    Public Sub CodigoBarras()
        Try
            FbComando.CommandText = "SELECT * FROM CODBARRAS"
            FbDatos.SelectCommand = FbComando
            FbComando.ExecuteNonQuery()
            FbDatos.Fill(ds, "Tbl1")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Código de Barras", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds an eight-character machine code from WMI data. Three digits are taken from each end
    ''' of the total physical memory figure, and up to four characters come from the computer name.
    ''' There is no Try here, so WMI errors and the CDec conversion fail up to the caller. Each For
    ''' Each keeps the value from the last object returned. For example, memory "8589934592" and
    ''' name "PC01" give "589" &amp; "1" &amp; "592" &amp; "PC" = "5891592PC", which is cut to
    ''' "5891592P".
    ''' </summary>
    Public Function ObtenerCodigo()
        Dim cod As String
        Dim Velocidad As String = Nothing
        Dim Memoria As String = Nothing
        Dim Equipo As String = Nothing
        Dim objManageMentObject As New ManagementObject()
        Dim objManageMentClass As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        Dim objManageMentObjectCollection As ManagementObjectCollection = objManageMentClass.Get
        For Each objManageMentObject In objManageMentObjectCollection
            Velocidad = CDec(objManageMentObject("CurrentClockSpeed").ToString.Trim)
        Next

        objManageMentClass = New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        objManageMentObjectCollection = objManageMentClass.Get
        For Each objManageMentObject In objManageMentObjectCollection
            Memoria = objManageMentObject("totalphysicalmemory").ToString.Trim
        Next

        objManageMentClass = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        objManageMentObjectCollection = objManageMentClass.Get
        For Each objManageMentObject In objManageMentObjectCollection
            Equipo = objManageMentObject("csname").ToString.Trim
        Next
        ' Mid at the last position of Equipo returns just one character, so the result can exceed
        ' eight characters before the Mid on the return line trims it.
        cod = Mid(Memoria, 2, 3) & Mid(Equipo, Len(Equipo), 2) & Mid(Memoria, Len(Memoria) - 2, 3) & Mid(Equipo, 1, 2)
        ' Comparing a string to Nothing in Visual Basic is true for an empty string, so an empty
        ' result falls back to the fixed code.
        If cod = Nothing Then
            cod = "783B6243"
        End If
        Return Mid(cod, 1, 8)
    End Function

    ''' <summary>
    ''' Libera la memoria utilizada por el proceso.
    ''' </summary>
    Public Sub LiberarMemoria()
        Try
            Dim myProcess As Process = Process.GetCurrentProcess()
            ' Passing -1 for both sizes asks Windows to trim as much of the process working set as
            ' it can. The Boolean result is ignored, so a failed trim does not reach the Catch
            ' block.
            SetProcessWorkingSetSize(myProcess.Handle, -1, -1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Liberar memoria", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Cifra una cadena de texto.
    ''' </summary>
    ''' <param name="Input">Texto a cifrar.</param>
    Public Function Encriptar(ByVal Input As String) As String
        ' The IV is the eight ASCII bytes of this literal, which matches the 8-byte TripleDES
        ' block. The key comes from 32 Base64 characters, which decode to 24 bytes. Desencriptar
        ' must use the same key and IV, or values already stored in the registry can no longer be
        ' read.
        Dim key() As Byte = System.Text.Encoding.ASCII.GetBytes("NCC-1701")
        Dim des As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        des.Key = System.Convert.FromBase64String("nUE1V5NVsKyrF2uKGSu/c2uAGDdCMKRU")
        des.IV = key
        Dim data() As Byte = System.Text.Encoding.UTF8.GetBytes(Input)
        ' The provider's defaults, CBC mode and PKCS7 padding, always add padding. A 5-byte
        ' "admin" becomes 8 bytes (12 Base64 characters), and an 8-byte input becomes 16 bytes (24
        ' characters).
        Return System.Convert.ToBase64String(des.CreateEncryptor().TransformFinalBlock(data, 0, data.Length))
    End Function

    ''' <summary>
    ''' Descifra una cadena de texto.
    ''' </summary>
    ''' <param name="Input">Texto a descifrar.</param>
    Public Function Desencriptar(ByVal Input As String) As String
        Dim key() As Byte = System.Text.Encoding.ASCII.GetBytes("NCC-1701")
        Dim des As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        des.Key = System.Convert.FromBase64String("nUE1V5NVsKyrF2uKGSu/c2uAGDdCMKRU")
        des.IV = key
        Dim data() As Byte = System.Convert.FromBase64String(Input)
        Return System.Text.Encoding.UTF8.GetString(des.CreateDecryptor().TransformFinalBlock(data, 0, data.Length))
    End Function

    ''' <summary>
    ''' Da formato al dato numérico.
    ''' </summary>
    ''' <param name="Dato">Dato de entrada (string).</param>
    ''' <param name="Referencia">Referencia para el formato (string).</param>
    Public Function FormatoNumeros(ByVal Dato As String, ByVal Referencia As String) As String
        Dim tmp As String = Nothing
        Select Case Referencia
            Case "1"
                tmp = Format(Val(Dato), "0")
            Case "2"
                tmp = Format(Val(Dato), "00")
            Case "3"
                tmp = Format(Val(Dato), "000")
            Case "4"
                tmp = Format(Val(Dato), "0000")
            Case "5"
                tmp = Format(Val(Dato), "00000")
            Case "6"
                tmp = Format(Val(Dato), "000000")
            Case "7"
                tmp = Format(Val(Dato), "0000000")
            Case "8"
                tmp = Format(Val(Dato), "00000000")
            Case "9"
                tmp = Format(Val(Dato), "000000000")
            Case "10"
                tmp = Format(Val(Dato), "0000000000")
            Case "11"
                tmp = Format(Val(Dato), "00000000000")
            Case "12"
                tmp = Format(Val(Dato), "000000000000")
            Case "13"
                tmp = Format(Val(Dato), "0000000000000")
            Case "14"
                tmp = Format(Val(Dato), "00000000000000")
            Case "15"
                tmp = Format(Val(Dato), "000000000000000")
        End Select
        Return tmp
    End Function

    ''' <summary>
    ''' Da formato a los datos de peso.
    ''' </summary>
    ''' <param name="Dato">Dato de entrada (string).</param>
    ''' <param name="Referencia">Referencia para el formato (string).</param>
    Public Function FormatoPeso(ByVal Dato As String, ByVal Referencia As String) As String
        Dim tmp As String = Nothing
        Select Case Referencia
            Case "4"
                tmp = Format(Val(Dato) * 1000, "0000")
            Case "5"
                tmp = Format(Val(Dato) * 1000, "00000")
            Case "6"
                tmp = Format(Val(Dato) * 1000, "000000")
            Case "7"
                tmp = Format(Val(Dato) * 1000, "0000000")
            Case "8"
                tmp = Format(Val(Dato) * 1000, "00000000")
            Case "9"
                tmp = Format(Val(Dato) * 1000, "000000000")
            Case "10"
                tmp = Format(Val(Dato) * 1000, "0000000000")
            Case "11"
                tmp = Format(Val(Dato) * 1000, "00000000000")
            Case "12"
                tmp = Format(Val(Dato) * 1000, "000000000000")
            Case "13"
                tmp = Format(Val(Dato) * 1000, "0000000000000")
            Case "14"
                tmp = Format(Val(Dato) * 1000, "00000000000000")
            Case "15"
                tmp = Format(Val(Dato) * 1000, "000000000000000")
        End Select
        Return tmp
    End Function

    ''' <summary>
    ''' Da formato al dato de texto.
    ''' </summary>
    ''' <param name="Dato">Dato de entrada (string).</param>
    ''' <param name="Espacios">Espacios necesarios al final (short).</param>
    Public Function FormatoTexto(ByVal Dato As String, ByVal Espacios As Short)
        Dim tmp As String = Nothing
        tmp = Dato
        For i As Short = CShort(Len(Dato)) To Espacios - 1
            tmp += " "
        Next
        Return tmp
    End Function

End Module
