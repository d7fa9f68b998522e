Partial Module Startup

''' <summary>
''' Left-pads Val(Dato) with zeros to Digitos places, for example Dato "42" with Digitos "5" gives
''' "00042". Val keeps only the leading number, so "12ab" counts as 12. Longer values are not cut:
''' "12345" with 3 stays "12345". Digitos outside 1 to 10 matches no Case and returns Nothing.
''' </summary>
Public Function FormatoNumero(Dato As String, Digitos As String)
    Dim StrDato As String = Nothing
    Select Case Val(Digitos)
        Case 1 : StrDato = Format(Val(Dato), "0")
        Case 2 : StrDato = Format(Val(Dato), "00")
        Case 3 : StrDato = Format(Val(Dato), "000")
        Case 4 : StrDato = Format(Val(Dato), "0000")
        Case 5 : StrDato = Format(Val(Dato), "00000")
        Case 6 : StrDato = Format(Val(Dato), "000000")
        Case 7 : StrDato = Format(Val(Dato), "0000000")
        Case 8 : StrDato = Format(Val(Dato), "00000000")
        Case 9 : StrDato = Format(Val(Dato), "000000000")
        Case 10 : StrDato = Format(Val(Dato), "0000000000")
    End Select
    Return StrDato
End Function

End Module
