Imports SmartStudio.SmartEnterprise

' Each test starts Form1 as the program does: made, then shown, which runs its Load.
Public Class Form1Tests
    ''' <summary>
    ''' Tests drive the invoice builder inside Form1 through its grid as a user would, then check
    ''' amounts, totals, refused input, row removal, bill replacement and the QR image. Enter
    ''' selects a cell, edits it and returns whether the grid let the edit end, which CellValidating
    ''' decides.
    ''' </summary>
    Private ReadOnly Form As New Form1()
    Private ReadOnly Builder As Invoice_Builder = Form.Invoice_Builder1

    ' Types into a cell as the user does, then leaves the cell if the grid lets it.
    Private Function Enter(row As Integer, column As Integer, text As String) As Boolean
        Builder.LinesGrid.CurrentCell = Builder.LinesGrid(column, row)
        Builder.LinesGrid.BeginEdit(True)
        Builder.LinesGrid.EditingControl.Text = text
        Return Builder.LinesGrid.EndEdit()
    End Function

    <Fact>
    Public Sub StartShowsStyle3AndTheBuilderFillingTheWindow()
        Form.Show()
        Assert.Equal(3, CInt(Form.StyleManager1.ManagerStyle))
        Assert.Same(Form, Builder.Parent)
        Assert.Equal(DockStyle.Fill, Builder.Dock)
    End Sub

    <Fact>
    Public Sub BuildingABillKeepsAmountsAndTotalRight()
        Form.Show()
        ' Pen gives 3 × 2.5 = 7.5 and Book gives 2 × 10 = 20, so the total is 27.50.
        Enter(0, 0, "Pen") : Enter(0, 1, "3") : Enter(0, 2, "2.5")
        Enter(1, 0, "Book") : Enter(1, 1, "2") : Enter(1, 2, "10")
        Assert.Equal(7.5D, Builder.LinesGrid(3, 0).Value)
        Assert.Equal("Total: 27.50", Builder.TotalLabel.Text)

        ' "two" fails Decimal.TryParse, so EndEdit returns False; CancelEdit then undoes the edit
        ' and the bill is unchanged.
        Assert.False(Enter(1, 1, "two"))
        Builder.LinesGrid.CancelEdit()
        Assert.Equal("Total: 27.50", Builder.TotalLabel.Text)

        ' Book becomes 4 × 10 = 40, so the total is 7.5 + 40 = 47.5.
        Enter(1, 1, "4")
        Assert.Equal(47.5D, Builder.ActiveBill.Total)
        ' RowsRemoved drops the Pen line, leaving 40.00.
        Builder.LinesGrid.Rows.RemoveAt(0)
        Assert.Equal("Total: 40.00", Builder.TotalLabel.Text)
        ' RowsRemoved returns while the form is disposing, so the bill keeps its Book line.
        Form.Close()
        Assert.Equal("Book", Builder.ActiveBill.Lines.Rows(0)("Item"))
    End Sub

    ' A bill set before the form is shown, as its designer sets one, must outlast the showing.
    <Fact>
    Public Sub ActiveBillShowsASetBillAndNothingStartsAnEmptyOne()
        Dim bill As New Bill()
        bill.Lines.Rows.Add("Pen", 3, 2.5)
        Builder.ActiveBill = bill
        Form.Show()
        Assert.Equal("Pen", Builder.LinesGrid(0, 0).Value)
        Assert.Equal("Total: 7.50", Builder.TotalLabel.Text)

        ' The old bill is let go before the grid empties, so it keeps its one line; the grid keeps
        ' only its new row.
        Builder.ActiveBill = Nothing
        Assert.Equal(0, Builder.ActiveBill.Lines.Rows.Count)
        Assert.Equal(1, Builder.LinesGrid.Rows.Count)
        Assert.Equal("Total: 0.00", Builder.TotalLabel.Text)
        Assert.Equal(1, bill.Lines.Rows.Count)
    End Sub

    <Fact>
    Public Sub QRFileLoactionShowsTheImageAndEmptyShowsNone()
        Form.Show()
        Dim path = IO.Path.GetTempFileName()
        Using image As New Bitmap(8, 8)
            image.Save(path, Imaging.ImageFormat.Png)
        End Using
        Builder.QRFileLoaction = path
        Assert.Equal(8, Builder.QRPicture.Image.Width)
        Builder.QRFileLoaction = ""
        Assert.Null(Builder.QRPicture.Image)
        IO.File.Delete(path)
    End Sub
End Class
