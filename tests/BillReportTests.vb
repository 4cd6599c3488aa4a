Imports INVOICE.INVOICEDataSetTableAdapters

Public Class BillReportTests

    ''' <summary>
    ''' Types the number into the report's box, presses Button1 and returns each listed line as
    ''' "invoice:product" in grid order, so one assertion checks both which lines appear and their
    ''' order.
    ''' </summary>
    Private Shared Function Shown(report As INVOICE.BILLREPORT, number As String) As String()
        OnUi(Sub() report.TextBox1.Text = number)
        Click(report.Button1)
        Return ReportLines(report.ReportViewer1).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("INVOICENUMBER")) & ":" & CStr(r("PRODUCTID"))).ToArray()
    End Function

    <Fact>
    Public Sub ShowListsJustTheLinesOfTheInvoiceTyped()
        Dim main As INVOICE.MDIParent1 = Start()
        Dim invoices As New INVOICEDETAILSTableAdapter()
        ' One past the highest stored invoice number, or 1 on an empty table, so the three lines
        ' inserted below are the only ones under number and number + 1.
        Dim number As Integer = invoices.GetData().Select(Function(r) r.INVOICENUMBER).DefaultIfEmpty(0).Max() + 1
        invoices.Insert(number, Date.Today, 1, 1, 2, 5, 10, 189D)
        invoices.Insert(number, Date.Today, 1, 2, 1, 0, 0, 40D)
        invoices.Insert(number + 1, Date.Today, 1, 3, 1, 0, 0, 40D)
        Dim report As INVOICE.BILLREPORT = Open(Of INVOICE.BILLREPORT)(main.REPORTToolStripMenuItem)
        Assert.Equal({number & ":1", number & ":2"}, Shown(report, number.ToString()))
        Assert.Equal({(number + 1) & ":3"}, Shown(report, (number + 1).ToString()))
        ' number + 2 was never inserted, so the list must come back empty rather than keep the
        ' previous result.
        Assert.Empty(Shown(report, (number + 2).ToString()))
        Shown(report, "TWO")
        Assert.Equal("ENTER A WHOLE NUMBER AS INVOICE NUMBER", Message())
        Close(report)
    End Sub
End Class
