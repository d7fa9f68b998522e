Partial Module Startup

    ''' <summary>
    ''' Scales Dato by 100 and zero-pads it to the width named by Referencia, which must be "4"
    ''' through "10"; any other Referencia returns Nothing.
    ''' </summary>
    Public Function FormatoPeso(Dato As String, Referencia As String) As String
        Dim StrValor As String = Nothing
        Select Case Referencia
            ' Val reads only the leading number with "." as decimal point, so Dato "1.25" with
            ' Referencia "5" gives 125, formatted "00125"; text that is not numeric gives 0.
            Case "4" : StrValor = Format(Val(Dato) * 100, "0000")
            Case "5" : StrValor = Format(Val(Dato) * 100, "00000")
            Case "6" : StrValor = Format(Val(Dato) * 100, "000000")
            Case "7" : StrValor = Format(Val(Dato) * 100, "0000000")
            Case "8" : StrValor = Format(Val(Dato) * 100, "00000000")
            Case "9" : StrValor = Format(Val(Dato) * 100, "000000000")
            Case "10" : StrValor = Format(Val(Dato) * 100, "0000000000")
        End Select
        ' The width only sets a minimum, so a scaled value with more digits than the mask keeps
        ' them all.
        Return StrValor
    End Function

End Module
