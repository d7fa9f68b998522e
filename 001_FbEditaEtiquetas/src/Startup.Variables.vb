Imports FirebirdSql.Data.FirebirdClient
Partial Module Startup

    'Declara las variables
    Public FbComando As FbCommand
    ''' <summary>
    ''' Created empty by Iniciar_Sesion; it is not tied to FbComando there.
    ''' </summary>
    Public FbDatos As FbDataAdapter
    ''' <summary>
    ''' Opened once by Iniciar_Sesion and shared through FbComando by the rest of the program.
    ''' </summary>
    Public FbConecta As FbConnection
    ''' <summary>
    ''' Servidor and BaseDatos hold the raw registry values, which Iniciar_Sesion puts into the
    ''' connection string as they stand.
    ''' </summary>
    Public Servidor As String
    Public BaseDatos As String
    ''' <summary>
    ''' Usuario and Contraseña hold the values after Desencriptar, not the stored registry text.
    ''' </summary>
    Public Usuario As String
    Public Contraseña As String
    ''' <summary>
    ''' The strings below start as Nothing and the Boolean flags as False until something assigns
    ''' them.
    ''' </summary>
    Public IdEtiqueta As String
    Public Impresora As String
    Public Logotipo As String
    Public Sucursal As String
    Public NumBascula As String
    Public AplConsulta As String
    Public NumProd As String
    Public NumProv As String
    Public Id As String
    Public Nombre As String
    Public CodProv As String
    Public Descripcion As String
    Public BlnProducto As Boolean
    Public BlnProveedor As Boolean
    Public BlnFechas As Boolean
    Public DigPlu As String
    Public DigTara As String
    Public DigPeso As String
    Public DigLote As String
    Public DigPiezas As String
    Public DigCaja As String
    Public PtoSerial As String
    Public Baudios As String
    Public Paridad As String
    Public BitDatos As String
    Public BitParada As String
    Public ActOpcion As String
    Public FechaIni As String
    Public FechaFin As String
    Public StrDescripcion As String
    Public StrAncho As String
    Public StrLargo As String
    Public StrUnidades As String
    Public StrOrientacion As String

End Module
