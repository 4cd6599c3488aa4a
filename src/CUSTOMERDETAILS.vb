Public Class CUSTOMERDETAILS

    Public PASSFLAG As Integer

End Class
