Imports INVOICE.INVOICEDataSetTableAdapters

Public Class CustomerDetailsTests

    Private Shared Function Customers() As INVOICE.INVOICEDataSet.CUSTOMERDETAILSDataTable
        Return New CUSTOMERDETAILSTableAdapter().GetData()
    End Function

    <Fact>
    Public Sub NewCustomerSavesTheNextIdWithDeleteStatusZero()
        Dim main As INVOICE.MDIParent1 = Start()
        ' One past the highest stored CUSTOMERID, or 1 on an empty table; the form must offer this
        ' id before anything is typed.
        Dim id As Integer = Customers().Select(Function(r) r.CUSTOMERID).DefaultIfEmpty(0).Max() + 1
        Dim form As INVOICE.CUSTOMERDETAILS = Open(Of INVOICE.CUSTOMERDETAILS)(main.NEWCUSTOMERToolStripMenuItem)
        Assert.Equal(id.ToString(), form.TextBox1.Text)
        OnUi(Sub()
                 form.TextBox2.Text = "ASHA RAO"
                 form.TextBox3.Text = "9876543210"
             End Sub)
        Click(form.Button1)
        Assert.Equal("CUSTOMER SAVED", Message())
        Dim saved As INVOICE.INVOICEDataSet.CUSTOMERDETAILSRow = Customers().FindByCUSTOMERID(id)
        ' CONTACTNUMBER and DELETESTATUS are compared as text so that all three fields fit one
        ' assertion; a new customer starts with delete status 0.
        Assert.Equal({"ASHA RAO", "9876543210", "0"}, {saved.CUSTOMERNAME, saved.CONTACTNUMBER.ToString(), saved.DELETESTATUS.ToString()})
        ' After a save, the form offers the following id.
        Assert.Equal((id + 1).ToString(), form.TextBox1.Text)
        Close(form)
    End Sub

    <Fact>
    Public Sub NewCustomerWithoutANameIsToldSoAndNothingIsSaved()
        Dim form As INVOICE.CUSTOMERDETAILS = Open(Of INVOICE.CUSTOMERDETAILS)(Start().NEWCUSTOMERToolStripMenuItem)
        OnUi(Sub() form.TextBox3.Text = "12345")
        Click(form.Button1)
        Assert.Equal("ENTER THE CUSTOMER NAME", Message())
        ' The id the form offered must still be absent, since the save was refused.
        Assert.Null(Customers().FindByCUSTOMERID(CInt(form.TextBox1.Text)))
        Close(form)
    End Sub

    <Fact>
    Public Sub ExistingCustomerIsUpdatedThenDeletedOutOfTheList()
        Dim main As INVOICE.MDIParent1 = Start()
        Dim id As Integer = NewCustomer("RAVI")
        Dim form As INVOICE.CUSTOMERDETAILS = Open(Of INVOICE.CUSTOMERDETAILS)(main.EXISTINGCUSTOMERToolStripMenuItem)
        ' Choosing the customer fills the id, name and contact boxes; 12345 is the contact number
        ' that NewCustomer writes.
        OnUi(Sub() form.ComboBox1.SelectedValue = id)
        Assert.Equal({id.ToString(), "RAVI", "12345"}, {form.TextBox1.Text, form.TextBox2.Text, form.TextBox3.Text})
        OnUi(Sub() form.TextBox2.Text = "RAVI KUMAR")
        Click(form.Button2)
        Assert.Equal("CUSTOMER UPDATED", Message())
        Assert.Equal("RAVI KUMAR", Customers().FindByCUSTOMERID(id).CUSTOMERNAME)
        Click(form.Button3)
        Assert.Equal("CUSTOMER DELETED", Message())
        ' Deleting only sets DELETESTATUS to 1, so the row can still be found by id, yet the
        ' form's binding source no longer lists it.
        Assert.Equal(1, Customers().FindByCUSTOMERID(id).DELETESTATUS)
        Assert.DoesNotContain(id, OnUi(Function() form.CUSTOMERDETAILSBindingSource.Cast(Of DataRowView)().Select(Function(r) CInt(r("CUSTOMERID"))).ToList()))
        Close(form)
    End Sub
End Class
