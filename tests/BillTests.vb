Imports INVOICE.INVOICEDataSetTableAdapters

Public Class BillTests

    ''' <summary>
    ''' Picks the product in ComboBox2, types the quantity and presses Button1; the quantity stays
    ''' text so that entries such as "0" can be tried.
    ''' </summary>
    Private Shared Sub AddLine(bill As INVOICE.BILL, product As Integer, quantity As String)
        OnUi(Sub()
                 bill.ComboBox2.SelectedValue = product
                 bill.TextBox2.Text = quantity
             End Sub)
        Click(bill.Button1)
    End Sub

    <Fact>
    Public Sub SaveWritesEveryLineUnderOneNumberAndLowersTheStock()
        Dim customer As Integer = NewCustomer("MEERA")
        Dim pen As Integer = NewProduct("PEN", 100D, 10, 5, 7)
        Dim ink As Integer = NewProduct("INK", 40D, 0, 0, 9)
        Dim bill As INVOICE.BILL = Open(Of INVOICE.BILL)(Start().BILLToolStripMenuItem)
        ' The form offers the next invoice number in TextBox1, and the saved lines are looked up
        ' by that number afterwards.
        Dim number As Integer = CInt(bill.TextBox1.Text)
        OnUi(Sub() bill.ComboBox1.SelectedValue = customer)
        AddLine(bill, pen, "2")
        AddLine(bill, ink, "3")
        Click(bill.Button2)
        Assert.Equal("BILL SAVED", Message())
        Dim lines = New INVOICEDETAILSTableAdapter().GetData().Where(Function(r) r.INVOICENUMBER = number).OrderBy(Function(r) r.PRODUCTID).ToList()
        ' Pen: 2 × 100 = 200, less 10% discount gives 180, plus 5% tax gives 189. Ink has no
        ' discount or tax, so 3 × 40 = 120. Both lines carry the chosen customer and today's date.
        Assert.Equal({String.Join(" ", customer, pen, 2, 5, 10, 189D, Date.Today), String.Join(" ", customer, ink, 3, 0, 0, 120D, Date.Today)},
                     lines.Select(Function(r) String.Join(" ", r.CUSTOMERID, r.PRODUCTID, r.STOCKOUTQTY, r.TAX, r.DISCOUNT, r.NETAMOUNT, r.INVOICEDATE)).ToArray())
        ' Stock drops by the billed quantity: 7 − 2 = 5 and 9 − 3 = 6. QUANTITY is text, so it is
        ' compared after Trim.
        Assert.Equal({"5", "6"}, {Product(pen).QUANTITY.Trim(), Product(ink).QUANTITY.Trim()})
        ' After a save, the form moves on to the next number and resets the total to 0.00.
        Assert.Equal({(number + 1).ToString(), "0.00"}, {bill.TextBox1.Text, bill.TextBox3.Text})
        Close(bill)
    End Sub

    <Fact>
    Public Sub NetAmountTakesTheDiscountOffThenAddsTheTax()
        Dim pen As Integer = NewProduct("PEN", 100D, 10, 5, 7)
        Dim bill As INVOICE.BILL = Open(Of INVOICE.BILL)(Start().BILLToolStripMenuItem)
        AddLine(bill, pen, "2")
        ' Cells(4) of the first row holds the line's net amount, and TextBox3 shows the same total
        ' formatted with two decimals.
        Assert.Equal(189D, OnUi(Function() CDec(bill.DataGridView1.Rows(0).Cells(4).Value)))
        Assert.Equal("189.00", bill.TextBox3.Text)
        Close(bill)
    End Sub

    <Fact>
    Public Sub WhatCannotBeBilledIsToldAndNothingIsAddedOrSaved()
        Dim pen As Integer = NewProduct("PEN", 100D, 10, 5, 3)
        Dim bill As INVOICE.BILL = Open(Of INVOICE.BILL)(Start().BILLToolStripMenuItem)
        AddLine(bill, pen, "4")
        Assert.Equal("ONLY 3 OF PEN IN STOCK", Message())
        AddLine(bill, pen, "0")
        Assert.Equal("ENTER A WHOLE NUMBER ABOVE 0 AS QUANTITY", Message())
        Click(bill.Button2)
        Assert.Equal("ADD A PRODUCT TO THE BILL", Message())
        AddLine(bill, pen, "3")
        ' The first add of 3 used all 3 in stock. The check counts what is already on the bill, so
        ' adding 1 more reports 0 left and the grid keeps a single row.
        AddLine(bill, pen, "1")
        Assert.Equal("ONLY 0 OF PEN IN STOCK", Message())
        Assert.Equal(1, OnUi(Function() bill.DataGridView1.Rows.Count))
        Close(bill)
    End Sub
End Class
