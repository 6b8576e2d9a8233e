''' <summary>
''' Copies one chosen folder into another, either on demand or once a day at the time picked in dt1.
''' The folder dialogs fill the two text boxes. The Move button and the Timer1 schedule both call
''' CopyFiles, which reports in lblStatus. Ticking CheckBox1 arms the schedule by seeding lastTick,
''' starting Timer1 and locking the inputs, and unticking reverses it. The form also hides to the
''' tray, keeps a clock label running through Timer2, and saves My.Settings on close and exit.
''' </summary>
Public Class frmMain


    Private Sub btnIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIn.Click
        Folder.ShowDialog()
        ' The dialog result is not checked, so Cancel writes back whatever SelectedPath already
        ' held, which is empty the first time.
        txtInput.Text = Folder.SelectedPath
    End Sub
    Private Sub btnOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOut.Click
        Folder2.ShowDialog()
        txtOutput.Text = Folder2.SelectedPath
    End Sub
    Private Sub btnMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMove.Click

        ' Only checks that both boxes are non-empty; a missing or bad path is caught inside
        ' CopyFiles and shown in the status.
        If txtInput.Text.Length > 0 And txtOutput.Text.Length > 0 Then
            CopyFiles()
        Else : MsgBox("Please select folders")
        End If
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If (txtInput.Text.Length > 0 And txtOutput.Text.Length > 0) Then

            If CheckBox1.Checked = True Then
                dt1.Enabled = False
                ' Seeding lastTick with now makes the first tick schedule from today. Armed at
                ' 14:00 with dt1 at 09:30, due becomes today 09:30, which is not after lastTick,
                ' so it moves to tomorrow 09:30.
                lastTick = Date.Now
                Timer1.Enabled = True
                btnMove.Enabled = False
                txtOutput.Enabled = False
                txtInput.Enabled = False
            Else
                dt1.Enabled = True
                Timer1.Enabled = False
                lblStatus.Text = "Deactivated"
                CheckBox1.Checked = False
                btnMove.Enabled = True
                txtOutput.Enabled = True
                txtInput.Enabled = True
            End If
        Else
            lblStatus.Text = "Please select folders"
            Timer1.Enabled = False
            dt1.Enabled = True
            ' Going from True to False raises CheckedChanged again, which re-enters this branch
            ' once and then stops because the value no longer changes.
            CheckBox1.Checked = False
            btnMove.Enabled = True
        End If
    End Sub
    Private lastTick As Date
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 ticks about every 1000 ms. The copy runs on the first tick at or after the chosen
        ' second since the last tick, ignoring the date, so a late tick still copies, at most
        ' once per day.
        Dim tick As Date = Date.Now
        ' Int drops fractional seconds. With lastTick at 23:59:59.5 and dt1 at 00:00:00, due is
        ' today 00:00, moved to tomorrow 00:00, so a tick at 00:00:00.5 copies.
        Dim due As Date = lastTick.Date.AddSeconds(Int(dt1.Value.TimeOfDay.TotalSeconds))
        If due <= lastTick Then due = due.AddDays(1)
        If tick >= due Then
            CopyFiles()
        Else
            lblStatus.Text = "BackPack active, will backup at: " & dt1.Value.ToLongTimeString

        End If
        ' Updating lastTick after a copy puts the next due time on the following day.
        lastTick = tick
    End Sub
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()

    End Sub
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When hosted as an MDI child, the exit and container buttons are disabled.
        If Me.IsMdiChild = True Then
            btnExit.Enabled = False
            ToolStripButton3.Enabled = False
        Else
            btnExit.Enabled = True
            ToolStripButton3.Enabled = True
        End If

        If My.Computer.Keyboard.AltKeyDown Then
            MsgBox("Thanx a lot, Microsoft :-)", MsgBoxStyle.Information, "by the way...")
        End If
        lblUser.Text = SystemInformation.UserName

        ' Upgrade runs only while the flag is set; clearing it keeps later loads from repeating
        ' it.
        If My.Settings.UpgradeRequired Then
            My.Settings.Upgrade()
            My.Settings.UpgradeRequired = False
        End If
        lbltime.Text = Date.Now.ToLongTimeString
        lblStatus.Text = "synoRo'06"
    End Sub
    Private Sub CopyFiles()
        ' Passing True overwrites files already in the target. If the copy throws, the status
        ' tells why and the balloon and title updates below do not run.
        Try
            My.Computer.FileSystem.CopyDirectory(txtInput.Text, txtOutput.Text, True)
        Catch ex As Exception
            lblStatus.Text = "BackUp failed: " & ex.Message
            Exit Sub
        End Try
        lblStatus.Text = "Files successful copied"
        ' The balloon depends on btnBall, whose state is persisted in ShowBallState.
        If btnBall.CheckState = CheckState.Checked Then
            NotifyIcon1.ShowBalloonTip(2000, "BackPack", "BackPack hat die Daten erfolgreich upgedatet!" & vbCrLf & Date.Now, ToolTipIcon.Info)
        End If
        ' The title bar records the time of the last successful copy.
        Me.Text = "synoRo - BackPack LE 2006 [" & Date.Now.ToLongTimeString & "h*]"
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        lbltime.Text = Date.Now.ToLongTimeString
    End Sub
    Private Sub btnTray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTray.Click
        Me.Hide()
        NotifyIcon1.Visible = True
        If btnBall.CheckState = CheckState.Checked Then
            ' This overload uses the balloon title and text already set on NotifyIcon1.
            NotifyIcon1.ShowBalloonTip(3000)
        End If
    End Sub
    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        Me.Show()
        NotifyIcon1.Visible = False
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, ToolStripMenuItem1.Click
        ' Unchecking first runs CheckedChanged, which stops Timer1 before the settings are saved
        ' and the app exits.
        If CheckBox1.Checked = True Then
            CheckBox1.Checked = False
            My.Settings.Save()
            Application.Exit()
        Else
            My.Settings.Save()
            Application.Exit()
        End If
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Dim fZip As New frmZip
        fZip.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        fZip.Dispose()

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim frmI As New frmInfo
        frmI.ShowDialog()
        frmI.Dispose()
    End Sub
    Private Sub btnBall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBall.Click
        ' Saved immediately so the choice survives without a clean close.
        My.Settings.ShowBallState = btnBall.CheckState
        My.Settings.Save()
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim frmC As New frmContainer
        frmC.Show()
        ' The main form is hidden and its tray icon cleared, so nothing here brings it back.
        Me.Visible = False
        NotifyIcon1.Visible = False
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Timer1 reads dt1.Value on every tick, so this moves the schedule even while armed and
        ' dt1 is disabled.
        dt1.Value = Date.Now
    End Sub
End Class
