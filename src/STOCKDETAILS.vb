''' <summary>
''' Shows PRODUCTDETAILS in a grid for editing and writes every changed row back on SAVE.
''' </summary>
Public Class STOCKDETAILS

    Private Sub STOCKDETAILS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.PRODUCTDETAILSTableAdapter.Fill(Me.INVOICEDataSet.PRODUCTDETAILS)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ' Writes the QUANTITY and REORDER POINT changed in the grid.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Commits the cell being edited and then the current row; otherwise the last typed
            ' value is not in the table when Update runs.
            Me.DataGridView1.EndEdit()
            Me.PRODUCTDETAILSBindingSource.EndEdit()
            Me.PRODUCTDETAILSTableAdapter.Update(Me.INVOICEDataSet.PRODUCTDETAILS)
            MessageBox.Show("STOCK SAVED")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
