Public Class MainTop

End Class
