''' <summary>
''' Applies ROT13 to a string, shifting each ASCII letter 13 places within its own case and copying
''' every other character unchanged.
''' </summary>
Public Class Rot13Helper
    Public Shared Function Transform(ByVal text As String, ByVal key As String) As String

        Dim result As String = ""
Dim i As Integer = 0
Dim k As Char
    While i <= (text.Length - 1)
        k = text(i)
        Dim b As Integer = AscW(k)
        Dim c As Integer = b + 13
        If b <= 90 AndAlso b >= 65 Then
            ' Wraps past Z: for Z (90), c is 103, so 64 + 13 gives 77, which is M.
            If c > 90 Then
                result += ChrW(64 + (c - 90))
            Else
                result += ChrW(c)
            End If
        ElseIf b <= 122 AndAlso b >= 97 Then
            If c > 122 Then
                result += ChrW(96 + (c - 122))
            Else
                result += ChrW(c)
            End If
        Else
            ' Digits, punctuation and non-ASCII letters pass through as they are.
            result += k
        End If
        i += 1
    End While
        Return result
     End Function
End Class
