' Validates the decryption inputs in a fixed order and, only when all of them pass, sets a status
' message and enables DecryptionTime, so the decryption work continues from that timer rather than
' in the click handler. The order is the Master Key, the encrypted text, the ten second-algorithm
' key boxes (only when Use2ndAlgoKeys is checked), and then the first-algorithm level in
' qNumValue. The other handlers let the user drag the form by its title or icon through the shared
' MoveMouseDown, MoveX and MoveY fields, and one button closes the form.
Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every failed check shows a message box and returns before DecryptionTime is touched. Only
    ''' the Master Key and algorithm-level failures also switch panels, so the other failures leave
    ''' the user on the current screen.
    ''' </summary>
    Private Sub DecryptButton_Click(sender As Object, e As EventArgs) Handles DecryptButton.Click

        ' Make sure digits are entered and the Master Key is not empty
        If Char.IsDigit(MasterKey.Text) = False OrElse Not MasterKey.Text.All(AddressOf Char.IsDigit) Then
            ' "Key Needed" is matched exactly, so it gets the "required" message instead of the
            ' "non-digits" message it would otherwise fall into.
            If MasterKey.Text = "Key Needed" Then
                MsgBox("Master Key is required.", MsgBoxStyle.Critical, "Dncryption Error")
                EncryptionPanel.Visible = False
                AboutPanel.Visible = False
                AlgorithmSettingsPanel.Visible = True
                DecryptionPanel.Visible = False
                Exit Sub
            ElseIf MasterKey.Text.Length = 0 Then
                MsgBox("Master Key is required.", MsgBoxStyle.Critical, "Dncryption Error")
                EncryptionPanel.Visible = False
                AboutPanel.Visible = False
                AlgorithmSettingsPanel.Visible = True
                DecryptionPanel.Visible = False
                Exit Sub
            Else
                ' Any other text that failed the digit test ends up here, for example "12a4".
                MsgBox("Master Key contained non-digits. Please go back and use numbers only!", MsgBoxStyle.Critical, "Dncryption Error")
                EncryptionPanel.Visible = False
                AboutPanel.Visible = False
                AlgorithmSettingsPanel.Visible = True
                DecryptionPanel.Visible = False
                Exit Sub
            End If
        End If

        ' Make ABSOLUTELY Sure the text box isn't empty
        If EncryptedText.Text.Length = 0 Then
            MsgBox("Please enter at least one number in the Encrypted Text Box.", MsgBoxStyle.Critical, "Decryption Error")
            Exit Sub
        End If

        ' Make sure THE KEYS DON'T CONTAIN DUPLICATES
        ' Make sure the second algorithm keys don't contain duplicates
        If Use2ndAlgoKeys.Checked = True Then
            ' Each of the ten blocks compares one box with the other nine. Because equality is
            ' symmetric, every pair is tested twice, and the first block that meets a matching
            ' pair reports it and exits.
            If NumtoWord0.Text = NumtoWord1.Text Or NumtoWord0.Text = NumtoWord2.Text Or NumtoWord0.Text = NumtoWord3.Text Or NumtoWord0.Text = NumtoWord4.Text Or NumtoWord0.Text = NumtoWord5.Text Or NumtoWord0.Text = NumtoWord6.Text Or NumtoWord0.Text = NumtoWord7.Text Or NumtoWord0.Text = NumtoWord8.Text Or NumtoWord0.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord1.Text = NumtoWord0.Text Or NumtoWord1.Text = NumtoWord2.Text Or NumtoWord1.Text = NumtoWord3.Text Or NumtoWord1.Text = NumtoWord4.Text Or NumtoWord1.Text = NumtoWord5.Text Or NumtoWord1.Text = NumtoWord6.Text Or NumtoWord1.Text = NumtoWord7.Text Or NumtoWord1.Text = NumtoWord8.Text Or NumtoWord1.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord2.Text = NumtoWord0.Text Or NumtoWord2.Text = NumtoWord1.Text Or NumtoWord2.Text = NumtoWord3.Text Or NumtoWord2.Text = NumtoWord4.Text Or NumtoWord2.Text = NumtoWord5.Text Or NumtoWord2.Text = NumtoWord6.Text Or NumtoWord2.Text = NumtoWord7.Text Or NumtoWord2.Text = NumtoWord8.Text Or NumtoWord2.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord3.Text = NumtoWord0.Text Or NumtoWord3.Text = NumtoWord1.Text Or NumtoWord3.Text = NumtoWord2.Text Or NumtoWord3.Text = NumtoWord4.Text Or NumtoWord3.Text = NumtoWord5.Text Or NumtoWord3.Text = NumtoWord6.Text Or NumtoWord3.Text = NumtoWord7.Text Or NumtoWord3.Text = NumtoWord8.Text Or NumtoWord3.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord4.Text = NumtoWord0.Text Or NumtoWord4.Text = NumtoWord1.Text Or NumtoWord4.Text = NumtoWord2.Text Or NumtoWord4.Text = NumtoWord3.Text Or NumtoWord4.Text = NumtoWord5.Text Or NumtoWord4.Text = NumtoWord6.Text Or NumtoWord4.Text = NumtoWord7.Text Or NumtoWord4.Text = NumtoWord8.Text Or NumtoWord4.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord5.Text = NumtoWord0.Text Or NumtoWord5.Text = NumtoWord1.Text Or NumtoWord5.Text = NumtoWord2.Text Or NumtoWord5.Text = NumtoWord3.Text Or NumtoWord5.Text = NumtoWord4.Text Or NumtoWord5.Text = NumtoWord6.Text Or NumtoWord5.Text = NumtoWord7.Text Or NumtoWord5.Text = NumtoWord8.Text Or NumtoWord5.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord6.Text = NumtoWord0.Text Or NumtoWord6.Text = NumtoWord1.Text Or NumtoWord6.Text = NumtoWord2.Text Or NumtoWord6.Text = NumtoWord3.Text Or NumtoWord6.Text = NumtoWord4.Text Or NumtoWord6.Text = NumtoWord5.Text Or NumtoWord6.Text = NumtoWord7.Text Or NumtoWord6.Text = NumtoWord8.Text Or NumtoWord6.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord7.Text = NumtoWord0.Text Or NumtoWord7.Text = NumtoWord1.Text Or NumtoWord7.Text = NumtoWord2.Text Or NumtoWord7.Text = NumtoWord3.Text Or NumtoWord7.Text = NumtoWord4.Text Or NumtoWord7.Text = NumtoWord5.Text Or NumtoWord7.Text = NumtoWord6.Text Or NumtoWord7.Text = NumtoWord8.Text Or NumtoWord7.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord8.Text = NumtoWord0.Text Or NumtoWord8.Text = NumtoWord1.Text Or NumtoWord8.Text = NumtoWord2.Text Or NumtoWord8.Text = NumtoWord3.Text Or NumtoWord8.Text = NumtoWord4.Text Or NumtoWord8.Text = NumtoWord5.Text Or NumtoWord8.Text = NumtoWord6.Text Or NumtoWord8.Text = NumtoWord7.Text Or NumtoWord8.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            ' The duplicate checks run before the emptiness checks below. Two or more empty boxes
            ' therefore equal each other and are reported as duplicates. The "needs to be filled"
            ' message can only appear when exactly one box is empty and the other nine are
            ' distinct.
            If NumtoWord9.Text = NumtoWord0.Text Or NumtoWord9.Text = NumtoWord1.Text Or NumtoWord9.Text = NumtoWord2.Text Or NumtoWord9.Text = NumtoWord3.Text Or NumtoWord9.Text = NumtoWord4.Text Or NumtoWord9.Text = NumtoWord5.Text Or NumtoWord9.Text = NumtoWord6.Text Or NumtoWord9.Text = NumtoWord7.Text Or NumtoWord9.Text = NumtoWord8.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            ' Make sure all boxes are filled out
            If NumtoWord0.Text.Length = 0 Then ' if the textbox is empty alert the user
                ' Each empty box is checked in turn from 0 to 9, and the first empty one stops the
                ' handler.
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord1.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord2.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub

            End If

            If NumtoWord3.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord4.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord5.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord6.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord7.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord8.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If

            If NumtoWord9.Text.Length = 0 Then ' if the textbox is empty alert the user
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Decryption Error")
                Exit Sub
            End If
        End If


        ' Make sure all algo levels exist
        If qNumValue.Text.Length = 0 Then
            ' The status text is set before the message box, so it already shows the error while
            ' the dialog is open.
            MainStatus.Text = "Error: 1st Algorithm contained no keys."
            MsgBox("Algorithm level can't be blank. Please refresh the keys", MsgBoxStyle.Critical, "Decryption Error")
            EncryptionPanel.Visible = False
            AboutPanel.Visible = False
            AlgorithmSettingsPanel.Visible = True
            DecryptionPanel.Visible = False
            Exit Sub
        Else
            ' This branch is reached only after every earlier check passed or was skipped.
            MainStatus.Text = "Decrypting text..."
            ' Enabling the timer is the handler's only hand-off to decryption. Clicking again
            ' after a successful run repeats the checks and sets Enabled to True again.
            DecryptionTime.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Records that a drag has started and where the cursor was, in the title control's own
    ''' coordinates. MainTitle_MouseMove uses this point as the anchor.
    ''' </summary>
    Private Sub MainTitle_MouseDown(sender As Object, e As MouseEventArgs)
        MoveMouseDown = True
        MoveX = e.X
        MoveY = e.Y
    End Sub

    ''' <summary>
    ''' Moves the form by the cursor's offset from the press point. The form moves the control along
    ''' with it, so the cursor returns to roughly the same spot within the control and the offset
    ''' does not build up across moves.
    ''' </summary>
    Private Sub MainTitle_MouseMove(sender As Object, e As MouseEventArgs)
        If MoveMouseDown = True Then
            ' Worked example: pressed at (10, 5) and now at (14, 3), the form moves 4 pixels right
            ' and 2 pixels up.
            Me.Left = Me.Left + (e.X - MoveX)
            Me.Top = Me.Top + (e.Y - MoveY)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the flag stops MouseMove from moving the form until the next press.
    ''' </summary>
    Private Sub MainTitle_MouseUp(sender As Object, e As MouseEventArgs)
        MoveMouseDown = False
    End Sub

    ''' <summary>
    ''' Same drag start as the title handler, writing to the same MoveMouseDown, MoveX and MoveY
    ''' fields. A drag begun on the icon behaves exactly like one begun on the title.
    ''' </summary>
    Private Sub MainIcon_MouseDown(sender As Object, e As MouseEventArgs)
        MoveMouseDown = True
        MoveX = e.X
        MoveY = e.Y
    End Sub

    ''' <summary>
    ''' Uses the anchor stored by MainIcon_MouseDown. The formula is the same as the title's, so the
    ''' icon moves the form in the same way.
    ''' </summary>
    Private Sub MainIcon_MouseMove(sender As Object, e As MouseEventArgs)
        If MoveMouseDown = True Then
            Me.Left = Me.Left + (e.X - MoveX)
            Me.Top = Me.Top + (e.Y - MoveY)
        End If
    End Sub

    ''' <summary>
    ''' Ends an icon drag by clearing the shared flag, which also stops any drag that would be read
    ''' by the title's MouseMove.
    ''' </summary>
    Private Sub MainIcon_MouseUp(sender As Object, e As MouseEventArgs)
        MoveMouseDown = False
    End Sub

    ''' <summary>
    ''' Closes the form directly, with no confirmation and no check of whether DecryptionTime is
    ''' running.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

End Class
