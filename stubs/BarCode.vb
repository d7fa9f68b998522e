' Stand-in for the BarCode module that FrEtiquetas (001) and FrMain (002) call: the original is
' outside code that no package registry serves. Each member draws its data with ZXing.Net and
' returns the Bitmap; only the members and signatures that the two parts call are here.
Imports ZXing
Imports ZXing.Common

Public Module BarCode

    ''' <summary>
    ''' Draws one symbol. MostrarTexto prints the data under a linear code; Rotacion turns the image
    ''' in steps of 90 degrees; AltoMm is the bar height of a linear code in millimetres and Escala
    ''' the module size of a two-dimensional one.
    ''' </summary>
    Private Function Dibujar(Formato As BarcodeFormat, Datos As String, MostrarTexto As Boolean, Rotacion As Single, AltoMm As Integer, Escala As Integer, Optional GS1 As Boolean = False) As Bitmap
        Dim Opciones As New EncodingOptions With {.PureBarcode = Not MostrarTexto, .Margin = 2, .GS1Format = GS1}
        If AltoMm > 0 Then Opciones.Height = AltoMm * 4
        Dim Escritor As New BarcodeWriter With {.Format = Formato, .Options = Opciones}
        Dim Imagen As Bitmap = Escritor.Write(Datos)
        If Escala > 1 Then Imagen = New Bitmap(Imagen, Imagen.Width * Escala, Imagen.Height * Escala)
        Select Case CInt(Rotacion) Mod 360
            Case 90, -270 : Imagen.RotateFlip(RotateFlipType.Rotate90FlipNone)
            Case 180, -180 : Imagen.RotateFlip(RotateFlipType.Rotate180FlipNone)
            Case 270, -90 : Imagen.RotateFlip(RotateFlipType.Rotate270FlipNone)
        End Select
        Return Imagen
    End Function

    ''' <summary>EAN-13 from 12 digits; ZXing adds the check digit.</summary>
    Public Function CodeEAN13AutoGenerateChecksum(Datos As String, MostrarTexto As Boolean, Rotacion As Single, ConMargen As Boolean, AjustarAncho As Boolean) As Bitmap
        Return Dibujar(BarcodeFormat.EAN_13, Datos, MostrarTexto, Rotacion, 15, 2)
    End Function

    ''' <summary>Codabar; the data carries its own start and stop characters (A to D).</summary>
    Public Function CodeCodaBar(Datos As String, MostrarTexto As Boolean, Rotacion As Single, ConMargen As Boolean, AjustarAncho As Boolean) As Bitmap
        Return Dibujar(BarcodeFormat.CODABAR, Datos, MostrarTexto, Rotacion, 15, 1)
    End Function

    Public Function Code39(Datos As String, MostrarTexto As Boolean, Rotacion As Single, ConMargen As Boolean, AjustarAncho As Boolean) As Bitmap
        Return Dibujar(BarcodeFormat.CODE_39, Datos, MostrarTexto, Rotacion, 15, 1)
    End Function

    Public Function Code128(Datos As String, AltoMm As Integer, MostrarTexto As Boolean, Rotacion As Single, ConMargen As Boolean, AjustarAncho As Boolean) As Bitmap
        Return Dibujar(BarcodeFormat.CODE_128, Datos, MostrarTexto, Rotacion, AltoMm, 1)
    End Function

    ''' <summary>GS1-128: Code 128 that starts with FNC1.</summary>
    Public Function EAN128(Datos As String, AltoMm As Integer, MostrarTexto As Boolean, Rotacion As Single, ConMargen As Boolean, AjustarAncho As Boolean) As Bitmap
        Return Dibujar(BarcodeFormat.CODE_128, Datos, MostrarTexto, Rotacion, AltoMm, 1, True)
    End Function

    Public Function PDF417(Datos As String, Escala As Integer) As Bitmap
        Return Dibujar(BarcodeFormat.PDF_417, Datos, False, 0, 0, Escala * 2)
    End Function

    Public Function DataMatrix(Datos As String, Escala As Integer) As Bitmap
        Return Dibujar(BarcodeFormat.DATA_MATRIX, Datos, False, 0, 0, Escala * 4)
    End Function

End Module
