Partial Module Startup

    Public Function StringToHex(Text As String) As String
        Dim StrLetra, StrCodigo As String
        Dim StrResultado As String = Nothing
        For I As Integer = 0 To Text.Length - 1
            'convierte la letra a su equivalente ascii, siempre con dos cifras
            StrCodigo = Asc(Text.Substring(I, 1)).ToString("x2")
            'mayusculiza el codigo ascii convertido
            StrLetra = StrCodigo.ToUpper
            StrResultado += StrLetra
        Next
        Return StrResultado
    End Function

End Module
