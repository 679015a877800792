Namespace Global.SmartStudio.SmartEnterprise
    ' A bill: its lines, each an item with its quantity, price and amount, and their total.
    Public Class Bill
        Public ReadOnly Property Lines As New DataTable("Lines")

        Public Sub New()
            Lines.Columns.Add("Item", GetType(String))
            Lines.Columns.Add("Quantity", GetType(Decimal))
            Lines.Columns.Add("Price", GetType(Decimal))
            Lines.Columns.Add("Amount", GetType(Decimal), "Quantity * Price")
        End Sub

        Public ReadOnly Property Total As Decimal
            Get
                Dim sum = Lines.Compute("Sum(Amount)", "")
                Return If(IsDBNull(sum), 0D, sum)
            End Get
        End Property
    End Class
End Namespace
