' Validates the user's input when the Encrypt button is clicked, and only when every check passes
' does it enable EncryptionTime and show an encrypting status. The checks run in a fixed order.
' The master key must be all digits and the plain text must not be empty. When Use2ndAlgoKeys is
' checked, the ten NumtoWord keys must be distinct and filled. Last, qNumValue must not be empty.
' Each failed check shows a critical message box and exits at once, so only the first problem
' found is reported, and failures on the master key or qNumValue also switch the view to
' AlgorithmSettingsPanel.
Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' None of the checks change the input controls; they only write MainStatus and panel
    ''' visibility, so a failed click can be retried after editing. Each failure path ends in Exit
    ''' Sub, which keeps the later checks and the EncryptionTime step from running.
    ''' </summary>
    Private Sub EncryptButton_Click(sender As Object, e As EventArgs) Handles EncryptButton.Click

        '//PRE ENCRYPTION CHECKING
        'CHECK IF MASTER KEY IS BLANK OR ITS GIBBERISH
        If Char.IsDigit(MasterKey.Text) = False OrElse Not MasterKey.Text.All(AddressOf Char.IsDigit) Then

            'IF MASTER KEY IS EMPTY
            If MasterKey.Text = "Key Needed" Then
                ' This branch matches only the exact text "Key Needed"; any other wording falls
                ' through to the blank and non-digit branches below.
                MainStatus.Text = "Error: Master key is needed."
                ' MsgBoxStyle.Critical shows the error icon.
                MsgBox("Master Key is required.", MsgBoxStyle.Critical, "Encryption Error")
                ' These four assignments leave AlgorithmSettingsPanel as the only one of these
                ' panels visible, and the same four lines recur in each master key and qNumValue
                ' failure.
                EncryptionPanel.Visible = False
                AboutPanel.Visible = False
                AlgorithmSettingsPanel.Visible = True
                DecryptionPanel.Visible = False
                Exit Sub
            ElseIf MasterKey.Text.Length = 0 Then
                ' The message box here is the same as in the placeholder case above; only the
                ' status line tells the two cases apart.
                MainStatus.Text = "Error: Master key is blank."
                MsgBox("Master Key is required.", MsgBoxStyle.Critical, "Encryption Error")
                EncryptionPanel.Visible = False
                AboutPanel.Visible = False
                AlgorithmSettingsPanel.Visible = True
                DecryptionPanel.Visible = False
                Exit Sub
            End If

            'IF MASTER KEY CONTAINS NON-DIGITS
            MainStatus.Text = "Error: Master key:( " & MasterKey.Text & ") contains non-digits."
            ' Any other text that holds a non-digit falls through to this message.
            MsgBox("Master Key contained non-digits. Please go back and use numbers only!", MsgBoxStyle.Critical, "Encryption Error")
            EncryptionPanel.Visible = False
            AboutPanel.Visible = False
            AlgorithmSettingsPanel.Visible = True
            DecryptionPanel.Visible = False
            Exit Sub

        End If

        'CHECK IF PLAIN TEXT IS BLANK
        If PlainTextBox.Text.Length = 0 Then
            ' Unlike the master key failures, this path leaves the panels as they are and only
            ' updates the status line and shows the message.
            MainStatus.Text = "Error: Plain text is blank."
            MsgBox("Please enter at least one character in the Plain Text Box", MsgBoxStyle.Critical, "Encryption Error")
            Exit Sub
        End If

        'CHECK IF USER WANTS TO USE 2ND ALGORITHM KEYS
        If Use2ndAlgoKeys.Checked = True Then

            'CHECK IF KEYS CONTAIN DUPLICATED CHARACTERS
            'int0
            If NumtoWord0.Text = NumtoWord1.Text Or NumtoWord0.Text = NumtoWord2.Text Or NumtoWord0.Text = NumtoWord3.Text Or NumtoWord0.Text = NumtoWord4.Text Or NumtoWord0.Text = NumtoWord5.Text Or NumtoWord0.Text = NumtoWord6.Text Or NumtoWord0.Text = NumtoWord7.Text Or NumtoWord0.Text = NumtoWord8.Text Or NumtoWord0.Text = NumtoWord9.Text Then
                ' This fires when NumtoWord0 equals any of the other nine under VB's = operator,
                ' so whether case matters follows the module's Option Compare setting. Or
                ' evaluates every comparison rather than stopping at the first match.
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int1
            If NumtoWord1.Text = NumtoWord0.Text Or NumtoWord1.Text = NumtoWord2.Text Or NumtoWord1.Text = NumtoWord3.Text Or NumtoWord1.Text = NumtoWord4.Text Or NumtoWord1.Text = NumtoWord5.Text Or NumtoWord1.Text = NumtoWord6.Text Or NumtoWord1.Text = NumtoWord7.Text Or NumtoWord1.Text = NumtoWord8.Text Or NumtoWord1.Text = NumtoWord9.Text Then
                ' Equality is symmetric, so any pair involving NumtoWord0 was already caught
                ' above, and this check and the later ones only fire on pairs among the remaining
                ' keys. For example, NumtoWord3 equal to NumtoWord7 is first reported at the int3
                ' check.
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int2
            If NumtoWord2.Text = NumtoWord0.Text Or NumtoWord2.Text = NumtoWord1.Text Or NumtoWord2.Text = NumtoWord3.Text Or NumtoWord2.Text = NumtoWord4.Text Or NumtoWord2.Text = NumtoWord5.Text Or NumtoWord2.Text = NumtoWord6.Text Or NumtoWord2.Text = NumtoWord7.Text Or NumtoWord2.Text = NumtoWord8.Text Or NumtoWord2.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int3
            If NumtoWord3.Text = NumtoWord0.Text Or NumtoWord3.Text = NumtoWord1.Text Or NumtoWord3.Text = NumtoWord2.Text Or NumtoWord3.Text = NumtoWord4.Text Or NumtoWord3.Text = NumtoWord5.Text Or NumtoWord3.Text = NumtoWord6.Text Or NumtoWord3.Text = NumtoWord7.Text Or NumtoWord3.Text = NumtoWord8.Text Or NumtoWord3.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int4
            If NumtoWord4.Text = NumtoWord0.Text Or NumtoWord4.Text = NumtoWord1.Text Or NumtoWord4.Text = NumtoWord2.Text Or NumtoWord4.Text = NumtoWord3.Text Or NumtoWord4.Text = NumtoWord5.Text Or NumtoWord4.Text = NumtoWord6.Text Or NumtoWord4.Text = NumtoWord7.Text Or NumtoWord4.Text = NumtoWord8.Text Or NumtoWord4.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int5
            If NumtoWord5.Text = NumtoWord0.Text Or NumtoWord5.Text = NumtoWord1.Text Or NumtoWord5.Text = NumtoWord2.Text Or NumtoWord5.Text = NumtoWord3.Text Or NumtoWord5.Text = NumtoWord4.Text Or NumtoWord5.Text = NumtoWord6.Text Or NumtoWord5.Text = NumtoWord7.Text Or NumtoWord5.Text = NumtoWord8.Text Or NumtoWord5.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int6
            If NumtoWord6.Text = NumtoWord0.Text Or NumtoWord6.Text = NumtoWord1.Text Or NumtoWord6.Text = NumtoWord2.Text Or NumtoWord6.Text = NumtoWord3.Text Or NumtoWord6.Text = NumtoWord4.Text Or NumtoWord6.Text = NumtoWord5.Text Or NumtoWord6.Text = NumtoWord7.Text Or NumtoWord6.Text = NumtoWord8.Text Or NumtoWord6.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int7
            If NumtoWord7.Text = NumtoWord0.Text Or NumtoWord7.Text = NumtoWord1.Text Or NumtoWord7.Text = NumtoWord2.Text Or NumtoWord7.Text = NumtoWord3.Text Or NumtoWord7.Text = NumtoWord4.Text Or NumtoWord7.Text = NumtoWord5.Text Or NumtoWord7.Text = NumtoWord6.Text Or NumtoWord7.Text = NumtoWord8.Text Or NumtoWord7.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int8
            If NumtoWord8.Text = NumtoWord0.Text Or NumtoWord8.Text = NumtoWord1.Text Or NumtoWord8.Text = NumtoWord2.Text Or NumtoWord8.Text = NumtoWord3.Text Or NumtoWord8.Text = NumtoWord4.Text Or NumtoWord8.Text = NumtoWord5.Text Or NumtoWord8.Text = NumtoWord6.Text Or NumtoWord8.Text = NumtoWord7.Text Or NumtoWord8.Text = NumtoWord9.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            'int9
            If NumtoWord9.Text = NumtoWord0.Text Or NumtoWord9.Text = NumtoWord1.Text Or NumtoWord9.Text = NumtoWord2.Text Or NumtoWord9.Text = NumtoWord3.Text Or NumtoWord9.Text = NumtoWord4.Text Or NumtoWord9.Text = NumtoWord5.Text Or NumtoWord9.Text = NumtoWord6.Text Or NumtoWord9.Text = NumtoWord7.Text Or NumtoWord9.Text = NumtoWord8.Text Then
                MsgBox("Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If

            'NO DUPLICATED CHARACTERS
            'CHECK IF THERE ARE BLANK KEYS
            If NumtoWord0.Text.Length = 0 Then
                ' The duplicate checks run first, and two blank fields compare equal, so these
                ' blank checks are only reached when at most one field is blank. For example,
                ' blanks in both NumtoWord2 and NumtoWord5 produce the duplicate message at the
                ' int2 check instead of this one.
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord1.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord2.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord3.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord4.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord5.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord6.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord7.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            If NumtoWord8.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If
            ' These blank-key failures, like the duplicate-key ones, change neither MainStatus nor
            ' the panels, so the status line keeps whatever it showed before the click.
            If NumtoWord9.Text.Length = 0 Then
                MsgBox("Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", MsgBoxStyle.Critical, "Encryption Error")
                Exit Sub
            End If

        End If

        'CHECK IF TEXTBOX CONTAINS NO KEYS
        If qNumValue.Text.Length = 0 Then
            ' This check runs whether or not Use2ndAlgoKeys is checked, and it is the last gate
            ' before encryption is started.
            MainStatus.Text = "Error: 1st Algorithm contained no keys."
            MsgBox("Algorithm level can't be blank. Please refresh the keys", MsgBoxStyle.Critical, "Encryption Error")
            ' As with the master key failures, the view switches to AlgorithmSettingsPanel after
            ' the message box is closed.
            EncryptionPanel.Visible = False
            AboutPanel.Visible = False
            AlgorithmSettingsPanel.Visible = True
            DecryptionPanel.Visible = False
            Exit Sub
        End If

        'CHECK PASSED, PROCEED WITH ENCRYPT
        EncryptionTime.Enabled = True
        ' This is reached only after every check above has passed. The handler does no encryption
        ' itself; enabling EncryptionTime and setting this status are its only steps toward it, so
        ' a later click repeats all checks and sets Enabled again.
        MainStatus.Text = "Encrypting Text..."

    End Sub

End Class
