' Constructs the form through InitializeComponent and holds two integers: sid starting at 0, index
' at -1.
Partial Public Class Form1

    Private sid As Integer = 0
    Private index As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
