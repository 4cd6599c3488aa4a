''' <summary>
''' Adds, edits and soft-deletes customers in one form whose mode comes from PASSFLAG, read once at
''' Load. In new mode SAVE inserts through the table adapter and refills the table so NewCustomer
''' can offer the next ID. In existing mode the boxes follow the binding source's current row, and
''' UPDATE and DELETE change that row in the dataset before SaveCustomer writes it. ValidDetails
''' guards both SAVE and UPDATE.
''' </summary>
Public Class CUSTOMERDETAILS

    ' Set by MDIParent1 before Show: 0 for EXISTING CUSTOMER, 1 for NEW CUSTOMER.
    Public PASSFLAG As Integer

    Private Sub CUSTOMERDETAILS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CUSTOMERDETAILSTableAdapter.Fill(Me.INVOICEDataSet.CUSTOMERDETAILS)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Only 0 shows the picker with UPDATE and DELETE, and only 1 shows SAVE. Any other value
        ' hides both sets but still takes the existing-customer branch below.
        Label4.Visible = (PASSFLAG = 0)
        ComboBox1.Visible = (PASSFLAG = 0)
        Button2.Visible = (PASSFLAG = 0)
        Button3.Visible = (PASSFLAG = 0)
        Button1.Visible = (PASSFLAG = 1)
        If PASSFLAG = 1 Then
            Me.Text = "NEW CUSTOMER"
            NewCustomer()
        Else
            Me.Text = "EXISTING CUSTOMER"
            ShowCustomer()
        End If
    End Sub

    ' The next free CUSTOMER ID and empty details.
    Private Sub NewCustomer()
        ' Computed over the rows loaded into the dataset. An empty table gives DBNull and ID 1; a
        ' highest of 7 gives 8.
        Dim highest As Object = Me.INVOICEDataSet.CUSTOMERDETAILS.Compute("MAX(CUSTOMERID)", "")
        TextBox1.Text = If(IsDBNull(highest), 1, CInt(highest) + 1).ToString()
        TextBox2.Clear()
        TextBox3.Clear()
    End Sub

    Private Function PickedCustomer() As INVOICEDataSet.CUSTOMERDETAILSRow
        Dim current As DataRowView = TryCast(CUSTOMERDETAILSBindingSource.Current, DataRowView)
        ' Current is Nothing when the binding source has no rows. Callers then blank the boxes or
        ' do nothing.
        Return If(current Is Nothing, Nothing, CType(current.Row, INVOICEDataSet.CUSTOMERDETAILSRow))
    End Function

    Private Sub ShowCustomer()
        Dim row As INVOICEDataSet.CUSTOMERDETAILSRow = PickedCustomer()
        TextBox1.Text = If(row Is Nothing, "", row.CUSTOMERID.ToString())
        TextBox2.Text = If(row Is Nothing, "", row.CUSTOMERNAME)
        TextBox3.Text = If(row Is Nothing, "", row.CONTACTNUMBER.ToString())
    End Sub

    Private Sub CUSTOMERDETAILSBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CUSTOMERDETAILSBindingSource.CurrentChanged
        ' In new mode the boxes hold a customer being typed, so moving the current row, as the
        ' refill after SAVE can do, must not fill them from an existing one.
        If PASSFLAG = 0 Then ShowCustomer()
    End Sub

    ' True when a name and a whole contact number are typed in; else says what is wrong.
    Private Function ValidDetails() As Boolean
        Dim contact As Long
        If TextBox2.Text.Trim() = "" Then
            MessageBox.Show("ENTER THE CUSTOMER NAME")
        ElseIf Not Long.TryParse(TextBox3.Text, contact) Then
            MessageBox.Show("ENTER A VALID CONTACT NUMBER")
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not ValidDetails() Then Return
        Try
            ' The row goes straight to the database, not through the dataset, so the table is
            ' refilled before NewCustomer computes the next ID from it.
            Me.CUSTOMERDETAILSTableAdapter.Insert(CInt(TextBox1.Text), TextBox2.Text.Trim(), CLng(TextBox3.Text), 0)
            MessageBox.Show("CUSTOMER SAVED")
            Me.CUSTOMERDETAILSTableAdapter.Fill(Me.INVOICEDataSet.CUSTOMERDETAILS)
            NewCustomer()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim row As INVOICEDataSet.CUSTOMERDETAILSRow = PickedCustomer()
        If row Is Nothing OrElse Not ValidDetails() Then Return
        row.CUSTOMERNAME = TextBox2.Text.Trim()
        row.CONTACTNUMBER = CLng(TextBox3.Text)
        SaveCustomer(row, "CUSTOMER UPDATED")
    End Sub

    ' DELETE keeps the row and sets its DELETESTATUS to 1, which takes it out of the lists.
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim row As INVOICEDataSet.CUSTOMERDETAILSRow = PickedCustomer()
        If row Is Nothing Then Return
        row.DELETESTATUS = 1
        SaveCustomer(row, "CUSTOMER DELETED")
    End Sub

    Private Sub SaveCustomer(ByVal row As INVOICEDataSet.CUSTOMERDETAILSRow, ByVal done As String)
        Try
            Me.CUSTOMERDETAILSTableAdapter.Update(row)
            MessageBox.Show(done)
        Catch ex As Exception
            ' RejectChanges returns the row to its loaded name, contact and DELETESTATUS, and the
            ' ShowCustomer call after the Try shows those values again.
            row.RejectChanges()
            MessageBox.Show(ex.Message)
        End Try
        ShowCustomer()
    End Sub
End Class
