Imports System.Reflection
Imports System.Runtime.ExceptionServices

' The game's rooms are shared default instances: run the tests one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game as a player would: starts it through Sub Main, clicks the rooms' buttons, and reads and
''' closes the message boxes that they open.
''' </summary>
Module Game

    ''' <summary>The texts of the message boxes shown in this game, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' Starts a fresh game through Sub Main, makes the player's moves once it runs, then closes the oxygen
    ''' window, which ends it. A move that fails fails the test.
    ''' </summary>
    Public Sub Play(moves As Action)
        ' Fresh rooms, as a new process has them.
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
        Forms.Form4 = Nothing
        Forms.Form5 = Nothing
        Forms.Form6 = Nothing
        Forms.Form7 = Nothing
        Forms.Form8 = Nothing
        Forms.Form9 = Nothing
        Forms.Form10 = Nothing
        Forms.Form11 = Nothing
        Messages.Clear()
        Dim failure As ExceptionDispatchInfo = Nothing
        Using boxCloser As New Timer With {.Interval = 10}, starter As New Timer With {.Interval = 1}
            AddHandler boxCloser.Tick, AddressOf CloseMessageBoxes
            AddHandler starter.Tick,
                Sub()
                    starter.Stop()
                    Try
                        moves()
                    Catch ex As Exception
                        failure = ExceptionDispatchInfo.Capture(ex)
                    End Try
                    Forms.Form10.Close()
                End Sub
            boxCloser.Start()
            starter.Start()
            Program.Main()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Clicks each button in turn, as the player would.</summary>
    Public Sub Click(ParamArray buttons As Button())
        For Each button In buttons
            button.PerformClick()
        Next
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            box.Close()
        Next
    End Sub

End Module
