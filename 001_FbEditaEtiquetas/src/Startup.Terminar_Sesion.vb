Partial Module Startup

Public Sub Terminar_Sesion()
    Try
        'Cierra la base de datos
        FbConecta.Close()
    Catch ex As Exception
        MessageBox.Show(ex.Message(), "Cerrar Firebird", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
End Sub

End Module
