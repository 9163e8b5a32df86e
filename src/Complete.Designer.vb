<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Complete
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Complete))
        Me.WelcomePanel = New System.Windows.Forms.Panel()
        Me.ProductLabel = New System.Windows.Forms.TextBox()
        Me.LaunchOnExitCheckBox = New System.Windows.Forms.CheckBox()
        Me.CreateShortCutCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.FinishButton = New System.Windows.Forms.Button()
        Me.WelcomePanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'WelcomePanel
        '
        Me.WelcomePanel.Controls.Add(Me.ProductLabel)
        Me.WelcomePanel.Controls.Add(Me.LaunchOnExitCheckBox)
        Me.WelcomePanel.Controls.Add(Me.CreateShortCutCheckBox)
        Me.WelcomePanel.Controls.Add(Me.PictureBox1)
        Me.WelcomePanel.Location = New System.Drawing.Point(12, 12)
        Me.WelcomePanel.Name = "WelcomePanel"
        Me.WelcomePanel.Size = New System.Drawing.Size(500, 303)
        Me.WelcomePanel.TabIndex = 2
        '
        'ProductLabel
        '
        Me.ProductLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductLabel.BackColor = System.Drawing.Color.White
        Me.ProductLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProductLabel.CausesValidation = False
        Me.ProductLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ProductLabel.Location = New System.Drawing.Point(174, 12)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.ReadOnly = True
        Me.ProductLabel.ShortcutsEnabled = False
        Me.ProductLabel.Size = New System.Drawing.Size(323, 17)
        Me.ProductLabel.TabIndex = 28
        Me.ProductLabel.TabStop = False
        Me.ProductLabel.Text = "Instalação Bem Sucedida!"
        Me.ProductLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaunchOnExitCheckBox
        '
        Me.LaunchOnExitCheckBox.AutoSize = True
        Me.LaunchOnExitCheckBox.Location = New System.Drawing.Point(182, 154)
        Me.LaunchOnExitCheckBox.Name = "LaunchOnExitCheckBox"
        Me.LaunchOnExitCheckBox.Size = New System.Drawing.Size(104, 17)
        Me.LaunchOnExitCheckBox.TabIndex = 6
        Me.LaunchOnExitCheckBox.Text = "Executar ao Sair"
        Me.LaunchOnExitCheckBox.UseVisualStyleBackColor = True
        '
        'CreateShortCutCheckBox
        '
        Me.CreateShortCutCheckBox.AutoSize = True
        Me.CreateShortCutCheckBox.Location = New System.Drawing.Point(182, 131)
        Me.CreateShortCutCheckBox.Name = "CreateShortCutCheckBox"
        Me.CreateShortCutCheckBox.Size = New System.Drawing.Size(180, 17)
        Me.CreateShortCutCheckBox.TabIndex = 5
        Me.CreateShortCutCheckBox.Text = "Criar Atalho na Área de Trabalho"
        Me.CreateShortCutCheckBox.UseVisualStyleBackColor = True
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
        'NavigationPanel
        '
        Me.NavigationPanel.Controls.Add(Me.FinishButton)
        Me.NavigationPanel.Location = New System.Drawing.Point(12, 321)
        Me.NavigationPanel.Name = "NavigationPanel"
        Me.NavigationPanel.Size = New System.Drawing.Size(500, 29)
        Me.NavigationPanel.TabIndex = 11
        '
        'FinishButton
        '
        Me.FinishButton.Location = New System.Drawing.Point(422, 3)
        Me.FinishButton.Name = "FinishButton"
        Me.FinishButton.Size = New System.Drawing.Size(75, 23)
        Me.FinishButton.TabIndex = 1
        Me.FinishButton.Text = "Finalizar..."
        Me.FinishButton.UseVisualStyleBackColor = True
        '
        'Complete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(524, 362)
        Me.Controls.Add(Me.NavigationPanel)
        Me.Controls.Add(Me.WelcomePanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 400)
        Me.MinimumSize = New System.Drawing.Size(540, 400)
        Me.Name = "Complete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.WelcomePanel.ResumeLayout(False)
        Me.WelcomePanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WelcomePanel As System.Windows.Forms.Panel
    Public WithEvents ProductLabel As System.Windows.Forms.TextBox
    Friend WithEvents LaunchOnExitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CreateShortCutCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NavigationPanel As System.Windows.Forms.Panel
    Friend WithEvents FinishButton As System.Windows.Forms.Button
End Class
