' Stand-in for DevComponents DotNetBar, a commercial control library that no registry serves.
' It holds only what SmartBill's Form1 uses and keeps what it is given; it draws and styles nothing.

' The form sets styles by number alone.
Public Enum eStyle
    [Default]
End Enum

Public Class Command
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property Name As String
    Public Property Text As String
End Class

Public Class StyleManager
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property ManagerStyle As eStyle
    Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
End Class

Namespace Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public ReadOnly BackColor, AccentColor As Color

        Public Sub New(backColor As Color, accentColor As Color)
            Me.BackColor = backColor
            Me.AccentColor = accentColor
        End Sub
    End Class
End Namespace
