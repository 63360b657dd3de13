Imports System.Security.Cryptography
Public Class keyval

    Public Shared Function CreateKeys(ByVal containerName As String) As String

        ' Create the CspParameters object and set the key container
        ' name used to store the RSA key pair.
        Dim cspParams As CspParameters = New CspParameters()
        ' An existing container with this name is loaded, not replaced, so repeated calls return
        ' the same public key.
        cspParams.KeyContainerName = containerName

        ' Create a new RSA key and save it in the container.
        Dim rsaKey As RSACryptoServiceProvider = _
            New RSACryptoServiceProvider(cspParams)

        Return rsaKey.ToXmlString(False)
    End Function


    Public Shared Function Encrypt(ByVal str As String, ByVal publicKey As String) As String

        Dim rsaKey As RSACryptoServiceProvider = _
            New RSACryptoServiceProvider()
        rsaKey.FromXmlString(publicKey)

        Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(str)
        ' False means PKCS#1 v1.5 padding, which allows at most key bytes minus 11, e.g. 117 bytes
        ' for a 1024-bit key; longer input throws.
        Dim encryptdata As Byte() = rsaKey.Encrypt(data, False)

        Return Convert.ToBase64String(encryptdata)
    End Function


    Public Shared Function Decrypt(ByVal str As String, containerName As String) As String
        Dim cspParams As CspParameters = New CspParameters()
        cspParams.KeyContainerName = containerName

        ' Load the RSA key stored in the container.
        Dim rsaKey As RSACryptoServiceProvider = _
            New RSACryptoServiceProvider(cspParams)


        Dim data As Byte() = Convert.FromBase64String(str)
        ' Padding must match Encrypt's False.
        Dim decryptdata As Byte() = rsaKey.Decrypt(data, False)

        Return System.Text.Encoding.UTF8.GetString(decryptdata)
    End Function
End Class
