Imports System.Configuration
Imports System.IO.Compression

' Drives the forms through their default instances, as the program joins them.
Public Class InstallerTests
    Implements IDisposable

    ''' <summary>
    ''' Folder the tests run from. Tuiter.exe and server.sh are read from here, so both must sit
    ''' beside the test assembly.
    ''' </summary>
    Private ReadOnly Here As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' The port is taken from the wizard's own DownloadUrl setting, so the local server and the
    ''' silent listener take the connections the wizard makes. A missing setting makes New Uri throw
    ''' when the class is first used, which fails every test.
    ''' </summary>
    Private Shared ReadOnly Port As Integer = New Uri(ConfigurationManager.AppSettings("DownloadUrl")).Port

    <Fact>
    Public Sub StartsOnTheWelcomeStepWithTheVersion()
        ' Dispose clears this default instance after each test, so every test starts from a fresh
        ' wizard on its first step.
        Dim wizard = My.Forms.Form1
        wizard.Show()

        Assert.True(wizard.WelcomePanel.Visible)
        Assert.False(wizard.BackButton.Enabled)
        ' The label follows the assembly version, so changing that version breaks this check.
        Assert.Equal("V 1.0.0.0", wizard.Version.Text)
    End Sub

    <Fact>
    Public Sub NextAndBackWalkTheStepsOnlyOnceTheLicenceIsAccepted()
        Dim wizard = My.Forms.Form1
        wizard.Show()

        wizard.ForwardButton.PerformClick()
        Assert.True(wizard.LicenseAgreementPanel.Visible)
        Assert.False(wizard.ForwardButton.Enabled)
        ' While the licence is unticked, Forward is disabled and a click leaves the step
        ' unchanged.
        wizard.ForwardButton.PerformClick()
        Assert.True(wizard.LicenseAgreementPanel.Visible)
        ' Ticking, unticking and ticking again checks that Forward follows every change of the
        ' box, not just the first one.
        wizard.LicenseCheckBox.CheckState = CheckState.Checked
        Assert.True(wizard.ForwardButton.Enabled)
        wizard.LicenseCheckBox.CheckState = CheckState.Unchecked
        Assert.False(wizard.ForwardButton.Enabled)
        wizard.LicenseCheckBox.CheckState = CheckState.Checked

        wizard.ForwardButton.PerformClick()
        Assert.True(wizard.LocationPanel.Visible)
        Assert.Equal(wizard.AppLocation, wizard.DirectoryToInstall.Text)
        Assert.True(Directory.Exists(wizard.AppLocation))
        wizard.ForwardButton.PerformClick()
        Assert.True(wizard.SerialNumberPanel.Visible)
        Assert.False(wizard.LocationPanel.Visible)

        ' Each Back goes one step, and on the welcome step Back is disabled again.
        wizard.BackButton.PerformClick()
        Assert.True(wizard.LocationPanel.Visible)
        wizard.BackButton.PerformClick()
        Assert.True(wizard.LicenseAgreementPanel.Visible)
        wizard.BackButton.PerformClick()
        Assert.True(wizard.WelcomePanel.Visible)
        Assert.False(wizard.BackButton.Enabled)
    End Sub

    <Fact>
    Public Sub CancelClosesTheWizardForIncompleteOnlyWhenConfirmed()
        Dim wizard = My.Forms.Form1
        wizard.Show()
        wizard.ForwardButton.PerformClick()

        ' The answer is armed before the click because the message box blocks until it closes. The
        ' timer then ticks inside the box's own message loop.
        Answer(DialogResult.No)
        wizard.CancelButton.PerformClick()
        Assert.True(wizard.Visible)
        Assert.True(wizard.LicenseAgreementPanel.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of Incomplete)())

        Answer(DialogResult.Yes)
        wizard.CancelButton.PerformClick()
        ' Walk reads My.Forms.Form1 again, and that gives a new form once this one is disposed.
        Assert.True(wizard.IsDisposed)
        Assert.Single(Application.OpenForms.OfType(Of Incomplete)())

        ' Cancelled while the download waits on a server that never answers, the install must not go on.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, Port)
        ' The listener takes connections but never answers, so the download stays pending when
        ' Cancel is clicked.
        silent.Start()
        Try
            wizard = Walk(NewFolder())
            Answer(DialogResult.Yes)
            wizard.CancelButton.PerformClick()
            ' The sleep and one pass of pending events give any queued tick a chance to run before
            ' the timer is checked.
            Threading.Thread.Sleep(1000)
            Application.DoEvents()
            Assert.False(wizard.Timer1.Enabled)
        Finally
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub InstallDownloadsAndUnpacksTheAppIntoTheChosenFolder()
        ' This folder is served as the download site; the package holds Tuiter.exe at its root.
        Dim www = NewFolder()
        Using zip = ZipFile.Open(Path.Combine(www, "Tuiter.zip"), ZipArchiveMode.Create)
            zip.CreateEntryFromFile(Path.Combine(Here, "Tuiter.exe"), "Tuiter.exe")
        End Using
        Dim target = NewFolder()

        ' A successful install closes the wizard, so disposal is the sign it finished.
        Install(www, target, Function(w) w.IsDisposed)

        Assert.True(File.Exists(Path.Combine(target, "Tuiter.exe")))
        Assert.Single(Application.OpenForms.OfType(Of Complete)())
        ' No unpacked files may be left in the temp Tuiter folder.
        Assert.False(Directory.Exists(Path.Combine(Path.GetTempPath(), "Tuiter")))
    End Sub

    <Fact>
    Public Sub AFailedDownloadOrUnpackHidesTheProgressAndStops()
        ' A missing package stops the install at once, before the 5 s wait that leads to the unpack.
        Dim wizard = Install(NewFolder(), NewFolder(), AddressOf Failed, 3)
        Assert.False(wizard.AppProgressBar.Visible)
        Assert.False(wizard.AppSizeLabel.Visible)
        ' Without this, Walk would reuse the same form, which already meets Failed before the
        ' second install starts.
        My.Forms.Form1 = Nothing

        Dim www = NewFolder()
        ' The download succeeds here but the unpack fails, which takes up to the default 60 s
        ' limit.
        File.WriteAllText(Path.Combine(www, "Tuiter.zip"), "not a zip")
        wizard = Install(www, NewFolder(), AddressOf Failed)
        Assert.False(wizard.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub FinishMakesTheShortcutAndStartsTheAppOnlyWhenTicked()
        Dim app = NewFolder()
        File.Copy(Path.Combine(Here, "Tuiter.exe"), Path.Combine(app, "Tuiter.exe"))
        Dim desktop = NewFolder()
        ' Shell.SpecialFolders resolves the desktop through Environment.GetFolderPath, which on
        ' Linux reads this variable. The shortcut therefore lands in this empty folder.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desktop)
        ' Complete takes the install folder from Form1, as the shortcut target checked below
        ' shows.
        My.Forms.Form1.CustomAppLocation = app

        Dim finish = My.Forms.Complete
        finish.Show()
        finish.CreateShortCutCheckBox.Checked = False
        finish.LaunchOnExitCheckBox.Checked = False
        finish.FinishButton.PerformClick()
        Assert.True(finish.IsDisposed)
        ' The pause gives a wrongly started app time to write its marker file, so its absence
        ' means something.
        Threading.Thread.Sleep(2000)
        Assert.Empty(Directory.GetFiles(desktop))
        Assert.False(File.Exists(Path.Combine(app, "Tuiter-started.txt")))

        finish = My.Forms.Complete
        finish.Show()
        ' Both boxes are left at their defaults, and the checks below need both of them ticked.
        finish.FinishButton.PerformClick()
        Assert.True(finish.IsDisposed)
        ' The shortcut is saved as plain text whose first line is its target.
        Assert.Contains(app & "/Tuiter.exe", File.ReadAllText(Path.Combine(desktop, "Tuiter.lnk")))
        WaitFor(Function() File.Exists(Path.Combine(app, "Tuiter-started.txt")), 30)
    End Sub

    ' Walks the wizard to its install step with the stand-in server serving www, and pumps events until done(wizard).
    Private Function Install(www As String, target As String, done As Func(Of Form1, Boolean), Optional seconds As Integer = 60) As Form1
        ' The port and the folder are passed to the script, and the paths are quoted in case they
        ' hold spaces.
        Dim server = Process.Start("bash", String.Format("""{0}"" {1} ""{2}""", Path.Combine(Here, "server.sh"), Port, www))
        Try
            ' The wizard is walked only once the port accepts connections, or the download could
            ' fail on a server that is not up yet.
            WaitFor(AddressOf Listening, 30)
            Dim wizard = Walk(target)
            WaitFor(Function() done(wizard), seconds)
            Return wizard
        Finally
            ' Killing the server in Finally frees the port even when a wait fails.
            server.Kill()
            server.WaitForExit()
        End Try
    End Function

    ' Walks the wizard through its steps to the install step, which starts the download.
    Private Shared Function Walk(target As String) As Form1
        Dim wizard = My.Forms.Form1
        wizard.Show()
        wizard.ForwardButton.PerformClick()
        wizard.LicenseCheckBox.CheckState = CheckState.Checked
        wizard.ForwardButton.PerformClick()
        wizard.DirectoryToInstall.Text = target
        wizard.ForwardButton.PerformClick()
        wizard.ForwardButton.PerformClick()
        Return wizard
    End Function

    ''' <summary>
    ''' The install panel is still shown but its status is hidden, the state the wizard keeps after
    ''' a failure.
    ''' </summary>
    Private Shared Function Failed(wizard As Form1) As Boolean
        Return wizard.InstallationPanel.Visible AndAlso Not wizard.InstallationStatus.Visible
    End Function

    Private Shared Function Listening() As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("127.0.0.1", Port)
            End Using
            Return True
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    ' Answers the next message box with the given button.
    Private Shared Sub Answer(result As DialogResult)
        ' A Forms timer ticks on the UI thread, even inside a message box's loop. The box is found
        ' by its caption, which must match the wizard's confirmation caption.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text = "Tem certeza?").ToArray()
                                       ' The timer is disposed on the first match, so it answers
                                       ' once and then stops.
                                       timer.Dispose()
                                       box.DialogResult = result
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Private Shared Sub WaitFor(condition As Func(Of Boolean), seconds As Integer)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        ' Events are pumped while polling so the wizard's timers and handlers keep running. The
        ' final assert fails the test when the limit passes.
        While Not condition() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(condition())
    End Sub

    Private Shared Function NewFolder() As String
        ' A random name under the temp folder gives each call a new, empty folder.
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.Form1 = Nothing
        My.Forms.Complete = Nothing
        My.Forms.Incomplete = Nothing
    End Sub
End Class
