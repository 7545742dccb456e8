Imports Halogen_Cipher

''' <summary>
''' Covers saving and loading key sets, saving and opening encrypted text, and the donate link. Each
''' test uses a uniquely named temp file and deletes it at the end.
''' </summary>
Public Class FileTests

    ''' <summary>
    ''' Captures every code box, every second-stage box, the power level and the tick as name=value
    ''' strings, so two windows can be compared field by field.
    ''' </summary>
    Private Shared Function Fields(ByVal w As Mainwindow) As List(Of String)
        Dim all = Codes(w).Select(Function(c) c.Name & "=" & c.Text).ToList()
        all.AddRange(w.AlgoBox2.Controls.OfType(Of TextBox).Select(Function(c) c.Name & "=" & c.Text))
        all.Add("Powerlevel=" & w.Powerlevel.Value)
        all.Add("Use2ndAlgoKeys=" & w.Use2ndAlgoKeys.Checked)
        Return all
    End Function

    <Fact>
    Public Sub SavedKeySetLoadsBackIntoAFreshWindowAndDecrypts()
        Dim file = TempFile(".alke")
        Dim saved As List(Of String), encrypted As String
        Using w = Open()
            DrawDistinctCodes(w)
            EnterMasterKey(w, "987")
            SetSecondStageKeys(w, "QwErTyUiOp")
            ' This box is ticked so the master key is written into the file. Without it the key
            ' comes back as "Key Needed" (see the next test).
            w.SaveKeyCheck.Checked = True
            Encrypt(w, "Hello World 42!")
            encrypted = w.EncryptedBox.Text
            w.AlgorithmSettingsTab.PerformClick()
            ClickWithFile(w.SaveFileWindow, file, w.SaveAlgorithm)
            saved = Fields(w)
        End Using
        Using w = Open()
            w.AlgorithmSettingsTab.PerformClick()
            Dim drawn = Fields(w)
            ' Cancelling the open dialog must leave the freshly drawn fields untouched.
            ClickWithFile(w.OpenFileWindow, "", w.LoadAlgorithm, DialogResult.Cancel)
            Assert.Equal(drawn, Fields(w))
            ClickWithFile(w.OpenFileWindow, file, w.LoadAlgorithm)
            Assert.Equal(saved, Fields(w))
            Assert.Equal("987", w.MasterKey.Text)
            ' A loaded key is shown unmasked, because PasswordChar is the null character.
            Assert.Equal(ChrW(0), w.MasterKey.PasswordChar)
            Assert.Equal(IO.Path.GetFileName(file), w.LoadedFileStats.Text)
            ' Decrypting in the new window proves that the loaded codes, key and letters match the
            ' ones used to encrypt.
            Decrypt(w, encrypted)
            Assert.Equal("Hello World 42!", w.DecryptedText.Text)
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub UnsavedMasterKeyComesBackAsKeyNeeded()
        Dim file = TempFile(".alke")
        Using w = Open()
            EnterMasterKey(w, "55")
            w.AlgorithmSettingsTab.PerformClick()
            ClickWithFile(w.SaveFileWindow, file, w.SaveAlgorithm)
            Dim ini = IO.File.ReadAllText(file)
            ' The file is INI-style text with CRLF line ends. Without SaveKeyCheck the key is
            ' stored as "Key Needed", and no MaskedKeys section is written.
            Assert.Contains("[MasterKey]" & vbCrLf & "Key=Key Needed" & vbCrLf, ini)
            Assert.Contains("[Others]" & vbCrLf & "Powerlevel=3000" & vbCrLf, ini)
            Assert.Contains("[CharKeys]" & vbCrLf & "qNumValue=" & w.qNumValue.Text & vbCrLf, ini)
            Assert.DoesNotContain("[MaskedKeys]", ini)
            ' Refresh changes the codes, so an unchanged file after the cancelled save shows that
            ' cancelling writes nothing.
            w.RefreshKeys.PerformClick()
            ClickWithFile(w.SaveFileWindow, file, w.SaveAlgorithm, DialogResult.Cancel)
            Assert.Equal(ini, IO.File.ReadAllText(file))
        End Using
        Using w = Open()
            w.AlgorithmSettingsTab.PerformClick()
            ClickWithFile(w.OpenFileWindow, file, w.LoadAlgorithm)
            Assert.Equal("Key Needed", w.MasterKey.Text)
            ' The placeholder loads back as the key text and is then refused as a missing key.
            Assert.Equal({"Master Key is required."}, Encrypt(w, "abc"))
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SaveEncryptedTextWritesUtf8WithBomAndCancelWritesNothing()
        Dim file = TempFile(".txt")
        Using w = Open()
            EnterMasterKey(w, "3")
            Encrypt(w, "ab")
            ClickWithFile(w.SaveTextFileDialog, file, w.SaveTextFile)
            ' The expected bytes are the UTF-8 byte order mark followed by the encrypted text in
            ' UTF-8.
            Dim expected = New Text.UTF8Encoding(True).GetPreamble().Concat(Text.Encoding.UTF8.GetBytes(w.EncryptedBox.Text))
            Assert.Equal(expected, IO.File.ReadAllBytes(file))
            Encrypt(w, "cd")
            ClickWithFile(w.SaveTextFileDialog, file, w.SaveTextFile, DialogResult.Cancel)
            Assert.Equal(expected, IO.File.ReadAllBytes(file))
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub OpenEncryptedTextLoadsTheFileIntoTheDecryptionPanel()
        Dim file = TempFile(".txt")
        ' The file is written with a byte order mark, yet the box must hold only the text, so the
        ' mark must not appear there.
        IO.File.WriteAllText(file, "$/123\$", New Text.UTF8Encoding(True))
        Using w = Open()
            w.DecryptionTab.PerformClick()
            ClickWithFile(w.OpenTextFileDialog, file, w.OpenTextFile)
            Assert.Equal("$/123\$", w.EncryptedText.Text)
            Assert.True(w.DecryptionPanel.Visible)
            w.EncryptedText.Text = "$/456\$"
            ClickWithFile(w.OpenTextFileDialog, file, w.OpenTextFile, DialogResult.Cancel)
            Assert.Equal("$/456\$", w.EncryptedText.Text)
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub DonateLinkHandsTheAddressToTheUrlOpener()
        Dim log = TempFile(".log")
        ' The stubs folder four levels above the test output goes first on PATH. The URL opener
        ' found there is expected to write the address it receives to the file named by
        ' XDG_OPEN_LOG.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Using w = Open()
            Raise(w.DonateLink, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(w.DonateLink.Links(0)))
            Assert.True(WaitUntil(Function() IO.File.Exists(log)))
            ' A short wait after the file appears lets the opener finish writing before the file
            ' is read.
            Pump(100)
            Assert.Equal({"https://www.paypal.com/us/webapps/mpp/send-money-online"}, IO.File.ReadAllLines(log))
        End Using
        IO.File.Delete(log)
    End Sub
End Class
