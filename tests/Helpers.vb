<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ' A new folder under the temp folder holding a.txt ("a") and sub/b.txt ("b").
    Function NewTree() As String
        Dim root = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(root, "sub"))
        File.WriteAllText(Path.Combine(root, "a.txt"), "a")
        File.WriteAllText(Path.Combine(root, "sub", "b.txt"), "b")
        Return root
    End Function

    ' Lets the message loop run, as it does for a user, until done() holds or 5 seconds pass.
    Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(5)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Hands the first open T to act once the program has shown it, so that the program's own
    ' ShowDialog returns without a person.
    Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                  If dialog Is Nothing Then Return
                                  poll.Stop()
                                  act(dialog)
                              End Sub
        poll.Start()
    End Sub

    ' Flips the balloon-tip setting in memory only, so a later Reload shows whether it was saved.
    Function FlipBallState() As CheckState
        Dim settings = Global.BackPack.My.MySettings.Default
        settings.ShowBallState = If(settings.ShowBallState = CheckState.Checked, CheckState.Unchecked, CheckState.Checked)
        Return settings.ShowBallState
    End Function

End Module
