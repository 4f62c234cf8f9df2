Public Class LetzterString

    Public Shared Sub letztes(ByVal Input, ByVal Zeichen, ByRef output)
        ' ist Output="" kann der nachfolgende Algorithmus nicht verwendet werden..
        Dim Start As String
        Start = InStrRev(Input, Zeichen)
        If Start = "0" Then
            output = Input
            Exit Sub
        End If

        Dim laenge As Integer

        laenge = Len(Input)
        ' InStrRev is 1-based, so Start indexes just past the last match: "a:b:c" with ":" gives "c".
        output = Input.ToString.Substring(Start, (laenge - Start))

    End Sub
End Class
