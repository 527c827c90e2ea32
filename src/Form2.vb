''' <summary>
''' A Windows form whose Load event handler runs without doing any setup.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
