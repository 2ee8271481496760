''' <summary>
''' Checks the state that Sub Main leaves, with the Mess Hall and the oxygen window open at 100 and
''' the table buttons hidden, and checks the basic oxygen arithmetic.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMessHallAndTheOxygenWindowAt100()
        Play(Sub()
                 Assert.True(Forms.Form2.Visible)
                 Assert.True(Forms.Form10.Visible)
                 Assert.Equal("100", Forms.Form10.Label2.Text)
                 Assert.False(Forms.Form2.Button5.Visible)
                 Assert.False(Forms.Form2.Button6.Visible)
                 Assert.False(Forms.Form2.Button7.Visible)
                 Assert.False(Forms.Form2.Button8.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub EachChargedClickTakes5AndTheBridgeTankAdds10()
        Play(Sub()
                 Click(Forms.Form2.Button1)
                 Assert.Equal("You found some food", Messages.Single())
                 Assert.Equal("95", Forms.Form10.Label2.Text)
                 Assert.Equal("95", Forms.Form10.Label3.Text)
                 ' Two moves cost 10 and the Bridge tank gives back 10, so the level stays at 95
                 ' and Label3 follows it.
                 Click(Forms.Form2.Button3, Forms.Form3.Button4, Forms.Form4.Button8)
                 Assert.Equal("95", Forms.Form10.Label2.Text)
                 Assert.Equal("95", Forms.Form10.Label3.Text)
             End Sub)
    End Sub

End Class
