Public Class Form10

    Private Sub Label2_TextChanged(sender As Object, e As EventArgs) Handles Label2.TextChanged
        ' The rooms write the oxygen level into Label2 and test Label3 for "0", so Label3 follows it.
        Label3.Text = Label2.Text
    End Sub
End Class
