''' <summary>
''' Final page of a setup flow: loading it clears a temporary working folder and pre-ticks both
''' options, and Finish acts on those options before closing. Both the desktop shortcut and the
''' launch build the executable path from the install directory taken from Form1. Each action has
''' its own Try with errors discarded, so a failed shortcut does not stop the launch.
''' </summary>
Public Class Complete
    Dim TempFolder As String = My.Computer.FileSystem.SpecialDirectories.Temp + "/Tuiter/"
    ''' <summary>
    ''' This is read once, when the form is constructed, so later changes to Form1's value are not
    ''' seen here.
    ''' </summary>
    Public CustomAppLocationF2 As String = Form1.CustomAppLocation

    Private Sub Complete_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WelcomePanel.BackColor = Color.Transparent
        NavigationPanel.BackColor = Color.Transparent
        Me.Controls.Add(WelcomePanel)
        Me.Controls.Add(NavigationPanel)

        ' The True argument deletes the folder's contents along with the folder itself.
        If System.IO.Directory.Exists(Me.TempFolder) Then
            System.IO.Directory.Delete(TempFolder, True)
        End If

        Me.CreateShortCutCheckBox.Checked = True
        Me.LaunchOnExitCheckBox.Checked = True
    End Sub

    Private Sub FinishButton_Click(sender As Object, e As EventArgs) Handles FinishButton.Click
        Try
            If Me.CreateShortCutCheckBox.Checked = True Then
                Dim objShell, objShortCutDir, objShortCutFile
                objShell = CreateObject("WScript.Shell")
                objShortCutDir = objShell.SpecialFolders("Desktop")
                ' These are late-bound COM calls, and the shortcut is only written to disk when
                ' Save is called.
                objShortCutFile = objShell.CreateShortcut(objShortCutDir & "\Tuiter.lnk")
                objShortCutFile.TargetPath = objShell.ExpandEnvironmentStrings(Me.CustomAppLocationF2 & "/Tuiter.exe")
                objShortCutFile.WorkingDirectory = objShell.ExpandEnvironmentStrings(Me.CustomAppLocationF2 & "/Tuiter")
                objShortCutFile.WindowStyle = 4
                objShortCutFile.Save()
            End If
        Catch ex As Exception

        End Try

        Try
            If Me.LaunchOnExitCheckBox.Checked = True Then
                System.Diagnostics.Process.Start(CustomAppLocationF2 + "/Tuiter.exe")
            End If
        Catch ex As Exception

        End Try

        ' The form closes even if both actions failed.
        Me.Close()
    End Sub
End Class
