Imports Halogen_Cipher

''' <summary>
''' Each test opens its own main window through Ui.Open and drives the cipher by clicking the real
''' buttons, so results depend on the codes drawn into GroupBox1 at that moment.
''' </summary>
Public Class CipherTests

    Private Const Plain As String = "Hello World 42!"

    ''' <summary>
    ''' Reads the number shown in the named GroupBox1 text box; CLng throws if the box is blank or
    ''' not numeric.
    ''' </summary>
    Private Shared Function Code(ByVal w As Mainwindow, ByVal name As String) As Long
        Return CLng(w.GroupBox1.Controls(name).Text)
    End Function

    <Fact>
    Public Sub EncryptWritesEachCodeTimesTheMasterKey()
        Using w = Open()
            EnterMasterKey(w, "4321")
            Assert.Empty(Encrypt(w, Plain))
            ' Box names follow the characters of Plain in order: H and W use h2 and w2 rather than
            ' h and w, digits use NumberN boxes, space uses SpaceNumValue and "!" uses SpChar01.
            Dim names = {"h2NumValue", "eNumValue", "lNumValue", "lNumValue", "oNumValue", "SpaceNumValue", "w2NumValue",
                         "oNumValue", "rNumValue", "lNumValue", "dNumValue", "SpaceNumValue", "Number4Value", "Number2Value", "SpChar01"}
            ' The expected ciphertext is each code times the master key, joined with no separator
            ' and wrapped in "$/" and "\$". For example, a code of 1500 with key 4321 contributes
            ' "6481500".
            Dim expected = "$/" & String.Concat(names.Select(Function(n) (Code(w, n) * 4321).ToString())) & "\$"
            Assert.Equal(expected, w.EncryptedBox.Text)
            Assert.Equal(Plain, w.PlainTextBox.Text)
            Assert.Equal("Encryption successful.", w.MainStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DecryptGivesBackTheTextOnlyWithTheSameMasterKey()
        Using w = Open()
            ' Distinct codes at the top power level keep the joined products splittable, so the
            ' round trip is reliable.
            DrawDistinctCodes(w)
            EnterMasterKey(w, "4321")
            Encrypt(w, Plain)
            Dim encrypted = w.EncryptedBox.Text
            Assert.Empty(Decrypt(w, encrypted))
            Assert.Equal(Plain, w.DecryptedText.Text)
            ' A successful decrypt also empties the input box.
            Assert.Equal("", w.EncryptedText.Text)
            Assert.Equal("Decryption successful.", w.MainStatus.Text)

            Encrypt(w, "42 apples")
            Assert.Empty(Decrypt(w, w.EncryptedBox.Text))
            Assert.Equal("42 apples", w.DecryptedText.Text)

            Dim failed = {"Unable to decrypt message, Please use the correct algorithm (file) and master key."}
            ' An extra "5" is appended after the q product, so the body no longer splits into code
            ' products and decryption must fail.
            Assert.Equal(failed, Decrypt(w, "$/" & Code(w, "qNumValue") * 4321 & "5\$"))
            ' The same ciphertext with a key one higher must fail, and both decryption boxes are
            ' expected to be emptied.
            EnterMasterKey(w, "4322")
            Assert.Equal(failed, Decrypt(w, encrypted))
            Assert.Equal({"", ""}, {w.EncryptedText.Text, w.DecryptedText.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SecondStageKeysTurnDigitsIntoLettersAndBack()
        Using w = Open()
            DrawDistinctCodes(w)
            EnterMasterKey(w, "4321")
            SetSecondStageKeys(w, "aBcDeFgHiJ")
            Encrypt(w, Plain)
            Dim encrypted = w.EncryptedBox.Text
            ' Drops the two-character markers at each end. With second-stage keys set, every
            ' remaining character must be one of the ten letters that stand in for digits.
            Dim body = encrypted.Substring(2, encrypted.Length - 4)
            Assert.All(body, Sub(c) Assert.True("aBcDeFgHiJ".Contains(c), body))
            Decrypt(w, encrypted)
            Assert.Equal(Plain, w.DecryptedText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PlainTextRefusesCharactersTheCipherCannotHandle()
        Using w = Open()
            w.EncryptionTab.PerformClick()
            ' Keys are sent one at a time: "&" is refused with a message and not inserted, while a
            ' letter, a digit and "!" are accepted.
            Assert.Equal({"Encryption can not handle (&) at this time."}, TypeKeys(w.PlainTextBox, "&"))
            Assert.Empty(TypeKeys(w.PlainTextBox, "a1!"))
            Assert.Equal("a1!", w.PlainTextBox.Text)
        End Using
    End Sub

    ''' <summary>Runs one failing click; asserts its message, that nothing started, and which panel shows.</summary>
    Private Shared Sub AssertRefused(ByVal w As Mainwindow, ByVal shown As List(Of String), ByVal message As String, ByVal toSettings As Boolean)
        Assert.Equal({message}, shown)
        ' After a refusal neither timer may be running. The Settings panel shows only when the
        ' fault lies in the master key or the codes.
        Assert.False(w.EncryptionTime.Enabled Or w.DecryptionTime.Enabled)
        Assert.Equal("", w.EncryptedBox.Text)
        Assert.Equal(toSettings, w.AlgorithmSettingsPanel.Visible)
    End Sub

    <Fact>
    Public Sub EncryptAndDecryptRefuseAMissingOrNonDigitMasterKey()
        Using w = Open()
            ' Each pair holds a master key text and the message expected from both Encrypt and
            ' Decrypt. "Key Needed" counts as a missing key.
            For Each entry In {({"", "Master Key is required."}), ({"Key Needed", "Master Key is required."}),
                               ({"x12", "Master Key contained non-digits. Please go back and use numbers only!"}),
                               ({"12a", "Master Key contained non-digits. Please go back and use numbers only!"})}
                w.MasterKey.Text = entry(0)
                AssertRefused(w, Encrypt(w, Plain), entry(1), True)
                AssertRefused(w, Decrypt(w, "$/123\$"), entry(1), True)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EncryptAndDecryptRefuseBlankTextAndIncompleteKeys()
        Using w = Open()
            EnterMasterKey(w, "4321")
            AssertRefused(w, Encrypt(w, ""), "Please enter at least one character in the Plain Text Box", False)
            AssertRefused(w, Decrypt(w, ""), "Please enter at least one number in the Encrypted Text Box.", False)

            ' The tenth letter repeats the first, so the duplicate check fires before the
            ' blank-field check that follows.
            SetSecondStageKeys(w, "abcdefghia")
            AssertRefused(w, Encrypt(w, Plain), "Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", False)
            AssertRefused(w, Decrypt(w, "$/1\$"), "Your Second Algorithm Keys contains duplicated characters. Only use different chracters in each key", False)
            w.NumtoWord9.Text = ""
            AssertRefused(w, Encrypt(w, Plain), "Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", False)
            AssertRefused(w, Decrypt(w, "$/1\$"), "Your Second Algorithm Keys needs to be filled. Please make sure all the fields are filled", False)
            ' The tick is cleared so the later checks reach the code-box validation.
            w.Use2ndAlgoKeys.Checked = False

            ' A blank code box is reported before any work starts, and the user is sent back to
            ' Settings.
            w.qNumValue.Text = ""
            AssertRefused(w, Encrypt(w, Plain), "Algorithm level can't be blank. Please refresh the keys", True)
            AssertRefused(w, Decrypt(w, "$/1\$"), "Algorithm level can't be blank. Please refresh the keys", True)
        End Using
    End Sub
End Class
