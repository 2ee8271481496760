''' <summary>
''' Room hub; every choice costs 5 oxygen, and rooms are reached through the default form instances.
''' </summary>
Public Class Form3

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Form 4 << Bridge
        Form4.Show()
        ' Hide keeps this instance, so buttons hidden here stay hidden when the player comes back.
        Me.Hide()
        ' Both strings convert to numbers and the result goes back as text, so "100" becomes "95";
        ' any non-numeric text in Label2 throws InvalidCastException.
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            ' Restart starts a fresh process, so every form and the oxygen label begin again from
            ' their initial values.
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Form 2 <<Mess Hall
        Form2.Show()
        Me.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form 5 << Engine Room
        Form5.Show()
        Me.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Form 6 << Crew Quaters
        Form6.Show()
        Me.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("The door has fused to the wall")
        ' The fused door can only be tried once per instance, so it costs oxygen only once.
        Button1.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsgBox("The door works fine but there isn't much of room left")
        Button5.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Form 7 << Secret Room
        Form7.Show()
        Me.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MsgBox("You find nothing")
        ' Searching is allowed once; hiding the button stops repeat searches using up oxygen.
        Button8.Hide()
        Form10.Label2.Text -= "5" 'Subtract 5 everytime a button is clicked on

        If Form10.Label3.Text = "0" Then 'AKA Oxygen is at 0%
            MsgBox("You have run out of oxygen")
            Application.Restart()  'If Oxygen is empty, restart application
        End If
    End Sub


End Class
