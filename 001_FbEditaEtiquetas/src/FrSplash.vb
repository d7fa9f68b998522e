Partial Public NotInheritable Class FrSplash

    Private Sub FrSplash_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Muestra el título de la aplicación o, si no tiene, el nombre del ensamblado
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Cargue la versión mayor y menor; por ejemplo, "Versión 1.00".
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        ' Cargue la información de Copyright
        Copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub FrSplash_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim rect As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Drawing2D.LinearGradientBrush = _
                New Drawing2D.LinearGradientBrush( _
                    rect, _
                    Color.LightGray, _
                    Color.White, _
                    Drawing2D.LinearGradientMode.Vertical)
        With e.Graphics
            .FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        End With
        brush.Dispose()
    End Sub

End Class
