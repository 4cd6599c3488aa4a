' Loads the invoice detail rows for the date chosen in DateTimePicker1 into the form's dataset,
' then refreshes ReportViewer1 to show them.
Imports System.Data.SqlClient

Public Class SALESREPORT

    Dim con As New SqlClient.SqlConnection(My.Settings.INVOICEConnectionString)
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim da As New SqlClient.SqlDataAdapter
        Dim cm As SqlClient.SqlCommand
        Dim stQue As String
        Dim st As String
        ' Only the date part is sent, as yyyy-MM-dd text, so the time of day is ignored.
        st = DateTimePicker1.Value.ToString("yyyy-MM-dd")
        stQue = "SELECT * FROM INVOICEDETAILS WHERE  INVOICEDATE=@INVOICEDATE"
        Try
            ' Fill adds rows, so clearing first keeps rows from an earlier date out of the report.
            INVOICEDataSet.Clear()
            con.Open()
            cm = New SqlClient.SqlCommand(stQue, con)
            cm.Parameters.AddWithValue("@INVOICEDATE", st)
            da.SelectCommand = cm
            da.Fill(Me.INVOICEDataSet.INVOICEDETAILS)


            cm.Dispose()
            da.Dispose()
            con.Close()
        Catch ex As Exception
            ' Closing here lets the next click open the shared connection again.
            con.Close()
            MessageBox.Show(ex.Message)
        End Try
        ' This runs after a failed query too.
        ReportViewer1.RefreshReport()

    End Sub

  
End Class
