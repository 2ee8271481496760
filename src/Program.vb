''' <summary>
''' Starts the game: the buttons that the rooms reveal later start hidden, the Mess Hall opens, and the
''' oxygen window runs as the main form, so closing it ends the game.
''' </summary>
Module Program

    Sub Main()
        Form2.Button5.Hide()
        Form2.Button6.Hide()
        Form2.Button7.Hide()
        Form2.Button8.Hide()
        Form3.Button7.Hide()
        Form4.Button1.Hide()
        Form4.Button4.Hide()
        Form6.Button1.Hide()
        Form6.Button2.Hide()
        Form2.Show()
        Application.Run(Form10)
    End Sub

End Module
