Imports System.Security.Cryptography
Imports System.Text

Namespace Encryption

    ''' <summary>
    ''' Bytes to encrypt or decrypt, made from text (UTF-8) or from a hex string.
    ''' </summary>
    Public Class Data
        Private Bytes As Byte() = New Byte() {}

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            Bytes = Encoding.UTF8.GetBytes(text)
        End Sub

        Friend Sub New(ByVal bytes As Byte())
            Me.Bytes = bytes
        End Sub

        Friend ReadOnly Property Value() As Byte()
            Get
                Return Bytes
            End Get
        End Property

        ''' <summary>
        ''' Two hex digits a byte. Setting an odd number of digits or a non-hex digit throws.
        ''' </summary>
        Public Property Hex() As String
            Get
                Return ToHex()
            End Get
            Set(ByVal value As String)
                If value.Length Mod 2 <> 0 Then Throw New FormatException("Odd number of hex digits")
                Dim res(value.Length \ 2 - 1) As Byte
                For i As Integer = 0 To res.Length - 1
                    res(i) = Convert.ToByte(value.Substring(i * 2, 2), 16)
                Next
                Bytes = res
            End Set
        End Property

        Public Function ToHex() As String
            Return BitConverter.ToString(Bytes).Replace("-", "")
        End Function

        Public ReadOnly Property Text() As String
            Get
                Return Encoding.UTF8.GetString(Bytes)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Symmetric encryption with the framework's algorithms. The key, and the initialization vector
    ''' when deriveIV is set (otherwise zero), are derived from the key Data's bytes, so the same key
    ''' gives the same result on every run.
    ''' </summary>
    Public Class Symmetric
        Public Enum Provider
            Rijndael
        End Enum

        Private ReadOnly DeriveIV As Boolean

        Public Sub New(ByVal provider As Provider, ByVal deriveIV As Boolean)
            Me.DeriveIV = deriveIV
        End Sub

        Private Function Algorithm(ByVal key As Data) As SymmetricAlgorithm
            Dim alg As SymmetricAlgorithm = New RijndaelManaged
            Using sha As SHA256 = SHA256.Create()
                alg.Key = sha.ComputeHash(key.Value)
            End Using
            Dim iv(15) As Byte
            If DeriveIV Then
                Using md5 As MD5 = MD5.Create()
                    iv = md5.ComputeHash(key.Value)
                End Using
            End If
            alg.IV = iv
            Return alg
        End Function

        Public Function Encrypt(ByVal data As Data, ByVal key As Data) As Data
            Using alg As SymmetricAlgorithm = Algorithm(key), enc As ICryptoTransform = alg.CreateEncryptor()
                Return New Data(enc.TransformFinalBlock(data.Value, 0, data.Value.Length))
            End Using
        End Function

        ''' <summary>
        ''' Throws CryptographicException when the data was not made with this key.
        ''' </summary>
        Public Function Decrypt(ByVal data As Data, ByVal key As Data) As Data
            Using alg As SymmetricAlgorithm = Algorithm(key), dec As ICryptoTransform = alg.CreateDecryptor()
                Return New Data(dec.TransformFinalBlock(data.Value, 0, data.Value.Length))
            End Using
        End Function
    End Class

End Namespace
