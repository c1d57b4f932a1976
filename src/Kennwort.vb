''' <summary>
''' The protection password in the settings: a password that the config sets is kept as a salted
''' hash (PBKDF2); the default, and a password saved before it, stand as they are and are compared
''' as they are.
''' </summary>
Friend Module Kennwort

    Private Const Kennung As String = "pbkdf2:"
    Private Const Runden As Integer = 10000 ' iterations of the derivation
    Private Const Laenge As Integer = 32 ' bytes of the stored hash

    Friend Function Verschluesselt(ByVal passwort As String) As String
        Using ableitung As New Security.Cryptography.Rfc2898DeriveBytes(passwort, 16, Runden, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Kennung & Convert.ToBase64String(ableitung.Salt) & ":" & Convert.ToBase64String(ableitung.GetBytes(Laenge))
        End Using
    End Function

    Friend Function Passt(ByVal eingabe As String) As Boolean
        Dim gespeichert As String = My.Settings.ndpassword
        If Not gespeichert.StartsWith(Kennung) Then Return eingabe = gespeichert
        Dim teile() As String = gespeichert.Split(":"c)
        Using ableitung As New Security.Cryptography.Rfc2898DeriveBytes(eingabe, Convert.FromBase64String(teile(1)), Runden, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(ableitung.GetBytes(Laenge)) = teile(2)
        End Using
    End Function

End Module
