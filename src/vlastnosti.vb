Public Class vlastnosti

End Class
