Public Class Begruessung
    ''' <summary>
    ''' These strings are converted to Date using the current culture's format.
    ''' </summary>
    Public anfang As Date = "01.01.1920"
    Public ende As Date = "31.12.2050"

End Class
