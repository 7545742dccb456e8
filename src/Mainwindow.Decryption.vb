Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the numeric text in EncryptedText back into plain text and puts the result in
    ''' DecryptedText. When Use2ndAlgoKeys is checked, each second-stage key is first swapped back
    ''' to its digit. Then every character's code, its NumValue box times MasterKey, is replaced by
    ''' that character, with one Replace pass over the whole text per character. Digit characters
    ''' come back as "[n]" marks, so a regex can tell decoded digits from leftover ones.
    ''' DecryptButton_Click starts this handler by enabling DecryptionTime, and the handler disables
    ''' the timer on both outcomes, so each click decodes once.
    ''' </summary>
    Private Sub DecryptionTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptionTime.Tick
        ' Each key is matched as a whole string anywhere in the text, so with NumtoWord3 set to
        ' "cat", every "cat" becomes "3". These must already be digits before the numeric codes
        ' below are searched for.
        If Use2ndAlgoKeys.Checked = True Then
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord1.Text, "1")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord2.Text, "2")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord3.Text, "3")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord4.Text, "4")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord5.Text, "5")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord6.Text, "6")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord7.Text, "7")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord8.Text, "8")
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord9.Text, "9")
            ' Keys are applied in the order 1 to 9, then 0. Where one key contains another as a
            ' substring, whichever Replace runs first takes that text.
            EncryptedText.Text = Replace(EncryptedText.Text, NumtoWord0.Text, "0")
        End If
        'DECRYPTING!!!!!! (YAY!)
        EncryptedText.Text = Replace(EncryptedText.Text, "$/", "")
        ' This step and the one before it remove the "$/" and "\$" markers before any decoding.
        ' Because of that order, the "$", "/" and "\" characters produced later are not stripped
        ' along with them.
        EncryptedText.Text = Replace(EncryptedText.Text, "\$", "")
        ' With Option Strict off, both Text values are converted to numbers and multiplied, and
        ' the product goes back to Replace as text. For example, qNumValue "12" and MasterKey "3"
        ' give 36, so every "36" in the text becomes "q".
        EncryptedText.Text = Replace(EncryptedText.Text, qNumValue.Text * MasterKey.Text, "q")
        EncryptedText.Text = Replace(EncryptedText.Text, wNumValue.Text * MasterKey.Text, "w")
        EncryptedText.Text = Replace(EncryptedText.Text, eNumValue.Text * MasterKey.Text, "e")
        EncryptedText.Text = Replace(EncryptedText.Text, rNumValue.Text * MasterKey.Text, "r")
        EncryptedText.Text = Replace(EncryptedText.Text, tNumValue.Text * MasterKey.Text, "t")
        EncryptedText.Text = Replace(EncryptedText.Text, yNumValue.Text * MasterKey.Text, "y")
        EncryptedText.Text = Replace(EncryptedText.Text, uNumValue.Text * MasterKey.Text, "u")
        EncryptedText.Text = Replace(EncryptedText.Text, iNumValue.Text * MasterKey.Text, "i")
        EncryptedText.Text = Replace(EncryptedText.Text, oNumValue.Text * MasterKey.Text, "o")
        EncryptedText.Text = Replace(EncryptedText.Text, pNumValue.Text * MasterKey.Text, "p")

        ' Each pass leaves a letter, not digits, so its output can never match a later code. Later
        ' passes only see digits that no earlier code has already taken.
        EncryptedText.Text = Replace(EncryptedText.Text, aNumValue.Text * MasterKey.Text, "a")
        EncryptedText.Text = Replace(EncryptedText.Text, sNumValue.Text * MasterKey.Text, "s")
        EncryptedText.Text = Replace(EncryptedText.Text, dNumValue.Text * MasterKey.Text, "d")
        EncryptedText.Text = Replace(EncryptedText.Text, fNumValue.Text * MasterKey.Text, "f")
        EncryptedText.Text = Replace(EncryptedText.Text, gNumValue.Text * MasterKey.Text, "g")
        EncryptedText.Text = Replace(EncryptedText.Text, hNumValue.Text * MasterKey.Text, "h")
        EncryptedText.Text = Replace(EncryptedText.Text, jNumValue.Text * MasterKey.Text, "j")
        EncryptedText.Text = Replace(EncryptedText.Text, kNumValue.Text * MasterKey.Text, "k")
        EncryptedText.Text = Replace(EncryptedText.Text, lNumValue.Text * MasterKey.Text, "l")

        EncryptedText.Text = Replace(EncryptedText.Text, zNumValue.Text * MasterKey.Text, "z")
        EncryptedText.Text = Replace(EncryptedText.Text, xNumValue.Text * MasterKey.Text, "x")
        EncryptedText.Text = Replace(EncryptedText.Text, cNumValue.Text * MasterKey.Text, "c")
        EncryptedText.Text = Replace(EncryptedText.Text, vNumValue.Text * MasterKey.Text, "v")
        EncryptedText.Text = Replace(EncryptedText.Text, bNumValue.Text * MasterKey.Text, "b")
        EncryptedText.Text = Replace(EncryptedText.Text, nNumValue.Text * MasterKey.Text, "n")
        EncryptedText.Text = Replace(EncryptedText.Text, mNumValue.Text * MasterKey.Text, "m")
        ' SpaceNumValue's code is decoded to a space, so spaces in the result come only from this
        ' pass.
        EncryptedText.Text = Replace(EncryptedText.Text, SpaceNumValue.Text * MasterKey.Text, " ")

        'caps
        EncryptedText.Text = Replace(EncryptedText.Text, q2NumValue.Text * MasterKey.Text, "Q")
        ' Uppercase letters have their own code boxes, so "Q" comes from q2NumValue and never from
        ' qNumValue.
        EncryptedText.Text = Replace(EncryptedText.Text, w2NumValue.Text * MasterKey.Text, "W")
        EncryptedText.Text = Replace(EncryptedText.Text, e2NumValue.Text * MasterKey.Text, "E")
        EncryptedText.Text = Replace(EncryptedText.Text, r2NumValue.Text * MasterKey.Text, "R")
        EncryptedText.Text = Replace(EncryptedText.Text, t2NumValue.Text * MasterKey.Text, "T")
        EncryptedText.Text = Replace(EncryptedText.Text, y2NumValue.Text * MasterKey.Text, "Y")
        EncryptedText.Text = Replace(EncryptedText.Text, u2NumValue.Text * MasterKey.Text, "U")
        EncryptedText.Text = Replace(EncryptedText.Text, i2NumValue.Text * MasterKey.Text, "I")
        EncryptedText.Text = Replace(EncryptedText.Text, o2NumValue.Text * MasterKey.Text, "O")
        EncryptedText.Text = Replace(EncryptedText.Text, p2NumValue.Text * MasterKey.Text, "P")

        EncryptedText.Text = Replace(EncryptedText.Text, a2NumValue.Text * MasterKey.Text, "A")
        EncryptedText.Text = Replace(EncryptedText.Text, s2NumValue.Text * MasterKey.Text, "S")
        EncryptedText.Text = Replace(EncryptedText.Text, d2NumValue.Text * MasterKey.Text, "D")
        EncryptedText.Text = Replace(EncryptedText.Text, f2NumValue.Text * MasterKey.Text, "F")
        EncryptedText.Text = Replace(EncryptedText.Text, g2NumValue.Text * MasterKey.Text, "G")
        EncryptedText.Text = Replace(EncryptedText.Text, h2NumValue.Text * MasterKey.Text, "H")
        EncryptedText.Text = Replace(EncryptedText.Text, j2NumValue.Text * MasterKey.Text, "J")
        EncryptedText.Text = Replace(EncryptedText.Text, k2NumValue.Text * MasterKey.Text, "K")
        EncryptedText.Text = Replace(EncryptedText.Text, l2NumValue.Text * MasterKey.Text, "L")

        EncryptedText.Text = Replace(EncryptedText.Text, z2NumValue.Text * MasterKey.Text, "Z")
        EncryptedText.Text = Replace(EncryptedText.Text, x2NumValue.Text * MasterKey.Text, "X")
        EncryptedText.Text = Replace(EncryptedText.Text, c2NumValue.Text * MasterKey.Text, "C")
        EncryptedText.Text = Replace(EncryptedText.Text, v2NumValue.Text * MasterKey.Text, "V")
        EncryptedText.Text = Replace(EncryptedText.Text, b2NumValue.Text * MasterKey.Text, "B")
        EncryptedText.Text = Replace(EncryptedText.Text, n2NumValue.Text * MasterKey.Text, "N")
        EncryptedText.Text = Replace(EncryptedText.Text, m2NumValue.Text * MasterKey.Text, "M")

        ' Symbol codes follow the same pattern. A symbol code is only matched where none of the
        ' letter, space or capital passes above took those digits first.
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar01.Text * MasterKey.Text, "!")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar2.Text * MasterKey.Text, "@")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar3.Text * MasterKey.Text, "#")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar4.Text * MasterKey.Text, "$")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar5.Text * MasterKey.Text, "%")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar6.Text * MasterKey.Text, "^")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar7.Text * MasterKey.Text, "*")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar9.Text * MasterKey.Text, "(")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar10.Text * MasterKey.Text, ")")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar11.Text * MasterKey.Text, "-")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar12.Text * MasterKey.Text, "=")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar13.Text * MasterKey.Text, "_")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar14.Text * MasterKey.Text, "+")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar15.Text * MasterKey.Text, "[")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar16.Text * MasterKey.Text, "]")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar17.Text * MasterKey.Text, "{")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar18.Text * MasterKey.Text, "}")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar19.Text * MasterKey.Text, "\")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar20.Text * MasterKey.Text, "|")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar21.Text * MasterKey.Text, ";")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar22.Text * MasterKey.Text, "'")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar23.Text * MasterKey.Text, ":")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar24.Text * MasterKey.Text, "/")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar25.Text * MasterKey.Text, "?")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar26.Text * MasterKey.Text, ".")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar27.Text * MasterKey.Text, ",")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar28.Text * MasterKey.Text, "~")
        EncryptedText.Text = Replace(EncryptedText.Text, SpChar29.Text * MasterKey.Text, "`")

        ' The digit codes run last because their "[n]" marks contain digits. Any code pass after
        ' them could match those digits and break the marks.
        EncryptedText.Text = Replace(EncryptedText.Text, Number0Value.Text * MasterKey.Text, "[0]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number1Value.Text * MasterKey.Text, "[1]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number2Value.Text * MasterKey.Text, "[2]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number3Value.Text * MasterKey.Text, "[3]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number4Value.Text * MasterKey.Text, "[4]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number5Value.Text * MasterKey.Text, "[5]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number6Value.Text * MasterKey.Text, "[6]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number7Value.Text * MasterKey.Text, "[7]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number8Value.Text * MasterKey.Text, "[8]")
        EncryptedText.Text = Replace(EncryptedText.Text, Number9Value.Text * MasterKey.Text, "[9]")

        ' Each code found is now a character or a [digit] mark, so any other digit is left from a
        ' code that matched nothing.
        Dim undecoded As Boolean = System.Text.RegularExpressions.Regex.IsMatch(EncryptedText.Text, "(?<!\[)\d|\d(?!\])")
        ' The regex check above has to run before this step. Once the marks become plain digits,
        ' decoded digits and leftover code digits can no longer be told apart. For example, "a[5]"
        ' gives no match, while "a5" or a lone "17" does.
        EncryptedText.Text = Replace(EncryptedText.Text, "[0]", "0")
        EncryptedText.Text = Replace(EncryptedText.Text, "[1]", "1")
        EncryptedText.Text = Replace(EncryptedText.Text, "[2]", "2")
        EncryptedText.Text = Replace(EncryptedText.Text, "[3]", "3")
        EncryptedText.Text = Replace(EncryptedText.Text, "[4]", "4")
        EncryptedText.Text = Replace(EncryptedText.Text, "[5]", "5")
        EncryptedText.Text = Replace(EncryptedText.Text, "[6]", "6")
        EncryptedText.Text = Replace(EncryptedText.Text, "[7]", "7")
        EncryptedText.Text = Replace(EncryptedText.Text, "[8]", "8")
        EncryptedText.Text = Replace(EncryptedText.Text, "[9]", "9")
        ' DecryptedText is filled before the outcome is known. The error branch below clears it
        ' again, so a failed decode never leaves partial text on screen.
        DecryptedText.Text = EncryptedText.Text
        ' Any leftover digit counts as a failure, even if the rest of the text decoded. Both boxes
        ' are then emptied, and the user has to enter the encrypted text again.
        If undecoded Then
            EncryptedText.Clear()
            DecryptedText.Clear()
            MainStatus.Text = "Decryption Error: Incorrect Algorithm or master key."
            ' Disabling the timer stops further ticks on the now-empty text. The message box is
            ' shown only after that, so no tick fires while it is open.
            DecryptionTime.Enabled = False
            MsgBox("Unable to decrypt message, Please use the correct algorithm (file) and master key.", MsgBoxStyle.Critical, "Decryption Error")
        Else
            ' On success only the input box is cleared, which leaves the result in DecryptedText.
            ' The timer is then disabled, so the next decode needs another click.
            EncryptedText.Clear()
            MainStatus.Text = "Decryption successful."
            DecryptionTime.Enabled = False
        End If

    End Sub

End Class
