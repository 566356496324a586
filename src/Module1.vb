' Module-level helpers for digit filtering, numeric keystroke checks, and salting and verifying
' passwords stored as "salt:hash".
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Module Module1
    Public Function ExtractNumbers(ByVal expr As String) As String
        ' Splits at every non-digit character and joins the pieces with no separator, so "a1-23"
        ' gives "1", "23" joined as "123"; input with no digits returns an empty string.
        Return String.Join(Nothing, Regex.Split(expr, "[^\d]"))
    End Function
    Public Function IsNonNumeric(ByVal cont As Object, ByVal e As KeyPressEventArgs) As Boolean
        Dim bNonNumericEntered As Boolean

        ' Appending "0" lets partial entries pass, e.g. "12" plus "." tests "12.0", and "-" tests
        ' "-0".
        If Not IsNumeric(CType(cont, Control).Text + e.KeyChar + "0") Then
            If e.KeyChar <> ChrW(Keys.Back) Then
                bNonNumericEntered = True
            End If
        End If

        Return bNonNumericEntered
    End Function
    ''' <summary>
    ''' What TBLUSERMST.PWDSALT holds for a password: a random salt and the PBKDF2-SHA256 hash of
    ''' the password with it, in Base64 as "salt:hash". PasswordMatches checks a typed password.
    ''' </summary>
    Public Function SaltPassword(ByVal password As String) As String
        Dim salt(15) As Byte
        Using rng As New Security.Cryptography.RNGCryptoServiceProvider
            rng.GetBytes(salt)
        End Using
        Return Convert.ToBase64String(salt) & ":" & PasswordHash(password, salt)
    End Function
    Public Function PasswordMatches(ByVal password As String, ByVal pwdsalt As String) As Boolean
        Dim parts() As String = pwdsalt.Split(":"c)
        ' A value without exactly one colon returns False, but a malformed salt part makes
        ' FromBase64String throw.
        Return parts.Length = 2 AndAlso PasswordHash(password, Convert.FromBase64String(parts(0))) = parts(1)
    End Function
    Private Function PasswordHash(ByVal password As String, ByVal salt() As Byte) As String
        ' Iteration count, algorithm and 32-byte length must stay fixed, or stored hashes stop
        ' matching.
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(password, salt, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function


End Module
