''' <summary>
''' Checks movement through the Hall Way (Form3) between rooms, the dead-end doors, and the secret
''' room (Form7) that opens once the map flag is set; each move shows the target room and hides the
''' one left behind.
''' </summary>
Public Class HallWayTests

    <Fact>
    Public Sub TheHallWayLeadsToEachRoomAndBack()
        Play(Sub()
                 Click(Forms.Form2.Button3)
                 Assert.True(Forms.Form3.Visible)
                 Assert.False(Forms.Form2.Visible)
                 Assert.False(Forms.Form3.Button7.Visible)
                 Click(Forms.Form3.Button4)
                 Assert.True(Forms.Form4.Visible)
                 Assert.False(Forms.Form4.Button1.Visible)
                 Assert.False(Forms.Form4.Button4.Visible)
                 Click(Forms.Form4.Button3, Forms.Form3.Button3)
                 Assert.True(Forms.Form5.Visible)
                 Click(Forms.Form5.Button3, Forms.Form3.Button2)
                 Assert.True(Forms.Form6.Visible)
                 Assert.False(Forms.Form6.Button1.Visible)
                 Assert.False(Forms.Form6.Button2.Visible)
                 Click(Forms.Form6.Button3, Forms.Form3.Button6)
                 Assert.True(Forms.Form2.Visible)
                 Assert.False(Forms.Form3.Visible)
                 ' Eight moves at 5 each bring 100 down to 60.
                 Assert.Equal("60", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheDeadEndsGiveTheirMessagesOnce()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button1, Forms.Form3.Button5, Forms.Form3.Button8)
                 ' The second round adds no messages and no cost: four charged clicks take 100 to
                 ' 80.
                 Click(Forms.Form3.Button1, Forms.Form3.Button5, Forms.Form3.Button8)
                 Assert.Equal({"The door has fused to the wall", "The door works fine but there isn't much of room left", "You find nothing"}, Messages)
                 Assert.Equal("80", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheFoundMapLeadsIntoTheSecretRoomAndBack()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button2, Forms.Form6.Button5, Forms.Form6.Button3)
                 Click(Forms.Form3.Button3, Forms.Form5.Button8, Forms.Form5.Button3, Forms.Form3.Button7)
                 ' The map must be found with the flashlight first, because PerformClick does
                 ' nothing on the hidden Button7.
                 Assert.True(Forms.Form7.Visible)
                 Assert.False(Forms.Form3.Visible)
                 Assert.Equal("65", Forms.Form10.Label2.Text)
                 ' The way back subtracts "5" from the label text, which Visual Basic converts to
                 ' numbers, so 65 becomes 60 and Form10 copies it into Label3.
                 Click(Forms.Form7.Button3)
                 Assert.True(Forms.Form3.Visible)
                 Assert.False(Forms.Form7.Visible)
                 Assert.Equal("60", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

End Class
