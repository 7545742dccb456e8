' Hashes a string's UTF-8 bytes with MD5 into lowercase hex, and lets the user drag the form with
' the mouse. The drag handlers share MoveMouseDown, MoveX and MoveY: MouseDown stores the grab
' point, MouseMove shifts the form while the flag is set, and MouseUp clears it.
Imports System.Text
Imports System.Math
Imports System.Security.Cryptography

Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    '-----------------------[MD5 Functions]-----------------------
    Public Function MD5CalcString(ByVal strData As String) As String
        Dim objMD5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim arrData() As Byte
        Dim arrHash() As Byte

        arrData = System.Text.Encoding.UTF8.GetBytes(strData)
        arrHash = objMD5.ComputeHash(arrData)
        objMD5 = Nothing
        Return ByteArrayToString(arrHash)
    End Function

    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim sb As New System.Text.StringBuilder(arrInput.Length)

        For i As Integer = 0 To arrInput.Length - 1
            ' "X2" gives two hex digits per byte, so byte 10 becomes "0A" and a 16-byte MD5 hash
            ' yields 32 characters.
            sb.Append(arrInput(i).ToString("X2"))
        Next

        Return sb.ToString().ToLower
    End Function

    '--------------------------------------------------------------------------
    '-----------------------[Mouse Form Moving]------------------------------
    Private Sub mainwindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        MoveMouseDown = True

        MoveX = e.X
        MoveY = e.Y
    End Sub

    Private Sub mainwindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If MoveMouseDown Then
            ' Event coordinates are form-relative, so a grab at X=10 and a move to X=15 shifts
            ' Left by 5, keeping the grab point under the cursor.
            Left += e.X - MoveX
            Top += e.Y - MoveY
        End If
    End Sub

    Private Sub mainwindow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        MoveMouseDown = False
    End Sub
    '--------------------------------------------------------------------------
End Class
