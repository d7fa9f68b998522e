Imports System.Windows.Forms
Partial Module Startup

    Public Function FormatoFecha(Dato As String)
        Dim StrFecha As String = Nothing
        StrFecha = Format(CType(Dato, Date), "ddMM") + Mid(Format(CType(Dato, Date), "yyyy"), 3, 2)
        Return StrFecha
    End Function

End Module
