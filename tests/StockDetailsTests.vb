''' <summary>
''' Adds a product with quantity 8 and opens the stock screen, checking its seven column headers in
''' order. It sets that product's QUANTITY cell (index 5) to 50, presses Button1, and expects the
''' save message and 50 stored, compared after Trim.
''' </summary>
Public Class StockDetailsTests

    <Fact>
    Public Sub AQuantityChangedInTheGridIsSaved()
        Dim main As INVOICE.MDIParent1 = Start()
        Dim id As Integer = NewProduct("INK", 40D, 0, 0, 8)
        Dim form As INVOICE.STOCKDETAILS = Open(Of INVOICE.STOCKDETAILS)(main.STOCKDETAILSToolStripMenuItem)
        Assert.Equal({"PRODUCT ID", "PRODUCT NAME", "CATEGORY", "SUBCATEGORY", "PRICE PER UNIT", "QUANTITY", "REORDER POINT"},
                     OnUi(Function() form.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).ToArray()))
        OnUi(Sub()
                 Dim row As DataGridViewRow = form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = id)
                 row.Cells(5).Value = "50"
             End Sub)
        Click(form.Button1)
        Assert.Equal("STOCK SAVED", Message())
        Assert.Equal("50", Product(id).QUANTITY.Trim())
        Close(form)
    End Sub
End Class
