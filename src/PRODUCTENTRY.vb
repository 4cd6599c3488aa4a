''' <summary>
''' Enters new products. NewProduct reloads PRODUCTDETAILS, proposes the next PRODUCT ID and clears
''' the form. BROWSE keeps the chosen image's bytes in productImage. SAVE checks the boxes, inserts
''' one row through the table adapter and calls NewProduct again.
''' </summary>
Public Class PRODUCTENTRY

    ' The bytes of the image chosen with BROWSE; Nothing until one is chosen.
    Private productImage As Byte()

    ''' <summary>
    ''' These are the eight boxes that must be filled. TextBox1 holds the generated ID and is left
    ''' out of both the clearing and the empty check.
    ''' </summary>
    Private Function DetailBoxes() As TextBox()
        Return {TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9}
    End Function

    Private Sub PRODUCTENTRY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NewProduct()
    End Sub

    ' An empty form with the next free PRODUCT ID.
    Private Sub NewProduct()
        Try
            Me.PRODUCTDETAILSTableAdapter.Fill(Me.INVOICEDataSet.PRODUCTDETAILS)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Dim highest As Object = Me.INVOICEDataSet.PRODUCTDETAILS.Compute("MAX(PRODUCTID)", "")
        TextBox1.Text = If(IsDBNull(highest), 1, CInt(highest) + 1).ToString()
        For Each box As TextBox In DetailBoxes()
            box.Clear()
        Next
        productImage = Nothing
        PictureBox1.Image = My.Resources.NO_IMAGE_AVAIL
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Try
            Dim bytes As Byte() = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
            ' The bytes are kept only after they load as an image, so a file that is not one
            ' leaves the previous image and bytes in place.
            PictureBox1.Image = Image.FromStream(New IO.MemoryStream(bytes))
            productImage = bytes
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim price As Decimal
        Dim discount, tax, reorderPoint, quantity As Integer
        ' An empty box shows the first message, while "10%" in DISCOUNT fails Integer.TryParse and
        ' shows the second. The price is read in the current culture.
        If DetailBoxes().Any(Function(box) box.Text.Trim() = "") Then
            MessageBox.Show("FILL IN ALL THE PRODUCT DETAILS")
        ElseIf Not (Decimal.TryParse(TextBox3.Text, price) AndAlso Integer.TryParse(TextBox6.Text, discount) AndAlso Integer.TryParse(TextBox7.Text, tax) _
                AndAlso Integer.TryParse(TextBox8.Text, reorderPoint) AndAlso Integer.TryParse(TextBox9.Text, quantity)) Then
            MessageBox.Show("ENTER NUMBERS FOR PRICE PER UNIT, DISCOUNT, TAX, REORDER POINT AND QUANTITY")
        Else
            Try
                ' REORDER POINT and QUANTITY are passed as text, which BILL reads back with Val.
                ' productImage is Nothing when no image was browsed.
                Me.PRODUCTDETAILSTableAdapter.Insert(CInt(TextBox1.Text), TextBox2.Text.Trim(), price, TextBox4.Text.Trim(), TextBox5.Text.Trim(),
                                                     discount, tax, reorderPoint.ToString(), quantity.ToString(), productImage, 0)
                MessageBox.Show("PRODUCT SAVED")
                NewProduct()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
