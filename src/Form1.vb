Imports System.IO
Imports System.Net

Public Class Form1
    ''' <summary>
    ''' Current wizard page: 0 welcome, 1 license, 2 install folder, 3 serial number, 4 download and
    ''' install. Back and Forward change it by one and show the panel for the new value.
    ''' </summary>
    Dim Count = 0
    Public CustomAppLocation As String
    ''' <summary>
    ''' Default install folder shown in DirectoryToInstall. The user may replace it, and extraction
    ''' reads the text box, not this field.
    ''' </summary>
    Public AppLocation As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\Garnemex\Tuiter"
    Dim TempFolder As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\Tuiter\"
    ''' <summary>
    ''' Where the downloaded archive is saved; Timer2 later extracts from this same path.
    ''' </summary>
    Dim TempFile As String = TempFolder + "\Tuiter.zip"
    ''' <summary>
    ''' Counts Timer1 ticks after the download completes; Timer2 is started once it reaches 5.
    ''' </summary>
    Dim TargetDT As Integer
    Public Fail As Integer = 0
    ''' <summary>
    ''' One client shared by the Forward handler, which starts the download, and the Cancel handler,
    ''' which aborts it.
    ''' </summary>
    Private wc As New WebClient

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Adding the panels to the form makes it their parent, so all pages sit at one location
        ' and are switched by Visible alone.
        Me.Controls.AddRange(New Control() {WelcomePanel, NavigationPanel, InstallationPanel,
                                            LicenseAgreementPanel, LocationPanel, SerialNumberPanel})

        WelcomePanel.BackColor = Color.Transparent
        NavigationPanel.BackColor = Color.Transparent
        InstallationPanel.BackColor = Color.Transparent
        LicenseAgreementPanel.BackColor = Color.Transparent
        LocationPanel.BackColor = Color.Transparent
        SerialNumberPanel.BackColor = Color.Transparent

        'Cores dos PAINEIS!

        Dim PAINE As Control() = New Control() {LicenseAgreementLabel, LicenseAgreementSubLabel, LicenseCheckBox}

        For Each c In PAINE
            c.BackColor = Color.Transparent
        Next
        'Cores dos itens no Acordo de Licença

        LicenseAgreementLabel.ForeColor = Color.White
        LicenseAgreementSubLabel.ForeColor = Color.White
        LicenseCheckBox.ForeColor = Color.Black
        ' Adding the labels to the background control moves them onto it, so their transparent
        ' backcolor shows that control rather than the form.
        LicenseAgreementBG.Controls.AddRange(New Control() _
        {LicenseAgreementLabel, LicenseAgreementSubLabel})
        LicenseAgreementPanel.Controls.Add(LicenseCheckBox)
        'Cores dos itens de localização da instalação!

        Dim CORES1 As Control() = New Control() {DirectoryToInstallLabel, DirectoryToInstall, LocationFolderLabel,
                                               LocationFolderSubLabel, LocationFolderRecommended}
        For Each x In CORES1
            x.BackColor = Color.Transparent
        Next

        DirectoryToInstallLabel.ForeColor = Color.Black
        DirectoryToInstall.ForeColor = Color.Black
        LocationFolderLabel.ForeColor = Color.White
        LocationFolderSubLabel.ForeColor = Color.White
        LocationFolderRecommended.ForeColor = Color.White

        'Serial

        LocationPanel.Controls.AddRange(New Control() _
        {DirectoryToInstallLabel, DirectoryToInstall})
        LocationBG.Controls.AddRange(New Control() _
        {LocationFolderLabel, LocationFolderSubLabel, LocationFolderRecommended})

        SerialNumberLabel.BackColor = Color.Transparent
        SerialNumberSubLabel.BackColor = Color.Transparent

        SerialNumberLabel.ForeColor = Color.White
        SerialNumberSubLabel.ForeColor = Color.White

        SerialNumberBG.Controls.AddRange(New Control() _
        {SerialNumberLabel, SerialNumberSubLabel})
        'Instalação finalizada 

        InstalationProcessLabel.BackColor = Color.Transparent
        InstallationProcessSubLabel.BackColor = Color.Transparent

        InstalationProcessLabel.ForeColor = Color.White
        InstallationProcessSubLabel.ForeColor = Color.White

        InstallationProcessBG.Controls.AddRange(New Control() _
        {InstalationProcessLabel, InstallationProcessSubLabel})
        Version.Text = String.Format("V {0}", My.Application.Info.Version.ToString())
        Me.Size = New System.Drawing.Size(540, 400)
        Me.MaximumSize = New System.Drawing.Size(540, 400)
        Me.AcceptButton = ForwardButton
        DirectoryToInstall.Text = AppLocation

        ' Both folders are created up front so the download has somewhere to write; the default
        ' install folder is created even if the user later picks another one.
        If My.Computer.FileSystem.DirectoryExists(TempFolder) Then
        Else
            Directory.CreateDirectory(TempFolder)
        End If

        If My.Computer.FileSystem.DirectoryExists(AppLocation) Then
        Else
            Directory.CreateDirectory(AppLocation)
        End If

        DirectoryToInstall.Text = AppLocation
        LocationFolderRecommended.Text = "Recomendado a instalação em '" + AppLocation + "'"

        WelcomePanel.Location = New Point(12, 12)
        WelcomePanel.Visible = True

        ' WelcomePanel was just made visible, so Back always starts disabled on the welcome page.
        If WelcomePanel.Visible Then
            BackButton.Enabled = False
        End If

        'Inicio Setup!
        SerialNumberTextLabel.Location = New Point(99, 119)
        SerialTextBox.Location = New Point(102, 135)
        SerialVerifier.Location = New Point(267, 161)
        SerialNumberNameNotFoundLabel.Visible = False
        SerialNumberNameNotFoundTextBox.Visible = False
        SerialNumberSubLabel.Text = "Número de série não necessário. Clique em Próximo para continuar..."

    End Sub

    ''' <summary>
    ''' Back is disabled once page 4 begins, so this only runs from pages 1 to 3. Example: on page 3
    ''' Count drops to 2 and the folder panel returns with Forward enabled.
    ''' </summary>
    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        Count = Count - 1


        If Count = 2 Then
            SerialNumberPanel.Visible = False
            LocationPanel.Location = New Point(12, 12)
            LocationPanel.Visible = True
            LocationPanel.BringToFront()
            ForwardButton.Enabled = True
        End If


        If Count = 1 Then
            LocationPanel.Visible = False
            LicenseAgreementPanel.Visible = True
            LicenseAgreementPanel.Location = New Point(12, 12)
        End If

        If Count = 0 Then
            ForwardButton.Enabled = True
            LicenseAgreementPanel.Visible = False
            WelcomePanel.Visible = True
            WelcomePanel.Location = New Point(12, 12)
        End If

        ' Clamps so that extra clicks can never push Count below the welcome page.
        If Count <= 0 Then
            Count = 0
            BackButton.Enabled = False
        End If

    End Sub

    Private Sub ForwardButton_Click(sender As Object, e As EventArgs) Handles ForwardButton.Click

        Count = Count + 1

        ' Entering the license page disables Forward until the checkbox is ticked, and
        ' LicenseCheckBox_CheckStateChanged re-enables it. If the box is already ticked, Forward
        ' stays enabled.
        If Count = 1 Then
            WelcomePanel.Visible = False
            LicenseAgreementPanel.Location = New Point(12, 12)
            LicenseAgreementPanel.Visible = True
            BackButton.Enabled = True

            If LicenseAgreementPanel.Visible = True And LicenseCheckBox.Checked = False Then
                ForwardButton.Enabled = False
            End If


        End If

        If Count = 2 Then
            LicenseAgreementPanel.Visible = False
            LocationPanel.Location = New Point(12, 12)
            LocationPanel.Visible = True
        End If

        If Count = 3 Then
            LocationPanel.Visible = False
            SerialNumberPanel.Location = New Point(12, 12)
            SerialNumberPanel.Visible = True
            ForwardButton.Enabled = True
        End If

        ' Page 4 disables both navigation buttons, so the wizard ends only through Cancel or
        ' through the timers finishing the install.
        If Count = 4 Then
            SerialNumberPanel.Visible = False
            InstallationPanel.Location = New Point(12, 12)
            InstallationPanel.Visible = True
            BackButton.Enabled = False
            ForwardButton.Enabled = False
            CancelButton.Enabled = True
            CustomAppLocation = DirectoryToInstall.Text
            AppProgressBar.Style = ProgressBarStyle.Marquee
            AppProgressBar.Visible = True
            AppSizeLabel.Text = "Preparando arquivos de download..."
            AppSizeLabel.Visible = True

            ' Handlers are attached just before the asynchronous download. Because the download is
            ' started from the UI thread, WebClient raises these events back on it, so they can
            ' update controls directly.
            AddHandler wc.DownloadProgressChanged, AddressOf DownloadProgressChangedSL
            AddHandler wc.DownloadFileCompleted, AddressOf DownloadFileCompletedSL

            ' The URL comes from the DownloadUrl key in the application config's appSettings.
            wc.DownloadFileAsync(New System.Uri(System.Configuration.ConfigurationManager.AppSettings("DownloadUrl")), TempFile)

        End If
    End Sub
    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' MessageBox.Show returns a DialogResult, and vbYes has the same value as
        ' DialogResult.Yes.
        Dim cancelVariable As Integer = MessageBox.Show("Tem certeza que gostaria de cancelar a instalação?", "Tem certeza?",
                                             MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If cancelVariable = vbYes Then
            ' Aborts a running download; its completion handler then sees Cancelled and starts no
            ' timers.
            wc.CancelAsync()

            Incomplete.Show()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Ties Forward to acceptance while the license page is showing.
    ''' </summary>
    Private Sub LicenseCheckBox_CheckStateChanged(sender As Object, e As EventArgs) Handles LicenseCheckBox.CheckStateChanged
        If LicenseCheckBox.Checked = True Then
            ForwardButton.Enabled = True
        Else
            ForwardButton.Enabled = False
        End If
    End Sub

    Private Sub ChooseFolderButton_Click(sender As Object, e As EventArgs) Handles ChooseFolderButton.Click
        ' Only an OK result changes the folder; cancelling the dialog keeps the previous path.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            DirectoryToInstall.Text = FolderBrowserDialog1.SelectedPath
        End If


    End Sub

    Private Sub SerialVerifier_Click(sender As Object, e As EventArgs) Handles SerialVerifier.Click

    End Sub

    ''' <summary>
    ''' Bytes are divided by 1024 twice to give megabytes. Example: 2,621,440 of 5,242,880 bytes
    ''' shows "Baixando: 2.50 MB / 5.00 MB (50%)", with the decimal separator following the current
    ''' culture.
    ''' </summary>
    Sub DownloadProgressChangedSL(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        ' The first progress report replaces the marquee with a real percentage.
        AppProgressBar.Style = ProgressBarStyle.Continuous
        Dim forTotal = String.Format("{0} MB", (e.TotalBytesToReceive / 1024 / 1024).ToString("0.00"))

        AppProgressBar.Value = e.ProgressPercentage
        AppSizeLabel.Text = "Baixando: " & String.Format("{0} MB", (e.BytesReceived / 1024 / 1024).ToString("0.00")) & " / " & forTotal & " (" & e.ProgressPercentage & "%)"
        InstallationStatus.Text = "Baixando arquivos de instalação..."
    End Sub

    Sub DownloadFileCompletedSL(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' On error or cancel the progress UI is hidden and no timer starts. The install page stays
        ' up with both navigation buttons disabled, leaving only Cancel.
        If e.Error IsNot Nothing Or e.Cancelled Then
            AppProgressBar.Visible = False
            InstallationStatus.Visible = False
            AppSizeLabel.Visible = False
            Exit Sub
        End If
        ' The reset to 0 matters: Timer2 counts up from this value and extracts only on the tick
        ' that makes it 1.
        AppProgressBar.Value = 0
        AppProgressBar.Visible = False
        AppSizeLabel.Text = ""

        AppProgressBar.Style = ProgressBarStyle.Marquee

        AppProgressBar.Visible = True

        InstallationStatus.Text = "Preparando para instalar..."
        ' One-second ticks give a pause of about five seconds, counted in TargetDT, before
        ' installing begins.
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        InstallationStatus.Text = "Preparando para instalar..."
        AppSizeLabel.Text = ""

        ' Timer1 keeps ticking until Timer2's first tick stops it, so Timer2 may be started more
        ' than once; starting a timer that is already running has no further effect.
        TargetDT += 1

        If TargetDT >= 5 Then
            Timer2.Enabled = True
            Timer2.Start()
        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick


        ' Any exception in this tick is swallowed by the outer Try, and the timer keeps running.
        Try
            Timer1.Stop()
            InstallationStatus.Text = "Instalando..."
            AppSizeLabel.Text = ""

            AppProgressBar.Style = ProgressBarStyle.Continuous
            ' Each tick advances the bar by one. Extraction happens on the first tick only, and
            ' the later ticks just fill the bar.
            AppProgressBar.Value += 1

            If AppProgressBar.Value = 1 Then

                Try
                    ' Extraction runs synchronously on the UI thread, so the window stops
                    ' responding until it ends. ExtractToDirectory throws if a target file already
                    ' exists, and the inner Catch then stops Timer2 and hides the progress UI.
                    System.IO.Compression.ZipFile.ExtractToDirectory(TempFile, DirectoryToInstall.Text)
                Catch ex As Exception
                    Timer2.Stop()
                    AppProgressBar.Visible = False
                    InstallationStatus.Visible = False
                    AppSizeLabel.Visible = False
                End Try

            End If

            ' Reached 98 ticks after extraction; the Complete window is shown and this form
            ' closes.
            If AppProgressBar.Value = 99 Then
                Complete.Show()
                Me.Close()
            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
