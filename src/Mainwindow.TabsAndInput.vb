' Handles input and tab switching for the main form. A key filter on the plain-text box rejects
' characters outside an accepted set and shows a warning. The master key field is masked as it is
' edited. Clicking the encryption, settings or decryption tab highlights that tab and shows its
' panel. Each tab handler sets all four tab images and all four panels, so the result never
' depends on which panel was showing before.
Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    Private Sub PlainTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PlainTextBox.KeyPress
        ' A key passes if it is a letter (including non-ASCII letters), a control key such as
        ' Backspace, whitespace, a digit or one of the listed symbols. For example, "&", a double
        ' quote, "<" and ">" are rejected. Setting Handled keeps the character out of the box
        ' before the warning appears.
        If Not Char.IsLetter(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not Char.IsWhiteSpace(e.KeyChar) And Not e.KeyChar = "~" And Not e.KeyChar = "!" And Not e.KeyChar = "@" And Not e.KeyChar = "0" And Not e.KeyChar = "1" And Not e.KeyChar = "2" And Not e.KeyChar = "3" And Not e.KeyChar = "4" And Not e.KeyChar = "5" And Not e.KeyChar = "6" And Not e.KeyChar = "7" And Not e.KeyChar = "8" And Not e.KeyChar = "9" And Not e.KeyChar = "#" And Not e.KeyChar = "$" And Not e.KeyChar = "%" And Not e.KeyChar = "^" And Not e.KeyChar = "~" And Not e.KeyChar = "*" And Not e.KeyChar = "(" And Not e.KeyChar = ")" And Not e.KeyChar = "-" And Not e.KeyChar = "=" And Not e.KeyChar = ":" And Not e.KeyChar = ";" And Not e.KeyChar = "[" And Not e.KeyChar = "{" And Not e.KeyChar = "]" And Not e.KeyChar = "}" And Not e.KeyChar = "'" And Not e.KeyChar = "\" And Not e.KeyChar = "|" And Not e.KeyChar = "_" And Not e.KeyChar = "+" And Not e.KeyChar = "." And Not e.KeyChar = "," And Not e.KeyChar = "`" And Not e.KeyChar = "?" And Not e.KeyChar = "/" Then
            e.Handled = True
            MsgBox("Encryption can not handle (" & e.KeyChar & ") at this time.", MsgBoxStyle.Exclamation, "Textbox Error")
        End If
    End Sub

    Private Sub MasterKey_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasterKey.TextChanged
        ' Masking starts only after the text first changes, and later changes reassign the same
        ' mask character.
        MasterKey.PasswordChar = "•"c
    End Sub

    Private Sub EncryptionTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncryptionTab.Click
        ' The clicked tab gets the Button167 image and the other three get Button12, marking which
        ' tab is active.
        Me.EncryptionTab.BackgroundImage = My.Resources.Resources.Button167
        Me.AlgorithmSettingsTab.BackgroundImage = My.Resources.Resources.Button12
        Me.DecryptionTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AboutTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AlgorithmSettingsPanel.Visible = False
        Me.DecryptionPanel.Visible = False
        Me.EncryptionPanel.Visible = True
        Me.AboutPanel.Visible = False

    End Sub

    Private Sub AlgorithmSettingsTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlgorithmSettingsTab.Click
        Me.EncryptionTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AlgorithmSettingsTab.BackgroundImage = My.Resources.Resources.Button167
        Me.DecryptionTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AboutTab.BackgroundImage = My.Resources.Resources.Button12
        ' Only the settings panel is left visible.
        Me.EncryptionPanel.Visible = False
        Me.DecryptionPanel.Visible = False
        Me.AlgorithmSettingsPanel.Visible = True
        Me.AboutPanel.Visible = False

    End Sub

    Private Sub DecryptionTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptionTab.Click
        Me.EncryptionTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AlgorithmSettingsTab.BackgroundImage = My.Resources.Resources.Button12
        Me.DecryptionTab.BackgroundImage = My.Resources.Resources.Button167
        Me.AboutTab.BackgroundImage = My.Resources.Resources.Button12
        ' Only the decryption panel is left visible.
        Me.EncryptionPanel.Visible = False
        Me.AlgorithmSettingsPanel.Visible = False
        Me.DecryptionPanel.Visible = True
        Me.AboutPanel.Visible = False
    End Sub

End Class
