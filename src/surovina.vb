Public Class surovina

End Class
