Imports System.Data.SqlClient

Public Class BILLREPORT

    ' SHOW: the lines of the invoice whose number is typed in.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim number As Integer
        If Not Integer.TryParse(TextBox1.Text, number) Then
            MessageBox.Show("ENTER A WHOLE NUMBER AS INVOICE NUMBER")
            Return
        End If
        Try
            ' Emptying the dataset first means an invoice number with no stored lines shows an
            ' empty report rather than the previous one.
            INVOICEDataSet.Clear()
            ' The number goes in as a parameter. RefreshReport below runs even when the query
            ' fails, showing whatever rows the cleared table holds.
            Using con As New SqlConnection(My.Settings.INVOICEConnectionString), da As New SqlDataAdapter("SELECT * FROM INVOICEDETAILS WHERE INVOICENUMBER=@INVOICENUMBER", con)
                da.SelectCommand.Parameters.AddWithValue("@INVOICENUMBER", number)
                da.Fill(Me.INVOICEDataSet.INVOICEDETAILS)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ReportViewer1.RefreshReport()
    End Sub
End Class
