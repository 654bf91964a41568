''' <summary>
''' Shows a warning prompt where Yes closes only this dialog, No ends the whole application, and
''' ticking the checkbox records that the warning should be suppressed by creating a registry key
''' under the current user.
''' </summary>
Public Class notefy

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Unticking the box does nothing, so a key that was already created stays in place.
        If (CheckBox1.CheckState = CheckState.Checked) Then
            Dim regKey As Microsoft.Win32.RegistryKey
            ' The key is opened writable, and Nothing means it does not exist yet.
            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Notify", True)
            If regKey Is Nothing Then
                ' The key's existence alone is the flag, and no values are written, so the
                ' confirmation message appears only when the key is first created.
                regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\Notify")
                regKey.Close()
                MsgBox("This warning message is disabled.", MsgBoxStyle.Information)
            Else
                regKey.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application at once rather than just closing this form.
    ''' </summary>
    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click

        End

    End Sub

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click
        Me.Close()
    End Sub

    Private Sub notefy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
