Imports Halogen_Cipher

''' <summary>
''' Covers the Settings panel: the master key box, key refresh, power level bands and the
''' second-stage boxes.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub MasterKeyTakesDigitsOnlyNeverALeadingZeroAndIsMasked()
        Using w = Open()
            EnterMasterKey(w, "40")
            Assert.Equal("40", w.MasterKey.Text)
            Assert.Equal("•"c, w.MasterKey.PasswordChar)

            ' "7" is taken and then "x" is refused with a message. The box is expected to be
            ' cleared afterwards, not left holding "7".
            Dim shown = TypeKeys(w.MasterKey, "7x")
            Assert.Equal({"Master key can only contain digits. Please correct your key."}, shown)
            Assert.Equal("", w.MasterKey.Text)

            ' A leading zero typed into an empty box is refused.
            shown = TypeKeys(w.MasterKey, "0")
            Assert.Equal({"0 can't be first in the master key. Please correct your key."}, shown)
            Assert.Equal("", w.MasterKey.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshDrawsEveryCodeWithinThePowerLevelAndUpdatesTheHash()
        Using w = Open()
            w.AlgorithmSettingsTab.PerformClick()
            w.Powerlevel.Value = 5000
            Dim before = Codes(w).Select(Function(c) c.Text).ToList()
            w.RefreshKeys.PerformClick()
            ' Codes must fall between 1000 and 1000 plus the power level minus one, so a level of
            ' 5000 gives 1000 to 5999.
            Assert.All(Codes(w), Sub(c) Assert.InRange(CInt(c.Text), 1000, 5999))
            Assert.NotEqual(before, Codes(w).Select(Function(c) c.Text).ToList())
            ' The preview is the uppercase hex MD5 of the 26 lower-case letter codes, joined in
            ' keyboard order from q to m.
            Assert.Equal(Md5Upper(LowerCaseCodes(w)), w.MD5HashPreview.Text)
            ' After a refresh the button shows the plain image again; the marked and plain images
            ' are told apart by size.
            Assert.Equal(Halogen_Cipher.My.Resources.Button12.Size, w.RefreshKeys.BackgroundImage.Size)

            w.Powerlevel.Value = 3000
            For i = 1 To 10
                w.RefreshKeys.PerformClick()
                ' Even at level 3000, with only 3000 possible values for 91 codes, each refresh
                ' must give 91 distinct codes.
                Assert.Equal(91, Codes(w).Select(Function(c) c.Text).Distinct().Count())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PowerLevelSetsTheProtectionBarsByBandAndMarksRefresh()
        Using w = Open()
            w.AlgorithmSettingsTab.PerformClick()
            ' Each row holds a power level and the three bar values expected for it. 700000 and
            ' 999999 set the third bar to the level, 50000 and 3000 the first, and 200000 the
            ' second.
            Dim bands = {
                ({700000, 113778, 481951, 700000}),
                ({50000, 50000, 113778, 481951}),
                ({200000, 113778, 200000, 481951}),
                ({999999, 113778, 481951, 999999}),
                ({3000, 3000, 113778, 481951})}
            For Each band In bands
                w.Powerlevel.Value = band(0)
                Assert.Equal({band(1), band(2), band(3)}, {w.Protectionlevel1.Value, w.protectionlevel2.Value, w.protectionlevel3.Value})
            Next
            ' Changing the power level swaps the refresh button to the marked image, which tells
            ' the user a refresh is due.
            Assert.Equal(Halogen_Cipher.My.Resources.Button121.Size, w.RefreshKeys.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub SecondStageBoxesTakeLettersOnlyAndTheTickEnablesThem()
        Using w = Open()
            w.AlgorithmSettingsTab.PerformClick()
            Assert.False(w.AlgoBox2.Enabled)
            w.Use2ndAlgoKeys.Checked = True
            Assert.True(w.AlgoBox2.Enabled)

            Assert.Equal({"Please use only letters."}, TypeKeys(w.NumtoWord0, "5"))
            Assert.Equal("", w.NumtoWord0.Text)
            TypeKeys(w.NumtoWord0, "k")
            TypeKeys(w.NumtoWord1, "k")
            ' The same typed "k" shows as "k" in the first box but "K" in the second, so the
            ' second box is expected to upper-case.
            Assert.Equal({"k", "K"}, {w.NumtoWord0.Text, w.NumtoWord1.Text})

            w.Use2ndAlgoKeys.Checked = False
            Assert.False(w.AlgoBox2.Enabled)
        End Using
    End Sub
End Class
