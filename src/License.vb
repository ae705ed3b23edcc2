Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' The license is the file license.bin in the program folder. It holds the vendor's RSA
''' signature over the product ID and e-mail, checked here against the vendor's public key. The
''' private key that makes a license is not part of this program.
''' </summary>
Public Class License
    Private Const PublicKey As String = "<RSAKeyValue><Modulus>0cZAhqs7vQQSYCalycnVUbfgzgkbmduhqCOO9t08arwg4ndUn0e05Y+xNjO1eiSm4jJ7x9nEEvThvtM9V0vSnD8ap4uOHXm6Tih6WQXzOI+yTcI2S357hcbE+3+Vb+6gi5JsdZB5nBJBPFOMQYRsuKf3LSDSVQN5UR440igZ4ipJmy7H0QQ4FIMsrwMA4nHR/zWuAQi2L+l3mi4t6QdyPDQnKT3P4ilfvKEucbhGHHUWA/gaYT6YGNoa7hEmWvN5arGSDnyDfIKsALZXBzxuJvmmB1zYXK9/E5OWRqS5qGuXSwgcnmO7ZHX8Puo6cj9iJ7hPXDcfYdCo07qOxQflfw==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
    Private myFolder As String
    Private myValid As Boolean

    ''' <summary>
    ''' Folder ends with a backslash, as Form1 and EyoreSplash build it.
    ''' </summary>
    Public Sub New(ByVal Folder As String, ByVal ProductID As String, ByVal Email As String)
        myFolder = Folder
        ValidateLicense(ProductID, Email)
    End Sub

    Public ReadOnly Property Valid() As Boolean
        Get
            Return myValid
        End Get
    End Property

    ''' <summary>
    ''' Reads license.bin again and checks its signature over "ProductID|Email". A missing file or
    ''' a signature that does not fit leaves the license invalid.
    ''' </summary>
    Public Sub ValidateLicense(ByVal ProductID As String, ByVal Email As String)
        myValid = False
        If Not File.Exists(myFolder + "license.bin") Then Exit Sub
        Using rsa As New RSACryptoServiceProvider()
            rsa.FromXmlString(PublicKey)
            myValid = rsa.VerifyData(Encoding.UTF8.GetBytes(ProductID & "|" & Email), "SHA256", File.ReadAllBytes(myFolder + "license.bin"))
        End Using
    End Sub
End Class
