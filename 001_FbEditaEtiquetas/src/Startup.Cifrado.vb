Imports System.Security
Imports System.Security.Cryptography
Partial Module Startup

    ''' <summary>
    ''' Encrypts with TripleDES: Input becomes UTF-8 bytes, and the cipher output is returned as
    ''' Base64 so it can be stored as a registry string. FrConfig passes the user name and the
    ''' password through here. Desencriptar undoes it only because it builds the same key and IV.
    ''' The IV string gives 8 ASCII bytes, which is the TripleDES block size the IV must match.
    ''' </summary>
    Public Function Encriptar(Input As String) As String
        Dim InitializationVector() As Byte = System.Text.Encoding.ASCII.GetBytes("NCC-1701")
        Dim key() As Byte = System.Convert.FromBase64String("nUV3F5VShKpbS8tUCTw/f9oXOYoLCURR")
        Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(Input)
        Dim tripleDes As New TripleDESCryptoServiceProvider With {
            .Key = key,
            .IV = InitializationVector
        }
        Return System.Convert.ToBase64String(tripleDes.CreateEncryptor( _
             ).TransformFinalBlock(bytes, 0, bytes.Length))
    End Function

    ''' <summary>
    ''' Inverse of Encriptar. Input must be Base64, or FromBase64String throws FormatException. It
    ''' must also have been made with this same key and IV, or TransformFinalBlock usually throws
    ''' CryptographicException on bad padding. The plain bytes are read back as UTF-8, matching how
    ''' Encriptar encoded them.
    ''' </summary>
    Public Function Desencriptar(Input As String) As String
        Dim InitializationVector() As Byte = System.Text.Encoding.ASCII.GetBytes("NCC-1701")
        Dim key() As Byte = System.Convert.FromBase64String("nUV3F5VShKpbS8tUCTw/f9oXOYoLCURR")
        Dim bytes() As Byte = System.Convert.FromBase64String(Input)
        Dim tripleDes As New TripleDESCryptoServiceProvider With {
            .Key = key,
            .IV = InitializationVector
        }
        Return System.Text.Encoding.UTF8.GetString(tripleDes.CreateDecryptor( _
            ).TransformFinalBlock(bytes, 0, bytes.Length))
    End Function

End Module
