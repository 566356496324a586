Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Module Module1
    Public Function ExtractNumbers(ByVal expr As String) As String
        ' Decimal points are dropped too: "12.50" gives "1250".
        Return String.Join(Nothing, Regex.Split(expr, "[^\d]"))
    End Function
    Public Function IsNonNumeric(ByVal cont As Object, ByVal e As KeyPressEventArgs) As Boolean
        Dim bNonNumericEntered As Boolean

        ' Appended "0" lets partial entries like "-" or "." still count as numeric.
        If Not IsNumeric(CType(cont, Control).Text + e.KeyChar + "0") Then
            If e.KeyChar <> ChrW(Keys.Back) Then
                bNonNumericEntered = True
            End If
        End If

        Return bNonNumericEntered
    End Function


End Module
