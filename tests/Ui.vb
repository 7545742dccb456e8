Imports System.Reflection
Imports Halogen_Cipher

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms: pumps their messages, answers the modal boxes and dialogs they open,
''' and types into their boxes through the controls' own KeyPress handling.
''' </summary>
Friend Module Ui

    Friend Sub Pump(ByVal milliseconds As Integer)
        WaitUntil(Function() False, milliseconds)
    End Sub

    Friend Function WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000) As Boolean
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do Until condition()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Runs the action; each modal box or dialog it opens is recorded by its text and closed, or accepted when the result is OK.</summary>
    Friend Function Answer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.Cancel) As List(Of String)
        Dim seen As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    seen.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                    If result = DialogResult.OK Then f.AcceptButton.PerformClick() Else f.Close()
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Types each character as a key press; the box takes it unless its handler refused it.</summary>
    Friend Function TypeKeys(ByVal box As TextBoxBase, ByVal text As String) As List(Of String)
        Return Answer(
            Sub()
                For Each ch In text
                    Dim press As New KeyPressEventArgs(ch)
                    Raise(box, "OnKeyPress", press)
                    If Not press.Handled Then box.SelectedText = press.KeyChar
                Next
            End Sub)
    End Function

    Friend Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing) _
            .Invoke(target, {args})
    End Sub

    ''' <summary>A freshly started main window.</summary>
    Friend Function Open() As Mainwindow
        Dim w As New Mainwindow()
        w.Show()
        Pump(50)
        Return w
    End Function

    ''' <summary>
    ''' Draws a key set at the top power level: its long codes make it least likely that the joined
    ''' products of a text hold one code across two others, which decryption cannot tell apart.
    ''' </summary>
    Friend Sub DrawDistinctCodes(ByVal w As Mainwindow)
        w.AlgorithmSettingsTab.PerformClick()
        w.Powerlevel.Value = w.Powerlevel.Maximum
        w.RefreshKeys.PerformClick()
    End Sub

    Friend Function Codes(ByVal w As Mainwindow) As List(Of TextBox)
        Return w.GroupBox1.Controls.OfType(Of TextBox).ToList()
    End Function

    Friend Function LowerCaseCodes(ByVal w As Mainwindow) As String
        Return String.Concat(From c In "qwertyuiopasdfghjklzxcvbnm" Select CType(w.GroupBox1.Controls(c & "NumValue"), TextBox).Text)
    End Function

    Friend Function Md5Upper(ByVal text As String) As String
        Using md5 = Security.Cryptography.MD5.Create()
            Return BitConverter.ToString(md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text))).Replace("-", "")
        End Using
    End Function

    ''' <summary>Enters the master key on the Settings panel, as a user types it.</summary>
    Friend Sub EnterMasterKey(ByVal w As Mainwindow, ByVal key As String)
        w.AlgorithmSettingsTab.PerformClick()
        w.MasterKey.Clear()
        TypeKeys(w.MasterKey, key)
    End Sub

    ''' <summary>Clicks Encrypt and waits for the EncryptionTime tick; returns the messages shown.</summary>
    Friend Function Encrypt(ByVal w As Mainwindow, ByVal plain As String) As List(Of String)
        w.EncryptionTab.PerformClick()
        w.PlainTextBox.Text = plain
        Return Answer(
            Sub()
                w.EncryptButton.PerformClick()
                WaitUntil(Function() Not w.EncryptionTime.Enabled)
            End Sub)
    End Function

    ''' <summary>Clicks Decrypt and waits for the DecryptionTime tick; returns the messages shown.</summary>
    Friend Function Decrypt(ByVal w As Mainwindow, ByVal encrypted As String) As List(Of String)
        w.DecryptionTab.PerformClick()
        w.EncryptedText.Text = encrypted
        Return Answer(
            Sub()
                w.DecryptButton.PerformClick()
                WaitUntil(Function() Not w.DecryptionTime.Enabled)
                Pump(100)
            End Sub)
    End Function

    ''' <summary>Clicks a button whose file dialog is answered with the result; the program reads the dialog's FileName.</summary>
    Friend Sub ClickWithFile(ByVal dialog As FileDialog, ByVal file As String, ByVal button As Button, Optional ByVal result As DialogResult = DialogResult.OK)
        dialog.FileName = file
        Assert.Equal(1, Answer(Sub() button.PerformClick(), result).Count)
    End Sub

    Friend Sub SetSecondStageKeys(ByVal w As Mainwindow, ByVal letters As String)
        w.AlgorithmSettingsTab.PerformClick()
        w.Use2ndAlgoKeys.Checked = True
        For i = 0 To 9
            CType(w.AlgoBox2.Controls("NumtoWord" & i), TextBox).Text = letters(i)
        Next
    End Sub

    Friend Function TempFile(ByVal extension As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "halogen-" & Guid.NewGuid().ToString("N") & extension)
    End Function
End Module
