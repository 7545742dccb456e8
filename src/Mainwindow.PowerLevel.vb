Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    Private Sub Powerlevel_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Powerlevel.ValueChanged
        ' A ProgressBar throws when given a value outside its Minimum to Maximum range. This skips
        ' that assignment and runs the remaining lines.
        On Error Resume Next
        RefreshKeys.BackgroundImage = My.Resources.Button121

        ' The bar for the slider's band follows the slider value. Other bars here are set to the
        ' band boundaries 113778 and 481951.
        If Powerlevel.Value > 3000 And Powerlevel.Value <= 113778 Then
            Protectionlevel1.Value = Powerlevel.Value

            protectionlevel2.Value = 113778
            protectionlevel3.Value = 481951
        End If

        ' Example: a slider value of 200000 sets the bars to 113778, 200000 and 481951.
        If Powerlevel.Value > 113778 And Powerlevel.Value <= 481951 Then
            Protectionlevel1.Value = 113778

            protectionlevel2.Value = Powerlevel.Value
            protectionlevel3.Value = 481951
        End If
        If Powerlevel.Value > 481951 And Powerlevel.Value < 999999 Then


            Protectionlevel1.Value = 113778
            protectionlevel2.Value = 481951
            protectionlevel3.Value = Powerlevel.Value

        End If
        If Powerlevel.Value = 999999 Then
            protectionlevel3.Value = Powerlevel.Value
            protectionlevel2.Value = 481951
            Protectionlevel1.Value = 113778
        End If

        If Powerlevel.Value = 3000 Then

            Protectionlevel1.Value = 3000
            protectionlevel2.Value = 113778
            protectionlevel3.Value = 481951
        End If


    End Sub


End Class
