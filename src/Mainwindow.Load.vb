Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    '                                                                    '
    '##################################################################'
    '                                                                    '
    '                                                                    '
    '                            FORM LOADING                            '
    '                            FORM LOADING                            '
    '                            FORM LOADING                            '
    '                            FORM LOADING                            '
    '                            FORM LOADING                            '
    '                                                                    '
    '                                                                    '
    '##################################################################'
    '                                                                    '
    '                                                                    '


    Private Sub Mainwindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' ASSIGN CHARS VALUES

        ' Hide all panels exept about
        AboutPanel.Visible = True
        ' Only AboutPanel starts visible, the same panel layout AboutTab_Click sets, though the
        ' tab images are not changed here.
        AlgorithmSettingsPanel.Visible = False
        EncryptionPanel.Visible = False
        DecryptionPanel.Visible = False

        ' Small letters
        qNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : wNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        ' Each character gets a number from Int(SecureRnd() * Powerlevel.Value + 1000), with one
        ' separate SecureRnd call per value. Int rounds down, so a SecureRnd result of 0.25 with
        ' Powerlevel 4000 gives Int(2000) = 2000, and 0.9999 gives Int(4999.6) = 4999. With a
        ' non-negative SecureRnd result the number is never below 1000. Powerlevel is whatever the
        ' control holds when the form loads, since no file can have been loaded yet. Each integer
        ' becomes text when assigned to .Text.
        eNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : rNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        tNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : yNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        uNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : iNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        oNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : pNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        aNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : sNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        dNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : fNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        gNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : hNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        jNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : kNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        lNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : zNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        xNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : cNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        vNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : bNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        nNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : mNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)

        ' Capital letters
        q2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : w2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        ' Capital letters use the same formula with their own SecureRnd calls, so a and A are
        ' drawn separately.
        e2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : r2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        t2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : y2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        u2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : i2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        o2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : p2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        a2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : s2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        d2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : f2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        g2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : h2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        j2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : k2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        l2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : z2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        x2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : c2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        v2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : b2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        n2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : m2NumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)

        ' Numbers
        Number0Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : Number1Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        ' Digits use the same formula.
        Number2Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : Number3Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        Number4Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : Number5Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        Number6Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : Number7Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        Number8Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : Number9Value.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)

        ' Special chars
        SpChar01.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar2.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        ' Special characters use the same formula. The names skip SpChar8 and include
        ' SpaceNumValue, the same set SaveAlgorithm_Click and LoadAlgorithm_Click use, so a name
        ' added here needs a matching write and read there.
        SpChar3.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar4.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar5.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar6.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar7.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar9.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar10.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar11.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar12.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar13.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar14.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar15.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar16.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar17.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar18.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar19.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        ' Space shares this line with SpChar20, keeping the fill order in line with the save
        ' order.
        SpaceNumValue.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar20.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar21.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar22.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar23.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar24.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar25.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar26.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar27.Text = Int((SecureRnd() * Powerlevel.Value) + 1000) : SpChar28.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        SpChar29.Text = Int((SecureRnd() * Powerlevel.Value) + 1000)
        ' RedrawSharedCodes runs only after every value is assigned, so it sees the complete new
        ' set.
        RedrawSharedCodes()

        ' Md5 the values
        MD5HashPreview.Text = MD5CalcString(qNumValue.Text & wNumValue.Text & eNumValue.Text & rNumValue.Text & tNumValue.Text & _
                                            yNumValue.Text & uNumValue.Text & iNumValue.Text & oNumValue.Text & pNumValue.Text & _
                                            aNumValue.Text & sNumValue.Text & dNumValue.Text & fNumValue.Text & gNumValue.Text & _
                                            hNumValue.Text & jNumValue.Text & kNumValue.Text & lNumValue.Text & zNumValue.Text & _
                                            xNumValue.Text & cNumValue.Text & vNumValue.Text & bNumValue.Text & nNumValue.Text & _
                                            mNumValue.Text)

        ' The hash preview covers only the 26 lowercase-letter values, joined in keyboard order
        ' with no separator, so capitals, digits and special characters don't change it.
        ' LoadAlgorithm_Click doesn't recompute it, so after a file is loaded the preview still
        ' shows the start-up hash. ToUpper makes the preview's letters upper case whatever case
        ' MD5CalcString returns.
        MD5HashPreview.Text = MD5HashPreview.Text.ToUpper
    End Sub

    '                                                                    '
    '##################################################################'
    '                                                                    '
    '                                                                    '
    '               EVENT TRIGGERED CODE IN THE FORM                     '
    '          Event triggered code within the form                      '
    '               EVENT TRIGGERED CODE IN THE FORM                     '
    '          Event triggered code within the form                      '
    '               EVENT TRIGGERED CODE IN THE FORM                     '
    '          Event triggered code within the form                      '
    '                                                                    '
    '                                                                    '
    '##################################################################'
    '                                                                    '
    '                                                                    '


    Private Sub MasterKey_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MasterKey.KeyPress

        ' INSPECT FOR 0 AND NON DIGIT INPUT
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True : MsgBox("Master key can only contain digits. Please correct your key.",
                                                                                                                 MsgBoxStyle.Critical, "Master key Error") _
                                                                                                                : MasterKey.Clear()
        ' This check runs after the digit check above. A refused non-digit has already cleared the
        ' box and can't be 0, so one key press shows at most one message. This rule looks only at
        ' an empty box, so a 0 is refused only when it would be the first character of an empty
        ' key. The first check lets control characters such as Backspace through, and Handled =
        ' True keeps a refused character out of the box before Clear empties it.
        If MasterKey.Text.Length = 0 And e.KeyChar = "0" Then e.Handled = True : MsgBox("0 can't be first in the master key. Please correct your key.",
                                                                                         MsgBoxStyle.Critical, "Master key Error") _
                                                                                        : MasterKey.Clear()
    End Sub


End Class
