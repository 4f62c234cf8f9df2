''' <summary>
''' Returns how many characters follow the last space in the text, or zero without one.
''' </summary>
Public Class Leerstelle

    Public Shared Function letzteLeerstelle(ByVal Zeilentext) As Object
        For i = 0 To Len(Zeilentext) - 1
            If Zeilentext.substring(Len(Zeilentext) - i - 1, 1) = " " Then Return i
        Next
        Return 0
    End Function

End Class
