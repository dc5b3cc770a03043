' Stand-in for the outside library RG.Functions: only the members the program calls.
Namespace RG.Functions

    ''' <summary>
    ''' Reversible cipher of texts, AES with a key of this stand-in's own; the result is Base64 text.
    ''' </summary>
    Public Class FCifrado
        Public Enum Formatos
            Texto
        End Enum

        Public Enum Encriptar
            Encriptar
            Desencriptar
        End Enum

        Private Shared ReadOnly Clave As New Security.Cryptography.Rfc2898DeriveBytes("RG.Functions.FCifrado", Text.Encoding.UTF8.GetBytes("SIO8-Sal"), 1000)
        Private Shared ReadOnly Llave As Byte() = Clave.GetBytes(32)
        Private Shared ReadOnly Vector As Byte() = Clave.GetBytes(16)

        Public Shared Function Encripcion(ByVal Texto As String, ByVal Formato As Formatos, ByVal Accion As Encriptar) As String
            Using aes As Security.Cryptography.Aes = Security.Cryptography.Aes.Create()
                If Accion = Encriptar.Encriptar Then
                    Dim datos As Byte() = Text.Encoding.UTF8.GetBytes(Texto)
                    Return Convert.ToBase64String(aes.CreateEncryptor(Llave, Vector).TransformFinalBlock(datos, 0, datos.Length))
                End If
                Dim cifrado As Byte() = Convert.FromBase64String(Texto)
                Return Text.Encoding.UTF8.GetString(aes.CreateDecryptor(Llave, Vector).TransformFinalBlock(cifrado, 0, cifrado.Length))
            End Using
        End Function
    End Class

    Public Class FGenerales
        ''' <summary>The image as PNG bytes.</summary>
        Public Shared Function Image2Bytes(ByVal Imagen As Image) As Byte()
            Using ms As New MemoryStream
                Imagen.Save(ms, Imaging.ImageFormat.Png)
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>The image that the bytes hold, copied so that it does not depend on the stream.</summary>
        Public Shared Function Bytes2Image(ByVal Datos As Byte()) As Image
            Using ms As New MemoryStream(Datos), img As Image = Image.FromStream(ms)
                Return New Bitmap(img)
            End Using
        End Function
    End Class
End Namespace
