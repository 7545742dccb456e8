' Keeps three protection bars in step with one power slider whenever it moves, filling the bars
' below the slider's band and emptying those above, and swaps the refresh button's image.
Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    Private Sub Powerlevel_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Powerlevel.ValueChanged
        ' If an assignment fails, such as a Value outside a bar's range, it is skipped and the
        ' next assignment still runs.
        On Error Resume Next
        RefreshKeys.BackgroundImage = My.Resources.Button121

        ' The bar for the slider's band follows the slider value. Bars of lower bands
        ' are set full and bars of higher bands empty.
        If Powerlevel.Value > Powerlevel.Minimum And Powerlevel.Value <= Protectionlevel1.Maximum Then
            Protectionlevel1.Value = Powerlevel.Value

            protectionlevel2.Value = protectionlevel2.Minimum
            protectionlevel3.Value = protectionlevel3.Minimum
        End If

        ' Example: if bar 1's Maximum is 10 and bar 2's is 20, a slider value of 15 fills bar 1,
        ' sets bar 2 to 15 and empties bar 3.
        If Powerlevel.Value > Protectionlevel1.Maximum And Powerlevel.Value <= protectionlevel2.Maximum Then
            Protectionlevel1.Value = Protectionlevel1.Maximum

            protectionlevel2.Value = Powerlevel.Value
            protectionlevel3.Value = protectionlevel3.Minimum
        End If
        ' The strict less-than leaves the slider's maximum to the next test, and together the two
        ' tests cover every value above bar 2's Maximum.
        If Powerlevel.Value > protectionlevel2.Maximum And Powerlevel.Value < Powerlevel.Maximum Then


            Protectionlevel1.Value = Protectionlevel1.Maximum
            protectionlevel2.Value = protectionlevel2.Maximum
            protectionlevel3.Value = Powerlevel.Value

        End If
        If Powerlevel.Value = Powerlevel.Maximum Then
            protectionlevel3.Value = Powerlevel.Value
            protectionlevel2.Value = protectionlevel2.Maximum
            Protectionlevel1.Value = Protectionlevel1.Maximum
        End If

        ' The minimum matches none of the earlier tests because the first one requires a value
        ' strictly above Minimum, so all three bars are emptied here.
        If Powerlevel.Value = Powerlevel.Minimum Then

            Protectionlevel1.Value = Protectionlevel1.Minimum
            protectionlevel2.Value = protectionlevel2.Minimum
            protectionlevel3.Value = protectionlevel3.Minimum
        End If


    End Sub


End Class
