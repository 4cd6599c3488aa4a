Imports System.Data
Imports System.Data.SqlClient
Imports System.Reflection
Imports INVOICE.INVOICEDataSetTableAdapters

Public Class SalesReportTests

    <Fact>
    Public Sub ShowListsTheInvoiceLinesOfTheChosenDateOnceEach()
        Dim main As INVOICE.MDIParent1 = Start()
        ' A random day within roughly a century from a fixed start, so lines from earlier runs are
        ' unlikely to fall on it.
        Dim day As Date = New Date(1950, 1, 1).AddDays(New Random().Next(36000))
        Dim invoices As New INVOICEDETAILSTableAdapter()
        Dim number As Integer = invoices.GetData().Select(Function(r) r.INVOICENUMBER).DefaultIfEmpty(0).Max() + 1
        invoices.Insert(number, day, 1, 1, 2, 5, 10, 189D)
        ' The second line falls on the next day and must not be listed.
        invoices.Insert(number + 1, day.AddDays(1), 1, 1, 1, 5, 10, 95D)
        Dim report As INVOICE.SALESREPORT = Open(Of INVOICE.SALESREPORT)(main.SALESREPORTToolStripMenuItem)
        OnUi(Sub() report.DateTimePicker1.Value = day)
        Click(report.Button1)
        ' Showing twice must not duplicate lines, because exactly one row is expected below.
        Click(report.Button1)
        Assert.True(NoMessage())
        Dim lines As DataTable = ReportLines(report.ReportViewer1)
        Assert.Equal({number}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("INVOICENUMBER"))).ToArray())
        Assert.Equal(189D, CDec(lines.Rows(0)("NETAMOUNT")))
        Close(report)
    End Sub

    <Fact>
    Public Sub ShowWithTheServerAwayTellsTheErrorAndTheFormStaysUsable()
        Dim report As INVOICE.SALESREPORT = Open(Of INVOICE.SALESREPORT)(Start().SALESREPORTToolStripMenuItem)
        ' Reads the form's private SqlConnection by reflection so that its connection string can
        ' point where no server answers and be restored afterwards.
        Dim con As SqlConnection = CType(GetType(INVOICE.SALESREPORT).GetField("con", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(report), SqlConnection)
        Dim setting As String = con.ConnectionString
        con.ConnectionString = "Data Source=127.0.0.1,1;User ID=invoice;Password=invoice;Connect Timeout=3"
        Click(report.Button1)
        ' Only checks that some error text is shown, not its wording.
        Assert.NotEqual("", Message())
        con.ConnectionString = setting
        Click(report.Button1)
        ' With the setting restored, the same form shows again without an error and lists a data
        ' table.
        Assert.True(NoMessage())
        Assert.NotNull(ReportLines(report.ReportViewer1))
        Close(report)
    End Sub
End Class
