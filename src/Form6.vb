''' <summary>
''' Runs one room of a text adventure. Most search and examine buttons show a message, hide
''' themselves so they can't be repeated, and cost five oxygen by subtracting from Form10.Label2;
''' the application restarts when Form10.Label3 reads "0". Progress is kept as "1"/"0" strings in
''' Form8 labels, which this form reads and sets. Button8 reveals Button2, and Button2 reveals
''' Button1. Button3 leaves for Form3 and hides this form.
''' </summary>
Public Class Form6

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click 'hall way button

        ' Form3 is shown before the oxygen charge, so running out while leaving restarts the game
        ' from the next room.
        Form3.Show()
        Me.Hide()
        ' Both strings are converted to Double, so "60" becomes 55; text that is not numeric throws.
        Form10.Label2.Text = Form10.Label2.Text - "5"
        ' Form10 keeps Label3 equal to Label2, so this sees the level just set.
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click 'acess computer button
        ' Only the exact strings "1" and "0" are handled, so any other text in Form8.Label11 does
        ' nothing. Unlike the search buttons, this one costs no oxygen and stays visible until
        ' access succeeds.
        If Form8.Label11.Text = "1" Then
            Form8.Label12.Text = "1"

            MsgBox("You find a lot of useless computer files but you did find a star map of the local systems")
            Button6.Hide()

        ElseIf Form8.Label11.Text = "0" Then
            MsgBox("You need a card to access")
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click 'seach bed button
        MsgBox("You find nothing")
        Button4.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click 'search bed button
        MsgBox("You find a flashlight")
        ' Sets Form8.Label10 to "1" so the flashlight find persists beyond this form.
        Form8.Label10.Text = "1"
        Button5.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click 'acess computer button
        MsgBox("You find a bunch of personal messages")
        Button7.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click 'search room button
        MsgBox("You find nothing of interest")
        Button8.Hide()
        ' Searching the room reveals the examine button, the next step toward the jump.
        Button2.Show()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click 'examine button
        ' Examining reveals the jump button, so Button1 follows Button8 and Button2 in order.
        Button1.Show()
        MsgBox("It looks like you might be able to jump to the other damaged ship")
        Button2.Hide()
        Form10.Label2.Text = Form10.Label2.Text - "5"
        If Form10.Label3.Text = "0" Then
            MsgBox("You have run out of oxygen")
            Application.Restart()
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Form8.Label15 decides the jump. "1" moves to Form9, "0" restarts the game, and other
        ' text shows an error and stays here. The jump costs no oxygen.
        If Form8.Label15.Text = "1" Then
            MsgBox("You jump towards the ship....")
            Form9.Show()
            Me.Hide()
        ElseIf Form8.Label15.Text = "0" Then
            MsgBox("You jump towards the ship...You die")
            Application.Restart()

        Else
            MsgBox("Error")
        End If
    End Sub
End Class
