Public Class LetzterString

    Public Shared Sub letztes(ByVal Input, ByVal Zeichen, ByRef output)
        ' ist Output="" kann der nachfolgende Algorithmus nicht verwendet werden..
        Dim Start As String
        Start = InStr(1, Input, Zeichen)
        If Start = "0" Then
            output = Input
            Exit Sub
        End If

        Dim laenge As Integer

        laenge = Len(Input)
        ' InStr is 1-based, so Start indexes just past the match: "ab:cd" with ":" gives "cd".
        output = Input.ToString.Substring(Start, (laenge - Start))

    End Sub
End Class
