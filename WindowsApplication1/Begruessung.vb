''' <summary>
''' Holds a publicly changeable start and end date that default to a wide fixed range.
''' </summary>
Public Class Begruessung
    Public anfang As Date = #1/1/1920#
    Public ende As Date = #12/31/2050#

End Class
