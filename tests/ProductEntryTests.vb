Imports System.Drawing
Imports INVOICE.INVOICEDataSetTableAdapters

Public Class ProductEntryTests

    ''' <summary>
    ''' The eight detail boxes in the order that TypeInto fills them: name, price, category,
    ''' subcategory, discount, tax, reorder point and quantity.
    ''' </summary>
    Private Shared Function Details(form As INVOICE.PRODUCTENTRY) As TextBox()
        Return {form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5, form.TextBox6, form.TextBox7, form.TextBox8, form.TextBox9}
    End Function

    <Fact>
    Public Sub SaveStoresTheProductWithTheChosenImageAndOffersTheNextNumber()
        Dim form As INVOICE.PRODUCTENTRY = Open(Of INVOICE.PRODUCTENTRY)(Start().PRODUCTENTRYToolStripMenuItem)
        Dim id As Integer = CInt(form.TextBox1.Text)
        ' A real 3×2 PNG is written to a temporary path so that the saved PRODUCTIMAGE can be
        ' compared byte for byte with the file.
        Dim file As String = IO.Path.GetTempFileName() & ".png"
        Using picture As New Bitmap(3, 2)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' Button1 opens the file dialog; ChooseFile waits for it to show, then types the path and
        ' presses Open.
        Click(form.Button1)
        ChooseFile(form.OpenFileDialog1, file)
        TypeInto(Details(form), "PEN", "100", "STATIONERY", "WRITING", "10", "5", "3", "20")
        Click(form.Button2)
        Assert.Equal("PRODUCT SAVED", Message())
        Dim saved As INVOICE.INVOICEDataSet.PRODUCTDETAILSRow = New PRODUCTDETAILSTableAdapter().GetData().FindByPRODUCTID(id)
        Assert.Equal(IO.File.ReadAllBytes(file), saved.PRODUCTIMAGE)
        Assert.Equal(100D, saved.PRICEPERUNIT)
        Assert.Equal({"PEN", "STATIONERY", "WRITING", "10", "5", "3", "20", "0"},
                     {saved.PRODUCTNAME, saved.CATEGORY, saved.SUBCATEGORY, saved.DISCOUNT.ToString(), saved.TAX.ToString(), saved.REORDERPOINT.Trim(), saved.QUANTITY.Trim(), saved.DELETESTATUS.ToString()})
        ' After a save, the form offers the next id and clears the name box.
        Assert.Equal({(id + 1).ToString(), ""}, {form.TextBox1.Text, form.TextBox2.Text})
        IO.File.Delete(file)
        Close(form)
    End Sub

    <Fact>
    Public Sub AnEmptyFieldOrANumberThatDoesNotParseIsToldAndNothingIsSaved()
        Dim form As INVOICE.PRODUCTENTRY = Open(Of INVOICE.PRODUCTENTRY)(Start().PRODUCTENTRYToolStripMenuItem)
        ' CATEGORY is left empty while every number is valid, so the empty field alone refuses the
        ' save.
        TypeInto(Details(form), "PEN", "100", "", "WRITING", "10", "5", "3", "20")
        Click(form.Button2)
        Assert.Equal("FILL IN ALL THE PRODUCT DETAILS", Message())
        ' "5%" does not parse as a number, so the numeric check refuses the save.
        TypeInto(Details(form), "PEN", "100", "STATIONERY", "WRITING", "10", "5%", "3", "20")
        Click(form.Button2)
        Assert.Equal("ENTER NUMBERS FOR PRICE PER UNIT, DISCOUNT, TAX, REORDER POINT AND QUANTITY", Message())
        ' Neither refused attempt may have stored a row under the offered id.
        Assert.Null(New PRODUCTDETAILSTableAdapter().GetData().FindByPRODUCTID(CInt(form.TextBox1.Text)))
        Close(form)
    End Sub
End Class
