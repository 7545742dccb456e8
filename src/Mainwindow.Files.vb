Imports System.Text
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.IO
Imports System.Security.Permissions

Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current cipher settings to an INI file the user picks, through writeIni(path,
    ''' section, key, value). Values go into four sections: MasterKey, MaskedKeys, Others and
    ''' CharKeys. Every key name here matches one that LoadAlgorithm_Click reads, so a setting that
    ''' is added or renamed on one side must be changed on the other too. No value is checked: each
    ''' text box is written as it stands, whether it is empty or not.
    ''' </summary>
    Private Sub SaveAlgorithm_Click(sender As System.Object, e As System.EventArgs) Handles SaveAlgorithm.Click
        ' The dialog opens in the cid folder beside the executable, though the user can still
        ' browse elsewhere before saving.
        SaveFileWindow.InitialDirectory = Application.StartupPath & "\cid"
        ' Cancelling leaves before any writeIni call, so nothing is written.
        If SaveFileWindow.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The real master key is stored only when SaveKeyCheck is ticked. LoadAlgorithm_Click
        ' later copies whichever text was stored straight into MasterKey, so a file saved without
        ' the key loads with the placeholder shown as the key.
        If SaveKeyCheck.Checked = True Then
            writeIni(SaveFileWindow.FileName, "MasterKey", "Key", MasterKey.Text)
        Else
            ' The placeholder goes under the same section and key, so a saved file has a MasterKey
            ' entry either way.
            writeIni(SaveFileWindow.FileName, "MasterKey", "Key", "Key Needed")
        End If
        ' The ten MaskedKeys entries and the AlgoBox2Checked flag are written only when
        ' Use2ndAlgoKeys is ticked. LoadAlgorithm_Click ticks the box again only when it reads the
        ' exact text true, so a file saved with the box clear loads with it clear.
        If Use2ndAlgoKeys.Checked = True Then
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum1", NumtoWord1.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum2", NumtoWord2.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum3", NumtoWord3.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum4", NumtoWord4.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum5", NumtoWord5.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum6", NumtoWord6.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum7", NumtoWord7.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum8", NumtoWord8.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum9", NumtoWord9.Text)
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "MkNum0", NumtoWord0.Text)
            ' This is written as the literal lowercase text true, which is the only value the
            ' loader treats as ticked.
            writeIni(SaveFileWindow.FileName, "MaskedKeys", "AlgoBox2Checked", "true")
        End If
        ' Powerlevel.Value is written alongside the character values. LoadAlgorithm_Click sets it
        ' back, but it reads the character numbers straight from the file rather than drawing new
        ' ones with this level.
        writeIni(SaveFileWindow.FileName, "Others", "Powerlevel", Powerlevel.Value)
        ' This is the lowercase-letter block: one entry per letter in keyboard row order from q to
        ' m, 26 in all, each key named after its text box.
        writeIni(SaveFileWindow.FileName, "CharKeys", "qNumValue", qNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "wNumValue", wNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "eNumValue", eNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "rNumValue", rNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "tNumValue", tNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "yNumValue", yNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "uNumValue", uNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "iNumValue", iNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "oNumValue", oNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "pNumValue", pNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "aNumValue", aNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "sNumValue", sNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "dNumValue", dNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "fNumValue", fNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "gNumValue", gNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "hNumValue", hNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "jNumValue", jNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "kNumValue", kNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "lNumValue", lNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "zNumValue", zNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "xNumValue", xNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "cNumValue", cNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "vNumValue", vNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "bNumValue", bNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "nNumValue", nNumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "mNumValue", mNumValue.Text)

        ' This is the capital-letter block, in the same keyboard order with a 2 in each name,
        ' again 26 entries.
        writeIni(SaveFileWindow.FileName, "CharKeys", "q2NumValue", q2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "w2NumValue", w2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "e2NumValue", e2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "r2NumValue", r2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "t2NumValue", t2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "y2NumValue", y2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "u2NumValue", u2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "i2NumValue", i2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "o2NumValue", o2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "p2NumValue", p2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "a2NumValue", a2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "s2NumValue", s2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "d2NumValue", d2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "f2NumValue", f2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "g2NumValue", g2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "h2NumValue", h2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "j2NumValue", j2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "k2NumValue", k2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "l2NumValue", l2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "z2NumValue", z2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "x2NumValue", x2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "c2NumValue", c2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "v2NumValue", v2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "b2NumValue", b2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "n2NumValue", n2NumValue.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "m2NumValue", m2NumValue.Text)

        ' Digits 0 to 9 come next, then the SpChar series. That series runs SpChar01, SpChar2 to
        ' SpChar7, then SpChar9 onward, with SpaceNumValue after SpChar19. There is no SpChar8
        ' key, and LoadAlgorithm_Click and Mainwindow_Load use this same set of names, so the
        ' three stay in step.
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number0Value", Number0Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number1Value", Number1Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number2Value", Number2Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number3Value", Number3Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number4Value", Number4Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number5Value", Number5Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number6Value", Number6Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number7Value", Number7Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number8Value", Number8Value.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "Number9Value", Number9Value.Text)
        ' The first special-character key is spelled SpChar01, with a leading zero unlike the
        ' rest, and the loader reads the same spelling.
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar01", SpChar01.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar2", SpChar2.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar3", SpChar3.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar4", SpChar4.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar5", SpChar5.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar6", SpChar6.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar7", SpChar7.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar9", SpChar9.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar10", SpChar10.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar11", SpChar11.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar12", SpChar12.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar13", SpChar13.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar14", SpChar14.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar15", SpChar15.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar16", SpChar16.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar17", SpChar17.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar18", SpChar18.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar19", SpChar19.Text)
        ' Space has its own key, placed between SpChar19 and SpChar20.
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpaceNumValue", SpaceNumValue.Text)

        ' The last block is SpChar20 to SpChar29, which is also the end of the file's contents.
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar20", SpChar20.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar21", SpChar21.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar22", SpChar22.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar23", SpChar23.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar24", SpChar24.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar25", SpChar25.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar26", SpChar26.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar27", SpChar27.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar28", SpChar28.Text)
        writeIni(SaveFileWindow.FileName, "CharKeys", "SpChar29", SpChar29.Text)
    End Sub

    ''' <summary>
    ''' Reads every setting back from an INI file the user picks, through ReadIni(path, section,
    ''' key, default) with an empty string as the fourth argument. Each value goes into the control
    ''' of the same name, so the key names must match those SaveAlgorithm_Click writes. Nothing is
    ''' validated or regenerated: the character numbers come from the file exactly as stored.
    ''' </summary>
    Private Sub LoadAlgorithm_Click(sender As System.Object, e As System.EventArgs) Handles LoadAlgorithm.Click
        ' With On Error Resume Next, any statement that throws is skipped and loading carries on
        ' with the next line. A bad or partial file therefore loads what it can, and a control
        ' whose assignment failed keeps its old value.
        On Error Resume Next
        ' The dialog uses the same start folder as the save dialog.
        OpenFileWindow.InitialDirectory = Application.StartupPath & "\cid"
        If OpenFileWindow.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' SafeFileName is the file's name and extension without its folder, shown as the currently
        ' loaded file.
        LoadedFileStats.Text = OpenFileWindow.SafeFileName
        ' Powerlevel is set first. If the stored text can't be converted, or can't be set on the
        ' control, the assignment fails, is skipped, and the current level stays.
        Powerlevel.Value = ReadIni(OpenFileWindow.FileName, "Others", "Powerlevel", "")
        ' The NumtoWord boxes are filled whether or not the file's Use2ndAlgoKeys flag was set
        ' when it was saved.
        NumtoWord1.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum1", "")
        NumtoWord2.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum2", "")
        NumtoWord3.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum3", "")
        NumtoWord4.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum4", "")
        NumtoWord5.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum5", "")
        NumtoWord6.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum6", "")
        NumtoWord7.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum7", "")
        NumtoWord8.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum8", "")
        NumtoWord9.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum9", "")
        NumtoWord0.Text = ReadIni(OpenFileWindow.FileName, "MaskedKeys", "MkNum0", "")
        ' Only the exact text true ticks Use2ndAlgoKeys; any other result clears it.
        If ReadIni(OpenFileWindow.FileName, "MaskedKeys", "AlgoBox2Checked", "") = "true" Then
            Use2ndAlgoKeys.Checked = True
        Else
            Use2ndAlgoKeys.Checked = False
        End If

        ' The master key comes back as stored, which is the text Key Needed when the file was
        ' saved without the key. Setting Text directly raises no KeyPress, so MasterKey_KeyPress's
        ' digit rules are not applied to this text.
        MasterKey.Text = ReadIni(OpenFileWindow.FileName, "MasterKey", "Key", "")
        MasterKey.PasswordChar = ""
        ' These are the lowercase-letter values, with the same 26 keys and order as the save.
        qNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "qNumValue", "")
        wNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "wNumValue", "")
        eNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "eNumValue", "")
        rNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "rNumValue", "")
        tNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "tNumValue", "")
        yNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "yNumValue", "")
        uNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "uNumValue", "")
        iNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "iNumValue", "")
        oNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "oNumValue", "")
        pNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "pNumValue", "")
        aNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "aNumValue", "")
        sNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "sNumValue", "")
        dNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "dNumValue", "")
        fNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "fNumValue", "")
        gNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "gNumValue", "")
        hNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "hNumValue", "")
        jNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "jNumValue", "")
        kNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "kNumValue", "")
        lNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "lNumValue", "")
        zNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "zNumValue", "")
        xNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "xNumValue", "")
        cNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "cNumValue", "")
        vNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "vNumValue", "")
        bNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "bNumValue", "")
        nNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "nNumValue", "")
        mNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "mNumValue", "")

        ' These are the capital-letter values, read by the same 2-suffixed names that were saved.
        q2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "q2NumValue", "")
        w2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "w2NumValue", "")
        e2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "e2NumValue", "")
        r2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "r2NumValue", "")
        t2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "t2NumValue", "")
        y2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "y2NumValue", "")
        u2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "u2NumValue", "")
        i2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "i2NumValue", "")
        o2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "o2NumValue", "")
        p2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "p2NumValue", "")
        a2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "a2NumValue", "")
        s2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "s2NumValue", "")
        d2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "d2NumValue", "")
        f2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "f2NumValue", "")
        g2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "g2NumValue", "")
        h2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "h2NumValue", "")
        j2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "j2NumValue", "")
        k2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "k2NumValue", "")
        l2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "l2NumValue", "")
        z2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "z2NumValue", "")
        x2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "x2NumValue", "")
        c2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "c2NumValue", "")
        v2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "v2NumValue", "")
        b2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "b2NumValue", "")
        n2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "n2NumValue", "")
        m2NumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "m2NumValue", "")

        ' Digits come first, then special characters, with SpChar01 and no SpChar8, matching the
        ' save.
        Number0Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number0Value", "")
        Number1Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number1Value", "")
        Number2Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number2Value", "")
        Number3Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number3Value", "")
        Number4Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number4Value", "")
        Number5Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number5Value", "")
        Number6Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number6Value", "")
        Number7Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number7Value", "")
        Number8Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number8Value", "")
        Number9Value.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "Number9Value", "")
        SpChar01.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar01", "")
        SpChar2.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar2", "")
        SpChar3.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar3", "")
        SpChar4.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar4", "")
        SpChar5.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar5", "")
        SpChar6.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar6", "")
        SpChar7.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar7", "")
        SpChar9.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar9", "")
        SpChar10.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar10", "")
        SpChar11.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar11", "")
        SpChar12.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar12", "")
        SpChar13.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar13", "")
        SpChar14.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar14", "")
        SpChar15.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar15", "")
        SpChar16.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar16", "")
        SpChar17.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar17", "")
        SpChar18.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar18", "")
        SpChar19.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar19", "")
        ' The space value sits between SpChar19 and SpChar20, as in the save.
        SpaceNumValue.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpaceNumValue", "")

        ' This is the last block of character values, SpChar20 to SpChar29.
        SpChar20.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar20", "")
        SpChar21.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar21", "")
        SpChar22.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar22", "")
        SpChar23.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar23", "")
        SpChar24.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar24", "")
        SpChar25.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar25", "")
        SpChar26.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar26", "")
        SpChar27.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar27", "")
        SpChar28.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar28", "")
        SpChar29.Text = ReadIni(OpenFileWindow.FileName, "CharKeys", "SpChar29", "")
        ' RefreshKeys gets Button12, the same image AboutTab_Click gives to tabs that are not
        ' selected.
        RefreshKeys.BackgroundImage = My.Resources.Button12
    End Sub

    ''' <summary>
    ''' Switches the form to the About page. The clicked tab gets image Button167, while the other
    ''' three tabs get Button12.
    ''' </summary>
    Private Sub AboutTab_Click(sender As System.Object, e As System.EventArgs) Handles AboutTab.Click
        EncryptionTab.BackgroundImage = My.Resources.Button12
        AlgorithmSettingsTab.BackgroundImage = My.Resources.Button12
        DecryptionTab.BackgroundImage = My.Resources.Button12
        AboutTab.BackgroundImage = My.Resources.Button167
        ' After these four lines, AboutPanel is the only one of the four panels that is visible.
        AboutPanel.Visible = True
        EncryptionPanel.Visible = False
        AlgorithmSettingsPanel.Visible = False
        DecryptionPanel.Visible = False

    End Sub

    ''' <summary>
    ''' Saves the text in EncryptedBox to a file as UTF-8 with a byte-order mark. The Encryption
    ''' panel is shown before the dialog opens, so it stays shown even if the user cancels.
    ''' </summary>
    Private Sub SaveTextFile_Click(sender As System.Object, e As System.EventArgs) Handles SaveTextFile.Click
        EncryptionPanel.Visible = True
        AboutPanel.Visible = False
        AlgorithmSettingsPanel.Visible = False
        DecryptionPanel.Visible = False
        SaveTextFileDialog.InitialDirectory = "My Computer"
        If SaveTextFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' File.Create makes a new file or truncates an existing one, so old contents are replaced
        ' rather than appended to.
        Dim fs As FileStream = File.Create(SaveTextFileDialog.FileName)
        ' Passing True makes this encoding report a preamble, which GetPreamble returns as the
        ' three bytes EF BB BF. GetBytes never includes it, so it has to be written separately.
        Dim inUTF8Encoding As New UTF8Encoding(True)

        ' For example, the text ab becomes the two bytes 61 62, so the file ends up holding five
        ' bytes: three of preamble and two of text.
        Dim messages() As Byte =
            inUTF8Encoding.GetBytes(EncryptedBox.Text)
        ' The preamble goes first so that readers which look for it, such as ReadAllText in
        ' OpenTextFile_Click, pick UTF-8.
        fs.Write(inUTF8Encoding.GetPreamble(), 0, inUTF8Encoding.GetPreamble().Length)
        fs.Write(messages, 0, messages.Length)
        ' Close flushes the written bytes and releases the file.
        fs.Close()
    End Sub

    ''' <summary>
    ''' Shows the Decryption panel and loads the chosen file's whole text into EncryptedText. The
    ''' panel switch happens before the dialog, so it also holds after a cancel.
    ''' </summary>
    Private Sub OpenTextFile_Click(sender As System.Object, e As System.EventArgs) Handles OpenTextFile.Click
        EncryptionPanel.Visible = False
        AboutPanel.Visible = False
        AlgorithmSettingsPanel.Visible = False
        DecryptionPanel.Visible = True
        OpenTextFileDialog.InitialDirectory = "My Computer"
        If OpenTextFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' ReadAllText recognises the UTF-8 preamble written by SaveTextFile_Click and leaves it
        ' out of the returned string, so a saved file reads back as the same text.
        EncryptedText.Text = My.Computer.FileSystem.ReadAllText(OpenTextFileDialog.FileName)
    End Sub


    ''' <summary>
    ''' Opens the donation page with Process.Start, which hands the address to the system's default
    ''' handler for it, normally the browser.
    ''' </summary>
    Private Sub DonateLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DonateLink.LinkClicked
        Process.Start("https://www.paypal.com/us/webapps/mpp/send-money-online")
    End Sub

End Class
