Public Class BILLREPORT

End Class
