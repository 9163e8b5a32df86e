<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WelcomePanel = New System.Windows.Forms.Panel()
        Me.Version = New System.Windows.Forms.Label()
        Me.WelcomeText = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LicenseAgreementPanel = New System.Windows.Forms.Panel()
        Me.LicenseAgreementSubLabel = New System.Windows.Forms.Label()
        Me.LicenseAgreementLabel = New System.Windows.Forms.Label()
        Me.LicenseCheckBox = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LicenseAgreementBG = New System.Windows.Forms.PictureBox()
        Me.LocationPanel = New System.Windows.Forms.Panel()
        Me.DirectoryToInstall = New System.Windows.Forms.Label()
        Me.ChooseFolderButton = New System.Windows.Forms.Button()
        Me.DirectoryToInstallLabel = New System.Windows.Forms.Label()
        Me.LocationFolderRecommended = New System.Windows.Forms.Label()
        Me.LocationFolderSubLabel = New System.Windows.Forms.Label()
        Me.LocationFolderLabel = New System.Windows.Forms.Label()
        Me.LocationBG = New System.Windows.Forms.PictureBox()
        Me.SerialNumberPanel = New System.Windows.Forms.Panel()
        Me.NomeUsuárioTextBox = New System.Windows.Forms.Label()
        Me.NomeUsuarioLabel = New System.Windows.Forms.Label()
        Me.SerialNumberNameNotFoundLabel = New System.Windows.Forms.Label()
        Me.SerialNumberNameNotFoundTextBox = New System.Windows.Forms.TextBox()
        Me.SerialVerifier = New System.Windows.Forms.Button()
        Me.SerialNumberTextLabel = New System.Windows.Forms.Label()
        Me.SerialTextBox = New System.Windows.Forms.TextBox()
        Me.SerialNumberSubLabel = New System.Windows.Forms.Label()
        Me.SerialNumberLabel = New System.Windows.Forms.Label()
        Me.SerialNumberBG = New System.Windows.Forms.PictureBox()
        Me.InstallationPanel = New System.Windows.Forms.Panel()
        Me.AppSizeLabel = New System.Windows.Forms.Label()
        Me.InstallationStatus = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AppProgressBar = New System.Windows.Forms.ProgressBar()
        Me.InstallationProcessSubLabel = New System.Windows.Forms.Label()
        Me.InstalationProcessLabel = New System.Windows.Forms.Label()
        Me.InstallationProcessBG = New System.Windows.Forms.PictureBox()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ForwardButton = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WelcomePanel.SuspendLayout()
        Me.LicenseAgreementPanel.SuspendLayout()
        CType(Me.LicenseAgreementBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocationPanel.SuspendLayout()
        CType(Me.LocationBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SerialNumberPanel.SuspendLayout()
        CType(Me.SerialNumberBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InstallationPanel.SuspendLayout()
        CType(Me.InstallationProcessBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(165, 300)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'WelcomePanel
        '
        Me.WelcomePanel.Controls.Add(Me.Version)
        Me.WelcomePanel.Controls.Add(Me.WelcomeText)
        Me.WelcomePanel.Controls.Add(Me.Label3)
        Me.WelcomePanel.Controls.Add(Me.PictureBox1)
        Me.WelcomePanel.Location = New System.Drawing.Point(12, 12)
        Me.WelcomePanel.Name = "WelcomePanel"
        Me.WelcomePanel.Size = New System.Drawing.Size(500, 303)
        Me.WelcomePanel.TabIndex = 1
        Me.WelcomePanel.Visible = False
        '
        'Version
        '
        Me.Version.AutoSize = True
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(174, 287)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(86, 13)
        Me.Version.TabIndex = 31
        Me.Version.Text = "Installer V 1.0"
        '
        'WelcomeText
        '
        Me.WelcomeText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WelcomeText.BackColor = System.Drawing.Color.White
        Me.WelcomeText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WelcomeText.CausesValidation = False
        Me.WelcomeText.Cursor = System.Windows.Forms.Cursors.Default
        Me.WelcomeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WelcomeText.Location = New System.Drawing.Point(174, 123)
        Me.WelcomeText.Multiline = True
        Me.WelcomeText.Name = "WelcomeText"
        Me.WelcomeText.ReadOnly = True
        Me.WelcomeText.ShortcutsEnabled = False
        Me.WelcomeText.Size = New System.Drawing.Size(323, 56)
        Me.WelcomeText.TabIndex = 30
        Me.WelcomeText.TabStop = False
        Me.WelcomeText.Text = "O Setup irá instalar o app ""Tuiter"" no seu computador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clique em ""Próximo"" para continuar a instalação" & _
    " ou ""Cancelar"" para sair."
        Me.WelcomeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(174, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(317, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Bem-vindo ao Setup de Instalação do Tuíter"
        '
        'LicenseAgreementPanel
        '
        Me.LicenseAgreementPanel.Controls.Add(Me.LicenseAgreementSubLabel)
        Me.LicenseAgreementPanel.Controls.Add(Me.LicenseAgreementLabel)
        Me.LicenseAgreementPanel.Controls.Add(Me.LicenseCheckBox)
        Me.LicenseAgreementPanel.Controls.Add(Me.TextBox1)
        Me.LicenseAgreementPanel.Controls.Add(Me.LicenseAgreementBG)
        Me.LicenseAgreementPanel.Location = New System.Drawing.Point(858, 356)
        Me.LicenseAgreementPanel.Name = "LicenseAgreementPanel"
        Me.LicenseAgreementPanel.Size = New System.Drawing.Size(500, 303)
        Me.LicenseAgreementPanel.TabIndex = 2
        Me.LicenseAgreementPanel.Visible = False
        '
        'LicenseAgreementSubLabel
        '
        Me.LicenseAgreementSubLabel.AutoSize = True
        Me.LicenseAgreementSubLabel.Location = New System.Drawing.Point(12, 27)
        Me.LicenseAgreementSubLabel.Name = "LicenseAgreementSubLabel"
        Me.LicenseAgreementSubLabel.Size = New System.Drawing.Size(290, 13)
        Me.LicenseAgreementSubLabel.TabIndex = 4
        Me.LicenseAgreementSubLabel.Text = "Por favor, leia o seguinte termo de Licença cuidadosamente"
        '
        'LicenseAgreementLabel
        '
        Me.LicenseAgreementLabel.AutoSize = True
        Me.LicenseAgreementLabel.BackColor = System.Drawing.Color.Transparent
        Me.LicenseAgreementLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseAgreementLabel.Location = New System.Drawing.Point(12, 9)
        Me.LicenseAgreementLabel.Name = "LicenseAgreementLabel"
        Me.LicenseAgreementLabel.Size = New System.Drawing.Size(258, 18)
        Me.LicenseAgreementLabel.TabIndex = 3
        Me.LicenseAgreementLabel.Text = "Acordo de Licença de Usuário Final"
        '
        'LicenseCheckBox
        '
        Me.LicenseCheckBox.AutoSize = True
        Me.LicenseCheckBox.Location = New System.Drawing.Point(15, 271)
        Me.LicenseCheckBox.Name = "LicenseCheckBox"
        Me.LicenseCheckBox.Size = New System.Drawing.Size(227, 17)
        Me.LicenseCheckBox.TabIndex = 2
        Me.LicenseCheckBox.Text = "Eu aceito os termos no Acordo de Licença"
        Me.LicenseCheckBox.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox1.Location = New System.Drawing.Point(15, 69)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(470, 196)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'LicenseAgreementBG
        '
        Me.LicenseAgreementBG.Image = CType(resources.GetObject("LicenseAgreementBG.Image"), System.Drawing.Image)
        Me.LicenseAgreementBG.Location = New System.Drawing.Point(3, 3)
        Me.LicenseAgreementBG.Name = "LicenseAgreementBG"
        Me.LicenseAgreementBG.Size = New System.Drawing.Size(494, 60)
        Me.LicenseAgreementBG.TabIndex = 0
        Me.LicenseAgreementBG.TabStop = False
        '
        'LocationPanel
        '
        Me.LocationPanel.Controls.Add(Me.DirectoryToInstall)
        Me.LocationPanel.Controls.Add(Me.ChooseFolderButton)
        Me.LocationPanel.Controls.Add(Me.DirectoryToInstallLabel)
        Me.LocationPanel.Controls.Add(Me.LocationFolderRecommended)
        Me.LocationPanel.Controls.Add(Me.LocationFolderSubLabel)
        Me.LocationPanel.Controls.Add(Me.LocationFolderLabel)
        Me.LocationPanel.Controls.Add(Me.LocationBG)
        Me.LocationPanel.Location = New System.Drawing.Point(15, 356)
        Me.LocationPanel.Name = "LocationPanel"
        Me.LocationPanel.Size = New System.Drawing.Size(500, 303)
        Me.LocationPanel.TabIndex = 3
        Me.LocationPanel.Visible = False
        '
        'DirectoryToInstall
        '
        Me.DirectoryToInstall.AutoSize = True
        Me.DirectoryToInstall.Location = New System.Drawing.Point(133, 282)
        Me.DirectoryToInstall.Name = "DirectoryToInstall"
        Me.DirectoryToInstall.Size = New System.Drawing.Size(161, 13)
        Me.DirectoryToInstall.TabIndex = 8
        Me.DirectoryToInstall.Text = "C:/Program Files/Hat/Pesadelo/"
        '
        'ChooseFolderButton
        '
        Me.ChooseFolderButton.Location = New System.Drawing.Point(422, 277)
        Me.ChooseFolderButton.Name = "ChooseFolderButton"
        Me.ChooseFolderButton.Size = New System.Drawing.Size(75, 23)
        Me.ChooseFolderButton.TabIndex = 7
        Me.ChooseFolderButton.Text = "Escolher..."
        Me.ChooseFolderButton.UseVisualStyleBackColor = True
        '
        'DirectoryToInstallLabel
        '
        Me.DirectoryToInstallLabel.AutoSize = True
        Me.DirectoryToInstallLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectoryToInstallLabel.Location = New System.Drawing.Point(3, 282)
        Me.DirectoryToInstallLabel.Name = "DirectoryToInstallLabel"
        Me.DirectoryToInstallLabel.Size = New System.Drawing.Size(124, 13)
        Me.DirectoryToInstallLabel.TabIndex = 6
        Me.DirectoryToInstallLabel.Text = "Pasta de Instalação:"
        '
        'LocationFolderRecommended
        '
        Me.LocationFolderRecommended.AutoSize = True
        Me.LocationFolderRecommended.Location = New System.Drawing.Point(12, 40)
        Me.LocationFolderRecommended.Name = "LocationFolderRecommended"
        Me.LocationFolderRecommended.Size = New System.Drawing.Size(295, 13)
        Me.LocationFolderRecommended.TabIndex = 4
        Me.LocationFolderRecommended.Text = "(Recomendado a instalação em C:\Program Files\Pesadelo\)"
        '
        'LocationFolderSubLabel
        '
        Me.LocationFolderSubLabel.AutoSize = True
        Me.LocationFolderSubLabel.Location = New System.Drawing.Point(12, 27)
        Me.LocationFolderSubLabel.Name = "LocationFolderSubLabel"
        Me.LocationFolderSubLabel.Size = New System.Drawing.Size(156, 13)
        Me.LocationFolderSubLabel.TabIndex = 4
        Me.LocationFolderSubLabel.Text = "Escolha um local de instalação:"
        '
        'LocationFolderLabel
        '
        Me.LocationFolderLabel.AutoSize = True
        Me.LocationFolderLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationFolderLabel.Location = New System.Drawing.Point(12, 9)
        Me.LocationFolderLabel.Name = "LocationFolderLabel"
        Me.LocationFolderLabel.Size = New System.Drawing.Size(143, 18)
        Me.LocationFolderLabel.TabIndex = 3
        Me.LocationFolderLabel.Text = "Local de Instalação"
        '
        'LocationBG
        '
        Me.LocationBG.Image = CType(resources.GetObject("LocationBG.Image"), System.Drawing.Image)
        Me.LocationBG.Location = New System.Drawing.Point(3, 3)
        Me.LocationBG.Name = "LocationBG"
        Me.LocationBG.Size = New System.Drawing.Size(494, 60)
        Me.LocationBG.TabIndex = 0
        Me.LocationBG.TabStop = False
        '
        'SerialNumberPanel
        '
        Me.SerialNumberPanel.Controls.Add(Me.NomeUsuárioTextBox)
        Me.SerialNumberPanel.Controls.Add(Me.NomeUsuarioLabel)
        Me.SerialNumberPanel.Controls.Add(Me.SerialNumberNameNotFoundLabel)
        Me.SerialNumberPanel.Controls.Add(Me.SerialNumberNameNotFoundTextBox)
        Me.SerialNumberPanel.Controls.Add(Me.SerialVerifier)
        Me.SerialNumberPanel.Controls.Add(Me.SerialNumberTextLabel)
        Me.SerialNumberPanel.Controls.Add(Me.SerialTextBox)
        Me.SerialNumberPanel.Controls.Add(Me.SerialNumberSubLabel)
        Me.SerialNumberPanel.Controls.Add(Me.SerialNumberLabel)
        Me.SerialNumberPanel.Controls.Add(Me.SerialNumberBG)
        Me.SerialNumberPanel.Location = New System.Drawing.Point(521, 356)
        Me.SerialNumberPanel.Name = "SerialNumberPanel"
        Me.SerialNumberPanel.Size = New System.Drawing.Size(500, 303)
        Me.SerialNumberPanel.TabIndex = 9
        Me.SerialNumberPanel.Visible = False
        '
        'NomeUsuárioTextBox
        '
        Me.NomeUsuárioTextBox.AutoSize = True
        Me.NomeUsuárioTextBox.Location = New System.Drawing.Point(128, 282)
        Me.NomeUsuárioTextBox.Name = "NomeUsuárioTextBox"
        Me.NomeUsuárioTextBox.Size = New System.Drawing.Size(146, 13)
        Me.NomeUsuárioTextBox.TabIndex = 13
        Me.NomeUsuárioTextBox.Text = "Fulano de Tal"
        Me.NomeUsuárioTextBox.Visible = False
        '
        'NomeUsuarioLabel
        '
        Me.NomeUsuarioLabel.AutoSize = True
        Me.NomeUsuarioLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeUsuarioLabel.Location = New System.Drawing.Point(3, 282)
        Me.NomeUsuarioLabel.Name = "NomeUsuarioLabel"
        Me.NomeUsuarioLabel.Size = New System.Drawing.Size(119, 13)
        Me.NomeUsuarioLabel.TabIndex = 12
        Me.NomeUsuarioLabel.Text = "Usuário Registrado:"
        Me.NomeUsuarioLabel.Visible = False
        '
        'SerialNumberNameNotFoundLabel
        '
        Me.SerialNumberNameNotFoundLabel.AutoSize = True
        Me.SerialNumberNameNotFoundLabel.Location = New System.Drawing.Point(99, 138)
        Me.SerialNumberNameNotFoundLabel.Name = "SerialNumberNameNotFoundLabel"
        Me.SerialNumberNameNotFoundLabel.Size = New System.Drawing.Size(239, 13)
        Me.SerialNumberNameNotFoundLabel.TabIndex = 11
        Me.SerialNumberNameNotFoundLabel.Text = "Nome não encontrado! Por favor, digite-o abaixo!"
        Me.SerialNumberNameNotFoundLabel.Visible = False
        '
        'SerialNumberNameNotFoundTextBox
        '
        Me.SerialNumberNameNotFoundTextBox.Location = New System.Drawing.Point(102, 154)
        Me.SerialNumberNameNotFoundTextBox.Name = "SerialNumberNameNotFoundTextBox"
        Me.SerialNumberNameNotFoundTextBox.Size = New System.Drawing.Size(300, 20)
        Me.SerialNumberNameNotFoundTextBox.TabIndex = 10
        Me.SerialNumberNameNotFoundTextBox.Visible = False
        '
        'SerialVerifier
        '
        Me.SerialVerifier.Location = New System.Drawing.Point(267, 180)
        Me.SerialVerifier.Name = "SerialVerifier"
        Me.SerialVerifier.Size = New System.Drawing.Size(135, 23)
        Me.SerialVerifier.TabIndex = 9
        Me.SerialVerifier.Text = "Verificar Número de Série"
        Me.SerialVerifier.UseVisualStyleBackColor = True
        Me.SerialVerifier.Visible = False
        '
        'SerialNumberTextLabel
        '
        Me.SerialNumberTextLabel.AutoSize = True
        Me.SerialNumberTextLabel.Location = New System.Drawing.Point(99, 99)
        Me.SerialNumberTextLabel.Name = "SerialNumberTextLabel"
        Me.SerialNumberTextLabel.Size = New System.Drawing.Size(86, 13)
        Me.SerialNumberTextLabel.TabIndex = 8
        Me.SerialNumberTextLabel.Text = "Número de Série"
        Me.SerialNumberTextLabel.Visible = False
        '
        'SerialTextBox
        '
        Me.SerialTextBox.Location = New System.Drawing.Point(102, 115)
        Me.SerialTextBox.Name = "SerialTextBox"
        Me.SerialTextBox.Size = New System.Drawing.Size(300, 20)
        Me.SerialTextBox.TabIndex = 6
        Me.SerialTextBox.Visible = False
        '
        'SerialNumberSubLabel
        '
        Me.SerialNumberSubLabel.AutoSize = True
        Me.SerialNumberSubLabel.Location = New System.Drawing.Point(12, 27)
        Me.SerialNumberSubLabel.Name = "SerialNumberSubLabel"
        Me.SerialNumberSubLabel.Size = New System.Drawing.Size(420, 13)
        Me.SerialNumberSubLabel.TabIndex = 4
        Me.SerialNumberSubLabel.Text = "Insira o número de série localizado na caixa do seu jogo ou no e-mail que você re" & _
    "cebeu"
        '
        'SerialNumberLabel
        '
        Me.SerialNumberLabel.AutoSize = True
        Me.SerialNumberLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberLabel.Location = New System.Drawing.Point(12, 9)
        Me.SerialNumberLabel.Name = "SerialNumberLabel"
        Me.SerialNumberLabel.Size = New System.Drawing.Size(128, 18)
        Me.SerialNumberLabel.TabIndex = 3
        Me.SerialNumberLabel.Text = "Número de Série"
        '
        'SerialNumberBG
        '
        Me.SerialNumberBG.Image = CType(resources.GetObject("SerialNumberBG.Image"), System.Drawing.Image)
        Me.SerialNumberBG.Location = New System.Drawing.Point(3, 3)
        Me.SerialNumberBG.Name = "SerialNumberBG"
        Me.SerialNumberBG.Size = New System.Drawing.Size(494, 60)
        Me.SerialNumberBG.TabIndex = 0
        Me.SerialNumberBG.TabStop = False
        '
        'InstallationPanel
        '
        Me.InstallationPanel.Controls.Add(Me.AppSizeLabel)
        Me.InstallationPanel.Controls.Add(Me.InstallationStatus)
        Me.InstallationPanel.Controls.Add(Me.Label13)
        Me.InstallationPanel.Controls.Add(Me.Label7)
        Me.InstallationPanel.Controls.Add(Me.Label12)
        Me.InstallationPanel.Controls.Add(Me.AppProgressBar)
        Me.InstallationPanel.Controls.Add(Me.InstallationProcessSubLabel)
        Me.InstallationPanel.Controls.Add(Me.InstalationProcessLabel)
        Me.InstallationPanel.Controls.Add(Me.InstallationProcessBG)
        Me.InstallationPanel.Location = New System.Drawing.Point(518, 12)
        Me.InstallationPanel.Name = "InstallationPanel"
        Me.InstallationPanel.Size = New System.Drawing.Size(500, 303)
        Me.InstallationPanel.TabIndex = 10
        Me.InstallationPanel.Visible = False
        '
        'AppSizeLabel
        '
        Me.AppSizeLabel.AutoSize = True
        Me.AppSizeLabel.Location = New System.Drawing.Point(99, 170)
        Me.AppSizeLabel.Name = "AppSizeLabel"
        Me.AppSizeLabel.Size = New System.Drawing.Size(248, 13)
        Me.AppSizeLabel.TabIndex = 9
        Me.AppSizeLabel.Text = "Baixando 50MB / 512MB - 20 Minutos Restantes..."
        '
        'InstallationStatus
        '
        Me.InstallationStatus.AutoSize = True
        Me.InstallationStatus.Location = New System.Drawing.Point(145, 136)
        Me.InstallationStatus.Name = "InstallationStatus"
        Me.InstallationStatus.Size = New System.Drawing.Size(178, 13)
        Me.InstallationStatus.TabIndex = 8
        Me.InstallationStatus.Text = "Preparando arquivos de download..."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(99, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Status:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(138, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(225, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Por favor, aguarde o processo de instalação..."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(114, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(273, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "A instalação iniciará após os arquivos estiverem prontos."
        '
        'AppProgressBar
        '
        Me.AppProgressBar.Location = New System.Drawing.Point(102, 152)
        Me.AppProgressBar.MarqueeAnimationSpeed = 10
        Me.AppProgressBar.Name = "AppProgressBar"
        Me.AppProgressBar.Size = New System.Drawing.Size(300, 15)
        Me.AppProgressBar.TabIndex = 5
        '
        'InstallationProcessSubLabel
        '
        Me.InstallationProcessSubLabel.AutoSize = True
        Me.InstallationProcessSubLabel.Location = New System.Drawing.Point(12, 27)
        Me.InstallationProcessSubLabel.Name = "InstallationProcessSubLabel"
        Me.InstallationProcessSubLabel.Size = New System.Drawing.Size(210, 13)
        Me.InstallationProcessSubLabel.TabIndex = 4
        Me.InstallationProcessSubLabel.Text = "O Setup irá baixar os arquivos necessários."
        '
        'InstalationProcessLabel
        '
        Me.InstalationProcessLabel.AutoSize = True
        Me.InstalationProcessLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstalationProcessLabel.Location = New System.Drawing.Point(12, 9)
        Me.InstalationProcessLabel.Name = "InstalationProcessLabel"
        Me.InstalationProcessLabel.Size = New System.Drawing.Size(185, 18)
        Me.InstalationProcessLabel.TabIndex = 3
        Me.InstalationProcessLabel.Text = "Preparando pra instalar..."
        '
        'InstallationProcessBG
        '
        Me.InstallationProcessBG.Image = CType(resources.GetObject("InstallationProcessBG.Image"), System.Drawing.Image)
        Me.InstallationProcessBG.Location = New System.Drawing.Point(3, 3)
        Me.InstallationProcessBG.Name = "InstallationProcessBG"
        Me.InstallationProcessBG.Size = New System.Drawing.Size(494, 60)
        Me.InstallationProcessBG.TabIndex = 0
        Me.InstallationProcessBG.TabStop = False
        '
        'NavigationPanel
        '
        Me.NavigationPanel.Controls.Add(Me.CancelButton)
        Me.NavigationPanel.Controls.Add(Me.ForwardButton)
        Me.NavigationPanel.Controls.Add(Me.BackButton)
        Me.NavigationPanel.Location = New System.Drawing.Point(15, 321)
        Me.NavigationPanel.Name = "NavigationPanel"
        Me.NavigationPanel.Size = New System.Drawing.Size(497, 29)
        Me.NavigationPanel.TabIndex = 10
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(419, 3)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'ForwardButton
        '
        Me.ForwardButton.Location = New System.Drawing.Point(338, 3)
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.Size = New System.Drawing.Size(75, 23)
        Me.ForwardButton.TabIndex = 1
        Me.ForwardButton.Text = "Próximo >"
        Me.ForwardButton.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.Location = New System.Drawing.Point(257, 3)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(75, 23)
        Me.BackButton.TabIndex = 0
        Me.BackButton.Text = "< Voltar"
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(524, 362)
        Me.Controls.Add(Me.NavigationPanel)
        Me.Controls.Add(Me.InstallationPanel)
        Me.Controls.Add(Me.SerialNumberPanel)
        Me.Controls.Add(Me.LocationPanel)
        Me.Controls.Add(Me.LicenseAgreementPanel)
        Me.Controls.Add(Me.WelcomePanel)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(540, 400)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WelcomePanel.ResumeLayout(False)
        Me.WelcomePanel.PerformLayout()
        Me.LicenseAgreementPanel.ResumeLayout(False)
        Me.LicenseAgreementPanel.PerformLayout()
        CType(Me.LicenseAgreementBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocationPanel.ResumeLayout(False)
        Me.LocationPanel.PerformLayout()
        CType(Me.LocationBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SerialNumberPanel.ResumeLayout(False)
        Me.SerialNumberPanel.PerformLayout()
        CType(Me.SerialNumberBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InstallationPanel.ResumeLayout(False)
        Me.InstallationPanel.PerformLayout()
        CType(Me.InstallationProcessBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WelcomePanel As System.Windows.Forms.Panel
    Friend WithEvents LicenseAgreementPanel As System.Windows.Forms.Panel
    Friend WithEvents LicenseAgreementSubLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseAgreementLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LicenseAgreementBG As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LocationPanel As System.Windows.Forms.Panel
    Friend WithEvents DirectoryToInstall As System.Windows.Forms.Label
    Friend WithEvents ChooseFolderButton As System.Windows.Forms.Button
    Friend WithEvents DirectoryToInstallLabel As System.Windows.Forms.Label
    Friend WithEvents LocationFolderSubLabel As System.Windows.Forms.Label
    Friend WithEvents LocationFolderLabel As System.Windows.Forms.Label
    Friend WithEvents LocationBG As System.Windows.Forms.PictureBox
    Friend WithEvents SerialNumberPanel As System.Windows.Forms.Panel
    Friend WithEvents SerialVerifier As System.Windows.Forms.Button
    Friend WithEvents SerialNumberTextLabel As System.Windows.Forms.Label
    Friend WithEvents SerialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialNumberSubLabel As System.Windows.Forms.Label
    Friend WithEvents SerialNumberLabel As System.Windows.Forms.Label
    Friend WithEvents SerialNumberBG As System.Windows.Forms.PictureBox
    Friend WithEvents InstallationPanel As System.Windows.Forms.Panel
    Friend WithEvents InstallationProcessSubLabel As System.Windows.Forms.Label
    Friend WithEvents InstalationProcessLabel As System.Windows.Forms.Label
    Friend WithEvents InstallationProcessBG As System.Windows.Forms.PictureBox
    Friend WithEvents InstallationStatus As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AppProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents NavigationPanel As System.Windows.Forms.Panel
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ForwardButton As System.Windows.Forms.Button
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents AppSizeLabel As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LocationFolderRecommended As System.Windows.Forms.Label
    Public WithEvents WelcomeText As System.Windows.Forms.TextBox
    Friend WithEvents SerialNumberNameNotFoundLabel As System.Windows.Forms.Label
    Friend WithEvents SerialNumberNameNotFoundTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents NomeUsuárioTextBox As System.Windows.Forms.Label
    Friend WithEvents NomeUsuarioLabel As System.Windows.Forms.Label

End Class
