''' <summary>
''' Builds one invoice in memory and writes it only on SAVE. NewBill empties the lines, reloads
''' customers and products, and proposes an invoice number one above the highest stored. ADD checks
''' stock against what the bill already holds, then appends a priced line, and ShowTotal sums every
''' line's NETAMOUNT. SAVE stamps the customer and date on each line, lowers QUANTITY in the shared
''' PRODUCTDETAILS table, writes products and then lines, and starts a new bill.
''' </summary>
Public Class BILL

    Private Sub BILL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NewBill()
    End Sub

    ' No lines, the next INVOICE NUMBER, today's date, and the customers and products as they are now.
    Private Sub NewBill()
        ' DataTable.Clear drops the rows without marking them deleted, so the next Update writes
        ' nothing of the previous bill.
        Me.INVOICEDataSet.INVOICEDETAILS.Clear()
        Try
            Me.CUSTOMERDETAILSTableAdapter.Fill(Me.INVOICEDataSet.CUSTOMERDETAILS)
            Me.PRODUCTDETAILSTableAdapter.Fill(Me.INVOICEDataSet.PRODUCTDETAILS)
            ' GetData reads every stored invoice line into a separate table, so lines on this form
            ' don't count. With no stored lines MAX gives DBNull and the number is 1; a highest of
            ' 41 gives 42.
            Dim highest As Object = Me.INVOICEDETAILSTableAdapter.GetData().Compute("MAX(INVOICENUMBER)", "")
            TextBox1.Text = If(IsDBNull(highest), 1, CInt(highest) + 1).ToString()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        DateTimePicker1.Value = Date.Today
        TextBox2.Clear()
        ShowTotal()
    End Sub

    Private Sub ShowTotal()
        TextBox3.Text = Me.INVOICEDataSet.INVOICEDETAILS.Sum(Function(line) line.NETAMOUNT).ToString("0.00")
    End Sub

    Private Function InStock(ByVal product As INVOICEDataSet.PRODUCTDETAILSRow) As Integer
        ' QUANTITY is kept as text, and SAVE writes it back with ToString. Val reads the leading
        ' number, so "12" gives 12, and a null gives 0.
        Return If(product.IsQUANTITYNull(), 0, CInt(Val(product.QUANTITY)))
    End Function

    ' ADD: one line of the picked product; its NETAMOUNT is quantity x PRICEPERUNIT, less DISCOUNT %
    ' of that, plus TAX % of what is left.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox2.SelectedValue Is Nothing Then
            MessageBox.Show("CHOOSE A PRODUCT")
            Return
        End If
        Dim product As INVOICEDataSet.PRODUCTDETAILSRow = Me.INVOICEDataSet.PRODUCTDETAILS.FindByPRODUCTID(CInt(ComboBox2.SelectedValue))
        ' Units of this product already on the unsaved bill count against stock. With 10 in stock
        ' and 6 on the bill, asking for 5 makes 11 > 10 and shows ONLY 4.
        Dim inBill As Integer = Me.INVOICEDataSet.INVOICEDETAILS.Where(Function(line) line.PRODUCTID = product.PRODUCTID).Sum(Function(line) line.STOCKOUTQTY)
        Dim quantity As Integer
        If Not Integer.TryParse(TextBox2.Text, quantity) OrElse quantity <= 0 Then
            MessageBox.Show("ENTER A WHOLE NUMBER ABOVE 0 AS QUANTITY")
        ElseIf quantity + inBill > InStock(product) Then
            MessageBox.Show("ONLY " & (InStock(product) - inBill) & " OF " & product.PRODUCTNAME & " IN STOCK")
        Else
            ' Example: 3 at 100.00 with DISCOUNT 10 and TAX 5 gives gross 300, 270 after discount,
            ' and NETAMOUNT 283.50.
            Dim gross As Decimal = quantity * product.PRICEPERUNIT
            Dim discounted As Decimal = gross - gross * product.DISCOUNT / 100
            ' CUSTOMERID goes in as 0 and, like the date, is set from the form at SAVE.
            Me.INVOICEDataSet.INVOICEDETAILS.AddINVOICEDETAILSRow(CInt(TextBox1.Text), DateTimePicker1.Value.Date, 0, product.PRODUCTID, quantity,
                                                                  product.TAX, product.DISCOUNT, discounted + discounted * product.TAX / 100)
            TextBox2.Clear()
            ShowTotal()
        End If
    End Sub

    ' SAVE: lowers the stock of each product sold, then writes the lines under this invoice.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.INVOICEDataSet.INVOICEDETAILS.Count = 0 Then
            MessageBox.Show("ADD A PRODUCT TO THE BILL")
        ElseIf ComboBox1.SelectedValue Is Nothing Then
            MessageBox.Show("CHOOSE A CUSTOMER")
        Else
            Try
                For Each line As INVOICEDataSet.INVOICEDETAILSRow In Me.INVOICEDataSet.INVOICEDETAILS
                    line.INVOICEDATE = DateTimePicker1.Value.Date
                    line.CUSTOMERID = CInt(ComboBox1.SelectedValue)
                    Dim product As INVOICEDataSet.PRODUCTDETAILSRow = Me.INVOICEDataSet.PRODUCTDETAILS.FindByPRODUCTID(line.PRODUCTID)
                    ' InStock reads the value already lowered by an earlier line, so two lines of
                    ' one product subtract in turn. With 10 in stock and lines of 4 and 3,
                    ' QUANTITY becomes "6" and then "3".
                    product.QUANTITY = (InStock(product) - line.STOCKOUTQTY).ToString()
                Next
                Me.PRODUCTDETAILSTableAdapter.Update(Me.INVOICEDataSet.PRODUCTDETAILS)
                Me.INVOICEDETAILSTableAdapter.Update(Me.INVOICEDataSet.INVOICEDETAILS)
                MessageBox.Show("BILL SAVED")
                NewBill()
            Catch ex As Exception
                ' Product changes not yet accepted go back to their loaded quantities, while the
                ' bill lines stay in the table.
                Me.INVOICEDataSet.PRODUCTDETAILS.RejectChanges()
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
