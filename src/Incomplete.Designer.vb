<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Incomplete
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
        Me.WelcomePanel = New System.Windows.Forms.Panel()
        Me.ProductLabel = New System.Windows.Forms.TextBox()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.FinishButton = New System.Windows.Forms.Button()
        Me.WelcomePanel.SuspendLayout()
        Me.NavigationPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'WelcomePanel
        '
        Me.WelcomePanel.Controls.Add(Me.ProductLabel)
        Me.WelcomePanel.Controls.Add(Me.MessageLabel)
        Me.WelcomePanel.Location = New System.Drawing.Point(12, 12)
        Me.WelcomePanel.Name = "WelcomePanel"
        Me.WelcomePanel.Size = New System.Drawing.Size(500, 303)
        Me.WelcomePanel.TabIndex = 2
        '
        'ProductLabel
        '
        Me.ProductLabel.BackColor = System.Drawing.Color.White
        Me.ProductLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProductLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ProductLabel.Location = New System.Drawing.Point(174, 12)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.ReadOnly = True
        Me.ProductLabel.Size = New System.Drawing.Size(323, 17)
        Me.ProductLabel.TabIndex = 28
        Me.ProductLabel.TabStop = False
        Me.ProductLabel.Text = "Instalação Cancelada"
        Me.ProductLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(179, 131)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(318, 40)
        Me.MessageLabel.TabIndex = 5
        Me.MessageLabel.Text = "A instalação foi cancelada e o Tuiter não foi instalado no seu computador."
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
        'Incomplete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(524, 362)
        Me.Controls.Add(Me.NavigationPanel)
        Me.Controls.Add(Me.WelcomePanel)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 400)
        Me.MinimumSize = New System.Drawing.Size(540, 400)
        Me.Name = "Incomplete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.WelcomePanel.ResumeLayout(False)
        Me.WelcomePanel.PerformLayout()
        Me.NavigationPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WelcomePanel As System.Windows.Forms.Panel
    Friend WithEvents ProductLabel As System.Windows.Forms.TextBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents NavigationPanel As System.Windows.Forms.Panel
    Friend WithEvents FinishButton As System.Windows.Forms.Button
End Class
