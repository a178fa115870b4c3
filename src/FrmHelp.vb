''' <summary>
''' Form whose load handler selects the first character of TextBox1 when it opens.
''' </summary>
Public Class FrmHelp

    Private Sub FrmHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Select(0, 1)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
