''' <summary>
''' Checks the Engine Room (Form5): only one engine can be repaired, and its single search finds the
''' map only when the flashlight flag is set.
''' </summary>
Public Class EngineRoomTests

    <Fact>
    Public Sub OnlyTheRightEngineCanBeRepaired()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button3, Forms.Form5.Button2)
                 Assert.Equal("0", Forms.Form8.Label13.Text)
                 ' Button2 only reports damage, while Button1 sets the engine flag; four charged
                 ' clicks leave 80.
                 Click(Forms.Form5.Button1)
                 Assert.Equal("1", Forms.Form8.Label13.Text)
                 Assert.Equal({"This engine is beyond repair", "Engine Repaired"}, Messages)
                 Assert.Equal("80", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheSearchWithTheFlashlightFindsTheMap()
        Play(Sub()
                 ' The flashlight is picked up in the Crew Quarters before walking through the
                 ' Hall Way to the Engine Room.
                 Click(Forms.Form2.Button3, Forms.Form3.Button2, Forms.Form6.Button5, Forms.Form6.Button3, Forms.Form3.Button3, Forms.Form5.Button8)
                 Assert.Equal("You find a map", Messages.Last())
                 Assert.Equal("1", Forms.Form8.Label9.Text)
                 ' The secret room button appears on returning to the Hall Way, not at the moment
                 ' the map is found.
                 Click(Forms.Form5.Button3)
                 Assert.True(Forms.Form3.Button7.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheSearchWithoutTheFlashlightFindsNothing()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button3, Forms.Form5.Button8)
                 Assert.Equal("You find nothing", Messages.Single())
                 Assert.Equal("0", Forms.Form8.Label9.Text)
                 ' The search button hides even when it finds nothing, so the search is spent.
                 Assert.False(Forms.Form5.Button8.Visible)
                 Click(Forms.Form5.Button3)
                 Assert.False(Forms.Form3.Button7.Visible)
             End Sub)
    End Sub

End Class
