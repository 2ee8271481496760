''' <summary>
''' Checks the Mess Hall (Form2). A room search reveals tables with the swipe card under one, and
''' the escape pod launches only with power, reaching Form11 with the star map.
''' </summary>
Public Class MessHallTests

    <Fact>
    Public Sub SearchingTheRoomRevealsFourTablesAndOneHoldsTheCard()
        Play(Sub()
                 Click(Forms.Form2.Button4)
                 Assert.False(Forms.Form2.Button4.Visible)
                 Assert.True(Forms.Form2.Button5.Visible)
                 Assert.True(Forms.Form2.Button6.Visible)
                 Assert.True(Forms.Form2.Button8.Visible)
                 ' Three of the tables leave the card flag at "0"; only Button7 sets it, and it
                 ' then hides.
                 Click(Forms.Form2.Button5, Forms.Form2.Button6, Forms.Form2.Button8)
                 Assert.Equal("0", Forms.Form8.Label11.Text)
                 Click(Forms.Form2.Button7)
                 Assert.Equal("You find a Swipe Card", Messages.Single())
                 Assert.Equal("1", Forms.Form8.Label11.Text)
                 Assert.False(Forms.Form2.Button7.Visible)
                 ' Five charged clicks take 100 to 75.
                 Assert.Equal("75", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheEscapePodWithoutPowerStaysAndCostsNothing()
        Play(Sub()
                 Click(Forms.Form2.Button2)
                 Assert.Equal("The escape pod needs power to launch", Messages.Single())
                 Assert.True(Forms.Form2.Visible)
                 ' The refused launch costs no oxygen and keeps the player in the Mess Hall.
                 Assert.Equal("100", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheEscapePodWithPowerAndTheStarMapReachesThePopulatedSystem()
        Play(Sub()
                 ' The card, star map, engine repair and power are collected across these three
                 ' lines before returning to the Mess Hall for the pod.
                 Click(Forms.Form2.Button4, Forms.Form2.Button7, Forms.Form2.Button3, Forms.Form3.Button2, Forms.Form6.Button6)
                 Click(Forms.Form6.Button3, Forms.Form3.Button3, Forms.Form5.Button1, Forms.Form5.Button3)
                 Click(Forms.Form3.Button4, Forms.Form4.Button2, Forms.Form4.Button3, Forms.Form3.Button6, Forms.Form2.Button2)
                 Assert.Contains("You use the escape pod to leave the ship. With your Star Map you stear the pod to the nearest populated system", Messages)
                 Assert.True(Forms.Form11.Visible)
                 Assert.False(Forms.Form2.Visible)
             End Sub)
    End Sub

End Class
