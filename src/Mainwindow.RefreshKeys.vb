' Fills the form's per-character code fields with fresh random integers when RefreshKeys is
' clicked, then shows an upper-cased hash preview. The click handler draws each code from
' SecureRnd, which turns four bytes from a shared cryptographic generator into a fraction in [0,
' 1). It scales that fraction by the Powerlevel control's value and adds 1000. After every field
' is filled, RedrawSharedCodes walks the TextBoxes in GroupBox1 and redraws any code already seen,
' so it must run before the hash is computed.
Option Explicit On
Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every draw in the form uses this one generator instance; because it is Shared, it lives for
    ''' the whole process rather than for each window.
    ''' </summary>
    Private Shared ReadOnly KeyRandom As New System.Security.Cryptography.RNGCryptoServiceProvider()

    ' Returns a cryptographically strong Single in [0, 1).
    Private Shared Function SecureRnd() As Single
        Dim bytes(3) As Byte
        KeyRandom.GetBytes(bytes)
        ' Shifting the 32-bit value right by 8 keeps its top 24 bits, 0 to 16777215, and dividing
        ' by 2^24 maps them into [0, 1); for example 0x80000000 becomes 8388608 and then 0.5.
        ' Keeping 24 bits matches Single's precision, so the CSng conversion is exact and never
        ' rounds up to 1.0.
        Return CSng((BitConverter.ToUInt32(bytes, 0) >> 8) / 16777216.0)
    End Function

    ''' <summary>
    ''' Draws again every code that an earlier field already holds, so each code stands for one
    ''' character. The slider's minimum of 3000 leaves room for all 91 codes.
    ''' </summary>
    Private Sub RedrawSharedCodes()
        ' Codes are compared as text, so the check works on what the fields show; the first field
        ' holding a value keeps it, and later fields with the same text are redrawn.
        Dim taken As New HashSet(Of String)
        For Each code In GroupBox1.Controls.OfType(Of TextBox)()
            ' HashSet.Add returns False when the text is already present, so the loop keeps
            ' drawing for this field until no earlier field in GroupBox1 holds the value; the same
            ' Add call that ends the loop records the new value.
            Do Until taken.Add(code.Text)
                code.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
            Loop
        Next
    End Sub

    ''' <summary>
    ''' Redraws every code, removes repeats, then refreshes the hash preview from the new letter
    ''' codes; every field's old text is overwritten, so earlier codes are not kept.
    ''' </summary>
    Private Sub RefreshKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshKeys.Click
        ' Sets the button's image from project resources as the first step of the click, before
        ' any code is drawn.
        RefreshKeys.BackgroundImage = My.Resources.Button12

        ' Each code is floor(draw * Powerlevel.Value + 1000), so no code is below 1000. For
        ' example, with Powerlevel.Value at 500 and a draw of 0.25, the code is 0.25 * 500 + 1000
        ' = 1125. The codes spread across about Powerlevel.Value consecutive integers.
        qNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        ' Each field takes its own draw; RedrawSharedCodes below draws again any code taken twice.
        wNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        ' Int floors the Single result, and Option Strict is not on, so the number becomes its
        ' text form when assigned; with a draw of 0.9999 and Powerlevel.Value of 3000 the code is
        ' Int(2999.7 + 1000) = 3999.
        eNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        rNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        tNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        yNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        uNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        iNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        oNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        pNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        aNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        sNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        dNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        fNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        gNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        hNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        jNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        kNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        lNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        zNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        xNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        cNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        vNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        bNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        nNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        mNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        q2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        w2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        e2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        r2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        t2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        y2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        u2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        i2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        o2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        p2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        a2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        s2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        d2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        f2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        g2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        h2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        j2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        k2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        l2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        z2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        x2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        c2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        v2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        b2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        n2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        m2NumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        ' Digit, symbol and space codes use the same formula and range as the letter codes.
        Number0Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number1Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number2Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number3Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number4Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number5Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number6Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number7Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number8Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        Number9Value.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar01.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar2.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar3.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar4.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar5.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar6.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar7.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar9.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar10.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar11.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar12.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar13.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar14.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar15.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar16.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar17.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar18.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar19.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        ' The order of these assignments does not decide which repeat gets redrawn;
        ' RedrawSharedCodes goes by the order of GroupBox1's controls.
        SpaceNumValue.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar20.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar21.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar22.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar23.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar24.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar25.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar26.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar27.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar28.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        SpChar29.Text = Int(SecureRnd() * Powerlevel.Value + 1000)
        ' This call must come after every field is filled and before the hash, so the preview is
        ' computed from the final, repeat-free codes.
        RedrawSharedCodes()
        ' Only the letter fields from qNumValue to mNumValue, in this keyboard order, feed the
        ' hash; the second letter set, the digits and the symbols are left out. The codes are
        ' joined without separators, so 1125 followed by 1340 becomes 11251340.
        MD5HashPreview.Text = MD5CalcString(qNumValue.Text & wNumValue.Text & eNumValue.Text & rNumValue.Text & tNumValue.Text & yNumValue.Text & uNumValue.Text & iNumValue.Text & oNumValue.Text & pNumValue.Text & aNumValue.Text & sNumValue.Text & dNumValue.Text & fNumValue.Text & gNumValue.Text & hNumValue.Text & jNumValue.Text & kNumValue.Text & lNumValue.Text & zNumValue.Text & xNumValue.Text & cNumValue.Text & vNumValue.Text & bNumValue.Text & nNumValue.Text & mNumValue.Text)
        ' Upper-cases whatever text MD5CalcString returned, so any hex letters in the preview show
        ' as capitals.
        MD5HashPreview.Text = MD5HashPreview.Text.ToUpper()
    End Sub

End Class
