Module avf

    ''' <summary>
    ''' The short form of a path shown to the user: its last part, the file or folder name, e.g.
    ''' "a.txt" for C:\Docs\a.txt. Both "\" and "/" separate the parts.
    ''' </summary>
    Public Function GetShortPath(ByVal Path As String) As String
        Dim Parts() As String = Path.TrimEnd("\"c, "/"c).Split("\"c, "/"c)
        Return Parts(Parts.Length - 1)
    End Function

    ''' <summary>
    ''' A new random password of Length characters: letters and digits, and with Symbols also
    ''' punctuation.
    ''' </summary>
    Public Function Gen_Psw(ByVal Length As Integer, ByVal Symbols As Boolean) As String
        Dim Chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"
        If Symbols Then Chars &= "!#$%&()*+-./:;<=>?@[]^_{|}~"
        Dim RandomBytes(Length - 1) As Byte
        Dim Psw As New System.Text.StringBuilder

        Using Rng As New System.Security.Cryptography.RNGCryptoServiceProvider
            Rng.GetBytes(RandomBytes)
        End Using
        For Each RandomByte As Byte In RandomBytes
            Psw.Append(Chars(RandomByte Mod Chars.Length))
        Next
        Return Psw.ToString
    End Function

End Module
