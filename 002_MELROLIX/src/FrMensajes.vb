''' <summary>
''' Copies product and tare records from an external SQL Server or MySQL source into the local
''' PRODUCTOS and TARA tables, logging progress in RTBDisplay. When OpcActiva is "IMPORTAR", loading
''' the form starts TimerConecta. Its tick connects to each source whose flag is set, empties the
''' destination table, loads rows into the shared SYSDBA table "Tmp" and inserts them one by one
''' through the shared FbComando. Finishing or failing enables TimerCerrar, whose tick closes the
''' form.
''' </summary>
Public Class FrMensajes
  ''' <summary>
  ''' Buffer for the current source row's columns as text; index 2 is filled only by the tare
  ''' import.
  ''' </summary>
  Dim NwDatos(2) As String

  Private Sub FrMensajes_Load(sender As Object, e As EventArgs) Handles Me.Load
    Select Case OpcActiva
      Case "IMPORTAR"
        RTBDisplay.AppendText("Iniciando proceso de importación..." & vbCrLf)
        ' Handing the work to TimerConecta lets Load return, so the form and this first line can
        ' appear before importing starts.
        TimerConecta.Enabled = True
    End Select

  End Sub

  Private Sub TimerCerrar_Tick(sender As Object, e As EventArgs) Handles TimerCerrar.Tick
    ' TimerCerrar is enabled only after a completed import or a caught error, so any tick means
    ' the form is done.
    Me.Close()
  End Sub

  Private Sub TimerConecta_Tick(sender As Object, e As EventArgs) Handles TimerConecta.Tick
    ' Disabled first so the import runs once rather than again on every interval.
    TimerConecta.Enabled = False

    Try

      If UsarSQL = True Then
        ' Unlike the MySQL path, this path deletes and imports without checking Estado.
        Conectar_SQL(IServidor, IBaseDatos, IUsuario, IClave)
        Borrar_Productos()
        Importar_SQL()
      End If

      If UsarFirebird = True Then
      End If

      If UsarMySQL = True Then
        Conectar_MySQL(IServidor, PtoComm, IBaseDatos, IUsuario, IClave)
        If Estado = "Conectado" Then
          Importar_MySQL()
        End If

      End If

      If UsarODBC = True Then
      End If
      ' The imported rows last only once FbTran is committed.
      FbTran.CommitRetaining()

    Catch ex As Exception
      ' Connection and commit errors end up here. Per-row insert errors are caught inside the
      ' loops, shown in a message box, and the loop continues.
      RTBDisplay.AppendText(ex.Message & vbCrLf)
      TimerCerrar.Enabled = True
    End Try

  End Sub

  Private Sub Importar_SQL()
    If QryProductos <> Nothing Then
      SQLComando.CommandText = QryProductos
      SQLDatos.SelectCommand = SQLComando
      ' The query runs here and again inside Fill, which executes SelectCommand to load the rows.
      SQLComando.ExecuteNonQuery()
      ' Fill adds to any existing "Tmp" table; this path does not clear it first.
      SQLDatos.Fill(SYSDBA, "Tmp")
      ' With zero rows no completion is logged and TimerCerrar stays off, so the form remains
      ' open.
      If SYSDBA.Tables("Tmp").Rows.Count > 0 Then
        RTBDisplay.AppendText(SYSDBA.Tables("Tmp").Rows.Count & " Registros encontrados..." & vbCrLf & vbCrLf)
        For I As Integer = 0 To SYSDBA.Tables("Tmp").Rows.Count - 1
          NwDatos(0) = SYSDBA.Tables("Tmp").Rows(I).Item(0).ToString
          NwDatos(1) = SYSDBA.Tables("Tmp").Rows(I).Item(1).ToString
          Try
            FbComando.Parameters.Clear()
            FbComando.CommandText = "INSERT INTO PRODUCTOS(CODIGO,DESCRIPCION) values(@CODIGO,@DESCRIPCION)"
            FbComando.Parameters.AddWithValue("@CODIGO", NwDatos(0))
            FbComando.Parameters.AddWithValue("@DESCRIPCION", NwDatos(1))
            FbDatos.InsertCommand = FbComando
            FbComando.ExecuteNonQuery()
            ' Val turns the code into a number padded to four digits. For example, "7" logs as
            ' "0007", while "12345" stays "12345".
            RTBDisplay.AppendText("Código:" & Val(NwDatos(0)).ToString("0000") & "-" & NwDatos(1) & vbCrLf)
          Catch ex As Exception
            MessageBox.Show(ex.Message)
          End Try
        Next
        FbComando.Parameters.Clear()
        RTBDisplay.AppendText(vbCrLf & vbCrLf)
        RTBDisplay.AppendText("Proceso finalizado con exito..." & vbCrLf)
        TimerCerrar.Enabled = True
      End If
    End If
  End Sub

  Private Sub Importar_MySQL()
    If QryProductos <> Nothing Then
      Borrar_Productos()
      ' Clearing both rows and columns lets "Tmp" take the new query's schema, since the same
      ' table is reused for products and then tares.
      SYSDBA.Tables("Tmp").Clear()
      SYSDBA.Tables("Tmp").Columns.Clear()
      MyComando.CommandText = QryProductos
      MyDatos.SelectCommand = MyComando
      MyComando.ExecuteNonQuery()
      MyDatos.Fill(SYSDBA, "Tmp")
      If SYSDBA.Tables("Tmp").Rows.Count > 0 Then
        RTBDisplay.AppendText(SYSDBA.Tables("Tmp").Rows.Count & " Registros encontrados..." & vbCrLf & vbCrLf)
        For I As Integer = 0 To SYSDBA.Tables("Tmp").Rows.Count - 1
          NwDatos(0) = SYSDBA.Tables("Tmp").Rows(I).Item(0).ToString
          NwDatos(1) = SYSDBA.Tables("Tmp").Rows(I).Item(1).ToString
          Try
            FbComando.Parameters.Clear()
            FbComando.CommandText = "INSERT INTO PRODUCTOS(IDPROD,CODIGO,DESCRIPCION) values(@IDPROD,@CODIGO,@DESCRIPCION)"
            ' IDPROD takes the same first column as CODIGO, but with its original type rather than
            ' as text.
            FbComando.Parameters.AddWithValue("@IDPROD", SYSDBA.Tables("Tmp").Rows(I).Item(0))
            FbComando.Parameters.AddWithValue("@CODIGO", NwDatos(0))
            FbComando.Parameters.AddWithValue("@DESCRIPCION", NwDatos(1))
            FbDatos.InsertCommand = FbComando
            FbComando.ExecuteNonQuery()
            RTBDisplay.AppendText("Código:" & Val(NwDatos(0)).ToString("0000") & "-" & NwDatos(1) & vbCrLf)
          Catch ex As Exception
            MessageBox.Show(ex.Message)
          End Try
        Next
        FbComando.Parameters.Clear()
        RTBDisplay.AppendText(vbCrLf & vbCrLf)
        RTBDisplay.AppendText("Proceso finalizado con exito..." & vbCrLf)
        TimerCerrar.Enabled = True
      End If
    End If

    ' Runs whatever the product step produced, repeating the same delete, load and insert pattern
    ' on TARA.
    If QryTaras <> Nothing Then
      Borrar_Taras()
      SYSDBA.Tables("Tmp").Clear()
      SYSDBA.Tables("Tmp").Columns.Clear()
      MyComando.CommandText = QryTaras
      MyDatos.SelectCommand = MyComando
      MyComando.ExecuteNonQuery()
      MyDatos.Fill(SYSDBA, "Tmp")
      If SYSDBA.Tables("Tmp").Rows.Count > 0 Then
        RTBDisplay.AppendText("IMPORTANDO PESOS DE TARAS..." & vbCrLf & vbCrLf)
        RTBDisplay.AppendText(SYSDBA.Tables("Tmp").Rows.Count & " Registros encontrados..." & vbCrLf & vbCrLf)
        For I As Integer = 0 To SYSDBA.Tables("Tmp").Rows.Count - 1
          NwDatos(0) = SYSDBA.Tables("Tmp").Rows(I).Item(0).ToString
          NwDatos(1) = SYSDBA.Tables("Tmp").Rows(I).Item(1).ToString
          NwDatos(2) = SYSDBA.Tables("Tmp").Rows(I).Item(2).ToString
          Try
            FbComando.Parameters.Clear()
            FbComando.CommandText = "INSERT INTO TARA(IDTARA,PESO,DESCRIPCION) VALUES(@IDTARA,@PESO,@DESCRIPCION)"
            FbComando.Parameters.AddWithValue("@IDTARA", SYSDBA.Tables("Tmp").Rows(I).Item(0))
            ' PESO keeps the source column's type; the text copy in NwDatos(1) is used only in the
            ' log line.
            FbComando.Parameters.AddWithValue("@PESO", SYSDBA.Tables("Tmp").Rows(I).Item(1))
            FbComando.Parameters.AddWithValue("@DESCRIPCION", NwDatos(2))
            FbDatos.InsertCommand = FbComando
            FbComando.ExecuteNonQuery()
            RTBDisplay.AppendText("Código Tara:" & Val(NwDatos(0)).ToString("0000") & "-" & NwDatos(1) & "Kg" & vbCrLf)
          Catch ex As Exception
            MessageBox.Show(ex.Message)
          End Try
        Next
        FbComando.Parameters.Clear()
        RTBDisplay.AppendText(vbCrLf & vbCrLf)
        RTBDisplay.AppendText("Proceso finalizado con exito..." & vbCrLf)
        TimerCerrar.Enabled = True
      End If
    End If
  End Sub

  ''' <summary>
  ''' Empties PRODUCTOS so an import replaces rows instead of adding to them. A failure is only
  ''' shown, and the caller carries on with the inserts.
  ''' </summary>
  Private Sub Borrar_Productos()
    Try
      FbComando.CommandText = "DELETE FROM PRODUCTOS"
      FbDatos.DeleteCommand = FbComando
      FbComando.ExecuteNonQuery()
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Same as Borrar_Productos for TARA, called only before the MySQL tare import.
  ''' </summary>
  Private Sub Borrar_Taras()
    Try
      FbComando.CommandText = "DELETE FROM TARA"
      FbDatos.DeleteCommand = FbComando
      FbComando.ExecuteNonQuery()
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
  End Sub


End Class
