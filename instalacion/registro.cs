// Escribe en el registro de Mono los valores que leen los Leer_Registro de ambas partes, con
// Usuario y Contraseña cifrados como lo hace Encriptar (3DES, la misma clave y el mismo IV), e
// imprime cifrados los dos valores de la licencia de prueba: una clave que no es el código de
// bloqueo y la fecha de fin de prueba. Se ejecuta con csharp desde configurar.sh.
using System.Security.Cryptography;
using System.Text;
var clave = @"HKEY_LOCAL_MACHINE\SOFTWARE\Brinovo\MELROLIX";
Func<string, string> Encriptar = (texto) => {
    var des = new TripleDESCryptoServiceProvider();
    des.Key = Convert.FromBase64String("nUV3F5VShKpbS8tUCTw/f9oXOYoLCURR");
    des.IV = Encoding.ASCII.GetBytes("NCC-1701");
    var datos = Encoding.UTF8.GetBytes(texto);
    return Convert.ToBase64String(des.CreateEncryptor().TransformFinalBlock(datos, 0, datos.Length));
};
var env = Environment.GetEnvironmentVariables();
Microsoft.Win32.Registry.SetValue(clave, "Servidor", (string)env["FB_SERVIDOR"]);
Microsoft.Win32.Registry.SetValue(clave, "BaseDatos", (string)env["FB_BASEDATOS"]);
Microsoft.Win32.Registry.SetValue(clave, "Usuario", Encriptar((string)env["FB_USUARIO"]));
Microsoft.Win32.Registry.SetValue(clave, "Contraseña", Encriptar((string)env["FB_CLAVE"]));
Console.WriteLine(Encriptar("SIN ACTIVAR"));
Console.WriteLine(Encriptar(DateTime.Today.ToString("yyyy-MM-dd")));
