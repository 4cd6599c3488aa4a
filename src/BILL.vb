Public Class BILL

End Class
