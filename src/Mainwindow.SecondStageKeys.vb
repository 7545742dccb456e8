' Validates input for the second-algorithm key settings on Mainwindow, and handles the window's
' own close and minimize buttons. The Use2ndAlgoKeys checkbox switches AlgoBox2 on and off. Ten
' text boxes, NumtoWord0 to NumtoWord9, each run key presses through the same letter-or-control
' test. Any other character gets an error box and is discarded. Boxes 1, 3, 7 and 9 also uppercase
' the character before testing it. The handlers share no state beyond the form's controls, so they
' run independently in whatever order events arrive.
Imports System.Security.Cryptography


Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two Ifs together copy Checked into AlgoBox2.Enabled, so AlgoBox2 is usable only while
    ''' the box is ticked, and exactly one branch runs per change.
    ''' </summary>
    Private Sub Use2ndAlgoKeys_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Use2ndAlgoKeys.CheckedChanged
        If Use2ndAlgoKeys.Checked = False Then
            AlgoBox2.Enabled = False
        End If
        If Use2ndAlgoKeys.Checked = True Then
            AlgoBox2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Control characters pass so that Backspace and similar editing keys still work. Backspace
    ''' (char 8) is a control character and goes through, while '5' is neither a letter nor a
    ''' control character and is rejected.
    ''' </summary>
    Private Sub NumtoWord0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord0.KeyPress
        'Only letters for keys.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            ' Marking the key as handled drops it before the message box shows.
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    ''' <summary>
    ''' The character is uppercased before the test, so typing 'a' stores 'A'. ToUpper leaves digits
    ''' and symbols as they are, so '7' is still rejected.
    ''' </summary>
    Private Sub NumtoWord1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord1.KeyPress
        'Only letters for keys.
        e.KeyChar = Char.ToUpper(e.KeyChar)
        ' Char.IsLetter accepts letters from any script, such as 'é' (stored here as 'É'), so the
        ' filter is wider than A to Z.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    ''' <summary>
    ''' Same filter as NumtoWord0 with no uppercasing, so lowercase letters are kept as typed.
    ''' </summary>
    Private Sub NumtoWord2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord2.KeyPress
        'Only letters for keys.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    ''' <summary>
    ''' Uppercases and then filters, matching NumtoWord1.
    ''' </summary>
    Private Sub NumtoWord3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord3.KeyPress
        'Only letters for keys.
        e.KeyChar = Char.ToUpper(e.KeyChar)
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    Private Sub NumtoWord4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord4.KeyPress
        'Only letters for keys.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    Private Sub NumtoWord5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord5.KeyPress
        'Only letters for keys.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    Private Sub NumtoWord6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord6.KeyPress
        'Only letters for keys.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    Private Sub NumtoWord7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord7.KeyPress
        'Only letters for keys.
        e.KeyChar = Char.ToUpper(e.KeyChar)
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    Private Sub NumtoWord8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord8.KeyPress
        'Only letters for keys.
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub

    ''' <summary>
    ''' Uppercases and then filters, matching NumtoWord1 and NumtoWord7.
    ''' </summary>
    Private Sub NumtoWord9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumtoWord9.KeyPress
        'Only letters for keys.
        e.KeyChar = Char.ToUpper(e.KeyChar)
        If Char.IsLetter(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
            MsgBox("Please use only letters.", MsgBoxStyle.Critical, "2nd Algorithm Keys error")
        End If
    End Sub
    Private Sub Label96_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label96.Click

    End Sub

    Private Sub Label93_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label93.Click

    End Sub

 
    ''' <summary>
    ''' No Handles clause is attached, so this sub is not tied to any event by declaration.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AlgorithmSettingsPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles AlgorithmSettingsPanel.Paint

    End Sub

    Private Sub MasterKeyPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label95_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label95.Click

    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form of the application, including the hidden splash
    ''' screen, and ends the message loop rather than closing only this window.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Minimizing keeps the form and the keys entered in it alive, unlike the close button.
    ''' </summary>
    Private Sub MinimizeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeButton.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
