''' <summary>
''' Checks the started program: its main window is the application's main form, carries the expected
''' title, its menu entries in order and a picture. LOGOUT, even with another screen open, shows a
''' message, ends the UI thread within 30 seconds and disposes the main window.
''' </summary>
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

    <Fact>
    Public Sub LogoutEndsTheProgramWithTheScreensThatItOpened()
        Dim main As INVOICE.MDIParent1 = Start()
        Dim program As Threading.Thread = UiThread
        Open(Of INVOICE.STOCKDETAILS)(main.STOCKDETAILSToolStripMenuItem)
        Click(main.LOGOUTToolStripMenuItem)
        Assert.Equal("LOGGING OUT", Message())
        Assert.True(program.Join(30000))
        Assert.True(main.IsDisposed)
    End Sub
End Class
