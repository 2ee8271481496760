''' <summary>
''' Checks the Crew Quarters (Form6). The star map needs the swipe card from the Mess Hall, and the
''' jump to Form9 needs the tilt flag set on the Bridge.
''' </summary>
Public Class CrewQuartersTests

    <Fact>
    Public Sub TheComputerWithTheCardGivesTheStarMap()
        Play(Sub()
                 ' The Mess Hall search and the card table come first, so the card flag is "1"
                 ' when the computer is used.
                 Click(Forms.Form2.Button4, Forms.Form2.Button7, Forms.Form2.Button3, Forms.Form3.Button2, Forms.Form6.Button6)
                 Assert.Equal("1", Forms.Form8.Label12.Text)
                 ' A successful computer click hides its own button.
                 Assert.False(Forms.Form6.Button6.Visible)
                 Assert.Equal("80", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheComputerWithoutTheCardRefuses()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button2, Forms.Form6.Button6)
                 Assert.Equal("You need a card to access", Messages.Single())
                 Assert.Equal("0", Forms.Form8.Label12.Text)
                 ' Without the card, the button stays, so the computer can be tried again.
                 Assert.True(Forms.Form6.Button6.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub SearchesFindTheFlashlightAndTheWayToTheJump()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button2, Forms.Form6.Button4, Forms.Form6.Button7)
                 Assert.Equal("0", Forms.Form8.Label10.Text)
                 Click(Forms.Form6.Button5)
                 Assert.Equal("1", Forms.Form8.Label10.Text)
                 ' Button8 reveals Button2, and Button2 then swaps itself for Button1, the jump
                 ' button.
                 Click(Forms.Form6.Button8)
                 Assert.True(Forms.Form6.Button2.Visible)
                 Assert.False(Forms.Form6.Button1.Visible)
                 Click(Forms.Form6.Button2)
                 Assert.True(Forms.Form6.Button1.Visible)
                 Assert.False(Forms.Form6.Button2.Visible)
                 Assert.Equal({"You find nothing", "You find a bunch of personal messages", "You find a flashlight", "You find nothing of interest", "It looks like you might be able to jump to the other damaged ship"}, Messages)
                 ' Seven clicks at 5 each take 100 down to 65.
                 Assert.Equal("65", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheJumpWithTheShipTiltedReachesTheOtherShip()
        Play(Sub()
                 ' These two lines repair the engine, restore power, tilt the ship and walk back
                 ' to the Crew Quarters, so the tilt flag is "1" before the jump.
                 Click(Forms.Form2.Button3, Forms.Form3.Button3, Forms.Form5.Button1, Forms.Form5.Button3, Forms.Form3.Button4)
                 Click(Forms.Form4.Button2, Forms.Form4.Button4, Forms.Form4.Button3, Forms.Form3.Button2)
                 Click(Forms.Form6.Button8, Forms.Form6.Button2, Forms.Form6.Button1)
                 Assert.Contains("You jump towards the ship....", Messages)
                 Assert.True(Forms.Form9.Visible)
                 Assert.False(Forms.Form6.Visible)
             End Sub)
    End Sub

End Class
