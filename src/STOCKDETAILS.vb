Public Class STOCKDETAILS

End Class
