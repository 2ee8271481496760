''' <summary>
''' Runs the choices on one screen, using Form8 labels as "1"/"0" flags shared with other forms and
''' Form10.Label2 as a numeric counter that most actions lower by five. Power restoration works only
''' after another screen has set Form8.Label13 to "1", and success reveals Button1 and Button4.
''' </summary>
Public Class Form4

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form3.Show()
        Me.Hide()
        ' VB converts both texts to numbers and writes the difference back as text, so "20"
        ' becomes "15"; non-numeric text would throw.
        Form10.Label2.Text = Form10.Label2.Text - "5"
        ' Only the exact text "0" in Form10.Label3 triggers the restart.
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If Form8.Label13.Text = "1" Then
            Form8.Label14.Text = "1"
            MsgBox("Power Restored")
            Button1.Show()
            Button4.Show()
            Button2.Hide()
        ElseIf Form8.Label13.Text = "0" Then
            MsgBox("Need an active engine")
        Else
            MsgBox("Error")
        End If
    End Sub


    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        MsgBox("You find an oxygen tank but it is empty")
        Button8.Hide()
        ' Subtracting "-10" adds ten, so "15" becomes "25".
        Form10.Label2.Text = Form10.Label2.Text - "-10"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form8.Label15.Text = "1"
        MsgBox("Ship Tilted by 10%")
        Button4.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("The ship fires the main engines causing a large explosion. You are dead")
        ' This choice always ends the game, whatever the counter holds.
        Application.Restart()
    End Sub
End Class
