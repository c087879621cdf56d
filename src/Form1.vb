''' <summary>
''' Builds a dedicated-server command line from the form's inputs, launches it, and keeps it
''' running. Every input-change handler calls generateCMDLine, which rewrites CMDLine.Text and
''' enables the start button only when a server path is entered. StartServer_Click toggles between
''' launching through Shell and killing the tracked process. It shares Running, ProcID and Selected
''' with the IsAlive timer, which relaunches the server from the current command line when the
''' process has exited or stops responding.
''' </summary>
Public Class Form1
    Dim ProcID As Integer
    ''' <summary>
    ''' True from launch until the user stops the server; it decides which way the button toggles
    ''' and whether timer ticks do anything.
    ''' </summary>
    Dim Running As Boolean
    Dim Selected As Process

    ''' <summary>
    ''' Rebuilds the whole text on each call, adding optional parts only when non-empty and in fixed
    ''' order. Path C:\s.exe, game tf, map ctf_2fort and 24 players give "C:\s.exe -console -game tf
    ''' +map ctf_2fort -maxplayers 24". The 0 returned is ignored by every caller.
    ''' </summary>
    Public Function generateCMDLine()
        If SRCDSPath.Text.Length > 0 Then
            StartServer.Enabled = True
            CMDLine.Text = (SRCDSPath.Text + " -console -game " + GamePicker.SelectedItem)

            If MapEntry.Text.Length > 0 Then
                CMDLine.Text += (" +map " + MapEntry.Text)
            End If

            If ServerCFGFile.Text.Length > 0 Then
                CMDLine.Text += (" +exec " + ServerCFGFile.Text)
            End If

            If RCONPassword.Text.Length > 0 Then
                CMDLine.Text += (" +rcon_password " + RCONPassword.Text)
            End If

            If ServerNameInput.Text.Length > 0 Then
                ' Quoting keeps a name with spaces as one argument.
                CMDLine.Text += (" +hostname """ + ServerNameInput.Text + """")
            End If

            CMDLine.Text += (" -maxplayers " & MaxPlayers.Value)

        Else
            ' With no path, the old CMDLine text is left in place but cannot be launched.
            StartServer.Enabled = False

        End If
        Return 0

    End Function

    Private Sub GamePicker_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GamePicker.SelectedIndexChanged
        'Generate the commandline
        generateCMDLine()

    End Sub

    Private Sub SRCDSPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SRCDSPath.TextChanged
        'Generate the commandline
        generateCMDLine()

    End Sub

    Private Sub SRCDSFileBrowser_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SRCDSFileBrowser.FileOk
        'Uses the returned statement to set the textbox to the applications path
        SRCDSPath.Text = (SRCDSFileBrowser.FileName)
        'Generate the commandline
        generateCMDLine()


    End Sub

    Private Sub SRCDSSearch_Click(sender As System.Object, e As System.EventArgs) Handles SRCDSSearch.Click
        'Shows the file browser
        SRCDSFileBrowser.ShowDialog()

    End Sub

    Private Sub MapEntry_TextChanged(sender As System.Object, e As System.EventArgs) Handles MapEntry.TextChanged
        generateCMDLine()
    End Sub

    Private Sub RCONPassword_TextChanged(sender As System.Object, e As System.EventArgs) Handles RCONPassword.TextChanged
        'Generate the commandline
        generateCMDLine()

    End Sub

    Private Sub ServerCFGFile_TextChanged(sender As System.Object, e As System.EventArgs) Handles ServerCFGFile.TextChanged
        'Generate the commandline
        generateCMDLine()

    End Sub

    Private Sub StartServer_Click(sender As System.Object, e As System.EventArgs) Handles StartServer.Click
        If Running = True Then
            ' Kill is skipped for a process that already ended, and WaitForExit makes dispose
            ' happen only after exit.
            If Selected.HasExited = False Then
                Selected.Kill()
                Selected.WaitForExit()
            End If
            Selected.Dispose()
            StartServer.Text = "Start Server"
            StartServer.ForeColor = Color.Black
            Running = False
        Else
            ' The first health check comes a minute after launch; the timer stays enabled after a
            ' stop, but ticks then do nothing.
            IsAlive.Enabled = True
            IsAlive.Interval = 60000
            ' Shell returns the new process id, which is turned into a Process object for later
            ' kills and checks.
            ProcID = Shell(CMDLine.Text, AppWinStyle.NormalNoFocus)
            StartServer.Text = "Stop Server"
            StartServer.ForeColor = Color.Red
            Running = True
            Selected = Process.GetProcessById(ProcID)

        End If

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Set basic server information to false
        Running = False
        Status_Page.IsAccessible = False
        ' Runs once at startup so the start button begins disabled while the path is empty.
        generateCMDLine()

    End Sub
    'Restarts the server when it has exited or stopped responding
    Private Sub IsAlive_Tick(sender As System.Object, e As System.EventArgs) Handles IsAlive.Tick
        If Running = True Then
            ' After the first check, polling drops to every 100 ms until a relaunch sets it back
            ' to a minute.
            IsAlive.Interval = 100
            ' Drops the process object's cached state, so a server that has hung since the last check is seen.
            Selected.Refresh()
            ' A process that is still alive but not responding is killed before the relaunch.
            If Selected.HasExited = True Or Selected.Responding = False Then
                If Selected.HasExited = False Then
                    Selected.Kill()
                    Selected.WaitForExit()

                End If
                Selected.Dispose()
                ' Uses the current CMDLine text, so edits made while the server runs take effect
                ' on restart.
                ProcID = Shell(CMDLine.Text, AppWinStyle.NormalNoFocus)
                Selected = Process.GetProcessById(ProcID)
                StartServer.Text = "Stop Server"
                StartServer.ForeColor = Color.Red
                Running = True
                IsAlive.Interval = 60000

            Else
                ' On a healthy check, shows the process's total CPU time so far.
                ProcessingLBL.Text = (Selected.TotalProcessorTime).ToString
            End If
        End If
    End Sub

    Private Sub CMDLine_TextChanged(sender As System.Object, e As System.EventArgs) Handles CMDLine.TextChanged

    End Sub

    Private Sub ServerNameInput_TextChanged(sender As System.Object, e As System.EventArgs) Handles ServerNameInput.TextChanged
        generateCMDLine()

    End Sub

    Private Sub MaxPlayers_ValueChanged(sender As System.Object, e As System.EventArgs) Handles MaxPlayers.ValueChanged
        generateCMDLine()

    End Sub


End Class
