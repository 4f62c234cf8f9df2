Partial Class dsAusbildung
Partial Public Class KurseDataTable

End Class

End Class
