Imports FirebirdSql.Data.FirebirdClient
Partial Module Startup

''' <summary>
''' Builds the connection string from the globals Leer_Registro fills, so that routine must run
''' first.
''' </summary>
Public Sub Iniciar_Sesion()
    Try
        'conecta a la base de datos
        Dim conn_string As String = "DATASOURCE=" & Servidor & ";DATABASE=" & BaseDatos & ";USER=" & Usuario & ";PASSWORD=" & Contraseña & ";SERVERTYPE=0"
        FbConecta = New FbConnection(conn_string)
        ' If Open throws, FbConecta stays assigned but closed, and FbComando and FbDatos are not
        ' created.
        FbConecta.Open()
        FbComando = New FbCommand
        ' The command shares the single open connection, so later queries need no connection of
        ' their own.
        FbComando.Connection = FbConecta
        FbDatos = New FbDataAdapter
    Catch ex As Exception
        MessageBox.Show(ex.Message(), "Iniciar Firebird", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
End Sub

End Module
