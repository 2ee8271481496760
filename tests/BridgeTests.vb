''' <summary>
''' Checks the Bridge (Form4): restoring power depends on the engine flag set in the Engine Room,
''' and only with power do the auto-pilot and tilt buttons appear.
''' </summary>
Public Class BridgeTests

    <Fact>
    Public Sub RestorePowerWithoutTheRepairedEngineRestoresNothing()
        Play(Sub()
                 ' Without the engine flag, the power button stays and the power flag keeps its
                 ' starting "0".
                 Click(Forms.Form2.Button3, Forms.Form3.Button4, Forms.Form4.Button2)
                 Assert.Equal("Need an active engine", Messages.Single())
                 Assert.Equal("0", Forms.Form8.Label14.Text)
                 Assert.True(Forms.Form4.Button2.Visible)
                 Assert.False(Forms.Form4.Button1.Visible)
                 Assert.False(Forms.Form4.Button4.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub RestorePowerWithTheRepairedEngineRevealsAutoPilotAndTilt()
        Play(Sub()
                 Click(Forms.Form2.Button3, Forms.Form3.Button3, Forms.Form5.Button1, Forms.Form5.Button3, Forms.Form3.Button4, Forms.Form4.Button2)
                 Assert.Equal("1", Forms.Form8.Label14.Text)
                 Assert.True(Forms.Form4.Button1.Visible)
                 Assert.True(Forms.Form4.Button4.Visible)
                 Assert.False(Forms.Form4.Button2.Visible)
                 Click(Forms.Form4.Button4)
                 Assert.Equal("1", Forms.Form8.Label15.Text)
                 ' Repair, power and tilt each give one message, and 100 falls to 70 over the
                 ' seven clicks.
                 Assert.Equal({"Engine Repaired", "Power Restored", "Ship Tilted by 10%"}, Messages)
                 Assert.Equal("70", Forms.Form10.Label2.Text)
             End Sub)
    End Sub

End Class
