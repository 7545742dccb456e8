''' <summary>
''' Splash form that starts its timer on load; the first tick shows Mainwindow, stops the timer and
''' hides itself.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Mainwindow.Show()
        Timer1.Enabled = False
        Me.Hide()
    End Sub
End Class
