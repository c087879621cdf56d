'Drives Form1 as a user would: the form is shown so that Form1_Load runs, and the controls' own events do the work.
Public Class Form1Tests

    ''' <summary>
    ''' The path resolves from the test binary's base directory, four folders up to stubs/srcds, so
    ''' clicking Start launches a real process that the tests can watch and kill.
    ''' </summary>
    Private Shared ReadOnly StandIn As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/srcds"))

    ''' <summary>
    ''' Showing the form and pumping messages once lets Form1_Load run before a test touches any
    ''' control; each caller disposes the form through Using.
    ''' </summary>
    Private Shared Function ShowForm() As RenteDex.Form1
        Dim form As New RenteDex.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' This reads the private ProcID field by reflection, so renaming that field breaks every test
    ''' that uses this helper.
    ''' </summary>
    Private Shared Function ServerID(form As RenteDex.Form1) As Integer
        Return CInt(GetType(RenteDex.Form1).GetField("ProcID", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
    End Function

    ''' <summary>
    ''' GetProcessById throws ArgumentException when no process has the id, and that counts here as
    ''' not running.
    ''' </summary>
    Private Shared Function IsRunning(id As Integer) As Boolean
        Try
            Return Not Process.GetProcessById(id).HasExited
        Catch ex As ArgumentException
            Return False
        End Try
    End Function

    <Fact>
    Public Sub StartShowsTheThreeTabsWithStartDisabled()
        Using form = ShowForm()
            Assert.Equal("Server Manager by Jane Doe", form.Text)
            Assert.Equal({"Genaric Settings", "Other", "Status"}, form.SettingsGroup.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
            Assert.NotNull(form.PictureBox1.Image)
            Assert.False(form.StartServer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EveryChangeRebuildsTheStartupLine()
        Using form = ShowForm()
            form.SRCDSPath.Text = "/srv/srcds"
            Assert.True(form.StartServer.Enabled)
            ' With only the path set, the defaults give game garrysmod, map gm_flatgrass and 5
            ' players.
            Assert.Equal("/srv/srcds -console -game garrysmod +map gm_flatgrass +exec server.cfg -maxplayers 5", form.CMDLine.Text)

            form.GamePicker.SelectedItem = "tf2"
            ' An empty map drops the +map part, and the hostname is quoted because it contains a
            ' space.
            form.MapEntry.Text = ""
            form.RCONPassword.Text = "secret"
            form.ServerNameInput.Text = "My Server"
            form.MaxPlayers.Value = 16
            Assert.Equal("/srv/srcds -console -game tf2 +exec server.cfg +rcon_password secret +hostname ""My Server"" -maxplayers 16", form.CMDLine.Text)

            ' Clearing the path disables Start again.
            form.SRCDSPath.Text = ""
            Assert.False(form.StartServer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenFileGoesIntoTheLocationAndTheLine()
        Using form = ShowForm()
            form.SRCDSFileBrowser.FileName = "/srv/game/srcds"
            ' OnFileOk is protected, so reflection raises FileOk without showing the dialog, and
            ' the form's handler copies FileName into the location box.
            GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.SRCDSFileBrowser, {New ComponentModel.CancelEventArgs()})
            Assert.Equal("/srv/game/srcds", form.SRCDSPath.Text)
            Assert.StartsWith("/srv/game/srcds -console", form.CMDLine.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartRunsTheServerAndStopEndsIt()
        Using form = ShowForm()
            form.SRCDSPath.Text = StandIn
            form.StartServer.PerformClick()
            Dim id = ServerID(form)
            Try
                Assert.True(IsRunning(id))
                Assert.Equal("Stop Server", form.StartServer.Text)
                Assert.Equal(Color.Red, form.StartServer.ForeColor)

                form.StartServer.PerformClick()
                Assert.False(IsRunning(id))
                Assert.Equal("Start Server", form.StartServer.Text)
                Assert.Equal(Color.Black, form.StartServer.ForeColor)
            Finally
                ' If Stop failed to end the process, this kill keeps an orphan server from
                ' outliving the test.
                If IsRunning(id) Then Process.GetProcessById(id).Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WatchdogRelaunchesAnEndedServer()
        Using form = ShowForm()
            form.SRCDSPath.Text = StandIn
            form.StartServer.PerformClick()
            Dim first = ServerID(form)
            Dim relaunched = first
            Try
                ' Waiting for the exit makes sure the watchdog sees an ended process on its next
                ' tick.
                Process.GetProcessById(first).Kill()
                Process.GetProcessById(first).WaitForExit()
                ' The tick is shortened to 100 ms, and the loop pumps messages so the timer runs
                ' on this thread, giving up after 10 seconds.
                form.IsAlive.Interval = 100
                Dim watch = Stopwatch.StartNew()
                While ServerID(form) = first AndAlso watch.ElapsedMilliseconds < 10000
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                End While
                relaunched = ServerID(form)
                Assert.NotEqual(first, relaunched)
                Assert.True(IsRunning(relaunched))
                ' After relaunching, the form sets the interval back to 60000 ms.
                Assert.Equal(60000, form.IsAlive.Interval)
            Finally
                ' Clicking again stops the relaunched server, and the kill covers the case where
                ' it is still alive.
                form.StartServer.PerformClick()
                If IsRunning(relaunched) Then Process.GetProcessById(relaunched).Kill()
            End Try
        End Using
    End Sub

End Class
