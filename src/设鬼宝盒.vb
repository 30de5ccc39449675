Public Class 设鬼宝盒
    ''' <summary>
    ''' The dialog is shown modally and owned by this window. Its Load rereads renmedor.ini at every
    ''' opening, and its FormClosing writes the saved names back onto Bnet1..Bnet15.
    ''' </summary>
    Private Sub B自定义网址_Click(sender As Object, e As EventArgs) Handles B自定义网址.Click
        自定义网址.ShowDialog(Me)
    End Sub
End Class
