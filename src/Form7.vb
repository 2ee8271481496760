''' <summary>
''' The Secret Room, reached from the Hall Way once the map is found.
''' </summary>
Public Class Form7

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form3.Show()
        Me.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub
End Class
