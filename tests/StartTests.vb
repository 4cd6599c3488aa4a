Public Class StartTests

    <Fact>
    Public Sub TheProgramOpensTheMainWindowWithItsMenuAndPicture()
        Dim main As INVOICE.MDIParent1 = Start()
        Assert.Same(main, OnUi(Function() INVOICE.My.Application.ApplicationContext.MainForm))
        Assert.Equal("INVOICE SYSTEM", main.Text)
        Assert.Equal({"CUSTOMER DETAILS", "BILL", "STOCK DETAILS", "PRODUCT ENTRY", "SALES REPORT", "BILL REPORT", "LOGOUT"},
                     OnUi(Function() main.MenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()))
        Assert.NotNull(main.PictureBox1.Image)
    End Sub
End Class
