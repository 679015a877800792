' When the form loads, it casts 3 to an eStyle and assigns it to StyleManager1.
Imports SmartStudio.SmartEnterprise

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        StyleManager1.ManagerStyle = CType(3, DevComponents.DotNetBar.eStyle)
    End Sub
End Class
