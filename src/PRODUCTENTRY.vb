Public Class PRODUCTENTRY

End Class
