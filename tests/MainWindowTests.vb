Imports System.Reflection

Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsTitleUserClockAndStatus()
        Using f As New frmMain
            f.Show()
            Assert.Equal("synoRo - BackPack LE 2006", f.Text)
            Assert.Equal(SystemInformation.UserName, f.lblUser.Text)
            Assert.Equal("synoRo'06", f.lblStatus.Text)
            Assert.True(f.Timer2.Enabled)
            Assert.True(f.btnExit.Enabled And f.ToolStripButton3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BackUpCopiesTheWholeTreeOverExistingFiles()
        ' The stale a.txt containing "old" lets the test prove that the backup overwrites existing
        ' files instead of skipping them.
        Dim output = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(Path.Combine(output, "a.txt"), "old")
        Using f As New frmMain
            f.Show()
            f.txtInput.Text = NewTree()
            f.txtOutput.Text = output
            f.btnMove.PerformClick()
            Assert.Equal("a", File.ReadAllText(Path.Combine(output, "a.txt")))
            Assert.Equal("b", File.ReadAllText(Path.Combine(output, "sub", "b.txt")))
            Assert.Equal("Files successful copied", f.lblStatus.Text)
            ' After a backup the window title gains a bracketed suffix, and only its start is
            ' checked.
            Assert.StartsWith("synoRo - BackPack LE 2006 [", f.Text)
            ' Pointing the input at a folder that does not exist makes the next click fail and
            ' report "BackUp failed: ".
            f.txtInput.Text = Path.Combine(output, "missing")
            f.btnMove.PerformClick()
            Assert.StartsWith("BackUp failed: ", f.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IntervalLocksTheFormAndCopiesInTheChosenSecond()
        ' The output folder is deliberately not created, so the interval backup must create it.
        Dim output = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Using f As New frmMain
            f.Show()
            f.txtInput.Text = NewTree()
            f.txtOutput.Text = output
            f.CheckBox1.Checked = True
            ' While the interval is armed, the time picker, both paths and the manual backup
            ' button are all locked.
            Assert.False(f.dt1.Enabled Or f.txtInput.Enabled Or f.txtOutput.Enabled Or f.btnMove.Enabled)
            ' PumpUntil waits at most 5 seconds for the armed status to appear.
            PumpUntil(Function() f.lblStatus.Text.StartsWith("BackPack active, will backup at: "))
            ' Keep the chosen time at the current second until a tick falls inside it.
            PumpUntil(Function()
                          f.dt1.Value = Date.Now
                          Return File.Exists(Path.Combine(output, "sub", "b.txt"))
                      End Function)
            ' Checking a.txt's content confirms that a real copy ran, not just an empty folder
            ' being made.
            Assert.Equal("a", File.ReadAllText(Path.Combine(output, "a.txt")))
            ' A busy moment that lets no tick fall inside the chosen second still copies, once.
            Directory.Delete(output, True)
            f.dt1.Value = Date.Now.AddSeconds(1)
            ' Thread.Sleep blocks the UI thread, so no Timer1 tick can run during the chosen
            ' second. The ticks resume only in PumpUntil, after that second has passed.
            Threading.Thread.Sleep(2500)
            PumpUntil(Function() File.Exists(Path.Combine(output, "sub", "b.txt")))
            Assert.True(File.Exists(Path.Combine(output, "sub", "b.txt")))
            Directory.Delete(output, True)
            ' After the catch-up copy, the output is removed and the test waits two seconds to
            ' show that a missed time is served once, not on every later tick.
            Dim later = Date.Now.AddSeconds(2)
            PumpUntil(Function() Date.Now > later)
            Assert.False(Directory.Exists(output))
            ' Unchecking stops Timer1, sets "Deactivated" and unlocks every control that arming
            ' had disabled.
            f.CheckBox1.Checked = False
            Assert.Equal("Deactivated", f.lblStatus.Text)
            Assert.False(f.Timer1.Enabled)
            Assert.True(f.dt1.Enabled And f.txtInput.Enabled And f.txtOutput.Enabled And f.btnMove.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub IntervalWithAnEmptyPathStaysOff()
        Using f As New frmMain
            f.Show()
            f.txtInput.Text = NewTree()
            ' txtOutput is still empty, so arming is refused: the box unchecks itself, Timer1
            ' stays off and the status asks for folders.
            f.CheckBox1.Checked = True
            Assert.False(f.CheckBox1.Checked)
            Assert.False(f.Timer1.Enabled)
            Assert.Equal("Please select folders", f.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MinimizeHidesToTheTrayIconAndItsClickBringsTheWindowBack()
        Using f As New frmMain
            f.Show()
            f.btnTray.PerformClick()
            Assert.False(f.Visible)
            Assert.True(f.NotifyIcon1.Visible)
            ' NotifyIcon1_MouseClick is private, so reflection calls it with a left single-click
            ' argument to act as a click on the tray icon.
            GetType(frmMain).GetMethod("NotifyIcon1_MouseClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(f, {f.NotifyIcon1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            Assert.True(f.Visible)
            Assert.False(f.NotifyIcon1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BalloonTipButtonStateComesBackOnTheNextStart()
        Using f As New frmMain
            ' The form is never shown, but clicking btnBall still toggles its check state.
            f.btnBall.PerformClick()
            Dim chosen = f.btnBall.CheckState
            ' Reload drops the in-memory settings and rereads the stored ones, so the new form
            ' sees the chosen state only if the click saved it.
            Global.BackPack.My.MySettings.Default.Reload()
            Using nextStart As New frmMain
                Assert.Equal(chosen, nextStart.btnBall.CheckState)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExitFromTheTrayMenuStopsTheIntervalSavesAndEnds()
        ' No Using block is needed here, because the exit path must dispose the form itself, which
        ' IsDisposed checks below.
        Dim f As New frmMain
        f.Show()
        f.txtInput.Text = NewTree()
        f.txtOutput.Text = NewTree()
        f.CheckBox1.Checked = True
        ' The flip stays in memory only, so the Reload below shows whether exiting saved the
        ' settings.
        Dim chosen = FlipBallState()
        f.ToolStripMenuItem1.PerformClick()
        ' Exiting must first disarm the interval, both by stopping the timer and by unchecking the
        ' box.
        Assert.False(f.Timer1.Enabled Or f.CheckBox1.Checked)
        Assert.True(f.IsDisposed)
        Global.BackPack.My.MySettings.Default.Reload()
        Assert.Equal(chosen, Global.BackPack.My.MySettings.Default.ShowBallState)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesTheSettings()
        Dim f As New frmMain
        f.Show()
        ' Only Close runs between the flip and the Reload, so the stored value matches only if
        ' closing saved it.
        Dim chosen = FlipBallState()
        f.Close()
        Global.BackPack.My.MySettings.Default.Reload()
        Assert.Equal(chosen, Global.BackPack.My.MySettings.Default.ShowBallState)
    End Sub

End Class
