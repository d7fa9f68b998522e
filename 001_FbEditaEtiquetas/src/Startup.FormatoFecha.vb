Imports System.Windows.Forms
Partial Module Startup

    ''' <summary>
    ''' Returns six characters, day, month and the last two digits of the year. CType parses Dato
    ''' with the current culture and throws on text that is not a date.
    ''' </summary>
    Public Function FormatoFecha(Dato As String)
        Return Format(CType(Dato, Date), "ddMM") + Mid(Format(CType(Dato, Date), "yyyy"), 3, 2)
    End Function

End Module
