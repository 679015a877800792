<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CommandAlignCenter = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandAlignLeft = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandAlignRight = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandCopy = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandCut = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandDelete = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFind = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFont = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFontBold = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFontItalic = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFontSize = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFontStrike = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandFontUnderline = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandPaste = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandStatus = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandTextColor = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandUndo = New DevComponents.DotNetBar.Command(Me.components)
        Me.CommandZoom = New DevComponents.DotNetBar.Command(Me.components)
        Me.Invoice_Builder1 = New SmartStudio.SmartEnterprise.Invoice_Builder()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.SuspendLayout()
        '
        'CommandAlignCenter
        '
        Me.CommandAlignCenter.Name = "CommandAlignCenter"
        '
        'CommandAlignLeft
        '
        Me.CommandAlignLeft.Name = "CommandAlignLeft"
        '
        'CommandAlignRight
        '
        Me.CommandAlignRight.Name = "CommandAlignRight"
        '
        'CommandCopy
        '
        Me.CommandCopy.Name = "CommandCopy"
        '
        'CommandCut
        '
        Me.CommandCut.Name = "CommandCut"
        '
        'CommandDelete
        '
        Me.CommandDelete.Name = "CommandDelete"
        '
        'CommandFind
        '
        Me.CommandFind.Name = "CommandFind"
        '
        'CommandFont
        '
        Me.CommandFont.Name = "CommandFont"
        '
        'CommandFontBold
        '
        Me.CommandFontBold.Name = "CommandFontBold"
        '
        'CommandFontItalic
        '
        Me.CommandFontItalic.Name = "CommandFontItalic"
        '
        'CommandFontSize
        '
        Me.CommandFontSize.Name = "CommandFontSize"
        '
        'CommandFontStrike
        '
        Me.CommandFontStrike.Name = "CommandFontStrike"
        '
        'CommandFontUnderline
        '
        Me.CommandFontUnderline.Name = "CommandFontUnderline"
        '
        'CommandPaste
        '
        Me.CommandPaste.Name = "CommandPaste"
        '
        'CommandStatus
        '
        Me.CommandStatus.Name = "CommandStatus"
        '
        'CommandTextColor
        '
        Me.CommandTextColor.Name = "CommandTextColor"
        '
        'CommandUndo
        '
        Me.CommandUndo.Name = "CommandUndo"
        '
        'CommandZoom
        '
        Me.CommandZoom.Name = "CommandZoom"
        Me.CommandZoom.Text = "100%"
        '
        'Invoice_Builder1
        '
        Me.Invoice_Builder1.ActiveBill = Nothing
        Me.Invoice_Builder1.BackColor = System.Drawing.Color.Transparent
        Me.Invoice_Builder1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Invoice_Builder1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_Builder1.Location = New System.Drawing.Point(0, 0)
        Me.Invoice_Builder1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Invoice_Builder1.Name = "Invoice_Builder1"
        Me.Invoice_Builder1.QRFileLoaction = Nothing
        Me.Invoice_Builder1.Size = New System.Drawing.Size(1066, 676)
        Me.Invoice_Builder1.TabIndex = 0
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = CType(11, DevComponents.DotNetBar.eStyle)
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer)))
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 676)
        Me.Controls.Add(Me.Invoice_Builder1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents CommandAlignCenter As DevComponents.DotNetBar.Command
    Private WithEvents CommandAlignLeft As DevComponents.DotNetBar.Command
    Private WithEvents CommandAlignRight As DevComponents.DotNetBar.Command
    Private WithEvents CommandCopy As DevComponents.DotNetBar.Command
    Private WithEvents CommandCut As DevComponents.DotNetBar.Command
    Private WithEvents CommandDelete As DevComponents.DotNetBar.Command
    Private WithEvents CommandFind As DevComponents.DotNetBar.Command
    Private WithEvents CommandFont As DevComponents.DotNetBar.Command
    Private WithEvents CommandFontBold As DevComponents.DotNetBar.Command
    Private WithEvents CommandFontItalic As DevComponents.DotNetBar.Command
    Private WithEvents CommandFontSize As DevComponents.DotNetBar.Command
    Private WithEvents CommandFontStrike As DevComponents.DotNetBar.Command
    Private WithEvents CommandFontUnderline As DevComponents.DotNetBar.Command
    Private WithEvents CommandPaste As DevComponents.DotNetBar.Command
    Private WithEvents CommandStatus As DevComponents.DotNetBar.Command
    Private WithEvents CommandTextColor As DevComponents.DotNetBar.Command
    Private WithEvents CommandUndo As DevComponents.DotNetBar.Command
    Private WithEvents CommandZoom As DevComponents.DotNetBar.Command
    Friend WithEvents Invoice_Builder1 As SmartStudio.SmartEnterprise.Invoice_Builder
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager

End Class
