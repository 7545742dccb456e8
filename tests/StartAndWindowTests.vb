Imports Halogen_Cipher

''' <summary>
''' Covers startup through the splash screen, tab switching, dragging by the window surface,
''' minimizing and closing.
''' </summary>
Public Class StartAndWindowTests

    <Fact>
    Public Sub SplashOpensMainWindowWithRandomCodesAndHash()
        ' Uses the application's default form instances so the main window opened by the splash
        ' can be reached.
        Dim forms = Halogen_Cipher.My.MyProject.Forms
        Dim splash = forms.SplashScreen1
        splash.Show()
        Try
            Assert.Equal("Halogen Cipher ", splash.ApplicationTitle.Text)
            Assert.Equal("Version 1.1", splash.Version.Text)
            ' After one second the main window must still be hidden. Within three more seconds it
            ' must show and the splash must be gone.
            Pump(1000)
            Assert.False(forms.Mainwindow.Visible)
            Assert.True(WaitUntil(Function() forms.Mainwindow.Visible AndAlso Not splash.Visible, 3000))

            Dim w = forms.Mainwindow
            Assert.True(w.AboutPanel.Visible)
            Assert.False(w.AlgorithmSettingsPanel.Visible Or w.EncryptionPanel.Visible Or w.DecryptionPanel.Visible)
            Assert.Equal(91, Codes(w).Count)
            ' The upper bound follows the window's current power level rather than a fixed number.
            Assert.All(Codes(w), Sub(c) Assert.InRange(CInt(c.Text), 1000, 1000 + w.Powerlevel.Value - 1))
            Assert.Equal(Md5Upper(LowerCaseCodes(w)), w.MD5HashPreview.Text)
            Assert.Equal("Program loaded successfully.", w.MainStatus.Text)
            ' Five more fresh windows must each draw 91 distinct codes.
            For i = 1 To 5
                Using other = Open()
                    Assert.Equal(91, Codes(other).Select(Function(c) c.Text).Distinct().Count())
                End Using
            Next
        Finally
            ' The default instances outlive the test, so they are disposed in Finally even when an
            ' assertion fails.
            forms.Mainwindow.Dispose()
            splash.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EachTabShowsOnlyItsPanelAndMarksItself()
        Using w = Open()
            ' The selected and plain tab images are told apart by their sizes.
            Dim selected = Halogen_Cipher.My.Resources.Button167.Size
            Dim plain = Halogen_Cipher.My.Resources.Button12.Size
            Dim tabs = {w.AlgorithmSettingsTab, w.EncryptionTab, w.DecryptionTab, w.AboutTab}
            Dim panels As Panel() = {w.AlgorithmSettingsPanel, w.EncryptionPanel, w.DecryptionPanel, w.AboutPanel}
            For i = 0 To 3
                tabs(i).PerformClick()
                For j = 0 To 3
                    Assert.Equal(i = j, panels(j).Visible)
                    Assert.Equal(If(i = j, selected, plain), tabs(j).BackgroundImage.Size)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WindowIsDraggedByItsSurfaceAndMinimized()
        Using w = Open()
            Dim left = w.Left, top = w.Top
            ' A press at (40,10) followed by a move to (45,12) shifts the window by the
            ' difference, 5 right and 2 down.
            Raise(w, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 10, 0))
            Raise(w, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 45, 12, 0))
            Assert.Equal(left + 5, w.Left)
            Assert.Equal(top + 2, w.Top)
            Raise(w, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 45, 12, 0))
            ' After the button is released, a move with no button pressed must not drag the
            ' window.
            Raise(w, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 30, 0))
            Assert.Equal(left + 5, w.Left)

            w.MinimizeButton.PerformClick()
            Assert.True(WaitUntil(Function() w.WindowState = FormWindowState.Minimized, 2000))
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonEndsTheProgramWithTheHiddenSplash()
        Dim splash As New SplashScreen1()
        ' The splash is shown and then hidden, so it is still an open form. The close button must
        ' still leave no form open.
        Dim w = Open()
        splash.Show()
        splash.Hide()
        w.CloseButton.PerformClick()
        Pump(100)
        Assert.True(w.IsDisposed Or Not w.Visible)
        Assert.Empty(Application.OpenForms.Cast(Of Form))
    End Sub
End Class
