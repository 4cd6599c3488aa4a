''' <summary>
''' Opens the program's screens from menu clicks: each handler builds a new form instance and shows
''' it modelessly, so the menu stays usable while the screen is open. The two customer entries open
''' the same form and differ only in the PASSFLAG value set before showing it, 0 for existing and 1
''' for new customers. Logout shows a notice and then closes this window.
''' </summary>
Public Class MDIParent1

    Private Sub EXISTINGCUSTOMERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXISTINGCUSTOMERToolStripMenuItem.Click
        Dim ct As New CUSTOMERDETAILS

        ' PASSFLAG must be assigned before Show, so the value is already set when the form first
        ' displays.
        ct.PASSFLAG = 0
        ct.Show()
    End Sub

    Private Sub NEWCUSTOMERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEWCUSTOMERToolStripMenuItem.Click
        Dim ct As New CUSTOMERDETAILS

        ct.PASSFLAG = 1
        ct.Show()
    End Sub

    Private Sub STOCKDETAILSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOCKDETAILSToolStripMenuItem.Click

        ' A fresh instance per click means repeated clicks open separate windows rather than
        ' bringing back an earlier one.
        Dim sd As New STOCKDETAILS

        sd.Show()

    End Sub

    Private Sub PRODUCTENTRYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRODUCTENTRYToolStripMenuItem.Click

        Dim pt As New PRODUCTENTRY

        pt.Show()
    End Sub

    Private Sub LOGOUTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGOUTToolStripMenuItem.Click

        ' MessageBox.Show is modal, so the wait cursor and the close only happen after the user
        ' dismisses the message.
        MessageBox.Show("LOGGING OUT")
        Me.UseWaitCursor = True

        ' Closing the main window ends the application and the screens opened from the menu.
        Me.Close()

    End Sub

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BILLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BILLToolStripMenuItem.Click

        Dim bi As New BILL

        bi.Show()

    End Sub

    Private Sub REPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REPORTToolStripMenuItem.Click

        Dim br As New BILLREPORT

        br.Show()

    End Sub

    Private Sub SALESREPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESREPORTToolStripMenuItem.Click
        Dim sr As New SALESREPORT

        sr.Show()

    End Sub
End Class
