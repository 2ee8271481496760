''' <summary>
''' Runs a second screen's choices, each lowering Form10.Label2 by five and checking Form10.Label3
''' for "0" before restarting. The engine repair sets Form8.Label13 to "1", which is the
''' precondition Form4 tests before restoring power. The search reveals Form3.Button7 only when
''' Form8.Label10 holds "1".
''' </summary>
Public Class Form5

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form3.Show()
        Me.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form4's Button2 reads this flag before it restores power.
        Form8.Label13.Text = "1"
        MsgBox("Engine Repaired")
        Button1.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox("This engine is beyond repair")
        ' Hiding the button stops this choice from being made again, so it cannot lower the
        ' counter twice.
        Button2.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        If Form8.Label10.Text = "1" Then
            ' Marks in Form8 that the map has been found.
            Form8.Label9.Text = "1"
            MsgBox("You find a map")
            ' Button8 stays visible after a successful search, so repeating it shows the message
            ' again.
            Form3.Button7.Show()
        ElseIf Form8.Label10.Text = "0" Then
            MsgBox("You find nothing")
            Button8.Hide()
        Else
            MsgBox("Error")
        End If


    End Sub
End Class
