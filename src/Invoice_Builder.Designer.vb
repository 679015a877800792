Namespace Global.SmartStudio.SmartEnterprise
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class Invoice_Builder
        Inherits UserControl

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.LinesGrid = New DataGridView()
            Me.ItemColumn = New DataGridViewTextBoxColumn()
            Me.QuantityColumn = New DataGridViewTextBoxColumn()
            Me.PriceColumn = New DataGridViewTextBoxColumn()
            Me.AmountColumn = New DataGridViewTextBoxColumn()
            Me.QRPicture = New PictureBox()
            Me.TotalLabel = New Label()
            Me.SuspendLayout()
            '
            'LinesGrid
            '
            Me.LinesGrid.Columns.AddRange(New DataGridViewColumn() {Me.ItemColumn, Me.QuantityColumn, Me.PriceColumn, Me.AmountColumn})
            Me.LinesGrid.Dock = DockStyle.Fill
            '
            'ItemColumn, QuantityColumn, PriceColumn, AmountColumn
            '
            Me.ItemColumn.HeaderText = "Item"
            Me.QuantityColumn.HeaderText = "Quantity"
            Me.PriceColumn.HeaderText = "Price"
            Me.AmountColumn.HeaderText = "Amount"
            Me.AmountColumn.ReadOnly = True
            '
            'QRPicture
            '
            Me.QRPicture.Dock = DockStyle.Right
            Me.QRPicture.Size = New Size(200, 200)
            Me.QRPicture.SizeMode = PictureBoxSizeMode.Zoom
            Me.QRPicture.WaitOnLoad = True
            '
            'TotalLabel
            '
            Me.TotalLabel.Dock = DockStyle.Bottom
            Me.TotalLabel.TextAlign = ContentAlignment.MiddleRight
            '
            'Invoice_Builder
            '
            Me.Controls.Add(Me.LinesGrid)
            Me.Controls.Add(Me.QRPicture)
            Me.Controls.Add(Me.TotalLabel)
            Me.Name = "Invoice_Builder"
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents LinesGrid As DataGridView
        Friend WithEvents ItemColumn As DataGridViewTextBoxColumn
        Friend WithEvents QuantityColumn As DataGridViewTextBoxColumn
        Friend WithEvents PriceColumn As DataGridViewTextBoxColumn
        Friend WithEvents AmountColumn As DataGridViewTextBoxColumn
        Friend WithEvents QRPicture As PictureBox
        Friend WithEvents TotalLabel As Label

    End Class
End Namespace
