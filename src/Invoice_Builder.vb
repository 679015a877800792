Namespace Global.SmartStudio.SmartEnterprise
    ' Builds a bill: its lines in a grid, their total below and the bill's QR code beside.
    Public Class Invoice_Builder
        Private _activeBill As Bill

        Public Sub New()
            InitializeComponent()
            ActiveBill = Nothing
        End Sub

        ' The bill being built; Nothing starts a new, empty one.
        Public Property ActiveBill As Bill
            Get
                Return _activeBill
            End Get
            Set(value As Bill)
                _activeBill = Nothing ' so that emptying the grid leaves every bill as it is
                LinesGrid.Rows.Clear()
                _activeBill = If(value, New Bill())
                For Each line As DataRow In _activeBill.Lines.Rows
                    LinesGrid.Rows.Add(line.ItemArray)
                Next
                ShowTotal()
            End Set
        End Property

        ' The path of the bill's QR code image; Nothing or an empty path shows none.
        Public Property QRFileLoaction As String
            Get
                Return QRPicture.ImageLocation
            End Get
            Set(value As String)
                QRPicture.ImageLocation = value
            End Set
        End Property

        ' Writes the grid's lines into the bill after each edit, then shows their amounts and the total.
        Private Sub ReadLines() Handles LinesGrid.CellEndEdit
            _activeBill.Lines.Clear()
            For Each row As DataGridViewRow In LinesGrid.Rows
                If Not row.IsNewRow Then
                    Dim line = _activeBill.Lines.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value)
                    row.Cells(3).Value = line("Amount")
                End If
            Next
            ShowTotal()
        End Sub

        ' Drops the lines of rows the user removed; the grid's empty new row has none, and a closing window keeps them all.
        Private Sub LinesGrid_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles LinesGrid.RowsRemoved
            If _activeBill Is Nothing OrElse Disposing Then Return
            For i = 1 To e.RowCount
                If e.RowIndex < _activeBill.Lines.Rows.Count Then _activeBill.Lines.Rows.RemoveAt(e.RowIndex)
            Next
            ShowTotal()
        End Sub

        Private Sub ShowTotal()
            TotalLabel.Text = "Total: " & _activeBill.Total.ToString("N2")
        End Sub

        ' A quantity or price that is not a number is refused: the user stays in the cell until it holds a number or the edit is undone (Esc).
        Private Sub LinesGrid_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles LinesGrid.CellValidating
            If e.ColumnIndex > 0 AndAlso LinesGrid.IsCurrentCellInEditMode AndAlso Not Decimal.TryParse(e.FormattedValue, 0D) Then e.Cancel = True
        End Sub
    End Class
End Namespace
