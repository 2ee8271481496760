Public Class Form2

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click '' enters the hall way
        Form3.Show() ' swaps screen to the hall way
        ' Hide keeps this form instance alive, so buttons already hidden here stay hidden if it is
        ' shown again.
        Me.Hide()
        ' Subtracting strings makes VB convert both to numbers, so "60" - "5" writes "55" back
        ' into the label. Text that isn't a number throws InvalidCastException here.
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            ' Restart starts a fresh process, so every flag kept in label text on the other forms
            ' goes back to its designer value.
            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click ' Searching the center table
        ' The card is kept only as the text "1" in Form8's label, and this button is the only
        ' place on this form that sets it.
        Form8.Label11.Text = "1" ' Give the player a salve to the locked vault
        MsgBox("You find a Swipe Card") ' tell the player they have found something
        Button7.Hide() 'remoave the button from ever being clicked again
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click ' searching the room
        Button5.Show() ' show all the buttons I didn't know how to hide
        Button6.Show()
        Button7.Show()
        Button8.Show()
        ' Each search button hides itself, so every search costs oxygen only once per run.
        Button4.Hide()  ' hide this button so the room is only searched once
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Button5.Hide() ' remove the button from ever been clicked again 
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Button6.Hide() 'remove the button from ever been clicked again 
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Button8.Hide() ' remove the button from ever been clicked again 
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click ' searching the Kitchen
        MsgBox("You found some food") ' tell the player they have found something
        Button1.Hide() 'remove the button from ever been clicked again 
        Form10.Label2.Text = Form10.Label2.Text - "5" ' takes 5 from the oxygen level
        If Form10.Label3.Text = "0" Then ' tests if the player has run out of oxygen
            MsgBox("You have run out of oxygen") ' tell the player they have ran out of oxygen

            Application.Restart() ' restart the game if the player has ran out of oxygen
        End If
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' This ending costs no oxygen and restarts straight away, skipping the oxygen check.
        MsgBox("You die")
        Application.Restart()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Only the texts "1" and "0" are handled. Any other text in either label falls through
        ' every branch, so the click does nothing and costs no oxygen.
        If Form8.Label14.Text = "1" And Form8.Label12.Text = "1" Then ' tests the see if there is power and if the player has the star map
            MsgBox("You use the escape pod to leave the ship. With your Star Map you stear the pod to the nearest populated system") 'good ending
            Form11.Show()
            Me.Hide()
        ElseIf Form8.Label14.Text = "1" And Form8.Label12.Text = "0" Then ' tests the see if there is power but no star map
            MsgBox("You use the escape pod to leave the ship. You turn on the destress beacon and hope for the best") ' bad ending
            Application.Restart()
        ElseIf Form8.Label14.Text = "0" Then ' tests the see if there is power
            MsgBox("The escape pod needs power to launch") ' won't let the player leave
        End If
    End Sub

End Class
